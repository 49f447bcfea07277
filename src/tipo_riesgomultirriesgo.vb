' Defines the abstract base shared by five risk types: a situation address, an application id, a
' construction year, built and total areas, a zone key and a list of protection measures. Being
' MustInherit, it is never instantiated directly. The XmlInclude list registers each subclass so
' XmlSerializer can write and read an xsi:type attribute that picks the concrete class. A new
' subclass must be added to that list, or serializing it through a base-typed member throws.
' Subclass members follow these base members in the output.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_otrosmultirriesgos)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgoindustriales)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgohogar)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgocomunidades)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(tipo_riesgocomercios))>  _
Partial Public MustInherit Class tipo_riesgomultirriesgo
    
    ''' <summary>
    ''' Subclasses reuse this address rather than declaring their own.
    ''' </summary>
    Private situacionRiesgoField As tipo_domicilio
    
    Private idAplicacionField As String
    
    ''' <summary>
    ''' A year kept as text and marked gYear, the same convention as Antiguedad on
    ''' tipo_rehabilitacion.
    ''' </summary>
    Private antiguedadField As String
    
    Private superficieConstruidaField As Decimal
    
    ''' <summary>
    ''' The area is written only when this is True. The Decimal itself defaults to 0, so a 0 with
    ''' the flag False means absent, not zero area.
    ''' </summary>
    Private superficieConstruidaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Nothing ties this to SuperficieConstruida: 80 built with 120 total is stored as readily as
    ''' 120 built with 80 total.
    ''' </summary>
    Private superficieTotalField As Decimal
    
    Private superficieTotalFieldSpecified As Boolean
    
    Private zonaField As claves_zona
    
    ''' <summary>
    ''' Flag for Zona; claves_zona is also the type of Ubicacion in tipo_riesgoconstruccion.
    ''' </summary>
    Private zonaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Serialized as MedidasProteccion with one Proteccion child per tipo_proteccion. Nothing
    ''' entries are skipped, and a Nothing array drops the wrapper. Entries are written in array
    ''' order, and each entry's NumeroOrden is never checked against its position.
    ''' </summary>
    Private medidasProteccionField() As tipo_proteccion
    
    '''<remarks/>
    Public Property SituacionRiesgo() As tipo_domicilio
        Get
            Return Me.situacionRiesgoField
        End Get
        Set
            Me.situacionRiesgoField = value
        End Set
    End Property
    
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
    Public Property Antiguedad() As String
        Get
            Return Me.antiguedadField
        End Get
        Set
            Me.antiguedadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property SuperficieConstruida() As Decimal
        Get
            Return Me.superficieConstruidaField
        End Get
        Set
            Me.superficieConstruidaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SuperficieConstruidaSpecified() As Boolean
        Get
            Return Me.superficieConstruidaFieldSpecified
        End Get
        Set
            Me.superficieConstruidaFieldSpecified = value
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
    Public Property Zona() As claves_zona
        Get
            Return Me.zonaField
        End Get
        Set
            Me.zonaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ZonaSpecified() As Boolean
        Get
            Return Me.zonaFieldSpecified
        End Get
        Set
            Me.zonaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Proteccion", IsNullable:=false)>  _
    Public Property MedidasProteccion() As tipo_proteccion()
        Get
            Return Me.medidasProteccionField
        End Get
        Set
            Me.medidasProteccionField = value
        End Set
    End Property
End Class
