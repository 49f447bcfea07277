' Plain data classes that XmlSerializer maps to and from XML elements, all placed in one shared
' XML namespace by their XmlType attribute. The composite classes tipo_riesgovida,
' tipo_riesgotransportes, tipo_riesgoRC, tipo_otrosdanos and tipo_riesgosalud hold references to
' the smaller classes or to arrays of them, so serializing one root object writes a nested element
' tree. No class holds logic: each property only reads or writes its private backing field. Each
' optional value-type member comes with an XmlIgnore Boolean named after it plus Specified, and
' the serializer writes the element only while that flag is True. Callers must therefore set both
' the value and its flag.
#Region "Tipos Asociados A Riesgos"
#Region "Asociados A Vida"
''' <summary>
''' Loan data nested under tipo_riesgovida.Prestamo. The attributes place the type in the shared
''' namespace, mark every private field, flags included, as serializable, and make the debugger step
''' over the accessors. Decimal, enum and UInteger members can't be Nothing, so each has a Specified
''' flag. The String and tipo_persona members need no flag, because Nothing already means the
''' element is left out.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_prestamo

    Private numeroPrestamoField As String

    Private descripcionPrestamoField As String

    ''' <summary>
    ''' Reference to another class. While Nothing, no TitularPrestamo element is written; once set,
    ''' that object's own members are nested under it.
    ''' </summary>
    Private titularPrestamoField As tipo_persona

    ''' <summary>
    ''' Starts at 0 on construction, so a stored 0 and a value never set look the same here; only
    ''' contratacionFieldSpecified tells them apart in the XML.
    ''' </summary>
    Private contratacionField As Decimal

    ''' <summary>
    ''' Presence flag for Contratacion. It stays False until a caller sets it, or the deserializer
    ''' finds the element, and while False the amount is not written even if it is non-zero.
    ''' </summary>
    Private contratacionFieldSpecified As Boolean

    Private importeInicialField As Decimal

    Private importeInicialFieldSpecified As Boolean

    Private importeNominalField As Decimal

    Private importeNominalFieldSpecified As Boolean

    Private cuotaInicialField As Decimal

    Private cuotaInicialFieldSpecified As Boolean

    Private unidadDuracionField As claves_duracionprestamo

    Private unidadDuracionFieldSpecified As Boolean

    Private duracionPrestamoField As UInteger

    Private duracionPrestamoFieldSpecified As Boolean

    Private clasePrestamoField As String

    Private entidadBancariaField As String

    Private bICField As String

    Public Property NumeroPrestamo() As String
        Get
            Return Me.numeroPrestamoField
        End Get
        Set(value As String)
            Me.numeroPrestamoField = value
        End Set
    End Property

    Public Property DescripcionPrestamo() As String
        Get
            Return Me.descripcionPrestamoField
        End Get
        Set(value As String)
            Me.descripcionPrestamoField = value
        End Set
    End Property

    Public Property TitularPrestamo() As tipo_persona
        Get
            Return Me.titularPrestamoField
        End Get
        Set(value As tipo_persona)
            Me.titularPrestamoField = value
        End Set
    End Property

    Public Property Contratacion() As Decimal
        Get
            Return Me.contratacionField
        End Get
        Set(value As Decimal)
            ' Assigning the amount leaves ContratacionSpecified untouched, so a value set without
            ' also setting the flag is dropped from the output without any error.
            Me.contratacionField = value
        End Set
    End Property

    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognizes the
    ''' member-name-plus-Specified pattern and uses this property both to decide whether
    ''' Contratacion is written and to report, after reading, whether it was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ContratacionSpecified() As Boolean
        Get
            Return Me.contratacionFieldSpecified
        End Get
        Set(value As Boolean)
            ' Only the flag changes here. Turning it False keeps the old amount in memory, so the
            ' amount reappears in the output if the flag is set True again.
            Me.contratacionFieldSpecified = value
        End Set
    End Property

    Public Property ImporteInicial() As Decimal
        Get
            Return Me.importeInicialField
        End Get
        Set(value As Decimal)
            Me.importeInicialField = value
        End Set
    End Property

    ''' <summary>
    ''' Example: ImporteInicial = 1500.50 with this flag left False writes no ImporteInicial
    ''' element. Setting it True writes the element containing 1500.50. On reading, it becomes True
    ''' only when that element exists.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ImporteInicialSpecified() As Boolean
        Get
            Return Me.importeInicialFieldSpecified
        End Get
        Set(value As Boolean)
            Me.importeInicialFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Decimal keeps the exact digits assigned, so 1500.50 round-trips as written rather than as a
    ''' binary approximation. No range or sign check happens here.
    ''' </summary>
    Public Property ImporteNominal() As Decimal
        Get
            Return Me.importeNominalField
        End Get
        Set(value As Decimal)
            Me.importeNominalField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ImporteNominalSpecified() As Boolean
        Get
            Return Me.importeNominalFieldSpecified
        End Get
        Set(value As Boolean)
            Me.importeNominalFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Same pairing rule as the other amounts: CuotaInicialSpecified must also be True for this
    ''' value to reach the XML.
    ''' </summary>
    Public Property CuotaInicial() As Decimal
        Get
            Return Me.cuotaInicialField
        End Get
        Set(value As Decimal)
            Me.cuotaInicialField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property CuotaInicialSpecified() As Boolean
        Get
            Return Me.cuotaInicialFieldSpecified
        End Get
        Set(value As Boolean)
            Me.cuotaInicialFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Enum value that holds the enum's zero value until it is assigned. It is written only while
    ''' UnidadDuracionSpecified is True.
    ''' </summary>
    Public Property UnidadDuracion() As claves_duracionprestamo
        Get
            Return Me.unidadDuracionField
        End Get
        Set(value As claves_duracionprestamo)
            Me.unidadDuracionField = value
        End Set
    End Property

    ''' <summary>
    ''' Independent of DuracionPrestamoSpecified. Either member of the unit/number pair can be
    ''' emitted without the other, because nothing in this class links the two flags.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property UnidadDuracionSpecified() As Boolean
        Get
            Return Me.unidadDuracionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.unidadDuracionFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' UInteger, so no negative duration can be stored. XmlSerializer maps it to xs:unsignedInt,
    ''' and reading a negative value, or one above 4294967295, fails during deserialization.
    ''' </summary>
    Public Property DuracionPrestamo() As UInteger
        Get
            Return Me.duracionPrestamoField
        End Get
        Set(value As UInteger)
            Me.duracionPrestamoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property DuracionPrestamoSpecified() As Boolean
        Get
            Return Me.duracionPrestamoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.duracionPrestamoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Free-text member. No list of allowed values is enforced here, and an empty string still
    ''' produces an empty element rather than none.
    ''' </summary>
    Public Property ClasePrestamo() As String
        Get
            Return Me.clasePrestamoField
        End Get
        Set(value As String)
            Me.clasePrestamoField = value
        End Set
    End Property

    Public Property EntidadBancaria() As String
        Get
            Return Me.entidadBancariaField
        End Get
        Set(value As String)
            Me.entidadBancariaField = value
        End Set
    End Property

    ''' <summary>
    ''' Stored as given, with no length or pattern check in this class.
    ''' </summary>
    Public Property BIC() As String
        Get
            Return Me.bICField
        End Get
        Set(value As String)
            Me.bICField = value
        End Set
    End Property
