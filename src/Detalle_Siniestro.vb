' Defines a tree of plain data classes that XmlSerializer maps to and from XML: each public
' property becomes a child element named after the property, and the classes hold values only,
' with no logic of their own. Data nests downward. The two party types hold vehicle or other
' involvement, injury counts, assistance entries and a contact person, and those hold vehicles,
' accessories, damages and people. Optional value-type members come paired with a Boolean
' ...Specified property. XmlSerializer reads that flag to decide whether to write the value and
' sets it when the element is present on reading, so callers must set both. Option Strict Off
' allows implicit narrowing conversions and late binding anywhere in the file.
Option Strict Off

''' <summary>
''' Serializable enables runtime serialization of the instance fields. XmlTypeAttribute places the
''' type in the XML namespace shared by every class here, so XML in another namespace will not bind
''' to these properties. DebuggerStepThrough makes the debugger step over the trivial accessors
''' instead of into them.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_situacionsiniestro
    
    ''' <summary>
    ''' UInt32 holds 0 to 4294967295, so a negative or oversized number in incoming XML makes
    ''' deserialization fail rather than wrap.
    ''' </summary>
    Private numeroOrdenField As System.UInt32
    
    ''' <summary>
    ''' A new instance starts with this flag False, so NumeroOrden is left out of the XML until a
    ''' caller also sets NumeroOrdenSpecified to True.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' This enum has no Specified partner, so its element is always written. An instance whose
    ''' value was never assigned writes the enum's default value.
    ''' </summary>
    Private situacionSiniestroField As claves_situacionsiniestro
    
    ''' <summary>
    ''' No Specified flag, so the date is always written, and an unassigned value goes out as
    ''' DateTime.MinValue.
    ''' </summary>
    Private fechaSituacionField As System.DateTime
    
    ''' <summary>
    ''' Reference-typed members left as Nothing are omitted from the output instead of being written
    ''' as empty elements.
    ''' </summary>
    Private descripcionSituacionField As String
    
    ''' <summary>
    ''' No XmlElementAttribute is given, so the element name is the property name: renaming the
    ''' property renames the element and breaks reading of existing XML.
    ''' </summary>
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer still finds it by the
    ''' &lt;Member&gt;Specified naming pattern, skips NumeroOrden when it is False and sets it to
    ''' True when the element is read. Example: NumeroOrden = 3 with this flag False produces no
    ''' NumeroOrden element at all.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property SituacionSiniestro() As claves_situacionsiniestro
        Get
            Return Me.situacionSiniestroField
        End Get
        Set
            Me.situacionSiniestroField = value
        End Set
    End Property
    
    Public Property FechaSituacion() As System.DateTime
        Get
            Return Me.fechaSituacionField
        End Get
        Set
            Me.fechaSituacionField = value
        End Set
    End Property
    
    Public Property DescripcionSituacion() As String
        Get
            Return Me.descripcionSituacionField
        End Get
        Set
            Me.descripcionSituacionField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same members as tipo_contrario, except that IdRiesgo comes first here where
''' tipo_contrario has DatosPoliza. The nested classes are the same in both, so one routine can fill
''' the shared parts of either.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_asegurado
    
    ''' <summary>
    ''' Plain string with no flag: written when non-Nothing, omitted when Nothing.
    ''' </summary>
    Private idRiesgoField As String
    
    Private responsabilidadField As claves_responsabilidad
    
    ''' <summary>
    ''' Lets Responsabilidad be absent from the XML. Without it, the enum would always be written
    ''' with whatever value it holds.
    ''' </summary>
    Private responsabilidadFieldSpecified As Boolean
    
    ''' <summary>
    ''' ImplicadoAutos and ImplicadoDiversos are independent references, and nothing here stops both
    ''' from being set. Any rule that allows only one must be kept by the code that fills this
    ''' object.
    ''' </summary>
    Private implicadoAutosField As tipo_implicadoautos
    
    Private implicadoDiversosField As tipo_implicadodiversos
    
    ''' <summary>
    ''' A single nested object, not a list: setting it again replaces the previous reference.
    ''' </summary>
    Private lesionadosField As tipo_lesionados
    
    ''' <summary>
    ''' A Nothing array drops the Asistencias wrapper element entirely. An empty array writes an
    ''' empty wrapper. Each entry becomes one child element named by the attribute on the property.
    ''' </summary>
    Private asistenciasField() As tipo_asistencia
    
    Private personaContactoField As tipo_personacontacto
    
    Public Property IdRiesgo() As String
        Get
            Return Me.idRiesgoField
        End Get
        Set
            Me.idRiesgoField = value
        End Set
    End Property
    
    Public Property Responsabilidad() As claves_responsabilidad
        Get
            Return Me.responsabilidadField
        End Get
        Set
            Me.responsabilidadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResponsabilidadSpecified() As Boolean
        Get
            Return Me.responsabilidadFieldSpecified
        End Get
        Set
            Me.responsabilidadFieldSpecified = value
        End Set
    End Property
    
    Public Property ImplicadoAutos() As tipo_implicadoautos
        Get
            Return Me.implicadoAutosField
        End Get
        Set
            Me.implicadoAutosField = value
        End Set
    End Property
    
    Public Property ImplicadoDiversos() As tipo_implicadodiversos
        Get
            Return Me.implicadoDiversosField
        End Get
        Set
            Me.implicadoDiversosField = value
        End Set
    End Property
    
    Public Property Lesionados() As tipo_lesionados
        Get
            Return Me.lesionadosField
        End Get
        Set
            Me.lesionadosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as Asistencia children. With IsNullable False, a Nothing entry in the
    ''' array is not written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Asistencia", IsNullable:=false)>  _
    Public Property Asistencias() As tipo_asistencia()
        Get
            Return Me.asistenciasField
        End Get
        Set
            ' The setter stores the caller's array reference as is, so later changes made through
            ' that array are seen here too.
            Me.asistenciasField = value
        End Set
    End Property
    
    Public Property PersonaContacto() As tipo_personacontacto
        Get
            Return Me.personaContactoField
        End Get
        Set
            Me.personaContactoField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds one vehicle, a trailer given as text, one driver and a list of damages, written in that
''' property order.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_implicadoautos
    
    Private vehiculoField As tipo_vehiculo
    
    ''' <summary>
    ''' Here the trailer is free text. tipo_vehiculo also has a Remolque, but that one is a Boolean
    ''' with a Specified flag. They are separate elements in separate types.
    ''' </summary>
    Private remolqueField As String
    
    Private conductorField As tipo_personafisica
    
    ''' <summary>
    ''' Same DanoSiniestro item element and null/empty handling as in tipo_implicadodiversos, so
    ''' damage lists from both kinds of involvement share one item type.
    ''' </summary>
    Private danosSiniestroField() As tipo_danosiniestro
    
    Public Property Vehiculo() As tipo_vehiculo
        Get
            Return Me.vehiculoField
        End Get
        Set
            Me.vehiculoField = value
        End Set
    End Property
    
    Public Property Remolque() As String
        Get
            Return Me.remolqueField
        End Get
        Set
            Me.remolqueField = value
        End Set
    End Property
    
    Public Property Conductor() As tipo_personafisica
        Get
            Return Me.conductorField
        End Get
        Set
            Me.conductorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("DanoSiniestro", IsNullable:=false)>  _
    Public Property DanosSiniestro() As tipo_danosiniestro()
        Get
            Return Me.danosSiniestroField
        End Get
        Set
            Me.danosSiniestroField = value
        End Set
    End Property
