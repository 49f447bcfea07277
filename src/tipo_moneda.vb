'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_moneda
    
    ''' <summary>
    ''' Currency code as plain text with no checks here; the tests round-trip EUR both inside recibo
    ''' amounts and inside siniestro data, so this one class serves both places.
    ''' </summary>
    Private codigoMonedaField As String
    
    '''<remarks/>
    Public Property CodigoMoneda() As String
        Get
            Return Me.codigoMonedaField
        End Get
        Set
            Me.codigoMonedaField = value
        End Set
    End Property
End Class