End Class
#End Region


#Region "Asociados A Otros Riesgos"
''' <summary>
''' Three optional strings and no value types, so there are no Specified flags. Each element appears
''' only when its property isn't Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThrough(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_otrosriesgos

    ''' <summary>
    ''' An IdAplicacion member also appears in tipo_otrosdanos, tipo_riesgovida,
    ''' tipo_riesgotransportes, tipo_riesgosalud and tipo_riesgoRC. Nothing here ties those values
    ''' together or checks their format.
    ''' </summary>
    Private idAplicacionField As String

    Private nombreRiesgoField As String

    Private descripcionRiesgoField As String

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property NombreRiesgo() As String
        Get
            Return Me.nombreRiesgoField
        End Get
        Set(value As String)
            Me.nombreRiesgoField = value
        End Set
    End Property

    Public Property DescripcionRiesgo() As String
        Get
            Return Me.descripcionRiesgoField
        End Get
        Set(value As String)
            Me.descripcionRiesgoField = value
        End Set
    End Property
End Class
#End Region

#End Region
#Region "Asociados Complementarios"
''' <summary>
''' Nested under tipo_otrosdanos.Pecuario. It has four strings and one count, and the count, being
''' the only value type, is the only member with a presence flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_pecuario

    ''' <summary>
    ''' Codes are kept as strings, so leading zeros such as 007 survive serialization unchanged,
    ''' which a numeric type would not allow.
    ''' </summary>
    Private codigoRegimenField As String

    Private descripcionRegimenField As String

    Private codigoClaseAnimalField As String

    Private descripcionClaseAnimalField As String

    ''' <summary>
    ''' Example: NumeroAnimales = 0 with its flag True writes an element containing 0. The same 0
    ''' with the flag False writes nothing, so a reader can tell an explicit zero from a missing
    ''' count.
    ''' </summary>
    Private numeroAnimalesField As UInteger

    Private numeroAnimalesFieldSpecified As Boolean

    Public Property CodigoRegimen() As String
        Get
            Return Me.codigoRegimenField
        End Get
        Set(value As String)
            Me.codigoRegimenField = value
        End Set
    End Property

    Public Property DescripcionRegimen() As String
        Get
            Return Me.descripcionRegimenField
        End Get
        Set(value As String)
            Me.descripcionRegimenField = value
        End Set
    End Property

    Public Property CodigoClaseAnimal() As String
        Get
            Return Me.codigoClaseAnimalField
        End Get
        Set(value As String)
            Me.codigoClaseAnimalField = value
        End Set
    End Property

    Public Property DescripcionClaseAnimal() As String
        Get
            Return Me.descripcionClaseAnimalField
        End Get
        Set(value As String)
            Me.descripcionClaseAnimalField = value
        End Set
    End Property

    ''' <summary>
    ''' Unsigned, so the count can't go below zero. Values above 4294967295 fail when read from XML.
    ''' </summary>
    Public Property NumeroAnimales() As UInteger
        Get
            Return Me.numeroAnimalesField
        End Get
        Set(value As UInteger)
            Me.numeroAnimalesField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property NumeroAnimalesSpecified() As Boolean
        Get
            Return Me.numeroAnimalesFieldSpecified
        End Get
        Set(value As Boolean)
            Me.numeroAnimalesFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Nested under tipo_otrosdanos.Agrario. The location and crop identifiers are text; Superficie and
''' Produccion are the only numbers, and each has its own flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_agrario

    ''' <summary>
    ''' Termino, Poligono and Parcela are separate strings with no combined key or validation. Any
    ''' of them may be Nothing and is then omitted on its own.
    ''' </summary>
    Private terminoField As String

    Private poligonoField As String

    Private parcelaField As String

    Private codigoCultivoField As String

    Private cultivoField As String

    Private codigoVariedadField As String

    Private variedadField As String

    ''' <summary>
    ''' Decimal with no unit or range enforced here. A value such as 12.75 is written exactly, but
    ''' only while SuperficieSpecified is True.
    ''' </summary>
    Private superficieField As Decimal

    Private superficieFieldSpecified As Boolean

    ''' <summary>
    ''' Independent of superficieField. Either number may be sent without the other, since each has
    ''' its own flag.
    ''' </summary>
    Private produccionField As Decimal

    Private produccionFieldSpecified As Boolean

    Public Property Termino() As String
        Get
            Return Me.terminoField
        End Get
        Set(value As String)
            Me.terminoField = value
        End Set
    End Property

    Public Property Poligono() As String
        Get
            Return Me.poligonoField
        End Get
        Set(value As String)
            Me.poligonoField = value
        End Set
    End Property

    Public Property Parcela() As String
        Get
            Return Me.parcelaField
        End Get
        Set(value As String)
            Me.parcelaField = value
        End Set
    End Property

    Public Property CodigoCultivo() As String
        Get
            Return Me.codigoCultivoField
        End Get
        Set(value As String)
            Me.codigoCultivoField = value
        End Set
    End Property

    Public Property Cultivo() As String
        Get
            Return Me.cultivoField
        End Get
        Set(value As String)
            Me.cultivoField = value
        End Set
    End Property

    Public Property CodigoVariedad() As String
        Get
            Return Me.codigoVariedadField
        End Get
        Set(value As String)
            Me.codigoVariedadField = value
        End Set
    End Property

    Public Property Variedad() As String
        Get
            Return Me.variedadField
        End Get
        Set(value As String)
            Me.variedadField = value
        End Set
    End Property

    Public Property Superficie() As Decimal
        Get
            Return Me.superficieField
        End Get
        Set(value As Decimal)
            Me.superficieField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property SuperficieSpecified() As Boolean
        Get
            Return Me.superficieFieldSpecified
        End Get
        Set(value As Boolean)
            Me.superficieFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' Setting Produccion alone has no visible effect on the XML until ProduccionSpecified is also
    ''' set.
    ''' </summary>
    Public Property Produccion() As Decimal
        Get
            Return Me.produccionField
        End Get
        Set(value As Decimal)
            Me.produccionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ProduccionSpecified() As Boolean
        Get
            Return Me.produccionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.produccionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Groups an address, an identifier and optional farm-plot and livestock sub-objects. All four