End Class

''' <summary>
''' Most numeric, date and enum members come in value/Specified pairs so they can be absent.
''' ClaseVehiculo is an enum with no flag and is always written. The text members are written only
''' when non-Nothing.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_vehiculo
    
    Private matriculaField As String
    
    ''' <summary>
    ''' No Specified partner, unlike UsoVehiculo, Combustible and CategoriaVehiculo, so this enum
    ''' element is always present in the output.
    ''' </summary>
    Private claseVehiculoField As claves_clasevehiculo
    
    Private marcaField As String
    
    Private modeloField As String
    
    Private versionField As String
    
    Private baseSIETeField As String
    
    Private usoVehiculoField As claves_usovehiculo
    
    Private usoVehiculoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Antiguedad is a DateTime like FechaMatriculacion, and each has its own flag, so either can
    ''' be sent without the other.
    ''' </summary>
    Private antiguedadField As System.DateTime
    
    Private antiguedadFieldSpecified As Boolean
    
    Private fechaMatriculacionField As System.DateTime
    
    Private fechaMatriculacionFieldSpecified As Boolean
    
    Private bastidorField As String
    
    Private combustibleField As claves_combustible
    
    Private combustibleFieldSpecified As Boolean
    
    Private categoriaVehiculoField As claves_categoriavehiculo
    
    Private categoriaVehiculoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Decimal keeps the exact value read from the XML. For example, 1598.5 reads back as 1598.5
    ''' with no binary rounding, unlike Double.
    ''' </summary>
    Private cilindradaField As Decimal
    
    Private cilindradaFieldSpecified As Boolean
    
    Private potenciaField As Decimal
    
    Private potenciaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Seat count as UInt32 paired with PlazasSpecified. An unflagged 0 is omitted, while a flagged
    ''' 0 is written as 0.
    ''' </summary>
    Private plazasField As System.UInt32
    
    Private plazasFieldSpecified As Boolean
    
    Private valorField As Decimal
    
    Private valorFieldSpecified As Boolean
    
    ''' <summary>
    ''' Accessories are written as AccesorioVehiculo items inside an Accesorios wrapper. When the
    ''' array is Nothing, the wrapper is omitted.
    ''' </summary>
    Private accesoriosField() As tipo_accesoriovehiculo
    
    Private colorField As String
    
    Private pMAField As Decimal
    
    Private pMAFieldSpecified As Boolean
    
    ''' <summary>
    ''' Example: Remolque = False with RemolqueSpecified = True writes the element with false. With
    ''' the flag False nothing is written, so false and absent stay distinct.
    ''' </summary>
    Private remolqueField As Boolean
    
    Private remolqueFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free-text registration with no format check: whatever string is assigned is written as is.
    ''' </summary>
    Public Property Matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property
    
    Public Property ClaseVehiculo() As claves_clasevehiculo
        Get
            Return Me.claseVehiculoField
        End Get
        Set
            Me.claseVehiculoField = value
        End Set
    End Property
    
    Public Property Marca() As String
        Get
            Return Me.marcaField
        End Get
        Set
            Me.marcaField = value
        End Set
    End Property
    
    Public Property Modelo() As String
        Get
            Return Me.modeloField
        End Get
        Set
            Me.modeloField = value
        End Set
    End Property
    
    Public Property Version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    Public Property BaseSIETe() As String
        Get
            Return Me.baseSIETeField
        End Get
        Set
            Me.baseSIETeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Setting UsoVehiculo alone is not enough to send it; UsoVehiculoSpecified must also be True.
    ''' </summary>
    Public Property UsoVehiculo() As claves_usovehiculo
        Get
            Return Me.usoVehiculoField
        End Get
        Set
            Me.usoVehiculoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property UsoVehiculoSpecified() As Boolean
        Get
            Return Me.usoVehiculoFieldSpecified
        End Get
        Set
            Me.usoVehiculoFieldSpecified = value
        End Set
    End Property
    
    Public Property Antiguedad() As System.DateTime
        Get
            Return Me.antiguedadField
        End Get
        Set
            Me.antiguedadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property AntiguedadSpecified() As Boolean
        Get
            Return Me.antiguedadFieldSpecified
        End Get
        Set
            Me.antiguedadFieldSpecified = value
        End Set
    End Property
    
    Public Property FechaMatriculacion() As System.DateTime
        Get
            Return Me.fechaMatriculacionField
        End Get
        Set
            Me.fechaMatriculacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaMatriculacionSpecified() As Boolean
        Get
            Return Me.fechaMatriculacionFieldSpecified
        End Get
        Set
            Me.fechaMatriculacionFieldSpecified = value
        End Set
    End Property
    
    Public Property Bastidor() As String
        Get
            Return Me.bastidorField
        End Get
        Set
            Me.bastidorField = value
        End Set
    End Property
    
    Public Property Combustible() As claves_combustible
        Get
            Return Me.combustibleField
        End Get
        Set
            Me.combustibleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CombustibleSpecified() As Boolean
        Get
            Return Me.combustibleFieldSpecified
        End Get
        Set
            Me.combustibleFieldSpecified = value
        End Set
    End Property
    
    Public Property CategoriaVehiculo() As claves_categoriavehiculo
        Get
            Return Me.categoriaVehiculoField
        End Get
        Set
            Me.categoriaVehiculoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CategoriaVehiculoSpecified() As Boolean
        Get
            Return Me.categoriaVehiculoFieldSpecified
        End Get
        Set
            Me.categoriaVehiculoFieldSpecified = value
        End Set
    End Property
    
    Public Property Cilindrada() As Decimal
        Get
            Return Me.cilindradaField
        End Get
        Set
            Me.cilindradaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CilindradaSpecified() As Boolean
        Get
            Return Me.cilindradaFieldSpecified
        End Get
        Set
            Me.cilindradaFieldSpecified = value
        End Set
    End Property
    
    Public Property Potencia() As Decimal
        Get
            Return Me.potenciaField
        End Get
        Set
            Me.potenciaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PotenciaSpecified() As Boolean
        Get
            Return Me.potenciaFieldSpecified
        End Get
        Set
            Me.potenciaFieldSpecified = value
        End Set
    End Property
    
    Public Property Plazas() As System.UInt32
        Get
            Return Me.plazasField
        End Get
        Set
            Me.plazasField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PlazasSpecified() As Boolean
        Get
            Return Me.plazasFieldSpecified
        End Get
        Set
            Me.plazasFieldSpecified = value
        End Set
    End Property
    
    Public Property Valor() As Decimal
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValorSpecified() As Boolean
        Get
            Return Me.valorFieldSpecified
        End Get
        Set
            Me.valorFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each non-Nothing entry becomes an AccesorioVehiculo element. The attribute changes only the
    ''' item name, not the wrapper name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("AccesorioVehiculo", IsNullable:=false)>  _
    Public Property Accesorios() As tipo_accesoriovehiculo()
        Get
            Return Me.accesoriosField
        End Get
        Set
            Me.accesoriosField = value
        End Set
    End Property
    
    Public Property Color() As String
        Get
            Return Me.colorField
        End Get
        Set
            Me.colorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decimal paired with PMASpecified, so a zero mass can be sent explicitly or left out.
    ''' </summary>
    Public Property PMA() As Decimal
        Get
            Return Me.pMAField
        End Get
        Set
            Me.pMAField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PMASpecified() As Boolean
        Get
            Return Me.pMAFieldSpecified
        End Get
        Set
            Me.pMAFieldSpecified = value
        End Set
    End Property
    
    Public Property Remolque() As Boolean
        Get
            Return Me.remolqueField
        End Get
        Set
            Me.remolqueField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RemolqueSpecified() As Boolean
        Get
            Return Me.remolqueFieldSpecified
        End Get
        Set
            Me.remolqueFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Only NumeroOrden is optional. Valor has no flag, so it is always written and shows 0 when never
