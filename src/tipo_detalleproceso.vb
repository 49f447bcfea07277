'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_detalleproceso
    
    ''' <summary>
    ''' Process code from claves_codigoproceso; the tests build values such as Item131 and Item211,
    ''' and the whole-document test reads the text 211 as Item211.
    ''' </summary>
    Private codigoProcesoField As claves_codigoproceso
    
    ''' <summary>
    ''' Transaction kind; the whole-document test reads the texts CO and OR into
    ''' claves_transaccion.CO and claves_transaccion.OR.
    ''' </summary>
    Private transaccionField As claves_transaccion
    
    '''<remarks/>
    Public Property CodigoProceso() As claves_codigoproceso
        Get
            Return Me.codigoProcesoField
        End Get
        Set
            Me.codigoProcesoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Transaccion() As claves_transaccion
        Get
            Return Me.transaccionField
        End Get
        Set
            Me.transaccionField = value
        End Set
    End Property
End Class