''' members are references, so any left Nothing is omitted. Nothing prevents Agrario and Pecuario
''' from both being set, or both being empty.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_otrosdanos

    ''' <summary>
    ''' tipo_domicilio comes from elsewhere in the program. While Nothing, no Domicilio element is
    ''' written.
    ''' </summary>
    Private domicilioField As tipo_domicilio

    Private idAplicacionField As String

    Private agrarioField As tipo_agrario

    Private pecuarioField As tipo_pecuario

    Public Property Domicilio() As tipo_domicilio
        Get
            Return Me.domicilioField
        End Get
        Set(value As tipo_domicilio)
            Me.domicilioField = value
        End Set
    End Property

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property Agrario() As tipo_agrario
        Get
            Return Me.agrarioField
        End Get
        Set(value As tipo_agrario)
            Me.agrarioField = value
        End Set
    End Property

    Public Property Pecuario() As tipo_pecuario
        Get
            Return Me.pecuarioField
        End Get
        Set(value As tipo_pecuario)
            Me.pecuarioField = value
        End Set
    End Property
End Class

''' <summary>
''' The largest composite type: a person, identifiers, an optional loan, arrays of machines and
''' vehicles, and a run of Boolean answers. Each answer has its own flag, because a Boolean default
''' of False can't otherwise be told apart from an answer never given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgovida

    ''' <summary>
    ''' While Nothing, the Persona element is left out. This class has no rule that requires it.
    ''' </summary>
    Private personaField As tipo_personafisica

    Private idAplicacionField As String

    Private idEmpleadoField As String

    Private convenioField As String

    Private prestamoField As tipo_prestamo

    ''' <summary>
    ''' Enum member paired with claseSeguroFieldSpecified. Until the flag is True, even an
    ''' explicitly assigned value is not written.
    ''' </summary>
    Private claseSeguroField As claves_claseseguro

    Private claseSeguroFieldSpecified As Boolean

    ''' <summary>
    ''' Unsigned whole number. A value read from XML must fit xs:unsignedInt, or deserialization
    ''' fails.
    ''' </summary>
    Private edadJubilacionField As UInteger

    Private edadJubilacionFieldSpecified As Boolean

    ''' <summary>
    ''' Example: ActividadesRiesgo = False with ActividadesRiesgoSpecified = True writes an element
    ''' containing false. With the flag False, the question is absent altogether. XmlSerializer
    ''' writes Booleans as lowercase true or false.
    ''' </summary>
    Private actividadesRiesgoField As Boolean

    Private actividadesRiesgoFieldSpecified As Boolean

    ''' <summary>
    ''' Not linked to maquinasField in code. UsoMaquinaria may be True with no Maquinas array, or
    ''' False with machines listed, and any consistency rule between them must be enforced by
    ''' callers.
    ''' </summary>
    Private usoMaquinariaField As Boolean

    Private usoMaquinariaFieldSpecified As Boolean

    ''' <summary>
    ''' Array that is Nothing by default. While Nothing, no Maquinas wrapper element is written,
    ''' while an empty array writes an empty wrapper. The array is stored as given, so changes a
    ''' caller makes to it later show up here.
    ''' </summary>
    Private maquinasField As tipo_maquina()

    Private usoVehiculoField As Boolean

    Private usoVehiculoFieldSpecified As Boolean

    ''' <summary>
    ''' Has its own flag, separate from UsoVehiculo, so this answer can be sent whether or not the
    ''' general vehicle answer is.
    ''' </summary>
    Private usoVehiculoPesadoField As Boolean

    Private usoVehiculoPesadoFieldSpecified As Boolean

    ''' <summary>
    ''' Same handling as maquinasField: Nothing omits the wrapper, and an empty array writes an
    ''' empty one.
    ''' </summary>
    Private vehículosField As tipo_vehiculo()

    ''' <summary>
    ''' Each remaining Boolean answer follows the same pattern: the value is written only while its
    ''' own Specified flag is True, and no answer depends on another.
    ''' </summary>
    Private usoHerramientasCorteField As Boolean

    Private usoHerramientasCorteFieldSpecified As Boolean

    Private usoArmasField As Boolean

    Private usoArmasFieldSpecified As Boolean

    Private contactoQuimicosField As Boolean

    Private contactoQuimicosFieldSpecified As Boolean

    Private trabajoAlturaField As Boolean

    Private trabajoAlturaFieldSpecified As Boolean

    Public Property Persona() As tipo_personafisica
        Get
            Return Me.personaField
        End Get
        Set(value As tipo_personafisica)
            Me.personaField = value
        End Set
    End Property

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property IdEmpleado() As String
        Get
            Return Me.idEmpleadoField
        End Get
        Set(value As String)
            Me.idEmpleadoField = value
        End Set
    End Property

    Public Property Convenio() As String
        Get
            Return Me.convenioField
        End Get
        Set(value As String)
            Me.convenioField = value
        End Set
    End Property

    Public Property Prestamo() As tipo_prestamo
        Get
            Return Me.prestamoField
        End Get
        Set(value As tipo_prestamo)
            Me.prestamoField = value
        End Set
    End Property

    Public Property ClaseSeguro() As claves_claseseguro
        Get
            Return Me.claseSeguroField
        End Get
        Set(value As claves_claseseguro)
            Me.claseSeguroField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ClaseSeguroSpecified() As Boolean
        Get
            Return Me.claseSeguroFieldSpecified
        End Get
        Set(value As Boolean)
            Me.claseSeguroFieldSpecified = value
        End Set
    End Property

    Public Property EdadJubilacion() As UInteger
        Get
            Return Me.edadJubilacionField
        End Get
        Set(value As UInteger)
            Me.edadJubilacionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property EdadJubilacionSpecified() As Boolean
        Get
            Return Me.edadJubilacionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.edadJubilacionFieldSpecified = value
        End Set
    End Property

    Public Property ActividadesRiesgo() As Boolean
        Get
            Return Me.actividadesRiesgoField
        End Get
        Set(value As Boolean)
            Me.actividadesRiesgoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ActividadesRiesgoSpecified() As Boolean
        Get
            Return Me.actividadesRiesgoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.actividadesRiesgoFieldSpecified = value
        End Set
    End Property

    Public Property UsoMaquinaria() As Boolean
        Get
            Return Me.usoMaquinariaField
        End Get
        Set(value As Boolean)
            Me.usoMaquinariaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property UsoMaquinariaSpecified() As Boolean
        Get
            Return Me.usoMaquinariaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.usoMaquinariaFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' XmlArrayItem names each child Maquina inside a Maquinas wrapper. IsNullable:=False means a
    ''' Nothing entry in the array is not written as an xsi:nil element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Maquina", IsNullable:=False)>
    Public Property Maquinas() As tipo_maquina()
        Get
            Return Me.maquinasField
        End Get
        Set(value As tipo_maquina())
            Me.maquinasField = value
        End Set
    End Property

    Public Property UsoVehiculo() As Boolean
        Get
            Return Me.usoVehiculoField
        End Get
        Set(value As Boolean)
            Me.usoVehiculoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property UsoVehiculoSpecified() As Boolean
        Get
            Return Me.usoVehiculoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.usoVehiculoFieldSpecified = value
        End Set
    End Property

    Public Property UsoVehiculoPesado() As Boolean
        Get
            Return Me.usoVehiculoPesadoField
        End Get
        Set(value As Boolean)
            Me.usoVehiculoPesadoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property UsoVehiculoPesadoSpecified() As Boolean
        Get
            Return Me.usoVehiculoPesadoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.usoVehiculoPesadoFieldSpecified = value
        End Set
    End Property

    ''' <summary>
    ''' The wrapper element takes the property name exactly as written, accent included, while each
    ''' child is named Vehiculo without one. A reader matching names must use both spellings as they
    ''' stand.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Vehiculo", IsNullable:=False)>
    Public Property Vehículos() As tipo_vehiculo()
        Get
            Return Me.vehículosField
        End Get
        Set(value As tipo_vehiculo())
            Me.vehículosField = value
        End Set
    End Property

    Public Property UsoHerramientasCorte() As Boolean
        Get
            Return Me.usoHerramientasCorteField
        End Get
        Set(value As Boolean)
            Me.usoHerramientasCorteField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property UsoHerramientasCorteSpecified() As Boolean
        Get
            Return Me.usoHerramientasCorteFieldSpecified
        End Get
        Set(value As Boolean)
            Me.usoHerramientasCorteFieldSpecified = value
        End Set
    End Property

    Public Property UsoArmas() As Boolean
        Get
            Return Me.usoArmasField
        End Get
        Set(value As Boolean)
            Me.usoArmasField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property UsoArmasSpecified() As Boolean
        Get
            Return Me.usoArmasFieldSpecified
        End Get
        Set(value As Boolean)
            Me.usoArmasFieldSpecified = value
        End Set
    End Property

    Public Property ContactoQuimicos() As Boolean
        Get
            Return Me.contactoQuimicosField
        End Get
        Set(value As Boolean)
            Me.contactoQuimicosField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ContactoQuimicosSpecified() As Boolean
        Get
            Return Me.contactoQuimicosFieldSpecified
        End Get
        Set(value As Boolean)
            Me.contactoQuimicosFieldSpecified = value
        End Set
    End Property

    Public Property TrabajoAltura() As Boolean
        Get
            Return Me.trabajoAlturaField
        End Get
        Set(value As Boolean)
            Me.trabajoAlturaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property TrabajoAlturaSpecified() As Boolean
        Get
            Return Me.trabajoAlturaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.trabajoAlturaFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Used both as items of tipo_riesgovida.Maquinas and singly as tipo_riesgoRC.Maquina, so any
''' change to its members changes both XML shapes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_maquina

    Private descripcionField As String

    ''' <summary>
    ''' Matricula and Bastidor are stored as text with no pattern or length check, so spaces and
    ''' letters pass through as assigned.
    ''' </summary>
    Private matriculaField As String

    Private bastidorField As String

    Private marcaField As String

    Private modeloField As String

    ''' <summary>
    ''' The only numeric member of this class. It is left out until PMASpecified is set, and no unit
    ''' is stated anywhere in this code.
    ''' </summary>
    Private pMAField As Decimal

    Private pMAFieldSpecified As Boolean

    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set(value As String)
            Me.descripcionField = value
        End Set
    End Property

    Public Property Matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set(value As String)
            Me.matriculaField = value
        End Set
    End Property

    Public Property Bastidor() As String
        Get
            Return Me.bastidorField
        End Get
        Set(value As String)
            Me.bastidorField = value
        End Set
    End Property

    Public Property Marca() As String
        Get
            Return Me.marcaField
        End Get
        Set(value As String)
            Me.marcaField = value
        End Set
    End Property

    Public Property Modelo() As String
        Get
            Return Me.modeloField
        End Get
        Set(value As String)
            Me.modeloField = value
        End Set
    End Property

    Public Property PMA() As Decimal
        Get
            Return Me.pMAField
        End Get
        Set(value As Decimal)
            Me.pMAField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property PMASpecified() As Boolean
        Get
            Return Me.pMAFieldSpecified
        End Get
        Set(value As Boolean)
            Me.pMAFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Nested under tipo_riesgotransportes.Aeronave. It has strings for identity and base, plus two