''' assigned.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_accesoriovehiculo
    
    Private numeroOrdenField As System.UInt32
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private descripcionAccesorioField As String
    
    ''' <summary>
    ''' Decimal without a Specified partner: always serialized, with 0 as the default.
    ''' </summary>
    Private valorField As Decimal
    
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property DescripcionAccesorio() As String
        Get
            Return Me.descripcionAccesorioField
        End Get
        Set
            Me.descripcionAccesorioField = value
        End Set
    End Property
    
    Public Property Valor() As Decimal
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
        End Set
    End Property
End Class

''' <summary>
''' One damage entry. NumeroOrden can be left out, ValorDano is always written (0 by default), and
''' DescripcionDano and EstadoDano are plain text omitted when Nothing.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_danosiniestro
    
    Private numeroOrdenField As System.UInt32
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private descripcionDanoField As String
    
    ''' <summary>
    ''' No flag, so a damage with no known amount still goes out with 0 rather than without the
    ''' element.
    ''' </summary>
    Private valorDanoField As Decimal
    
    Private estadoDanoField As String
    
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property DescripcionDano() As String
        Get
            Return Me.descripcionDanoField
        End Get
        Set
            Me.descripcionDanoField = value
        End Set
    End Property
    
    Public Property ValorDano() As Decimal
        Get
            Return Me.valorDanoField
        End Get
        Set
            Me.valorDanoField = value
        End Set
    End Property
    
    Public Property EstadoDano() As String
        Get
            Return Me.estadoDanoField
        End Get
        Set
            Me.estadoDanoField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds non-vehicle involvement: an address, an activity, a free-text description and the same
''' damage list type that vehicle involvement uses.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_implicadodiversos
    
    Private domicilioField As tipo_domicilio
    
    Private actividadField As tipo_actividad
    
    Private descripcionField As String
    
    ''' <summary>
    ''' Written as DanoSiniestro items within a DanosSiniestro wrapper, with the same null and empty
    ''' rules as the other arrays here.
    ''' </summary>
    Private danosSiniestroField() As tipo_danosiniestro
    
    Public Property Domicilio() As tipo_domicilio
        Get
            Return Me.domicilioField
        End Get
        Set
            Me.domicilioField = value
        End Set
    End Property
    
    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set
            Me.actividadField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("DanoSiniestro", IsNullable:=false)>  _
    Public Property DanosSiniestro() As tipo_danosiniestro()
        Get
            Return Me.danosSiniestroField
        End Get
        Set
            Me.danosSiniestroField = value
        End Set
    End Property
