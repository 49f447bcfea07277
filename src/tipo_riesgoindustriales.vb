' Adds capitals, a property-class key and an activity to the abstract multirisk base, and inherits
' the situation, areas, zone and protection measures from it. XmlSerializer writes the base
' members before these. The base's XmlInclude lets an instance fill a base-typed slot, written
' with an xsi:type that names this class.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgoindustriales
    Inherits tipo_riesgomultirriesgo
    
    Private capitalesField() As tipo_capital
    
    Private claseInmuebleField As claves_claseinmueble
    
    ''' <summary>
    ''' Unlike tipo_otrosmultirriesgos, this class has no UsoInmueble, only ClaseInmueble, which is
    ''' written when this flag is True.
    ''' </summary>
    Private claseInmuebleFieldSpecified As Boolean
    
    Private actividadField As tipo_actividad
    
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
    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set
            Me.actividadField = value
        End Set
    End Property
End Class