''' numbers, each with a flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_aeronave

    Private matriculaField As String

    Private marcaField As String

    Private modeloField As String

    ''' <summary>
    ''' A String rather than a number or Date, so this class does no parsing: whatever text is
    ''' assigned is what the AnyoFabricacion element will carry.
    ''' </summary>
    Private anyoFabricacionField As String

    ''' <summary>
    ''' Decimal amount that is written only while ValorCascoSpecified is True. No sign or range
    ''' check happens here.
    ''' </summary>
    Private valorCascoField As Decimal

    Private valorCascoFieldSpecified As Boolean

    ''' <summary>
    ''' Unsigned count. A negative value can't be stored, and XML text that is out of range fails to
    ''' deserialize.
    ''' </summary>
    Private capacidadField As UInteger

    Private capacidadFieldSpecified As Boolean

    Private aeropuertoBaseField As String

    Public Property Matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set(value As String)
            Me.matriculaField = value
        End Set
    End Property

    Public Property Marca() As String
        Get
            Return Me.marcaField
        End Get
        Set(value As String)
            Me.marcaField = value
        End Set
    End Property

    Public Property Modelo() As String
        Get
            Return Me.modeloField
        End Get
        Set(value As String)
            Me.modeloField = value
        End Set
    End Property

    ''' <summary>
    ''' The gYear DataType tells the serializer which schema type the element has. The value stays a
    ''' String, so a year such as 2005 must already be in that form when assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>
    Public Property AnyoFabricacion() As String
        Get
            Return Me.anyoFabricacionField
        End Get
        Set(value As String)
            Me.anyoFabricacionField = value
        End Set
    End Property

    Public Property ValorCasco() As Decimal
        Get
            Return Me.valorCascoField
        End Get
        Set(value As Decimal)
            Me.valorCascoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ValorCascoSpecified() As Boolean
        Get
            Return Me.valorCascoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.valorCascoFieldSpecified = value
        End Set
    End Property

    Public Property Capacidad() As UInteger
        Get
            Return Me.capacidadField
        End Get
        Set(value As UInteger)
            Me.capacidadField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property CapacidadSpecified() As Boolean
        Get
            Return Me.capacidadFieldSpecified
        End Get
        Set(value As Boolean)
            Me.capacidadFieldSpecified = value
        End Set
    End Property

    Public Property AeropuertoBase() As String
        Get
            Return Me.aeropuertoBaseField
        End Get
        Set(value As String)
            Me.aeropuertoBaseField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds two tipo_domicilio references, free-text goods and scope, an enum with a presence flag,