End Class

''' <summary>
''' Numero has no Specified partner, so it is always written, 0 when unset. Only one
''' LesionadoVehiculo object is held, not a list.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_lesionados
    
    ''' <summary>
    ''' Always present in the XML, so callers should assign it even when there are no injured.
    ''' </summary>
    Private numeroField As System.UInt32
    
    Private lesionadoVehiculoField As tipo_lesionadovehiculo
    
    Public Property Numero() As System.UInt32
        Get
            Return Me.numeroField
        End Get
        Set
            Me.numeroField = value
        End Set
    End Property
    
    Public Property LesionadoVehiculo() As tipo_lesionadovehiculo
        Get
            Return Me.lesionadoVehiculoField
        End Get
        Set
            Me.lesionadoVehiculoField = value
        End Set
    End Property
End Class

<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_lesionadovehiculo
    
    ''' <summary>
    ''' Enum with no flag, always written alongside the count in Número.
    ''' </summary>
    Private condicionField As claves_condicion
    
    ''' <summary>
    ''' The accented name is also the XML element name, so it differs from Numero in
    ''' tipo_lesionados. Dropping the accent would change which element is read and written.
    ''' </summary>
    Private númeroField As System.UInt32
    
    Public Property Condicion() As claves_condicion
        Get
            Return Me.condicionField
        End Get
        Set
            Me.condicionField = value
        End Set
    End Property
    
    Public Property Número() As System.UInt32
        Get
            Return Me.númeroField
        End Get
        Set
            Me.númeroField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs one acting figure with a description. Arrays of this type appear as Asistencia items in
''' both party types.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_asistencia
    
    ''' <summary>
    ''' Uses the same figure type as tipo_accionsiniestro.FigurasAccion, so an order number, a class
    ''' and person data can be attached.
    ''' </summary>
    Private asistenteField As tipo_figuraaccion
    
    Private descripcionField As String
    
    Public Property Asistente() As tipo_figuraaccion
        Get
            Return Me.asistenteField
        End Get
        Set
            Me.asistenteField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' The figure type used by assistance entries and action entries. Only NumeroOrden is optional;
