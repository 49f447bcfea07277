'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_recibo
    
    ''' <summary>
    ''' Process detail; when it is Nothing the serializer leaves the element out, and the
    ''' whole-document test depends on that when it writes back recibos that were read without one.
    ''' </summary>
    Private detalleProcesoField As tipo_detalleproceso
    
    ''' <summary>
    ''' Policy data; the recibo test sets only IdPoliza and checks only that value after the round
    ''' trip.
    ''' </summary>
    Private datosPolizaField As tipo_datospoliza
    
    ''' <summary>
    ''' Same tipo_datosrecibo type that tipo_liquidacion lists in DatosRecibos; here it holds one
    ''' recibo with its amounts, its mediator and its related recibos.
    ''' </summary>
    Private datosReciboField As tipo_datosrecibo
    
    ''' <summary>
    ''' None of the tests set this, so it stays Nothing and no ErrorDevolucion element is written.
    ''' </summary>
    Private errorDevolucionField As tipo_errordevolucion
    
    '''<remarks/>
    Public Property DetalleProceso() As tipo_detalleproceso
        Get
            Return Me.detalleProcesoField
        End Get
        Set
            Me.detalleProcesoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatosPoliza() As tipo_datospoliza
        Get
            Return Me.datosPolizaField
        End Get
        Set
            Me.datosPolizaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatosRecibo() As tipo_datosrecibo
        Get
            Return Me.datosReciboField
        End Get
        Set
            Me.datosReciboField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ErrorDevolucion() As tipo_errordevolucion
        Get
            Return Me.errorDevolucionField
        End Get
        Set
            Me.errorDevolucionField = value
        End Set
    End Property
End Class