''' and optional vessel and aircraft sub-objects. Nothing checks that Embarcacion or Aeronave agrees
''' with MedioTransporte, and each is written whenever it isn't Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgotransportes

    Private idAplicacionField As String

    ''' <summary>
    ''' Origen and Destino are separate references. Assigning the same tipo_domicilio object to both
    ''' writes its contents twice, once under each element, because XmlSerializer does not preserve
    ''' shared references.
    ''' </summary>
    Private origenField As tipo_domicilio

    Private destinoField As tipo_domicilio

    Private mercanciaField As String

    ''' <summary>
    ''' Written only while medioTransporteFieldSpecified is True. Before assignment it holds the
    ''' enum's zero value.
    ''' </summary>
    Private medioTransporteField As claves_mediotransporte

    Private medioTransporteFieldSpecified As Boolean

    Private ambitoTransporteField As String

    ''' <summary>
    ''' embarcacionField and aeronaveField may both be set. The serializer writes each one that
    ''' isn't Nothing, in declaration order.
    ''' </summary>
    Private embarcacionField As tipo_embarcacion

    Private aeronaveField As tipo_aeronave

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property Origen() As tipo_domicilio
        Get
            Return Me.origenField
        End Get
        Set(value As tipo_domicilio)
            Me.origenField = value
        End Set
    End Property

    Public Property Destino() As tipo_domicilio
        Get
            Return Me.destinoField
        End Get
        Set(value As tipo_domicilio)
            Me.destinoField = value
        End Set
    End Property

    Public Property Mercancia() As String
        Get
            Return Me.mercanciaField
        End Get
        Set(value As String)
            Me.mercanciaField = value
        End Set
    End Property

    Public Property MedioTransporte() As claves_mediotransporte
        Get
            Return Me.medioTransporteField
        End Get
        Set(value As claves_mediotransporte)
            Me.medioTransporteField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property MedioTransporteSpecified() As Boolean
        Get
            Return Me.medioTransporteFieldSpecified
        End Get
        Set(value As Boolean)
            Me.medioTransporteFieldSpecified = value
        End Set
    End Property

    Public Property AmbitoTransporte() As String
        Get
            Return Me.ambitoTransporteField
        End Get
        Set(value As String)
            Me.ambitoTransporteField = value
        End Set
    End Property

    Public Property Embarcacion() As tipo_embarcacion
        Get
            Return Me.embarcacionField
        End Get
        Set(value As tipo_embarcacion)
            Me.embarcacionField = value
        End Set
    End Property

    Public Property Aeronave() As tipo_aeronave
        Get
            Return Me.aeronaveField
        End Get
        Set(value As tipo_aeronave)
            Me.aeronaveField = value
        End Set
    End Property
End Class

''' <summary>
''' Nested under tipo_riesgotransportes.Embarcacion. It mixes strings, two enums, and flagged
''' numeric members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_embarcacion

    Private nombreField As String

    Private matriculaField As String

    Private marcaField As String

    Private modeloField As String

    ''' <summary>
    ''' Same pattern as AnyoFabricacion: text written unchanged under a gYear element, with no
    ''' parsing here.
    ''' </summary>
    Private anyoConstruccionField As String

    ''' <summary>
    ''' Unlike listaMatriculaField, this enum has no Specified partner. ClaseEmbarcacion is
    ''' therefore written on every serialization, using the enum's zero value if it was never
    ''' assigned.
    ''' </summary>
    Private claseEmbarcacionField As claves_claseembarcacion

    ''' <summary>
    ''' This enum has a flag, so it is left out unless ListaMatriculaSpecified is True.
    ''' </summary>
    Private listaMatriculaField As claves_listamatricula

    Private listaMatriculaFieldSpecified As Boolean

    Private valorEmbarcacionField As Decimal

    Private valorEmbarcacionFieldSpecified As Boolean

    ''' <summary>
    ''' Decimal, written exactly as stored while EsloraSpecified is True. No unit is enforced.
    ''' </summary>
    Private esloraField As Decimal

    Private esloraFieldSpecified As Boolean

    ''' <summary>
    ''' Follows the same flag rule as eslora. It is independent of the other numbers, so any subset
    ''' of them can be sent.
    ''' </summary>
    Private potenciaMotoresField As Decimal

    Private potenciaMotoresFieldSpecified As Boolean

    ''' <summary>
    ''' Unsigned. A negative seat count can't be stored, and the flag decides whether it is written.
    ''' </summary>
    Private plazasAutorizadasField As UInteger

    Private plazasAutorizadasFieldSpecified As Boolean

    Private puertoBaseField As String

    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set(value As String)
            Me.nombreField = value
        End Set
    End Property

    Public Property Matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set(value As String)
            Me.matriculaField = value
        End Set
    End Property

    Public Property Marca() As String
        Get
            Return Me.marcaField
        End Get
        Set(value As String)
            Me.marcaField = value
        End Set
    End Property

    Public Property Modelo() As String
        Get
            Return Me.modeloField
        End Get
        Set(value As String)
            Me.modeloField = value
        End Set
    End Property

    ''' <summary>
    ''' The gYear type applies to the element only. The String value is written unchanged and is not
    ''' checked by this class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>
    Public Property AnyoConstruccion() As String
        Get
            Return Me.anyoConstruccionField
        End Get
        Set(value As String)
            Me.anyoConstruccionField = value
        End Set
    End Property

    Public Property ClaseEmbarcacion() As claves_claseembarcacion
        Get
            Return Me.claseEmbarcacionField
        End Get
        Set(value As claves_claseembarcacion)
            Me.claseEmbarcacionField = value
        End Set
    End Property

    Public Property ListaMatricula() As claves_listamatricula
        Get
            Return Me.listaMatriculaField
        End Get
        Set(value As claves_listamatricula)
            Me.listaMatriculaField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ListaMatriculaSpecified() As Boolean
        Get
            Return Me.listaMatriculaFieldSpecified
        End Get
        Set(value As Boolean)
            Me.listaMatriculaFieldSpecified = value
        End Set
    End Property

    Public Property ValorEmbarcacion() As Decimal
        Get
            Return Me.valorEmbarcacionField
        End Get
        Set(value As Decimal)
            Me.valorEmbarcacionField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property ValorEmbarcacionSpecified() As Boolean
        Get
            Return Me.valorEmbarcacionFieldSpecified
        End Get
        Set(value As Boolean)
            Me.valorEmbarcacionFieldSpecified = value
        End Set
    End Property

    Public Property Eslora() As Decimal
        Get
            Return Me.esloraField
        End Get
        Set(value As Decimal)
            Me.esloraField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property EsloraSpecified() As Boolean
        Get
            Return Me.esloraFieldSpecified
        End Get
        Set(value As Boolean)
            Me.esloraFieldSpecified = value
        End Set
    End Property

    Public Property PotenciaMotores() As Decimal
        Get
            Return Me.potenciaMotoresField
        End Get
        Set(value As Decimal)
            Me.potenciaMotoresField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property PotenciaMotoresSpecified() As Boolean
        Get
            Return Me.potenciaMotoresFieldSpecified
        End Get
        Set(value As Boolean)
            Me.potenciaMotoresFieldSpecified = value
        End Set
    End Property

    Public Property PlazasAutorizadas() As UInteger
        Get
            Return Me.plazasAutorizadasField
        End Get
        Set(value As UInteger)
            Me.plazasAutorizadasField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property PlazasAutorizadasSpecified() As Boolean
        Get
            Return Me.plazasAutorizadasFieldSpecified
        End Get
        Set(value As Boolean)
            Me.plazasAutorizadasFieldSpecified = value
        End Set
    End Property

    Public Property PuertoBase() As String
        Get
            Return Me.puertoBaseField
        End Get
        Set(value As String)
            Me.puertoBaseField = value
        End Set
    End Property
End Class

''' <summary>
''' Shares tipo_riesgovida's person, application and employee members, adds a free-text Modalidad,
''' and has no value types and hence no presence flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgosalud

    Private personaField As tipo_personafisica

    Private idAplicacionField As String

    Private idEmpleadoField As String

    ''' <summary>
    ''' Free text with no allowed-value check. An empty string writes an empty element, while
    ''' Nothing omits it.
    ''' </summary>
    Private modalidadField As String

    Public Property Persona() As tipo_personafisica
        Get
            Return Me.personaField
        End Get
        Set(value As tipo_personafisica)
            Me.personaField = value
        End Set
    End Property

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    Public Property IdEmpleado() As String
        Get
            Return Me.idEmpleadoField
        End Get
        Set(value As String)
            Me.idEmpleadoField = value
        End Set
    End Property

    Public Property Modalidad() As String
        Get
            Return Me.modalidadField
        End Get
        Set(value As String)
            Me.modalidadField = value
        End Set
    End Property
