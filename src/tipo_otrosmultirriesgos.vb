' Extends the abstract multirisk base with capitals, an activity, property class and use keys, and
' a list of rehabilitations, so one XML element carries both the base members and these.
' XmlSerializer writes the inherited members first, then the ones declared here. The base lists
' this type through XmlInclude, so an instance placed where the base type is expected is written
' with an xsi:type naming this class.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_otrosmultirriesgos
    Inherits tipo_riesgomultirriesgo
    
    ''' <summary>
    ''' Serialized as a Capitales wrapper element with one Capital child per entry. IsNullable False
    ''' means Nothing entries produce no child, and a Nothing array leaves the wrapper out entirely.
    ''' </summary>
    Private capitalesField() As tipo_capital
    
    Private actividadField As tipo_actividad
    
    Private claseInmuebleField As claves_claseinmueble
    
    ''' <summary>
    ''' ClaseInmueble is written only when this is True, and reading a ClaseInmueble element sets it
    ''' to True. UsoInmuebleSpecified below works the same way for UsoInmueble.
    ''' </summary>
    Private claseInmuebleFieldSpecified As Boolean
    
    Private usoInmuebleField As claves_usoinmueble
    
    Private usoInmuebleFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same wrapper layout as Capitales, with one Rehabilitacion child per tipo_rehabilitacion
    ''' entry.
    ''' </summary>
    Private rehabilitacionesField() As tipo_rehabilitacion
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Capital", IsNullable:=false)>  _
    Public Property Capitales() As tipo_capital()
        Get
            Return Me.capitalesField
        End Get
        Set
            Me.capitalesField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set
            Me.actividadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseInmueble() As claves_claseinmueble
        Get
            Return Me.claseInmuebleField
        End Get
        Set
            Me.claseInmuebleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaseInmuebleSpecified() As Boolean
        Get
            Return Me.claseInmuebleFieldSpecified
        End Get
        Set
            Me.claseInmuebleFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property UsoInmueble() As claves_usoinmueble
        Get
            Return Me.usoInmuebleField
        End Get
        Set
            Me.usoInmuebleField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsoInmuebleSpecified() As Boolean
        Get
            Return Me.usoInmuebleFieldSpecified
        End Get
        Set
            Me.usoInmuebleFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Rehabilitacion", IsNullable:=false)>  _
    Public Property Rehabilitaciones() As tipo_rehabilitacion()
        Get
            Return Me.rehabilitacionesField
        End Get
        Set
            Me.rehabilitacionesField = value
        End Set
    End Property
End Class
