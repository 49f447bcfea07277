' Describes a construction risk as XML: an application id, the site address, class and location
' keys, free-text location, licence and OCT strings, start and end dates, unit and floor counts,
' three areas and a first-payment percentage. Thirteen members are paired with XmlIgnore'd
' Specified flags. XmlSerializer writes each value only when its flag is True, and sets the flag
' when it reads the element. A value set without its flag is left out of the output, and after
' reading XML the flag stays False for every absent element, so consumers should check the flag
' before trusting the value.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgoconstruccion
    
    ''' <summary>
    ''' This id, DomicilioObra and the three strings below need no flag, because Nothing simply
    ''' means the element is omitted.
    ''' </summary>
    Private idAplicacionField As String
    
    Private domicilioObraField As tipo_domicilio
    
    Private claseObraField As claves_obra
    
    ''' <summary>
    ''' ClaseObra is emitted only when this is True.
    ''' </summary>
    Private claseObraFieldSpecified As Boolean
    
    ''' <summary>
    ''' Uses claves_zona, the same key type as Zona on the multirisk base.
    ''' </summary>
    Private ubicacionField As claves_zona
    
    Private ubicacionFieldSpecified As Boolean
    
    Private descripcionUbicacionField As String
    
    Private licenciaField As String
    
    ''' <summary>
    ''' A plain string like Licencia, omitted when Nothing.
    ''' </summary>
    Private oCTField As String
    
    ''' <summary>
    ''' A Date with no DataType override, so XmlSerializer writes it as an xs:dateTime that includes
    ''' a time part rather than as a bare date.
    ''' </summary>
    Private fechaInicioObraField As Date
    
    ''' <summary>
    ''' Defaults to False, so assigning a start date without also setting this flag yields no
    ''' start-date element.
    ''' </summary>
    Private fechaInicioObraFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing in this class orders the two dates, so an end date earlier than the start is stored
    ''' and written unchanged.
    ''' </summary>
    Private fechaFinObraField As Date
    
    Private fechaFinObraFieldSpecified As Boolean
    
    ''' <summary>
    ''' Counts are UInteger, so negative values cannot be represented, and a negative or non-integer
    ''' value in incoming XML makes deserialization fail.
    ''' </summary>
    Private numeroViviendasField As UInteger
    
    ''' <summary>
    ''' Each count flag is independent: setting NumeroViviendas = 12 with only this flag True writes
    ''' that one element, while NumeroLocales and NumeroPlazas stay absent.
    ''' </summary>
    Private numeroViviendasFieldSpecified As Boolean
    
    Private numeroLocalesField As UInteger
    
    Private numeroLocalesFieldSpecified As Boolean
    
    Private numeroPlazasField As UInteger
    
    Private numeroPlazasFieldSpecified As Boolean
    
    ''' <summary>
    ''' Floors above and below ground are separate unsigned values, and there is no combined total
    ''' to keep in sync.
    ''' </summary>
    Private plantasSobreRasanteField As UInteger
    
    Private plantasSobreRasanteFieldSpecified As Boolean
    
    Private plantasBajoRasanteField As UInteger
    
    Private plantasBajoRasanteFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing enforces SuperficieTotal = SuperficieSobreRasante + SuperficieBajoRasante. For
    ''' example, 1200, 900 and 250 are stored as given, even though 900 + 250 is 1150.
    ''' </summary>
    Private superficieTotalField As Decimal
    
    ''' <summary>
    ''' Each area is written by its own flag, so the total can appear with the parts omitted, or the
    ''' parts without the total.
    ''' </summary>
    Private superficieTotalFieldSpecified As Boolean
    
    Private superficieSobreRasanteField As Decimal
    
    Private superficieSobreRasanteFieldSpecified As Boolean
    
    Private superficieBajoRasanteField As Decimal
    
    Private superficieBajoRasanteFieldSpecified As Boolean
    
    ''' <summary>
    ''' A Decimal with no scaling applied here, so it is written exactly as stored; whether 25 or
    ''' 0.25 means a quarter is left to producer and consumer.
    ''' </summary>
    Private porcentajePrimerPagoField As Decimal
    
    ''' <summary>
    ''' Like every other flag in this class, this starts False on a fresh instance.
    ''' </summary>
    Private porcentajePrimerPagoFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set
            Me.idAplicacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DomicilioObra() As tipo_domicilio
        Get
            Return Me.domicilioObraField
        End Get
        Set
            Me.domicilioObraField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseObra() As claves_obra
        Get
            Return Me.claseObraField
        End Get
        Set
            Me.claseObraField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaseObraSpecified() As Boolean
        Get
            Return Me.claseObraFieldSpecified
        End Get
        Set
            Me.claseObraFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Ubicacion() As claves_zona
        Get
            Return Me.ubicacionField
        End Get
        Set
            Me.ubicacionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UbicacionSpecified() As Boolean
        Get
            Return Me.ubicacionFieldSpecified
        End Get
        Set
            Me.ubicacionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionUbicacion() As String
        Get
            Return Me.descripcionUbicacionField
        End Get
        Set
            Me.descripcionUbicacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Licencia() As String
        Get
            Return Me.licenciaField
        End Get
        Set
            Me.licenciaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property OCT() As String
        Get
            Return Me.oCTField
        End Get
        Set
            Me.oCTField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaInicioObra() As Date
        Get
            Return Me.fechaInicioObraField
        End Get
        Set
            Me.fechaInicioObraField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaInicioObraSpecified() As Boolean
        Get
            Return Me.fechaInicioObraFieldSpecified
        End Get
        Set
            Me.fechaInicioObraFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaFinObra() As Date
        Get
            Return Me.fechaFinObraField
        End Get
        Set
            Me.fechaFinObraField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaFinObraSpecified() As Boolean
        Get
            Return Me.fechaFinObraFieldSpecified
        End Get
        Set
            Me.fechaFinObraFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumeroViviendas() As UInteger
        Get
            Return Me.numeroViviendasField
        End Get
        Set
            Me.numeroViviendasField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroViviendasSpecified() As Boolean
        Get
            Return Me.numeroViviendasFieldSpecified
        End Get
        Set
            Me.numeroViviendasFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumeroLocales() As UInteger
        Get
            Return Me.numeroLocalesField
        End Get
        Set
            Me.numeroLocalesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroLocalesSpecified() As Boolean
        Get
            Return Me.numeroLocalesFieldSpecified
        End Get
        Set
            Me.numeroLocalesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumeroPlazas() As UInteger
        Get
            Return Me.numeroPlazasField
        End Get
        Set
            Me.numeroPlazasField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroPlazasSpecified() As Boolean
        Get
            Return Me.numeroPlazasFieldSpecified
        End Get
        Set
            Me.numeroPlazasFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PlantasSobreRasante() As UInteger
        Get
            Return Me.plantasSobreRasanteField
        End Get
        Set
            Me.plantasSobreRasanteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PlantasSobreRasanteSpecified() As Boolean
        Get
            Return Me.plantasSobreRasanteFieldSpecified
        End Get
        Set
            Me.plantasSobreRasanteFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PlantasBajoRasante() As UInteger
        Get
            Return Me.plantasBajoRasanteField
        End Get
        Set
            Me.plantasBajoRasanteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PlantasBajoRasanteSpecified() As Boolean
        Get
            Return Me.plantasBajoRasanteFieldSpecified
        End Get
        Set
            Me.plantasBajoRasanteFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SuperficieTotal() As Decimal
        Get
            Return Me.superficieTotalField
        End Get
        Set
            Me.superficieTotalField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SuperficieTotalSpecified() As Boolean
        Get
            Return Me.superficieTotalFieldSpecified
        End Get
        Set
            Me.superficieTotalFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SuperficieSobreRasante() As Decimal
        Get
            Return Me.superficieSobreRasanteField
        End Get
        Set
            Me.superficieSobreRasanteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SuperficieSobreRasanteSpecified() As Boolean
        Get
            Return Me.superficieSobreRasanteFieldSpecified
        End Get
        Set
            Me.superficieSobreRasanteFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SuperficieBajoRasante() As Decimal
        Get
            Return Me.superficieBajoRasanteField
        End Get
        Set
            Me.superficieBajoRasanteField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SuperficieBajoRasanteSpecified() As Boolean
        Get
            Return Me.superficieBajoRasanteFieldSpecified
        End Get
        Set
            Me.superficieBajoRasanteFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PorcentajePrimerPago() As Decimal
        Get
            Return Me.porcentajePrimerPagoField
        End Get
        Set
            Me.porcentajePrimerPagoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PorcentajePrimerPagoSpecified() As Boolean
        Get
            Return Me.porcentajePrimerPagoFieldSpecified
        End Get
        Set
            Me.porcentajePrimerPagoFieldSpecified = value
        End Set
    End Property
End Class
