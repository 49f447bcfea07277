'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_liquidacion
    
    ''' <summary>
    ''' Process detail of the shared tipo_detalleproceso type; the settlement test fills it through
    ''' Proceso with Item721.
    ''' </summary>
    Private detalleProcesoField As tipo_detalleproceso
    
    ''' <summary>
    ''' Settlement identifier as free text; a Nothing value is left out of the written XML.
    ''' </summary>
    Private idLiquidacionField As String
    
    ''' <summary>
    ''' Kind of settlement; the test writes CE and expects CE back.
    ''' </summary>
    Private claseLiquidacionField As claves_claseliquidacion
    
    ''' <summary>
    ''' Settlement state; the test writes PE and expects PE back.
    ''' </summary>
    Private estadoLiquidacionField As claves_estadoliquidacion
    
    ''' <summary>
    ''' This class has no FechaLiquidacionSpecified member, so the date is always written, as Date's
    ''' default value when never assigned.
    ''' </summary>
    Private fechaLiquidacionField As Date
    
    Private datosMediadorField As tipo_mediador
    
    Private codigoEntidadField As tipo_codigosid
    
    ''' <summary>
    ''' Amount class, kept separate from Importe itself; the test pairs PA with 1250.75 and checks
    ''' both.
    ''' </summary>
    Private claseImporteField As claves_importeliquidacion
    
    ''' <summary>
    ''' Decimal keeps 1250.75 exact through the round trip; with no Specified member it is always
    ''' written, as 0 when unset.
    ''' </summary>
    Private importeField As Decimal
    
    ''' <summary>
    ''' Recibos under this settlement, written as a DatosRecibos wrapper with one DatosRecibo
    ''' element per entry because of the XmlArrayItem attribute on the property; the test writes two
    ''' and reads them back in the same order.
    ''' </summary>
    Private datosRecibosField() As tipo_datosrecibo
    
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
    Public Property IdLiquidacion() As String
        Get
            Return Me.idLiquidacionField
        End Get
        Set
            Me.idLiquidacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseLiquidacion() As claves_claseliquidacion
        Get
            Return Me.claseLiquidacionField
        End Get
        Set
            Me.claseLiquidacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property EstadoLiquidacion() As claves_estadoliquidacion
        Get
            Return Me.estadoLiquidacionField
        End Get
        Set
            Me.estadoLiquidacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaLiquidacion() As Date
        Get
            Return Me.fechaLiquidacionField
        End Get
        Set
            Me.fechaLiquidacionField = value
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
    Public Property ClaseImporte() As claves_importeliquidacion
        Get
            Return Me.claseImporteField
        End Get
        Set
            Me.claseImporteField = value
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
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("DatosRecibo", IsNullable:=False)>  _
    Public Property DatosRecibos() As tipo_datosrecibo()
        Get
            ' Hands out the stored array itself, so changing an element through the result changes
            ' this object's recibos too.
            Return Me.datosRecibosField
        End Get
        Set
            Me.datosRecibosField = value
        End Set
    End Property
End Class
