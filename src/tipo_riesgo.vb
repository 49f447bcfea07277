' Maps ProcesosEIAC XML documents onto plain .NET classes that XmlSerializer reads and writes, and
' defines enums whose member names are the literal codes that appear in that XML.
' ProcesosEIACObjetos holds top-level records such as tipo_poliza. A tipo_poliza holds an array of
' tipo_riesgo, and each tipo_riesgo carries one risk-specific object in Item, such as
' tipo_riesgohogar or tipo_riesgoautos. The classes have no logic beyond fields behind get/set
' properties, so all behaviour comes from the serialization attributes: element names, array
' wrappers, choice mappings, and the Specified flags that decide whether optional value-type
' elements are written. The [IN] member is bracketed only because In is a Visual Basic keyword,
' and it is still written as IN.
Option Strict On
Option Explicit On

Imports System.Xml.Serialization

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgohogar
    Inherits tipo_riesgomultirriesgo

    ''' <summary>
    ''' Capital entries for the home risk. XmlArrayItem turns the property into a Capitales wrapper
    ''' element with one Capital child per entry. A null array omits the wrapper, while an empty
    ''' array writes an empty wrapper. Because IsNullable is False, null entries are skipped instead
    ''' of being written as nil elements.
    ''' </summary>
    Private capitalesField() As tipo_capital

    ''' <summary>
    ''' Has no Specified companion, so this enum is always written. An instance whose value was
    ''' never set carries the enum's default (zero) value, and that code is what goes into the XML.
    ''' </summary>
    Private claseInmuebleField As claves_claseinmueble

    ''' <summary>
    ''' Also always written, for the same reason as ClaseInmueble. The serializer emits the member
    ''' name as the element text, so the enum member names must match the schema codes exactly.
    ''' </summary>
    Private usoInmuebleField As claves_usoinmueble

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Capital", IsNullable:=False)>
    Public Property Capitales() As tipo_capital()
        Get
            ' Returns the stored array itself, not a copy. Changes made to its elements through
            ' the returned reference are seen by this object and by any later serialization.
            Return Me.capitalesField
        End Get
        Set(ByVal value As tipo_capital())
            ' Stores whatever reference is passed in, without copying or validating it. Null is
            ' accepted and causes the Capitales element to be left out of the output.
            Me.capitalesField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ClaseInmueble() As claves_claseinmueble
        Get
            ' Returns the enum value as deserialized. If the XML held a code this enum does not
            ' define, deserialization fails before this getter is ever reached.
            Return Me.claseInmuebleField
        End Get
        Set(ByVal value As claves_claseinmueble)
            ' No range check is done here. A numeric value outside the defined members can be
            ' stored, but XmlSerializer cannot write it as a member name.
            Me.claseInmuebleField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property UsoInmueble() As claves_usoinmueble
        Get
            ' Returns the stored usage code. Like ClaseInmueble, it is emitted on every
            ' serialization because there is no presence flag.
            Return Me.usoInmuebleField
        End Get
        Set(ByVal value As claves_usoinmueble)
            ' Plain assignment. Changing the value here does not affect Capitales or
            ' ClaseInmueble, since each property maps to an independent element.
            Me.usoInmuebleField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgocomunidades
    Inherits tipo_riesgomultirriesgo

    ''' <summary>
    ''' Capital list for the community-building risk, with the same Capitales/Capital wrapper shape
    ''' as the home risk. XmlSerializer writes members inherited from tipo_riesgomultirriesgo before
    ''' the members declared in this subclass.
    ''' </summary>
    Private capitalesField() As tipo_capital

    ''' <summary>
    ''' Community class code, written on every serialization. The default enum value is emitted when
    ''' none was assigned.
    ''' </summary>
    Private claseComunidadField As claves_comunidad

    ''' <summary>
    ''' Number of dwellings. As a UInteger it cannot be negative, but the value alone does not
    ''' decide whether the element appears; NumeroViviendasSpecified does.
    ''' </summary>
    Private numeroViviendasField As UInteger

    ''' <summary>
    ''' Follows XmlSerializer's Specified convention. When writing, NumeroViviendas is emitted only
    ''' if this flag is True. When reading, the flag is set True if the element was present. For
    ''' example, NumeroViviendas = 12 with the flag left False produces no NumeroViviendas element
    ''' at all.
    ''' </summary>
    Private numeroViviendasFieldSpecified As Boolean

    ''' <summary>
    ''' Number of commercial premises, optional in the XML. It is paired with
    ''' numeroLocalesFieldSpecified in the same way as the dwelling count.
    ''' </summary>
    Private numeroLocalesField As UInteger

    ''' <summary>
    ''' Presence switch for NumeroLocales. After reading XML that lacks the element, this is False
    ''' and NumeroLocales holds 0. That lets a caller tell an absent count from an explicit zero.
    ''' </summary>
    Private numeroLocalesFieldSpecified As Boolean

    ''' <summary>
    ''' Number of places, optional through its Specified flag. The same write-only-if-flagged rule
    ''' applies.
    ''' </summary>
    Private numeroPlazasField As UInteger

    ''' <summary>
    ''' Presence switch for NumeroPlazas. Setting NumeroPlazas does not set this flag, so a caller
    ''' must assign both for the count to reach the XML.
    ''' </summary>
    Private numeroPlazasFieldSpecified As Boolean

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Capital", IsNullable:=False)>
    Public Property Capitales() As tipo_capital()
        Get
            Return Me.capitalesField
        End Get
        Set(ByVal value As tipo_capital())
            Me.capitalesField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ClaseComunidad() As claves_comunidad
        Get
            Return Me.claseComunidadField
        End Get
        Set(ByVal value As claves_comunidad)
            Me.claseComunidadField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property NumeroViviendas() As UInteger
        Get
            ' Returns 0 both when the element was absent and when it was explicitly 0. Check
            ' NumeroViviendasSpecified to tell the two cases apart.
            Return Me.numeroViviendasField
        End Get
        Set(ByVal value As UInteger)
            ' Assigns the count only. NumeroViviendasSpecified is left unchanged, so a freshly
            ' built object still omits the element until the flag is set to True.
            Me.numeroViviendasField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroViviendasSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML. The serializer uses it only as the
            ' presence switch for NumeroViviendas.
            Return Me.numeroViviendasFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            ' Setting this to False suppresses the element even when NumeroViviendas holds a
            ' nonzero value.
            Me.numeroViviendasFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property NumeroLocales() As UInteger
        Get
            ' Returns the stored premises count. Its meaning is only reliable when
            ' NumeroLocalesSpecified is True.
            Return Me.numeroLocalesField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroLocalesField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroLocalesSpecified() As Boolean
        Get
            ' True after deserialization only if a NumeroLocales element was read. Otherwise it
            ' stays at its default of False.
            Return Me.numeroLocalesFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroLocalesFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property NumeroPlazas() As UInteger
        Get
            ' Returns the stored places count. As with the other counts, check
            ' NumeroPlazasSpecified before relying on it.
            Return Me.numeroPlazasField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroPlazasField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroPlazasSpecified() As Boolean
        Get
            ' Presence flag ignored by XML, read by the serializer when deciding whether to emit
            ' NumeroPlazas.
            Return Me.numeroPlazasFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroPlazasFieldSpecified = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgocomercios
    Inherits tipo_riesgomultirriesgo

    ''' <summary>
    ''' Capital list for the shop risk, written as a Capitales wrapper with Capital children, after
    ''' any inherited base members.
    ''' </summary>
    Private capitalesField() As tipo_capital

    ''' <summary>
    ''' Business activity of the shop. A null reference omits the Actividad element, because
    ''' reference-typed members need no Specified flag.
    ''' </summary>
    Private actividadField As tipo_actividad

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Capital", IsNullable:=False)>
    Public Property Capitales() As tipo_capital()
        Get
            ' Returns the same array instance the serializer populated or that a caller assigned.
            ' Null is returned when the element was absent.
            Return Me.capitalesField
        End Get
        Set(ByVal value As tipo_capital())
            Me.capitalesField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Actividad() As tipo_actividad
        Get
            ' Returns the activity object, or null if none was read or set.
            Return Me.actividadField
        End Get
        Set(ByVal value As tipo_actividad)
            Me.actividadField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_conductor

    ''' <summary>
    ''' Driver order number, optional through numeroOrdenFieldSpecified. When the flag is False, the
    ''' order of entries in the Conductores array is the only ordering carried in the XML.
    ''' </summary>
    Private numeroOrdenField As UInteger

    ''' <summary>
    ''' Presence switch for NumeroOrden. The serializer writes the element only when this is True,
    ''' and sets it True when the element is read.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' Personal data of the driver. It is null when the DatosConductor element is absent, so
    ''' callers must check before dereferencing.
    ''' </summary>
    Private datosConductorField As tipo_personafisica

    ''' <summary>
    ''' Driver class code, always written. An unassigned instance emits the enum's default value.
    ''' </summary>
    Private claseConductorField As claves_conductor

    ''' <summary>
    ''' Has no Specified flag, so it is always serialized. If never assigned, it is written as
    ''' DateTime.MinValue, i.e. year 0001 January 1. Assign a real date before serializing.
    ''' </summary>
    Private fechaPermisoField As Date

    ''' <summary>
    ''' Licence type code, optional in the XML through tipoPermisoFieldSpecified.
    ''' </summary>
    Private tipoPermisoField As claves_permiso

    ''' <summary>
    ''' Presence switch for TipoPermiso. With it False, no TipoPermiso element is written, whatever
    ''' value the enum field holds.
    ''' </summary>
    Private tipoPermisoFieldSpecified As Boolean

    ''' <remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            ' Returns 0 when the order number was absent. NumeroOrdenSpecified tells the cases
            ' apart.
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            ' Assigns the number only. NumeroOrdenSpecified must also be set True for it to be
            ' emitted.
            Me.numeroOrdenField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DatosConductor() As tipo_personafisica
        Get
            Return Me.datosConductorField
        End Get
        Set(ByVal value As tipo_personafisica)
            Me.datosConductorField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ClaseConductor() As claves_conductor
        Get
            Return Me.claseConductorField
        End Get
        Set(ByVal value As claves_conductor)
            Me.claseConductorField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property FechaPermiso() As Date
        Get
            ' Returns the licence date exactly as deserialized or assigned. No conversion or
            ' time-zone adjustment is done here.
            Return Me.fechaPermisoField
        End Get
        Set(ByVal value As Date)
            Me.fechaPermisoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property TipoPermiso() As claves_permiso
        Get
            ' Returns the stored code. Its value is only meaningful when TipoPermisoSpecified is
            ' True.
            Return Me.tipoPermisoField
        End Get
        Set(ByVal value As claves_permiso)
            ' Plain assignment that leaves TipoPermisoSpecified unchanged.
            Me.tipoPermisoField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property TipoPermisoSpecified() As Boolean
        Get
            Return Me.tipoPermisoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.tipoPermisoFieldSpecified = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoautos

    ''' <summary>
    ''' Vehicle for the motor risk. This class declares no base type, so every element it writes
    ''' comes from its own members, in declaration order.
    ''' </summary>
    Private vehiculoField As tipo_vehiculo

    ''' <summary>
    ''' Identifier string. A null value omits the IdAplicacion element, while an empty string writes
    ''' an empty element.
    ''' </summary>
    Private idAplicacionField As String

    ''' <summary>
    ''' Employee identifier, with the same rule as IdAplicacion: null omits the element and empty
    ''' writes it empty.
    ''' </summary>
    Private idEmpleadoField As String

    ''' <summary>
    ''' Vehicle owner as a tipo_persona. The same type is used for the policyholder and the insured
    ''' on tipo_poliza.
    ''' </summary>
    Private propietarioField As tipo_persona

    ''' <summary>
    ''' Drivers, written as a Conductores wrapper with one Conductor child per array entry. Array
    ''' order is kept in the XML.
    ''' </summary>
    Private conductoresField() As tipo_conductor

    ''' <remarks/>
    Public Property Vehiculo() As tipo_vehiculo
        Get
            ' Returns the vehicle reference, or null when no Vehiculo element was present.
            Return Me.vehiculoField
        End Get
        Set(ByVal value As tipo_vehiculo)
            Me.vehiculoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(ByVal value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdEmpleado() As String
        Get
            Return Me.idEmpleadoField
        End Get
        Set(ByVal value As String)
            Me.idEmpleadoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Propietario() As tipo_persona
        Get
            Return Me.propietarioField
        End Get
        Set(ByVal value As tipo_persona)
            Me.propietarioField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Conductor", IsNullable:=False)>
    Public Property Conductores() As tipo_conductor()
        Get
            ' Returns the drivers array, or null if the Conductores wrapper was absent. An empty
            ' wrapper yields an empty array.
            Return Me.conductoresField
        End Get
        Set(ByVal value As tipo_conductor())
            ' Stores the array reference as given. Null entries in it are skipped on output
            ' because IsNullable is False.
            Me.conductoresField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoaccidentes

    ''' <summary>
    ''' Insured person for the accident risk, held as a tipo_personafisica. The same type is used
    ''' for a driver's personal data.
    ''' </summary>
    Private personaField As tipo_personafisica

    ''' <summary>
    ''' Identifier string. Null omits the element.
    ''' </summary>
    Private idAplicacionField As String

    ''' <summary>
    ''' Employee identifier string. Null omits the element.
    ''' </summary>
    Private idEmpleadoField As String

    ''' <summary>
    ''' Free-text agreement identifier, written as a Convenio element when not null.
    ''' </summary>
    Private convenioField As String

    ''' <remarks/>
    Public Property Persona() As tipo_personafisica
        Get
            ' Returns the insured person, or null when absent.
            Return Me.personaField
        End Get
        Set(ByVal value As tipo_personafisica)
            Me.personaField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(ByVal value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdEmpleado() As String
        Get
            Return Me.idEmpleadoField
        End Get
        Set(ByVal value As String)
            Me.idEmpleadoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Convenio() As String
        Get
            Return Me.convenioField
        End Get
        Set(ByVal value As String)
            Me.convenioField = value
        End Set
    End Property
End Class

''' <remarks>Version 6.0</remarks>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
System.SerializableAttribute(),
System.Diagnostics.DebuggerStepThroughAttribute(),
System.ComponentModel.DesignerCategoryAttribute("code"),
XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgo
    Inherits Object

    ''' <summary>
    ''' Order of this risk within the policy. It is optional and controlled by
    ''' numeroOrdenFieldSpecified.
    ''' </summary>
    Private numeroOrdenField As UInteger

    ''' <summary>
    ''' Presence switch for NumeroOrden. While it is False, the element is neither written nor
    ''' considered read.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' Free-text description of the risk. A null value omits the element.
    ''' </summary>
    Private descripcionRiesgoField As String

    ''' <summary>
    ''' Start date, always written because it has no Specified flag. An unset value serializes as
    ''' DateTime.MinValue.
    ''' </summary>
    Private fechaInicioField As Date

    ''' <summary>
    ''' Identifier string of the risk. Null omits it.
    ''' </summary>
    Private idRiesgoField As String

    ' V6
    Private idAgrupacionField As String
    ' V6
    Private idCentroFacturacionField As String

    ''' <summary>
    ''' Holds exactly one risk-specific object. Its runtime type picks the element name from the
    ''' list on Item, and the element name picks the type on reading.
    ''' </summary>
    Private itemField As Object

    ''' <summary>
    ''' End date, optional unlike FechaInicio. It is only written when fechaFinFieldSpecified is
    ''' True.
    ''' </summary>
    Private fechaFinField As Date

    ''' <summary>
    ''' Presence switch for FechaFin. When it is False, no end date is emitted, even if
    ''' fechaFinField was assigned.
    ''' </summary>
    Private fechaFinFieldSpecified As Boolean

    ''' <summary>
    ''' Coverages, written as a DatosCoberturas wrapper with Cobertura children.
    ''' </summary>
    Private datosCoberturasField() As tipo_cobertura

    ''' <summary>
    ''' Beneficiaries, written as a Beneficiarios wrapper with Beneficiario children. Null entries
    ''' are skipped.
    ''' </summary>
    Private beneficiariosField() As tipo_beneficiario

    ''' <summary>
    ''' Other parties linked to the risk, each written as a Figura element inside OtrasFiguras.
    ''' </summary>
    Private otrasFigurasField() As tipo_figura

    ''' <summary>
    ''' Extra data items, each written as Dato inside OtrosDatos. The same shape is used on
    ''' tipo_poliza.
    ''' </summary>
    Private otrosDatosField() As tipo_otrodato

    ''' <remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DescripcionRiesgo() As String
        Get
            Return Me.descripcionRiesgoField
        End Get
        Set(ByVal value As String)
            Me.descripcionRiesgoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property FechaInicio() As Date
        Get
            Return Me.fechaInicioField
        End Get
        Set(ByVal value As Date)
            Me.fechaInicioField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdRiesgo() As String
        Get
            Return Me.idRiesgoField
        End Get
        Set(ByVal value As String)
            Me.idRiesgoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdAgrupacion() As String
        Get
            Return Me.idAgrupacionField
        End Get
        Set(ByVal value As String)
            Me.idAgrupacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdCentroFacturacion() As String
        Get
            Return Me.idCentroFacturacionField
        End Get
        Set(ByVal value As String)
            Me.idCentroFacturacionField = value
        End Set
    End Property

    '   Inicio cambio RiesgoHogar
    <System.Xml.Serialization.XmlElementAttribute("OtrosDanos", GetType(tipo_otrosdanos)),
     System.Xml.Serialization.XmlElementAttribute("OtrosMultirriesgos", GetType(tipo_otrosmultirriesgos)),
     System.Xml.Serialization.XmlElementAttribute("OtrosRiesgos", GetType(tipo_otrosriesgos)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAccidentes", GetType(tipo_riesgoaccidentes)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAsistenciaSanitaria", GetType(tipo_riesgoasistenciasanitaria)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAsistenciaViaje", GetType(tipo_riesgoasistenciaviaje)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoAutos", GetType(tipo_riesgoautos)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoCaucion", GetType(tipo_riesgocaucion)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoComercios", GetType(tipo_riesgocomercios)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoComunidades", GetType(tipo_riesgocomunidades)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoConstruccion", GetType(tipo_riesgoconstruccion)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoCredito", GetType(tipo_riesgocredito)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoDecesos", GetType(tipo_riesgodecesos)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoDefensaJuridica", GetType(tipo_riesgodefensajuridica)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoEmbarcaciones", GetType(tipo_riesgoembarcaciones)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoHogar", GetType(tipo_riesgohogar)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoIncendios", GetType(tipo_riesgoincendios)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoIndustriales", GetType(tipo_riesgoindustriales)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoPerdidasDiversas", GetType(tipo_riesgoperdidasdiversas)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoRC", GetType(tipo_riesgoRC)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoSalud", GetType(tipo_riesgosalud)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoTransportes", GetType(tipo_riesgotransportes)),
     System.Xml.Serialization.XmlElementAttribute("RiesgoVida", GetType(tipo_riesgovida))>
    Public Property Item() As Object
        Get
            ' Typed as Object, so callers must test the runtime type before casting. For example,
            ' after reading a RiesgoHogar element, this returns a tipo_riesgohogar.
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            ' Accepts any object, but serialization succeeds only for the listed types or null.
            ' Assigning a tipo_riesgoautos writes a RiesgoAutos element, while assigning an
            ' unlisted type makes XmlSerializer throw InvalidOperationException when writing.
            Me.itemField = value
        End Set
    End Property
    '   Fin cambio RiesgoHogar

    ''' <remarks/>
    Public Property FechaFin() As Date
        Get
            ' Returns the end date. It is meaningful only when FechaFinSpecified is True;
            ' otherwise it is the default date.
            Return Me.fechaFinField
        End Get
        Set(ByVal value As Date)
            ' Assigns the date without touching FechaFinSpecified, so that flag must be set True
            ' to emit it.
            Me.fechaFinField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaFinSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML. The serializer reads it only to decide
            ' whether FechaFin is written.
            Return Me.fechaFinFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.fechaFinFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Cobertura", IsNullable:=False)>
    Public Property DatosCoberturas() As tipo_cobertura()
        Get
            ' Returns the coverage array, or null if the wrapper was absent.
            Return Me.datosCoberturasField
        End Get
        Set(ByVal value As tipo_cobertura())
            Me.datosCoberturasField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Beneficiario", IsNullable:=False)>
    Public Property Beneficiarios() As tipo_beneficiario()
        Get
            Return Me.beneficiariosField
        End Get
        Set(ByVal value As tipo_beneficiario())
            Me.beneficiariosField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Figura", IsNullable:=False)>
    Public Property OtrasFiguras() As tipo_figura()
        Get
            ' Returns the figures array by reference. Edits to its elements affect the serialized
            ' output.
            Return Me.otrasFigurasField
        End Get
        Set(ByVal value As tipo_figura())
            Me.otrasFigurasField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dato", IsNullable:=False)>
    Public Property OtrosDatos() As tipo_otrodato()
        Get
            ' Returns the extra-data array, or null when no OtrosDatos element existed.
            Return Me.otrosDatosField
        End Get
        Set(ByVal value As tipo_otrodato())
            Me.otrosDatosField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_suplementopoliza

    ''' <summary>
    ''' Endorsement order number, optional through numeroOrdenFieldSpecified.
    ''' </summary>
    Private numeroOrdenField As UInteger

    ''' <summary>
    ''' Presence switch for NumeroOrden on the endorsement. The Specified rules are the same as
    ''' elsewhere.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' Endorsement identifier string. Null omits the element.
    ''' </summary>
    Private idSuplementoField As String

    ''' <summary>
    ''' Free-text detail of the endorsement, omitted when null.
    ''' </summary>
    Private detalleField As String

    ''' <summary>
    ''' Dates block, of the same tipo_fechas type used for the policy's own Fechas. Null omits it.
    ''' </summary>
    Private fechasField As tipo_fechas

    ''' <summary>
    ''' Endorsement status code, always written, with the default value when never assigned.
    ''' </summary>
    Private situacionField As claves_situacionsuplemento

    ''' <summary>
    ''' Endorsement class code, always written. Its companion text goes in
    ''' DescripcionClaseSuplemento.
    ''' </summary>
    Private claseSuplementoField As claves_clasesuplemento

    ''' <summary>
    ''' Free-text description alongside ClaseSuplemento. No consistency between the two is enforced
    ''' here.
    ''' </summary>
    Private descripcionClaseSuplementoField As String

    ''' <remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property IdSuplemento() As String
        Get
            Return Me.idSuplementoField
        End Get
        Set(ByVal value As String)
            Me.idSuplementoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Detalle() As String
        Get
            Return Me.detalleField
        End Get
        Set(ByVal value As String)
            Me.detalleField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Fechas() As tipo_fechas
        Get
            Return Me.fechasField
        End Get
        Set(ByVal value As tipo_fechas)
            Me.fechasField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Situacion() As claves_situacionsuplemento
        Get
            Return Me.situacionField
        End Get
        Set(ByVal value As claves_situacionsuplemento)
            Me.situacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ClaseSuplemento() As claves_clasesuplemento
        Get
            Return Me.claseSuplementoField
        End Get
        Set(ByVal value As claves_clasesuplemento)
            Me.claseSuplementoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DescripcionClaseSuplemento() As String
        Get
            Return Me.descripcionClaseSuplementoField
        End Get
        Set(ByVal value As String)
            Me.descripcionClaseSuplementoField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_suspensionpoliza

    ''' <summary>
    ''' Suspension order number, optional through numeroOrdenFieldSpecified.
    ''' </summary>
    Private numeroOrdenField As UInteger

    ''' <summary>
    ''' Presence switch for the suspension's NumeroOrden.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean

    ''' <summary>
    ''' Suspension start date, always written. An unset value serializes as DateTime.MinValue.
    ''' </summary>
    Private fechaSuspensionField As Date

    ''' <summary>
    ''' Reactivation date. It is optional, so a suspension still in effect can simply leave the flag
    ''' False.
    ''' </summary>
    Private fechaReactivacionField As Date

    ''' <summary>
    ''' Presence switch for FechaReactivacion. After reading, False means no reactivation date was
    ''' in the XML.
    ''' </summary>
    Private fechaReactivacionFieldSpecified As Boolean

    ''' <summary>
    ''' Reason code of type claves_reactivacion, optional through motivoFieldSpecified.
    ''' </summary>
    Private motivoField As claves_reactivacion

    ''' <summary>
    ''' Presence switch for Motivo. Its default of False means a new suspension is written without a
    ''' reason code.
    ''' </summary>
    Private motivoFieldSpecified As Boolean

    ''' <remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroOrdenField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property FechaSuspension() As Date
        Get
            Return Me.fechaSuspensionField
        End Get
        Set(ByVal value As Date)
            Me.fechaSuspensionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property FechaReactivacion() As Date
        Get
            Return Me.fechaReactivacionField
        End Get
        Set(ByVal value As Date)
            Me.fechaReactivacionField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property FechaReactivacionSpecified() As Boolean
        Get
            ' True after deserialization only if a FechaReactivacion element was present.
            Return Me.fechaReactivacionFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.fechaReactivacionFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Motivo() As claves_reactivacion
        Get
            Return Me.motivoField
        End Get
        Set(ByVal value As claves_reactivacion)
            Me.motivoField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property MotivoSpecified() As Boolean
        Get
            Return Me.motivoFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.motivoFieldSpecified = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_anulacionpoliza

    ''' <summary>
    ''' Cancellation date, always written because it has no Specified flag.
    ''' </summary>
    Private fechaAnulacionField As Date

    ''' <summary>
    ''' Cancellation reason, always written as the member name. For example, IM produces a
    ''' MotivoAnulacion element with text IM.
    ''' </summary>
    Private motivoAnulacionField As claves_anulacionpoliza

    ''' <summary>
    ''' Optional free text for the cancellation, omitted when null.
    ''' </summary>
    Private detalleAnulacionField As String

    ''' <remarks/>
    Public Property FechaAnulacion() As Date
        Get
            Return Me.fechaAnulacionField
        End Get
        Set(ByVal value As Date)
            Me.fechaAnulacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property MotivoAnulacion() As claves_anulacionpoliza
        Get
            Return Me.motivoAnulacionField
        End Get
        Set(ByVal value As claves_anulacionpoliza)
            Me.motivoAnulacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DetalleAnulacion() As String
        Get
            Return Me.detalleAnulacionField
        End Get
        Set(ByVal value As String)
            Me.detalleAnulacionField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_poliza

    ''' <summary>
    ''' Process details attached to this policy record, omitted when null.
    ''' </summary>
    Private detalleProcesoField As tipo_detalleproceso

    ''' <summary>
    ''' Core policy data, of the same tipo_datospoliza type as DatosPolizaReemplazada.
    ''' </summary>
    Private datosPolizaField As tipo_datospoliza

    ''' <summary>
    ''' Policy status code, always written.
    ''' </summary>
    Private situacionPolizaField As claves_situacionpoliza

    ''' <summary>
    ''' Policy class code, always written with the default value when never assigned.
    ''' </summary>
    Private clasePolizaField As claves_clasepoliza

    ''' <summary>
    ''' Cancellation block. Null omits it, which is how a policy without a cancellation is written.
    ''' </summary>
    Private datosAnulacionField As tipo_anulacionpoliza

    ''' <summary>
    ''' Suspension history, written as a DatosSuspensiones wrapper with one Suspension child per
    ''' entry, in array order.
    ''' </summary>
    Private datosSuspensionesField() As tipo_suspensionpoliza

    ''' <summary>
    ''' Data of the policy this one replaces, sharing the type of DatosPoliza. Null omits it.
    ''' </summary>
    Private datosPolizaReemplazadaField As tipo_datospoliza

    ''' <summary>
    ''' Endorsements, written as Suplemento elements inside a Suplementos wrapper.
    ''' </summary>
    Private suplementosField() As tipo_suplementopoliza

    ''' <summary>
    ''' Policy dates block, of the same tipo_fechas type used by each endorsement.
    ''' </summary>
    Private fechasField As tipo_fechas

    ''' <summary>
    ''' Duration code, always written because it has no Specified flag.
    ''' </summary>
    Private duracionPolizaField As claves_duracionpoliza

    ''' <summary>
    ''' Risks covered by the policy, written as Riesgo elements inside DatosRiesgos. Each entry
    ''' carries its own type-specific Item.
    ''' </summary>
    Private datosRiesgosField() As tipo_riesgo

    ''' <summary>
    ''' Policy amounts block, omitted when null.
    ''' </summary>
    Private datosImportesField As tipo_importespoliza

    ''' <summary>
    ''' Commissions, written as Comision elements inside DatosComisiones.
    ''' </summary>
    Private datosComisionesField() As tipo_comision

    ''' <summary>
    ''' Payment fraction code, always written.
    ''' </summary>
    Private fraccionPagoField As claves_fraccionpago

    ''' <summary>
    ''' Collection management data, omitted when null.
    ''' </summary>
    Private gestionCobroField As tipo_gestioncobro

    ''' <summary>
    ''' Policyholder, of type tipo_persona. It is a separate reference from Asegurado even when both
    ''' describe the same person.
    ''' </summary>
    Private tomadorField As tipo_persona

    ''' <summary>
    ''' Insured party. The same object may be assigned here and to Tomador, and each is then
    ''' serialized in full.
    ''' </summary>
    Private aseguradoField As tipo_persona

    ''' <summary>
    ''' Contracting origins, written as OrigenContratacion elements inside OrigenesContratacion.
    ''' </summary>
    Private origenesContratacionField() As tipo_origencontratacion

    ''' <summary>
    ''' Regularization data, omitted when null.
    ''' </summary>
    Private datosRegularizacionField As tipo_regularizacion

    ''' <summary>
    ''' Marketing entries, written as Comercializacion elements inside DatosComercializacion.
    ''' </summary>
    Private datosComercializacionField() As tipo_comercializacion

    ''' <summary>
    ''' Co-insurance data, omitted when null.
    ''' </summary>
    Private coaseguroField As tipo_coaseguro

    ''' <summary>
    ''' Profit-sharing data, of type tipo_pb, omitted when null.
    ''' </summary>
    Private participacionBeneficiosField As tipo_pb

    ''' <summary>
    ''' Group policy data, omitted when null.
    ''' </summary>
    Private datosPolizaColectivaField As tipo_polizacolectiva

    ''' <summary>
    ''' Extra data items, written as Dato elements inside OtrosDatos, the same shape as on
    ''' tipo_riesgo.
    ''' </summary>
    Private otrosDatosField() As tipo_otrodato

    ''' <summary>
    ''' Receipt data entries, each written as a DatosRecibo element inside the DatosRecibos wrapper.
    ''' </summary>
    Private datosRecibosField() As tipo_datosrecibo

    ''' <remarks/>
    Public Property DetalleProceso() As tipo_detalleproceso
        Get
            Return Me.detalleProcesoField
        End Get
        Set(ByVal value As tipo_detalleproceso)
            Me.detalleProcesoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DatosPoliza() As tipo_datospoliza
        Get
            Return Me.datosPolizaField
        End Get
        Set(ByVal value As tipo_datospoliza)
            Me.datosPolizaField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SituacionPoliza() As claves_situacionpoliza
        Get
            Return Me.situacionPolizaField
        End Get
        Set(ByVal value As claves_situacionpoliza)
            Me.situacionPolizaField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ClasePoliza() As claves_clasepoliza
        Get
            Return Me.clasePolizaField
        End Get
        Set(ByVal value As claves_clasepoliza)
            Me.clasePolizaField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DatosAnulacion() As tipo_anulacionpoliza
        Get
            Return Me.datosAnulacionField
        End Get
        Set(ByVal value As tipo_anulacionpoliza)
            Me.datosAnulacionField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Suspension", IsNullable:=False)>
    Public Property DatosSuspensiones() As tipo_suspensionpoliza()
        Get
            Return Me.datosSuspensionesField
        End Get
        Set(ByVal value As tipo_suspensionpoliza())
            Me.datosSuspensionesField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DatosPolizaReemplazada() As tipo_datospoliza
        Get
            Return Me.datosPolizaReemplazadaField
        End Get
        Set(ByVal value As tipo_datospoliza)
            Me.datosPolizaReemplazadaField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Suplemento", IsNullable:=False)>
    Public Property Suplementos() As tipo_suplementopoliza()
        Get
            Return Me.suplementosField
        End Get
        Set(ByVal value As tipo_suplementopoliza())
            Me.suplementosField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Fechas() As tipo_fechas
        Get
            Return Me.fechasField
        End Get
        Set(ByVal value As tipo_fechas)
            Me.fechasField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DuracionPoliza() As claves_duracionpoliza
        Get
            Return Me.duracionPolizaField
        End Get
        Set(ByVal value As claves_duracionpoliza)
            Me.duracionPolizaField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Riesgo", IsNullable:=False)>
    Public Property DatosRiesgos() As tipo_riesgo()
        Get
            ' Returns the risks array itself. Editing an entry's Item changes which risk element
            ' is written for it.
            Return Me.datosRiesgosField
        End Get
        Set(ByVal value As tipo_riesgo())
            ' Replaces the whole risks array reference. Null omits DatosRiesgos entirely.
            Me.datosRiesgosField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DatosImportes() As tipo_importespoliza
        Get
            Return Me.datosImportesField
        End Get
        Set(ByVal value As tipo_importespoliza)
            Me.datosImportesField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Comision", IsNullable:=False)>
    Public Property DatosComisiones() As tipo_comision()
        Get
            Return Me.datosComisionesField
        End Get
        Set(ByVal value As tipo_comision())
            Me.datosComisionesField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property FraccionPago() As claves_fraccionpago
        Get
            Return Me.fraccionPagoField
        End Get
        Set(ByVal value As claves_fraccionpago)
            Me.fraccionPagoField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property GestionCobro() As tipo_gestioncobro
        Get
            Return Me.gestionCobroField
        End Get
        Set(ByVal value As tipo_gestioncobro)
            Me.gestionCobroField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Tomador() As tipo_persona
        Get
            Return Me.tomadorField
        End Get
        Set(ByVal value As tipo_persona)
            Me.tomadorField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Asegurado() As tipo_persona
        Get
            Return Me.aseguradoField
        End Get
        Set(ByVal value As tipo_persona)
            Me.aseguradoField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("OrigenContratacion", IsNullable:=False)>
    Public Property OrigenesContratacion() As tipo_origencontratacion()
        Get
            Return Me.origenesContratacionField
        End Get
        Set(ByVal value As tipo_origencontratacion())
            Me.origenesContratacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DatosRegularizacion() As tipo_regularizacion
        Get
            Return Me.datosRegularizacionField
        End Get
        Set(ByVal value As tipo_regularizacion)
            Me.datosRegularizacionField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Comercializacion", IsNullable:=False)>
    Public Property DatosComercializacion() As tipo_comercializacion()
        Get
            Return Me.datosComercializacionField
        End Get
        Set(ByVal value As tipo_comercializacion())
            Me.datosComercializacionField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property Coaseguro() As tipo_coaseguro
        Get
            Return Me.coaseguroField
        End Get
        Set(ByVal value As tipo_coaseguro)
            Me.coaseguroField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property ParticipacionBeneficios() As tipo_pb
        Get
            Return Me.participacionBeneficiosField
        End Get
        Set(ByVal value As tipo_pb)
            Me.participacionBeneficiosField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property DatosPolizaColectiva() As tipo_polizacolectiva
        Get
            Return Me.datosPolizaColectivaField
        End Get
        Set(ByVal value As tipo_polizacolectiva)
            Me.datosPolizaColectivaField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dato", IsNullable:=False)>
    Public Property OtrosDatos() As tipo_otrodato()
        Get
            Return Me.otrosDatosField
        End Get
        Set(ByVal value As tipo_otrodato())
            Me.otrosDatosField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("DatosRecibo", IsNullable:=False)>
    Public Property DatosRecibos() As tipo_datosrecibo()
        Get
            Return Me.datosRecibosField
        End Get
        Set(ByVal value As tipo_datosrecibo())
            Me.datosRecibosField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_lote

    ''' <summary>
    ''' Batch identifier string. Null omits the element.
    ''' </summary>
    Private idLoteField As String

    ''' <summary>
    ''' File count for the batch, optional through numeroFicherosFieldSpecified.
    ''' </summary>
    Private numeroFicherosField As UInteger

    ''' <summary>
    ''' Presence switch for NumeroFicheros. It is set True on reading only if the element was
    ''' present.
    ''' </summary>
    Private numeroFicherosFieldSpecified As Boolean

    ''' <summary>
    ''' File sequence number within the batch, optional through its Specified flag.
    ''' </summary>
    Private secuenciaFicheroField As UInteger

    ''' <summary>
    ''' Presence switch for SecuenciaFichero. Setting the number alone leaves it unwritten.
    ''' </summary>
    Private secuenciaFicheroFieldSpecified As Boolean

    ''' <remarks/>
    Public Property IdLote() As String
        Get
            Return Me.idLoteField
        End Get
        Set(ByVal value As String)
            Me.idLoteField = value
        End Set
    End Property

    ''' <remarks/>
    Public Property NumeroFicheros() As UInteger
        Get
            Return Me.numeroFicherosField
        End Get
        Set(ByVal value As UInteger)
            Me.numeroFicherosField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property NumeroFicherosSpecified() As Boolean
        Get
            Return Me.numeroFicherosFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.numeroFicherosFieldSpecified = value
        End Set
    End Property

    ''' <remarks/>
    Public Property SecuenciaFichero() As UInteger
        Get
            Return Me.secuenciaFicheroField
        End Get
        Set(ByVal value As UInteger)
            Me.secuenciaFicheroField = value
        End Set
    End Property

    ''' <remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>
    Public Property SecuenciaFicheroSpecified() As Boolean
        Get
            Return Me.secuenciaFicheroFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.secuenciaFicheroFieldSpecified = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class n_tipo_detalleproceso

    ''' <summary>
    ''' Because XmlElement is applied to an array, each entry becomes a DetalleProceso element
    ''' placed directly in the parent, with no wrapper. Compare this with the XmlArrayItem
    ''' properties, which add one.
    ''' </summary>
    Private detalleProcesoField() As tipo_detalleproceso

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute("DetalleProceso")>
    Public Property DetalleProceso() As tipo_detalleproceso()
        Get
            Return Me.detalleProcesoField
        End Get
        Set(ByVal value As tipo_detalleproceso())
            Me.detalleProcesoField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_proceso

    ''' <summary>
    ''' Holds either a claves_codigoproceso value, written as CodigoProceso, or an
    ''' n_tipo_detalleproceso, written as DetalleProcesos. The runtime type decides which of the two
    ''' is used.
    ''' </summary>
    Private itemField As Object

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CodigoProceso", GetType(claves_codigoproceso)),
     System.Xml.Serialization.XmlElementAttribute("DetalleProcesos", GetType(n_tipo_detalleproceso))>
    Public Property Item() As Object
        Get
            ' Callers must check the runtime type before casting, because either choice may have
            ' been read.
            Return Me.itemField
        End Get
        Set(ByVal value As Object)
            ' Accepts any object, but only the two mapped types, or null, can be serialized.
            Me.itemField = value
        End Set
    End Property
End Class

''' <remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 XmlType(AnonymousType:=True,
         Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class ProcesosEIACObjetos

    ''' <summary>
    ''' Top-level records, written inline with no wrapper and in array order. For example, an array
    ''' holding a tipo_poliza and then a tipo_recibo writes a Poliza element followed by a Recibo
    ''' element.
    ''' </summary>
    Private itemsField() As Object

    ''' <remarks/>
    <System.Xml.Serialization.XmlElementAttribute("CuentaEfectivo", GetType(tipo_cuentaefectivo)),
     System.Xml.Serialization.XmlElementAttribute("Liquidacion", GetType(tipo_liquidacion)),
     System.Xml.Serialization.XmlElementAttribute("Poliza", GetType(tipo_poliza)),
     System.Xml.Serialization.XmlElementAttribute("Recibo", GetType(tipo_recibo)),
     System.Xml.Serialization.XmlElementAttribute("Siniestro", GetType(tipo_siniestro))>
    Public Property Items() As Object()
        Get
            ' Returns the mixed records array. Each entry must be tested for its type, since the
            ' five record kinds can appear in any order.
            Return Me.itemsField
        End Get
        Set(ByVal value As Object())
            ' Stores the array reference. Entries of types other than the five mapped ones make
            ' serialization fail.
            Me.itemsField = value
        End Set
    End Property
End Class

''' <summary>
''' <para>Restricciones para <see cref="tipo_importerecibo"/> -> xs:simpleType name="tipo_importerecibo"</para>
''' <list type="bullet">
''' <item>1 -> Importe (<see cref="ItemChoiceType.Importe"/>)></item>
''' <item>1 -> Porcentaje (<see cref="ItemChoiceType.Porcentaje"/>)></item>
''' </list>
''' </summary>
''' <remarks></remarks>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 XmlType(IncludeInSchema:=False, Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum ItemChoiceType

    ''' <summary>
    ''' <para><see cref="tipo_importerecibo"/> -> xs:simpleType name="tipo_importerecibo" > xs:restriction |  xs:choice(minOccurs(1) maxOccurs(1)</para>
    ''' <list type="bullet">
    ''' <item>1 > Importe (1 < el valor de esta opción. Punto)></item>
    ''' </list>
    ''' </summary>
    ''' <remarks></remarks>
    Importe

    ''' <summary>
    ''' <para><see cref="tipo_importerecibo"/> -> xs:simpleType name="tipo_importerecibo" > xs:restriction | xs:choice(minOccurs(1) maxOccurs(1)</para>
    ''' <list type="bullet">
    ''' <item>2 > Porcentaje (2 < el valor de esta opción. Punto)></item>
    ''' </list>
    ''' </summary>
    ''' <remarks></remarks>
    Porcentaje
End Enum

''' <summary>
''' <para>Restricciones para <see cref="tipo_cobertura"/>-><see cref="tipo_datoscobertura"/>-><see cref="tipo_capital"/> -> xs:simpleType name="tipo_importecapital"</para>
''' <list type="bullet">
''' <item>1 -> ValorExacto (<see cref="ItemsChoiceType.ValorExacto"/>)></item>
''' <item>1 -> ValorMaximo (<see cref="ItemsChoiceType.ValorMaximo"/>)></item>
''' <item>1 -> ValorMinimo (<see cref="ItemsChoiceType.ValorMinimo"/>)></item>
''' </list>
''' </summary>
''' <remarks></remarks>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 XmlType(IncludeInSchema:=False, Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum ItemsChoiceType

    ''' <summary>
    ''' <para><see cref="tipo_cobertura"/>-><see cref="tipo_datoscobertura"/>-><see cref="tipo_capital"/> -> xs:simpleType name="tipo_importecapital" > xs:restriction > xs:choice(minOccurs(1) maxOccurs(1)</para>
    ''' <list type="bullet">
    ''' <item>1 > ValorExacto (1 < el valor de esta opción. Punto)></item>
    ''' </list>
    ''' </summary>
    ''' <remarks></remarks>
    ValorExacto

    ''' <summary>
    ''' <para><see cref="tipo_cobertura"/>-><see cref="tipo_datoscobertura"/>-><see cref="tipo_capital"/> -> xs:simpleType name="tipo_importecapital" > xs:restriction > xs:choice(minOccurs(1) maxOccurs(1)</para>
    ''' <list type="bullet">
    ''' <item>2 > ValorMaximo (2 < el valor de esta opción. Punto)></item>
    ''' </list>
    ''' </summary>
    ''' <remarks></remarks>
    ValorMaximo

    ''' <summary>
    ''' <para><see cref="tipo_cobertura"/>-><see cref="tipo_datoscobertura"/>-><see cref="tipo_capital"/> -> xs:simpleType name="tipo_importecapital" > xs:restriction > xs:choice(minOccurs(1) maxOccurs(1)</para>
    ''' <list type="bullet">
    ''' <item>3 > ValorMinimo (3 < el valor de esta opción. Punto)></item>
    ''' </list>
    ''' </summary>
    ''' <remarks></remarks>
    ValorMinimo
End Enum

''' <summary>
''' <para>Restricciones para <see cref="claves_accionsiniestro"/></para>
''' <list type="bullet">
''' <item>'DI' -("Abono Importe de Indemnización")></item>
''' <item>'EJ' -("Apertura Expediente por Acción Judicial")></item>
''' <item>'EP' -("Proceso con Reclamación sin Cuantificar")></item>
''' <item>'ER' -("Rechazo de Siniestro")></item>
''' <item>'ET' -("En Proceso de Tramitación")></item>
''' <item>'FF' -("En Proceso de Tramitación")></item>
''' <item>'IP' -("En Proceso de Tramitación")></item>
''' <item>'PC' -("En Proceso de Tramitación")></item>
''' <item>'PJ' -("En Proceso de Tramitación")></item>
''' <item>'PF' -("En Proceso de Tramitación")></item>
''' <item>'PP' -("En Proceso de Tramitación")></item>
''' <item>'PR' -("En Proceso de Tramitación")></item>
''' <item>'PS' -("En Proceso de Tramitación")></item>
''' <item>'RE' -("Expediente Reabierto")></item>
''' <item>'RP' -("En Proceso de Tramitación")></item>
''' <item>'ST' -("Sin hechos Determinantes")></item>
''' <item>'NI' -("Sin Indemnización")></item>
''' <item>'IN' -("Sólo Indemnización")></item>
''' </list>
''' </summary>
''' <remarks></remarks>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_accionsiniestro

    ''' <summary>
    ''' <para>'DI' -("Abono Importe de Indemnización")</para>
    ''' </summary>
    ''' <remarks></remarks>
    DI

    ''' <summary>
    ''' <para>'EJ' -("Apertura Expediente por Acción Judicial")</para>
    ''' </summary>
    ''' <remarks></remarks>
    EJ

    ''' <summary>
    ''' <para>'EP' -("Proceso con Reclamación sin Cuantificar")</para>
    ''' </summary>
    ''' <remarks></remarks>
    EP

    ''' <summary>
    ''' <para>'ER' -("Rechazo de Siniestro")</para>
    ''' </summary>
    ''' <remarks></remarks>
    ER

    ''' <summary>
    ''' <para>'ET' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    ET

    ''' <summary>
    ''' <para>'FF' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    FF

    ''' <summary>
    ''' <para>'IP' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    IP

    ''' <summary>
    ''' <para>'PC' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    PC

    ''' <summary>
    ''' <para>'PJ' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    PJ

    ''' <summary>
    ''' <para>'PF' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    PF

    ''' <summary>
    ''' <para>'PP' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    PP

    ''' <summary>
    ''' <para>'PR' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    PR

    ''' <summary>
    ''' <para>'PS' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    PS

    ''' <summary>
    ''' <para>'RE' -("Expediente Reabierto")</para>
    ''' </summary>
    ''' <remarks></remarks>
    RE

    ''' <summary>
    ''' <para>'RP' -("En Proceso de Tramitación")</para>
    ''' </summary>
    ''' <remarks></remarks>
    RP

    ''' <summary>
    ''' <para>'ST' -("Sin hechos Determinantes")</para>
    ''' </summary>
    ''' <remarks></remarks>
    ST

    ''' <summary>
    ''' <para>'NI' -("Sin Indemnización")</para>
    ''' </summary>
    ''' <remarks></remarks>
    NI

    ''' <summary>
    ''' <para>'IN' -("Sólo Indemnización")</para>
    ''' </summary>
    ''' <remarks></remarks>
    [IN]
End Enum

''' <summary>
''' <para>Restricciones para <see cref="claves_anulacionpoliza"/></para>
''' <list type="bullet">
''' <item>'AC' -("Anulación por Cambio de Condiciones")></item>
''' <item>'ER' -("Anulación por Error en los Datos")></item>
''' <item>'EX' -("Experiencia Desfavorable")></item>
''' <item>'FA' -("Agravación Especial del Riesgo")></item>
''' <item>'IM' Impago de Prima</item>
''' <item>'MN' Muerte del Asegurado</item>
''' <item>'RE' Reconstrucción del Bien Asegurado</item>
''' <item>'RP' Anulación por Reducción de Capital sin Reducción de Prima</item>
''' <item>'SI' Siniestro</item>
''' <item>'TR' -("Otro Motivo")></item>
''' </list>
''' </summary>
''' <remarks></remarks>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 XmlType(Namespace:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Enum claves_anulacionpoliza

    ''' <summary>
    ''' <para>'AC' -("Anulación por Cambio de Condiciones")</para>
    ''' </summary>
    ''' <remarks></remarks>
    AC

    ''' <summary>
    ''' <para>'ER' -("Anulación por Error en los Datos")</para>
    ''' </summary>
    ''' <remarks></remarks>
    ER

    ''' <summary>
    ''' <para>'EX' -("Experiencia Desfavorable")</para>
    ''' </summary>
    ''' <remarks></remarks>
    EX

    ''' <summary>
    ''' <para>'FA' -("Agravación Especial del Riesgo")</para>
    ''' </summary>
    ''' <remarks></remarks>
    FA

    ''' <summary>
    ''' <para>'IM' Impago de Prima</para>
    ''' </summary>
    ''' <remarks></remarks>
    IM

    ''' <summary>
    ''' <para>'MN' Muerte del Asegurado</para>
    ''' </summary>
    ''' <remarks></remarks>
    MN

    ''' <summary>
    ''' <para>'RE' Reconstrucción del Bien Asegurado</para>
    ''' </summary>
    ''' <remarks></remarks>
    RE

    ''' <summary>
    ''' <para>'RP' Anulación por Reducción de Capital sin Reducción de Prima</para>
    ''' </summary>
    ''' <remarks></remarks>
    RP

    ''' <summary>
    ''' <para>'SI' Siniestro</para>
    ''' </summary>
    ''' <remarks></remarks>
    SI

    ''' <summary>
    ''' <para>'TR' -("Otro Motivo")</para>
    ''' </summary>
    ''' <remarks></remarks>
    TR

    ''' <summary>
    ''' Written as the text NI. As the last member, it takes the next implicit number after TR, so
    ''' the numeric values of the earlier members are unchanged.
    ''' </summary>
    NI
End Enum