End Class

''' <summary>
''' Two optional strings, referenced by tipo_riesgoRC.Licencia. Nothing omits each one
''' independently.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_licencia

    Private idLicenciaField As String

    Private descripcionLicenciaField As String

    Public Property IdLicencia() As String
        Get
            Return Me.idLicenciaField
        End Get
        Set(value As String)
            Me.idLicenciaField = value
        End Set
    End Property

    Public Property DescripcionLicencia() As String
        Get
            Return Me.descripcionLicenciaField
        End Get
        Set(value As String)
            Me.descripcionLicenciaField = value
        End Set
    End Property
End Class

''' <summary>
''' Referenced by tipo_riesgoRC.Animal. Three Boolean or Date members carry presence flags; the
''' strings do not.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_animal

    Private idAnimalField As String

    Private claseAnimalField As String

    Private razaAnimalField As String

    ''' <summary>
    ''' Example: Peligroso = False with PeligrosoSpecified = True writes an explicit false. Leaving
    ''' the flag False omits the element, so the answer is absent rather than negative.
    ''' </summary>
    Private peligrosoField As Boolean

    Private peligrosoFieldSpecified As Boolean

    Private usoAnimalField As String

    ''' <summary>
    ''' Date with no DataType override, so XmlSerializer writes it as xs:dateTime. A date-only value
    ''' therefore comes out with a T00:00:00 time part, and the element appears only while
    ''' FechaNacimientoSpecified is True.
    ''' </summary>
    Private fechaNacimientoField As Date

    Private fechaNacimientoFieldSpecified As Boolean

    ''' <summary>
    ''' Its own flag again separates an explicit False from an answer never given.
    ''' </summary>
    Private alquilerField As Boolean

    Private alquilerFieldSpecified As Boolean

    Public Property IdAnimal() As String
        Get
            Return Me.idAnimalField
        End Get
        Set(value As String)
            Me.idAnimalField = value
        End Set
    End Property

    Public Property ClaseAnimal() As String
        Get
            Return Me.claseAnimalField
        End Get
        Set(value As String)
            Me.claseAnimalField = value
        End Set
    End Property

    Public Property RazaAnimal() As String
        Get
            Return Me.razaAnimalField
        End Get
        Set(value As String)
            Me.razaAnimalField = value
        End Set
    End Property

    Public Property Peligroso() As Boolean
        Get
            Return Me.peligrosoField
        End Get
        Set(value As Boolean)
            Me.peligrosoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property PeligrosoSpecified() As Boolean
        Get
            Return Me.peligrosoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.peligrosoFieldSpecified = value
        End Set
    End Property

    Public Property UsoAnimal() As String
        Get
            Return Me.usoAnimalField
        End Get
        Set(value As String)
            Me.usoAnimalField = value
        End Set
    End Property

    Public Property FechaNacimiento() As Date
        Get
            Return Me.fechaNacimientoField
        End Get
        Set(value As Date)
            Me.fechaNacimientoField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property FechaNacimientoSpecified() As Boolean
        Get
            Return Me.fechaNacimientoFieldSpecified
        End Get
        Set(value As Boolean)
            Me.fechaNacimientoFieldSpecified = value
        End Set
    End Property

    Public Property Alquiler() As Boolean
        Get
            Return Me.alquilerField
        End Get
        Set(value As Boolean)
            Me.alquilerField = value
        End Set
    End Property

    <System.Xml.Serialization.XmlIgnoreAttribute>
    Public Property AlquilerSpecified() As Boolean
        Get
            Return Me.alquilerFieldSpecified
        End Get
        Set(value As Boolean)
            Me.alquilerFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Composite with a capital array and single optional activity, company, animal, machine and
