'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_cuentaefectivo
    
    ''' <summary>
    ''' Process detail of the same type the other messages use; the cash-account test expects both
    ''' CodigoProceso and Transaccion to survive a round trip unchanged.
    ''' </summary>
    Private detalleProcesoField As tipo_detalleproceso
    
    Private datosMediadorField As tipo_mediador
    
    ''' <summary>
    ''' The entity code is wrapped in tipo_codigosid, so it is written as a nested element holding
    ''' CodigoDGS rather than as plain text.
    ''' </summary>
    Private codigoEntidadField As tipo_codigosid
    
    ''' <summary>
    ''' Concept class key; the test writes RC and expects RC back.
    ''' </summary>
    Private claseConceptoField As claves_claseconcepto
    
    ''' <summary>
    ''' This class has no FechaMovimientoSpecified member, so the date is always written, as Date's
    ''' default value when never set.
    ''' </summary>
    Private fechaMovimientoField As Date
    
    ''' <summary>
    ''' Decimal keeps the amount exact and allows negative values; the test writes -80.1 and expects
    ''' -80.1 back.
    ''' </summary>
    Private importeField As Decimal
    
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
    Public Property DatosMediador() As tipo_mediador
        Get
            Return Me.datosMediadorField
        End Get
        Set
            Me.datosMediadorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CodigoEntidad() As tipo_codigosid
        Get
            Return Me.codigoEntidadField
        End Get
        Set
            Me.codigoEntidadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseConcepto() As claves_claseconcepto
        Get
            Return Me.claseConceptoField
        End Get
        Set
            Me.claseConceptoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaMovimiento() As Date
        Get
            Return Me.fechaMovimientoField
        End Get
        Set
            Me.fechaMovimientoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
End Class