''' ClaseFigura, an enum with no flag, is always written.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_figuraaccion
    
    Private numeroOrdenField As System.UInt32
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private claseFiguraField As claves_figuraaccion
    
    ''' <summary>
    ''' Person data as a tipo_persona reference, omitted from the XML when Nothing.
    ''' </summary>
    Private datosFiguraField As tipo_persona
    
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property ClaseFigura() As claves_figuraaccion
        Get
            Return Me.claseFiguraField
        End Get
        Set
            Me.claseFiguraField = value
        End Set
    End Property
    
    Public Property DatosFigura() As tipo_persona
        Get
            Return Me.datosFiguraField
        End Get
        Set
            Me.datosFiguraField = value
        End Set
    End Property
End Class

''' <summary>
''' A physical person plus free-text remarks. Both are references, so an empty contact writes an
''' element with no children.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_personacontacto
    
    Private personaField As tipo_personafisica
    
    Private observacionesField As String
    
    Public Property Persona() As tipo_personafisica
        Get
            Return Me.personaField
        End Get
        Set
            Me.personaField = value
        End Set
    End Property
    
    Public Property Observaciones() As String
        Get
            Return Me.observacionesField
        End Get
        Set
            Me.observacionesField = value
        End Set
    End Property
End Class

''' <summary>
''' Mirrors tipo_asegurado except that it opens with DatosPoliza instead of IdRiesgo. The remaining
''' elements come in the same order and use the same nested types.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_contrario
    
    ''' <summary>
    ''' Groups the other party's entity code, entity name and policy identifier. Leaving it Nothing
    ''' omits all three.
    ''' </summary>
    Private datosPolizaField As tipo_polizacontrario
    
    Private responsabilidadField As claves_responsabilidad
    
    Private responsabilidadFieldSpecified As Boolean
    
    Private implicadoAutosField As tipo_implicadoautos
    
    Private implicadoDiversosField As tipo_implicadodiversos
    
    Private lesionadosField As tipo_lesionados
    
    Private asistenciasField() As tipo_asistencia
    
    Private personaContactoField As tipo_personacontacto
    
    Public Property DatosPoliza() As tipo_polizacontrario
        Get
            Return Me.datosPolizaField
        End Get
        Set
            Me.datosPolizaField = value
        End Set
    End Property
    
    Public Property Responsabilidad() As claves_responsabilidad
        Get
            Return Me.responsabilidadField
        End Get
        Set
            Me.responsabilidadField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ResponsabilidadSpecified() As Boolean
        Get
            Return Me.responsabilidadFieldSpecified
        End Get
        Set
            Me.responsabilidadFieldSpecified = value
        End Set
    End Property
    
    Public Property ImplicadoAutos() As tipo_implicadoautos
        Get
            Return Me.implicadoAutosField
        End Get
        Set
            Me.implicadoAutosField = value
        End Set
    End Property
    
    Public Property ImplicadoDiversos() As tipo_implicadodiversos
        Get
            Return Me.implicadoDiversosField
        End Get
        Set
            Me.implicadoDiversosField = value
        End Set
    End Property
    
    Public Property Lesionados() As tipo_lesionados
        Get
            Return Me.lesionadosField
        End Get
        Set
            Me.lesionadosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Asistencia", IsNullable:=false)>  _
    Public Property Asistencias() As tipo_asistencia()
        Get
            Return Me.asistenciasField
        End Get
        Set
            Me.asistenciasField = value
        End Set
    End Property
    
    Public Property PersonaContacto() As tipo_personacontacto
        Get
            Return Me.personaContactoField
        End Get
        Set
            Me.personaContactoField = value
        End Set
    End Property
