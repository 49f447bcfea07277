'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_codigosid
    
    ''' <summary>
    ''' Backing store for CodigoDGS; it stays Nothing until set, and a Nothing value is left out of
    ''' the written XML instead of appearing as an empty element.
    ''' </summary>
    Private codigoDGSField As String
    
    '''<remarks/>
    Public Property CodigoDGS() As String
        Get
            Return Me.codigoDGSField
        End Get
        Set
            Me.codigoDGSField = value
        End Set
    End Property
End Class