''' licence references. Every member is a reference, so none needs a flag, and any left Nothing is
''' dropped from the XML.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),
 System.SerializableAttribute(),
 System.Diagnostics.DebuggerStepThroughAttribute(),
 System.ComponentModel.DesignerCategoryAttribute("code"),
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>
Public Class tipo_riesgoRC

    Private idAplicacionField As String

    ''' <summary>
    ''' Nothing by default, which omits the Capitales wrapper. An empty array writes the wrapper
    ''' with no children.
    ''' </summary>
    Private capitalesField As tipo_capital()

    Private actividadField As tipo_actividad

    Private empresaField As tipo_empresa

    Private animalField As tipo_animal

    ''' <summary>
    ''' Single tipo_maquina. It is the same class used in tipo_riesgovida's Maquinas array, here
    ''' written as one Maquina element without a wrapper.
    ''' </summary>
    Private maquinaField As tipo_maquina

    Private licenciaField As tipo_licencia

    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set(value As String)
            Me.idAplicacionField = value
        End Set
    End Property

    ''' <summary>
    ''' Each array entry is written as a Capital child. IsNullable:=False keeps Nothing entries from
    ''' appearing as xsi:nil elements.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Capital", IsNullable:=False)>
    Public Property Capitales() As tipo_capital()
        Get
            Return Me.capitalesField
        End Get
        Set(value As tipo_capital())
            Me.capitalesField = value
        End Set
    End Property

    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set(value As tipo_actividad)
            Me.actividadField = value
        End Set
    End Property

    Public Property Empresa() As tipo_empresa
        Get
            Return Me.empresaField
        End Get
        Set(value As tipo_empresa)
            Me.empresaField = value
        End Set
    End Property

    Public Property Animal() As tipo_animal
        Get
            Return Me.animalField
        End Get
        Set(value As tipo_animal)
            Me.animalField = value
        End Set
    End Property

    Public Property Maquina() As tipo_maquina
        Get
            Return Me.maquinaField
        End Get
        Set(value As tipo_maquina)
            Me.maquinaField = value
        End Set
    End Property

    Public Property Licencia() As tipo_licencia
        Get
            Return Me.licenciaField
        End Get
        Set(value As tipo_licencia)
            Me.licenciaField = value
        End Set
    End Property
End Class
#End Region
