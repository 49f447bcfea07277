' Wraps a single nested tipo_embarcacion as the only content of this risk; when Embarcacion is
' Nothing, the element serializes with no children.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgoembarcaciones
    
    Private embarcacionField As tipo_embarcacion
    
    '''<remarks/>
    Public Property Embarcacion() As tipo_embarcacion
        Get
            Return Me.embarcacionField
        End Get
        Set
            Me.embarcacionField = value
        End Set
    End Property
End Class