End Class

''' <summary>
''' Three reference members with no Specified flags, each written only when non-Nothing.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_polizacontrario
    
    ''' <summary>
    ''' Entity code as a tipo_codigosid object rather than a string, so it serializes as a nested
    ''' element.
    ''' </summary>
    Private codigoEntidadField As tipo_codigosid
    
    Private nombreEntidadField As String
    
    Private idPolizaField As String
    
    Public Property CodigoEntidad() As tipo_codigosid
        Get
            Return Me.codigoEntidadField
        End Get
        Set
            Me.codigoEntidadField = value
        End Set
    End Property
    
    Public Property NombreEntidad() As String
        Get
            Return Me.nombreEntidadField
        End Get
        Set
            Me.nombreEntidadField = value
        End Set
    End Property
    
    Public Property IdPoliza() As String
        Get
            Return Me.idPolizaField
        End Get
        Set
            Me.idPolizaField = value
        End Set
    End Property
End Class

''' <summary>
''' Authority record with an always-written enum class, a description and a report identifier. Both
''' strings are omitted when Nothing.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_autoridad
    
    Private claseAutoridadField As claves_claseautoridad
    
    Private descripcionField As String
    
    Private idInformeField As String
    
    Public Property ClaseAutoridad() As claves_claseautoridad
        Get
            Return Me.claseAutoridadField
        End Get
        Set
            Me.claseAutoridadField = value
        End Set
    End Property
    
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
    
    Public Property IdInforme() As String
        Get
            Return Me.idInformeField
        End Get
        Set
            Me.idInformeField = value
        End Set
    End Property
End Class

''' <summary>
''' One action on the claim. Only NumeroOrden is optional. AccionSiniestro, FechaAccion and
''' SituacionAccion have no flags, so they are always written, with enum defaults or
''' DateTime.MinValue when unassigned.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_accionsiniestro
    
    Private numeroOrdenField As System.UInt32
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private accionSiniestroField As claves_accionsiniestro
    
    ''' <summary>
    ''' Always serialized: an action built without assigning a date still carries DateTime.MinValue.
    ''' </summary>
    Private fechaAccionField As System.DateTime
    
    Private descripcionAccionField As String
    
    Private situacionAccionField As claves_situacionaccion
    
    ''' <summary>
    ''' ClaseIdAccion and IdAccion are separate strings, and each is omitted independently when
    ''' Nothing.
    ''' </summary>
    Private claseIdAccionField As String
    
    Private idAccionField As String
    
    ''' <summary>
    ''' Each entry is written as a FiguraAccion item inside a FigurasAccion wrapper.
    ''' </summary>
    Private figurasAccionField() As tipo_figuraaccion
    
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property AccionSiniestro() As claves_accionsiniestro
        Get
            Return Me.accionSiniestroField
        End Get
        Set
            Me.accionSiniestroField = value
        End Set
    End Property
    
    Public Property FechaAccion() As System.DateTime
        Get
            Return Me.fechaAccionField
        End Get
        Set
            Me.fechaAccionField = value
        End Set
    End Property
    
    Public Property DescripcionAccion() As String
        Get
            Return Me.descripcionAccionField
        End Get
        Set
            Me.descripcionAccionField = value
        End Set
    End Property
    
    Public Property SituacionAccion() As claves_situacionaccion
        Get
            Return Me.situacionAccionField
        End Get
        Set
            Me.situacionAccionField = value
        End Set
    End Property
    
    Public Property ClaseIdAccion() As String
        Get
            Return Me.claseIdAccionField
        End Get
        Set
            Me.claseIdAccionField = value
        End Set
    End Property
    
    Public Property IdAccion() As String
        Get
            Return Me.idAccionField
        End Get
        Set
            Me.idAccionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("FiguraAccion", IsNullable:=false)>  _
    Public Property FigurasAccion() As tipo_figuraaccion()
        Get
            Return Me.figurasAccionField
        End Get
        Set
            Me.figurasAccionField = value
        End Set
    End Property
End Class

''' <summary>
''' Just an optional order number and an always-written enum for the agreement.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_convenio
    
    Private numeroOrdenField As System.UInt32
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private convenioSiniestroField As claves_convenio
    
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property ConvenioSiniestro() As claves_convenio
        Get
            Return Me.convenioSiniestroField
        End Get
        Set
            Me.convenioSiniestroField = value
        End Set
    End Property
End Class

''' <summary>
''' One payment. FechaPago, FechaLiquidacion and ImportePago have no flags and are always written,
''' so an unset payment shows DateTime.MinValue dates and a 0 amount. Recipients and covered items
''' are separate lists.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_pagosiniestro
    
    Private numeroOrdenField As System.UInt32
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private fechaPagoField As System.DateTime
    
    Private fechaLiquidacionField As System.DateTime
    
    ''' <summary>
    ''' Decimal amount with no Specified partner, written even when 0.
    ''' </summary>
    Private importePagoField As Decimal
    
    Private descripcionPagoField As String
    
    ''' <summary>
    ''' Payment method as a nested tipo_formapago object, left out when Nothing.
    ''' </summary>
    Private formaPagoField As tipo_formapago
    
    ''' <summary>
    ''' Recipients are written as Figura items inside ReceptoresPago. A Nothing array drops the
    ''' wrapper, and an empty one writes it with no items.
    ''' </summary>
    Private receptoresPagoField() As tipo_figura
    
    ''' <summary>
    ''' Covered items are written as Cobertura items inside CoberturasIndemnizadas, with the same
    ''' null and empty handling as ReceptoresPago.
    ''' </summary>
    Private coberturasIndemnizadasField() As tipo_cobertura
    
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property FechaPago() As System.DateTime
        Get
            Return Me.fechaPagoField
        End Get
        Set
            Me.fechaPagoField = value
        End Set
    End Property
    
    Public Property FechaLiquidacion() As System.DateTime
        Get
            Return Me.fechaLiquidacionField
        End Get
        Set
            Me.fechaLiquidacionField = value
        End Set
    End Property
    
    Public Property ImportePago() As Decimal
        Get
            Return Me.importePagoField
        End Get
        Set
            Me.importePagoField = value
        End Set
    End Property
    
    Public Property DescripcionPago() As String
        Get
            Return Me.descripcionPagoField
        End Get
        Set
            Me.descripcionPagoField = value
        End Set
    End Property
    
    Public Property FormaPago() As tipo_formapago
        Get
            Return Me.formaPagoField
        End Get
        Set
            Me.formaPagoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Figura", IsNullable:=false)>  _
    Public Property ReceptoresPago() As tipo_figura()
        Get
            Return Me.receptoresPagoField
        End Get
        Set
            Me.receptoresPagoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Cobertura", IsNullable:=false)>  _
    Public Property CoberturasIndemnizadas() As tipo_cobertura()
        Get
            Return Me.coberturasIndemnizadasField
        End Get
        Set
            Me.coberturasIndemnizadasField = value
        End Set
    End Property
End Class

''' <summary>
''' Like tipo_figuraaccion but classified by claves_figura. DatosFigura is declared before
''' ClaseFigura here, and XmlSerializer writes members in declaration order, so the two figure types
''' emit those elements in opposite order.
''' </summary>
<Serializable(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_figura
    
    Private numeroOrdenField As System.UInt32
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private datosFiguraField As tipo_persona
    
    ''' <summary>
    ''' Enum with no Specified partner, so it is always written after DatosFigura.
    ''' </summary>
    Private claseFiguraField As claves_figura
    
    Public Property NumeroOrden() As System.UInt32
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    Public Property DatosFigura() As tipo_persona
        Get
            Return Me.datosFiguraField
        End Get
        Set
            Me.datosFiguraField = value
        End Set
    End Property
    
    Public Property ClaseFigura() As claves_figura
        Get
            Return Me.claseFiguraField
        End Get
        Set
            Me.claseFiguraField = value
        End Set
    End Property
End Class
