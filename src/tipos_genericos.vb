' Defines data classes that XmlSerializer maps to and from elements of one shared XML namespace,
' covering records such as claim files, payers, billing centres, group policy conditions,
' coinsurance shares, regularisation terms, contracting origin and beneficiaries. Each class only
' keeps values in private fields behind plain get/set properties, and no member validates,
' computes or links anything, so every rule about content sits in the serializer attributes and
' with callers. Larger types hold smaller ones by reference or by array, and the serializer walks
' that tree from whichever root object it is given. Optional value-type members each pair with an
' XmlIgnore'd Specified flag, which the caller must set for the value to be written and which the
' serializer sets when it reads the element. One member uses a choice identifier so that a single
' Decimal can be written under either of two element names.
Imports System.Xml.Serialization


''' <summary>
''' Holds one claim-file record: identifiers, two enum codes, a list of coverages, and optional
''' money totals and dates. The attribute block places the type in the shared XML namespace, allows
''' runtime serialization of its private fields, and makes the debugger step over the trivial
''' accessors. No Order is set on any member, so changing the order of the properties can change the
''' order in which elements are written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_expediente
    
    ''' <summary>
    ''' This is stored as UInteger, so a negative order number cannot be held. It is written only
    ''' when NumeroOrdenSpecified is True; otherwise the element is left out and a read-back object
    ''' shows 0.
    ''' </summary>
    Private numeroOrdenField As UInteger
    
    ''' <summary>
    ''' This is the backing flag for the Specified pattern. Setting NumeroOrden alone does not
    ''' change it, so the caller must also set NumeroOrdenSpecified to True. For example,
    ''' NumeroOrden = 3 with this flag still False serialises with no NumeroOrden element at all.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' A String needs no Specified flag, because Nothing already leaves the element out of the
    ''' output.
    ''' </summary>
    Private numeroExpedienteField As String
    
    ''' <summary>
    ''' This enum has no Specified partner, so it is always written, even when it was never assigned
    ''' and still holds the enum's zero value.
    ''' </summary>
    Private claseExpedienteField As claves_claseexpediente
    
    Private estadoExpedienteField As claves_estadoexpediente
    
    ''' <summary>
    ''' Serialised as a wrapper element containing one Cobertura child per entry. Nothing omits the
    ''' wrapper, while an empty array writes an empty wrapper, and reading an empty wrapper back
    ''' gives an empty array.
    ''' </summary>
    Private coberturaField() As tipo_cobertura
    
    ''' <summary>
    ''' Each of the three Decimal totals has its own flag because Decimal defaults to 0, and the
    ''' flag is the only way to tell "zero" from "not given". For example, TotalRecobros = 0 with
    ''' its flag True writes an element holding 0, while the same value with the flag False writes
    ''' nothing.
    ''' </summary>
    Private importeReservaField As Decimal
    
    Private importeReservaFieldSpecified As Boolean
    
    Private totalPagosField As Decimal
    
    Private totalPagosFieldSpecified As Boolean
    
    Private totalRecobrosField As Decimal
    
    Private totalRecobrosFieldSpecified As Boolean
    
    ''' <summary>
    ''' Without a DataType setting, XmlSerializer writes a Date as a full xs:dateTime, time part
    ''' included. An unset Date holds Date.MinValue, which is why the paired flag, not the value,
    ''' decides whether the element appears.
    ''' </summary>
    Private fechaInicioField As Date
    
    Private fechaInicioFieldSpecified As Boolean
    
    Private fechaFinField As Date
    
    Private fechaFinFieldSpecified As Boolean
    
    ''' <summary>
    ''' This is a bare accessor, and nothing here keeps NumeroOrdenSpecified in step with it.
    ''' </summary>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML, and the serializer still finds it through
    ''' the member-name-plus-Specified convention. When an element is read it sets this True, so
    ''' after a round trip the flag reports that the element was present, not that the value is
    ''' non-zero.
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
    
    Public Property NumeroExpediente() As String
        Get
            Return Me.numeroExpedienteField
        End Get
        Set
            Me.numeroExpedienteField = value
        End Set
    End Property
    
    Public Property ClaseExpediente() As claves_claseexpediente
        Get
            Return Me.claseExpedienteField
        End Get
        Set
            Me.claseExpedienteField = value
        End Set
    End Property
    
    Public Property EstadoExpediente() As claves_estadoexpediente
        Get
            Return Me.estadoExpedienteField
        End Get
        Set
            Me.estadoExpedienteField = value
        End Set
    End Property
    
    ''' <summary>
    ''' IsNullable:=false means a Nothing entry inside the array is not written as an xsi:nil
    ''' element. Reading the XML back can therefore yield fewer entries than the array held.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Cobertura", IsNullable:=false)>  _
    Public Property Cobertura() As tipo_cobertura()
        Get
            Return Me.coberturaField
        End Get
        Set
            Me.coberturaField = value
        End Set
    End Property
    
    Public Property ImporteReserva() As Decimal
        Get
            Return Me.importeReservaField
        End Get
        Set
            Me.importeReservaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' This follows the same contract as NumeroOrdenSpecified: True means ImporteReserva is
    ''' written, and after reading it means the element was present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImporteReservaSpecified() As Boolean
        Get
            Return Me.importeReservaFieldSpecified
        End Get
        Set
            Me.importeReservaFieldSpecified = value
        End Set
    End Property
    
    Public Property TotalPagos() As Decimal
        Get
            Return Me.totalPagosField
        End Get
        Set
            Me.totalPagosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this together with TotalPagos; a total of 0 is written only when this flag is True.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalPagosSpecified() As Boolean
        Get
            Return Me.totalPagosFieldSpecified
        End Get
        Set
            Me.totalPagosFieldSpecified = value
        End Set
    End Property
    
    Public Property TotalRecobros() As Decimal
        Get
            Return Me.totalRecobrosField
        End Get
        Set
            Me.totalRecobrosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this together with TotalRecobros; without it, the recoveries total never reaches the
    ''' XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalRecobrosSpecified() As Boolean
        Get
            Return Me.totalRecobrosFieldSpecified
        End Get
        Set
            Me.totalRecobrosFieldSpecified = value
        End Set
    End Property
    
    Public Property FechaInicio() As Date
        Get
            Return Me.fechaInicioField
        End Get
        Set
            Me.fechaInicioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Set this together with FechaInicio; otherwise the default Date.MinValue stays local and no
    ''' element is written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaInicioSpecified() As Boolean
        Get
            Return Me.fechaInicioFieldSpecified
        End Get
        Set
            Me.fechaInicioFieldSpecified = value
        End Set
    End Property
    
    Public Property FechaFin() As Date
        Get
            Return Me.fechaFinField
        End Get
        Set
            Me.fechaFinField = value
        End Set
    End Property
    
    ''' <summary>
    ''' When reading, FechaFin and FechaInicio are flagged independently, so either date can be
    ''' present without the other.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaFinSpecified() As Boolean
        Get
            Return Me.fechaFinFieldSpecified
        End Get
        Set
            Me.fechaFinFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a person with payment-method data. Both are references, so either may be Nothing and is
''' then omitted, and no check requires both to be present.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_pagador
    
    ''' <summary>
    ''' The same tipo_persona type is also used by tipo_beneficiario, so a change to it reshapes
    ''' both payer and beneficiary elements.
    ''' </summary>
    Private personaField As tipo_persona
    
    Private datosFormaPagoField As tipo_formapago
    
    Public Property Persona() As tipo_persona
        Get
            Return Me.personaField
        End Get
        Set
            Me.personaField = value
        End Set
    End Property
    
    Public Property DatosFormaPago() As tipo_formapago
        Get
            Return Me.datosFormaPagoField
        End Get
        Set
            Me.datosFormaPagoField = value
        End Set
    End Property
End Class

''' <summary>
''' A billing-centre record with an identifier, a description, a class code, its own payers list and
''' a payment split. Every member is either a reference or an enum, so the class has no Specified
''' flags.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_centrofacturacion
    
    Private idCentroFacturacionField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' This enum has no Specified flag, so it is always written, even at its zero value.
    ''' </summary>
    Private claseCentroField As claves_clasecentrofacturacion
    
    ''' <summary>
    ''' Written as a wrapper holding Pagador children, and Nothing entries are skipped because
    ''' IsNullable is false.
    ''' </summary>
    Private pagadoresField() As tipo_pagador
    
    ''' <summary>
    ''' This type is shared with tipo_condicionescolectivo, so edits to tipo_distribucionpago affect
    ''' both places in the XML.
    ''' </summary>
    Private distribucionPagoField As tipo_distribucionpago
    
    Public Property IdCentroFacturacion() As String
        Get
            Return Me.idCentroFacturacionField
        End Get
        Set
            Me.idCentroFacturacionField = value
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
    
    Public Property ClaseCentro() As claves_clasecentrofacturacion
        Get
            Return Me.claseCentroField
        End Get
        Set
            Me.claseCentroField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Pagador", IsNullable:=false)>  _
    Public Property Pagadores() As tipo_pagador()
        Get
            Return Me.pagadoresField
        End Get
        Set
            Me.pagadoresField = value
        End Set
    End Property
    
    Public Property DistribucionPago() As tipo_distribucionpago
        Get
            Return Me.distribucionPagoField
        End Get
        Set
            Me.distribucionPagoField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes how a payment is split: an enum class and a table of per-payer lines. The class does
''' not relate the enum value to the table, so the two can disagree.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_distribucionpago
    
    Private claseField As claves_distribucionpago
    
    ''' <summary>
    ''' Each entry is one tipo_pagadorcuadro. Nothing requires the entries' amounts or percentages
    ''' to add up to any total.
    ''' </summary>
    Private cuadroFinanciacionField() As tipo_pagadorcuadro
    
    Public Property Clase() As claves_distribucionpago
        Get
            Return Me.claseField
        End Get
        Set
            Me.claseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("PagadorCuadro", IsNullable:=false)>  _
    Public Property CuadroFinanciacion() As tipo_pagadorcuadro()
        Get
            Return Me.cuadroFinanciacionField
        End Get
        Set
            Me.cuadroFinanciacionField = value
        End Set
    End Property
End Class

''' <summary>
''' One line of the financing table: a payer key plus a single Decimal that means either an amount
''' or a percentage, depending on ItemElementName.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_pagadorcuadro
    
    ''' <summary>
    ''' This enum is always written, because it has no Specified flag.
    ''' </summary>
    Private pagadorField As claves_pagador
    
    ''' <summary>
    ''' Holds the number for whichever element ItemElementName names. The field alone cannot tell an
    ''' amount from a percentage.
    ''' </summary>
    Private itemField As Decimal
    
    ''' <summary>
    ''' This is the discriminator the serializer reads. Both candidate elements carry Decimal, so
    ''' the element name cannot be chosen from the value's type and is taken from here instead.
    ''' </summary>
    Private itemElementNameField As ItemChoiceType
    
    Public Property Pagador() As claves_pagador
        Get
            Return Me.pagadorField
        End Get
        Set
            Me.pagadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Two XmlElement attributes with the same type would be ambiguous, so XmlChoiceIdentifier
    ''' points at ItemElementName. When writing, the element name comes from that property; when
    ''' reading, the property is filled from the element found. The serializer requires
    ''' ItemChoiceType to have members named Importe and Porcentaje. For example, Item = 25 writes a
    ''' Porcentaje element holding 25 if ItemElementName is the Porcentaje member, or an Importe
    ''' element holding 25 if it is the Importe member.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Importe", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("Porcentaje", GetType(Decimal)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemElementName")>  _
    Public Property Item() As Decimal
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore stops the discriminator from being written as its own element. It starts at the
    ''' enum's zero value, so callers should set it explicitly rather than rely on that default to
    ''' pick the element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemElementName() As ItemChoiceType
        Get
            Return Me.itemElementNameField
        End Get
        Set
            Me.itemElementNameField = value
        End Set
    End Property
End Class

''' <summary>
''' Two optional classification enums for a group, each with a Specified flag. An enum value reaches
''' the XML only when its own flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_claseagrupacion
    
    Private porAdhesionField As claves_tipologia_adhesion_agrupacion
    
    ''' <summary>
    ''' Setting PorAdhesion does not set this flag.
    ''' </summary>
    Private porAdhesionFieldSpecified As Boolean
    
    Private porAseguradosField As claves_tipologia_asegurados_agrupacion
    
    ''' <summary>
    ''' This flag is independent of the PorAdhesion one, so a group may carry either classification,
    ''' both or neither.
    ''' </summary>
    Private porAseguradosFieldSpecified As Boolean
    
    Public Property PorAdhesion() As claves_tipologia_adhesion_agrupacion
        Get
            Return Me.porAdhesionField
        End Get
        Set
            Me.porAdhesionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PorAdhesionSpecified() As Boolean
        Get
            Return Me.porAdhesionFieldSpecified
        End Get
        Set
            Me.porAdhesionFieldSpecified = value
        End Set
    End Property
    
    Public Property PorAsegurados() As claves_tipologia_asegurados_agrupacion
        Get
            Return Me.porAseguradosField
        End Get
        Set
            Me.porAseguradosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PorAseguradosSpecified() As Boolean
        Get
            Return Me.porAseguradosFieldSpecified
        End Get
        Set
            Me.porAseguradosFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Conditions of a group: a typology block, an optional insured count and free-text joining
''' requirements. It has the same shape as tipo_condicionescolectivo but uses tipo_claseagrupacion
''' and has no payment split.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_condicionesagrupacion
    
    Private tipologiasField As tipo_claseagrupacion
    
    ''' <summary>
    ''' A UInteger count, so it cannot be negative. It defaults to 0 and is written only when
    ''' NumAseguradosSpecified is True.
    ''' </summary>
    Private numAseguradosField As UInteger
    
    Private numAseguradosFieldSpecified As Boolean
    
    ''' <summary>
    ''' Free text with no length or format check here; Nothing omits the element.
    ''' </summary>
    Private requisitosAdhesionField As String
    
    Public Property Tipologias() As tipo_claseagrupacion
        Get
            Return Me.tipologiasField
        End Get
        Set
            Me.tipologiasField = value
        End Set
    End Property
    
    Public Property NumAsegurados() As UInteger
        Get
            Return Me.numAseguradosField
        End Get
        Set
            Me.numAseguradosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumAseguradosSpecified() As Boolean
        Get
            Return Me.numAseguradosFieldSpecified
        End Get
        Set
            Me.numAseguradosFieldSpecified = value
        End Set
    End Property
    
    Public Property RequisitosAdhesion() As String
        Get
            Return Me.requisitosAdhesionField
        End Get
        Set
            Me.requisitosAdhesionField = value
        End Set
    End Property
End Class

''' <summary>
''' A group entry made of an identifier, a description and its conditions. The identifier is a
''' String, and nothing here enforces uniqueness across the groups in a tipo_polizacolectiva.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_agrupacion
    
    Private idAgrupacionField As String
    
    Private descripcionField As String
    
    ''' <summary>
    ''' A Nothing value leaves the whole conditions block out of the XML.
    ''' </summary>
    Private condicionesAgrupacionField As tipo_condicionesagrupacion
    
    Public Property IdAgrupacion() As String
        Get
            Return Me.idAgrupacionField
        End Get
        Set
            Me.idAgrupacionField = value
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
    
    Public Property CondicionesAgrupacion() As tipo_condicionesagrupacion
        Get
            Return Me.condicionesAgrupacionField
        End Get
        Set
            Me.condicionesAgrupacionField = value
        End Set
    End Property
End Class

''' <summary>
''' Has the same shape as tipo_claseagrupacion but uses different enum types. Values of one cannot
''' be assigned to the other without conversion, even where the names match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_clasecolectivo
    
    Private porAdhesionField As claves_tipologia_adhesion
    
    ''' <summary>
    ''' Written only when True, and set by the serializer when PorAdhesion is read.
    ''' </summary>
    Private porAdhesionFieldSpecified As Boolean
    
    Private porAseguradosField As claves_tipologia_asegurados
    
    Private porAseguradosFieldSpecified As Boolean
    
    Public Property PorAdhesion() As claves_tipologia_adhesion
        Get
            Return Me.porAdhesionField
        End Get
        Set
            Me.porAdhesionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PorAdhesionSpecified() As Boolean
        Get
            Return Me.porAdhesionFieldSpecified
        End Get
        Set
            Me.porAdhesionFieldSpecified = value
        End Set
    End Property
    
    Public Property PorAsegurados() As claves_tipologia_asegurados
        Get
            Return Me.porAseguradosField
        End Get
        Set
            Me.porAseguradosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PorAseguradosSpecified() As Boolean
        Get
            Return Me.porAseguradosFieldSpecified
        End Get
        Set
            Me.porAseguradosFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Conditions of a collective: a typology block, an optional insured count, joining requirements
''' and, unlike the group version, its own payment split.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_condicionescolectivo
    
    Private tipologiasField As tipo_clasecolectivo
    
    ''' <summary>
    ''' This count is unsigned and optional, following the same Specified rule as in
    ''' tipo_condicionesagrupacion.
    ''' </summary>
    Private numAseguradosField As UInteger
    
    Private numAseguradosFieldSpecified As Boolean
    
    Private requisitosAdhesionField As String
    
    ''' <summary>
    ''' The same tipo_distribucionpago type appears in billing centres. The class does not relate
    ''' this split to the per-centre ones.
    ''' </summary>
    Private distribucionPagoField As tipo_distribucionpago
    
    Public Property Tipologias() As tipo_clasecolectivo
        Get
            Return Me.tipologiasField
        End Get
        Set
            Me.tipologiasField = value
        End Set
    End Property
    
    Public Property NumAsegurados() As UInteger
        Get
            Return Me.numAseguradosField
        End Get
        Set
            Me.numAseguradosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumAseguradosSpecified() As Boolean
        Get
            Return Me.numAseguradosFieldSpecified
        End Get
        Set
            Me.numAseguradosFieldSpecified = value
        End Set
    End Property
    
    Public Property RequisitosAdhesion() As String
        Get
            Return Me.requisitosAdhesionField
        End Get
        Set
            Me.requisitosAdhesionField = value
        End Set
    End Property
    
    Public Property DistribucionPago() As tipo_distribucionpago
        Get
            Return Me.distribucionPagoField
        End Get
        Set
            Me.distribucionPagoField = value
        End Set
    End Property
End Class

''' <summary>
''' The root of the group-policy branch: collective conditions, the groups, and the billing centres.
''' The class only holds these three parts and does not cross-check them against each other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_polizacolectiva
    
    Private condicionesColectivoField As tipo_condicionescolectivo
    
    Private agrupacionesField() As tipo_agrupacion
    
    Private centrosFacturacionField() As tipo_centrofacturacion
    
    Public Property CondicionesColectivo() As tipo_condicionescolectivo
        Get
            Return Me.condicionesColectivoField
        End Get
        Set
            Me.condicionesColectivoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a wrapper holding one Agrupacion child per entry. Nothing entries are dropped
    ''' rather than marked nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Agrupacion", IsNullable:=false)>  _
    Public Property Agrupaciones() As tipo_agrupacion()
        Get
            Return Me.agrupacionesField
        End Get
        Set
            Me.agrupacionesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as a wrapper holding one CentroFacturacion child per entry. The wrapper is omitted
    ''' when the array is Nothing and empty when it has no entries.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("CentroFacturacion", IsNullable:=false)>  _
    Public Property CentrosFacturacion() As tipo_centrofacturacion()
        Get
            Return Me.centrosFacturacionField
        End Get
        Set
            Me.centrosFacturacionField = value
        End Set
    End Property
End Class

''' <summary>
''' ExistePB is a plain Boolean without a flag, so it is always written, as false when unset.
''' Formula and IdConjunto are strings omitted when Nothing, and FormaPago appears only through its
''' flag. Nothing here ties the other members to ExistePB.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_pb
    
    Private existePBField As Boolean
    
    ''' <summary>
    ''' Stored as free text only; no code in this class parses or evaluates it.
    ''' </summary>
    Private formulaField As String
    
    Private idConjuntoField As String
    
    Private formaPagoField As claves_formapagopb
    
    ''' <summary>
    ''' When this flag is False, FormaPago is not written, whatever enum value it holds.
    ''' </summary>
    Private formaPagoFieldSpecified As Boolean
    
    Public Property ExistePB() As Boolean
        Get
            Return Me.existePBField
        End Get
        Set
            Me.existePBField = value
        End Set
    End Property
    
    Public Property Formula() As String
        Get
            Return Me.formulaField
        End Get
        Set
            Me.formulaField = value
        End Set
    End Property
    
    Public Property IdConjunto() As String
        Get
            Return Me.idConjuntoField
        End Get
        Set
            Me.idConjuntoField = value
        End Set
    End Property
    
    Public Property FormaPago() As claves_formapagopb
        Get
            Return Me.formaPagoField
        End Get
        Set
            Me.formaPagoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FormaPagoSpecified() As Boolean
        Get
            Return Me.formaPagoFieldSpecified
        End Get
        Set
            Me.formaPagoFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' One share in a coinsurance table: an entity code, a role and a percentage. Porcentaje has no
''' Specified flag, so every entry writes a percentage, 0 if it was never set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_participacion
    
    Private codigoEntidadField As tipo_codigosid
    
    Private rolField As claves_rolcoaseguro
    
    ''' <summary>
    ''' A Decimal with no range check, so values below 0 or above 100 are stored and written
    ''' unchanged.
    ''' </summary>
    Private porcentajeField As Decimal
    
    Public Property CodigoEntidad() As tipo_codigosid
        Get
            Return Me.codigoEntidadField
        End Get
        Set
            Me.codigoEntidadField = value
        End Set
    End Property
    
    Public Property Rol() As claves_rolcoaseguro
        Get
            Return Me.rolField
        End Get
        Set
            Me.rolField = value
        End Set
    End Property
    
    Public Property Porcentaje() As Decimal
        Get
            Return Me.porcentajeField
        End Get
        Set
            Me.porcentajeField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps only the coinsurance table. A Nothing array omits the CuadroCoaseguro wrapper, and no
''' check here relates the shares to one another.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_coaseguro
    
    Private cuadroCoaseguroField() As tipo_participacion
    
    ''' <summary>
    ''' Each entry is written as a Participacion element, and Nothing entries are skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Participacion", IsNullable:=false)>  _
    Public Property CuadroCoaseguro() As tipo_participacion()
        Get
            Return Me.cuadroCoaseguroField
        End Get
        Set
            Me.cuadroCoaseguroField = value
        End Set
    End Property
End Class

''' <summary>
''' Describes how the policy is marketed: an enum class, always written, plus an identifier and a
''' description that are omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_comercializacion
    
    Private claseField As claves_comercializacion
    
    Private idComercializacionField As String
    
    Private descripcionField As String
    
    Public Property Clase() As claves_comercializacion
        Get
            Return Me.claseField
        End Get
        Set
            Me.claseField = value
        End Set
    End Property
    
    Public Property IdComercializacion() As String
        Get
            Return Me.idComercializacionField
        End Get
        Set
            Me.idComercializacionField = value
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
''' One regularisation concept: a name, six optional Decimals and one optional enum, each with its
''' own flag. The class does no arithmetic between these values, so PrimaCalculada is whatever the
''' caller stores.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_conceptoregularizacion
    
    Private conceptoRegularizacionField As String
    
    ''' <summary>
    ''' Decimal defaults to 0, so the Specified flag is what separates a declared zero from no
    ''' declaration.
    ''' </summary>
    Private valorDeclaradoField As Decimal
    
    Private valorDeclaradoFieldSpecified As Boolean
    
    Private tasaField As Decimal
    
    Private tasaFieldSpecified As Boolean
    
    ''' <summary>
    ''' The rate's class is flagged separately from Tasa itself, so either can be written without
    ''' the other.
    ''' </summary>
    Private claseTasaField As claves_clasetasa
    
    Private claseTasaFieldSpecified As Boolean
    
    Private primaCalculadaField As Decimal
    
    Private primaCalculadaFieldSpecified As Boolean
    
    ''' <summary>
    ''' PrimaMinima and PrimaMaxima are stored independently. Nothing keeps the minimum at or below
    ''' the maximum, or keeps PrimaCalculada between them.
    ''' </summary>
    Private primaMinimaField As Decimal
    
    Private primaMinimaFieldSpecified As Boolean
    
    Private primaMaximaField As Decimal
    
    Private primaMaximaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Like the other premiums, this is written only when its flag is True.
    ''' </summary>
    Private primaDepositoField As Decimal
    
    Private primaDepositoFieldSpecified As Boolean
    
    Public Property ConceptoRegularizacion() As String
        Get
            Return Me.conceptoRegularizacionField
        End Get
        Set
            Me.conceptoRegularizacionField = value
        End Set
    End Property
    
    Public Property ValorDeclarado() As Decimal
        Get
            Return Me.valorDeclaradoField
        End Get
        Set
            Me.valorDeclaradoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValorDeclaradoSpecified() As Boolean
        Get
            Return Me.valorDeclaradoFieldSpecified
        End Get
        Set
            Me.valorDeclaradoFieldSpecified = value
        End Set
    End Property
    
    Public Property Tasa() As Decimal
        Get
            Return Me.tasaField
        End Get
        Set
            Me.tasaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TasaSpecified() As Boolean
        Get
            Return Me.tasaFieldSpecified
        End Get
        Set
            Me.tasaFieldSpecified = value
        End Set
    End Property
    
    Public Property ClaseTasa() As claves_clasetasa
        Get
            Return Me.claseTasaField
        End Get
        Set
            Me.claseTasaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaseTasaSpecified() As Boolean
        Get
            Return Me.claseTasaFieldSpecified
        End Get
        Set
            Me.claseTasaFieldSpecified = value
        End Set
    End Property
    
    Public Property PrimaCalculada() As Decimal
        Get
            Return Me.primaCalculadaField
        End Get
        Set
            Me.primaCalculadaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrimaCalculadaSpecified() As Boolean
        Get
            Return Me.primaCalculadaFieldSpecified
        End Get
        Set
            Me.primaCalculadaFieldSpecified = value
        End Set
    End Property
    
    Public Property PrimaMinima() As Decimal
        Get
            Return Me.primaMinimaField
        End Get
        Set
            Me.primaMinimaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrimaMinimaSpecified() As Boolean
        Get
            Return Me.primaMinimaFieldSpecified
        End Get
        Set
            Me.primaMinimaFieldSpecified = value
        End Set
    End Property
    
    Public Property PrimaMaxima() As Decimal
        Get
            Return Me.primaMaximaField
        End Get
        Set
            Me.primaMaximaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrimaMaximaSpecified() As Boolean
        Get
            Return Me.primaMaximaFieldSpecified
        End Get
        Set
            Me.primaMaximaFieldSpecified = value
        End Set
    End Property
    
    Public Property PrimaDeposito() As Decimal
        Get
            Return Me.primaDepositoField
        End Get
        Set
            Me.primaDepositoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrimaDepositoSpecified() As Boolean
        Get
            Return Me.primaDepositoFieldSpecified
        End Get
        Set
            Me.primaDepositoFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Regularisation terms of a policy: an always-written Boolean, two optional dates, optional period
''' and class enums, and a list of concepts. The Boolean is not checked against the other members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_regularizacion
    
    ''' <summary>
    ''' This Boolean has no flag, so false is written explicitly when the property is unset.
    ''' </summary>
    Private polizaRegularizableField As Boolean
    
    ''' <summary>
    ''' Written as xs:dateTime only when FechaEfectoSpecified is True. No ordering against
    ''' FechaVencimiento is enforced.
    ''' </summary>
    Private fechaEfectoField As Date
    
    Private fechaEfectoFieldSpecified As Boolean
    
    Private fechaVencimientoField As Date
    
    Private fechaVencimientoFieldSpecified As Boolean
    
    Private periodoField As claves_periodo
    
    Private periodoFieldSpecified As Boolean
    
    Private claseRegularizacionField As claves_claseregularizacion
    
    Private claseRegularizacionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Each entry is written as a Concepto element inside the ConceptosRegularizacion wrapper.
    ''' </summary>
    Private conceptosRegularizacionField() As tipo_conceptoregularizacion
    
    Public Property PolizaRegularizable() As Boolean
        Get
            Return Me.polizaRegularizableField
        End Get
        Set
            Me.polizaRegularizableField = value
        End Set
    End Property
    
    Public Property FechaEfecto() As Date
        Get
            Return Me.fechaEfectoField
        End Get
        Set
            Me.fechaEfectoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaEfectoSpecified() As Boolean
        Get
            Return Me.fechaEfectoFieldSpecified
        End Get
        Set
            Me.fechaEfectoFieldSpecified = value
        End Set
    End Property
    
    Public Property FechaVencimiento() As Date
        Get
            Return Me.fechaVencimientoField
        End Get
        Set
            Me.fechaVencimientoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaVencimientoSpecified() As Boolean
        Get
            Return Me.fechaVencimientoFieldSpecified
        End Get
        Set
            Me.fechaVencimientoFieldSpecified = value
        End Set
    End Property
    
    Public Property Periodo() As claves_periodo
        Get
            Return Me.periodoField
        End Get
        Set
            Me.periodoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodoSpecified() As Boolean
        Get
            Return Me.periodoFieldSpecified
        End Get
        Set
            Me.periodoFieldSpecified = value
        End Set
    End Property
    
    Public Property ClaseRegularizacion() As claves_claseregularizacion
        Get
            Return Me.claseRegularizacionField
        End Get
        Set
            Me.claseRegularizacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaseRegularizacionSpecified() As Boolean
        Get
            Return Me.claseRegularizacionFieldSpecified
        End Get
        Set
            Me.claseRegularizacionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' The item name Concepto differs from the property name, so readers of the XML see Concepto
    ''' children under a ConceptosRegularizacion wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Concepto", IsNullable:=false)>  _
    Public Property ConceptosRegularizacion() As tipo_conceptoregularizacion()
        Get
            Return Me.conceptosRegularizacionField
        End Get
        Set
            Me.conceptosRegularizacionField = value
        End Set
    End Property
End Class

''' <summary>
''' Where a contract came from: an optional order number, an always-written class enum, free-text
''' class and centre descriptions, a centre code, and an optional channel enum.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_origencontratacion
    
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' This enum has no Specified flag, unlike Canal, so it is always written.
    ''' </summary>
    Private claseContratacionField As claves_clasecontratacion
    
    Private descripcionClaseField As String
    
    ''' <summary>
    ''' The centre code is kept as a String, so leading zeros and non-digit characters are kept as
    ''' given.
    ''' </summary>
    Private codigoCentroField As String
    
    Private descripcionCentroField As String
    
    ''' <summary>
    ''' Written only when CanalSpecified is True.
    ''' </summary>
    Private canalField As claves_canalcontratacion
    
    Private canalFieldSpecified As Boolean
    
    Public Property NumeroOrden() As UInteger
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
    
    Public Property ClaseContratacion() As claves_clasecontratacion
        Get
            Return Me.claseContratacionField
        End Get
        Set
            Me.claseContratacionField = value
        End Set
    End Property
    
    Public Property DescripcionClase() As String
        Get
            Return Me.descripcionClaseField
        End Get
        Set
            Me.descripcionClaseField = value
        End Set
    End Property
    
    Public Property CodigoCentro() As String
        Get
            Return Me.codigoCentroField
        End Get
        Set
            Me.codigoCentroField = value
        End Set
    End Property
    
    Public Property DescripcionCentro() As String
        Get
            Return Me.descripcionCentroField
        End Get
        Set
            Me.descripcionCentroField = value
        End Set
    End Property
    
    Public Property Canal() As claves_canalcontratacion
        Get
            Return Me.canalField
        End Get
        Set
            Me.canalField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CanalSpecified() As Boolean
        Get
            Return Me.canalFieldSpecified
        End Get
        Set
            Me.canalFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Groups two amount blocks, tipo_importes and tipo_importesdec. Either can be Nothing and is then
''' omitted, and no value is derived from one into the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_importespoliza
    
    Private importesField As tipo_importes
    
    Private importesDECField As tipo_importesdec
    
    Public Property Importes() As tipo_importes
        Get
            Return Me.importesField
        End Get
        Set
            Me.importesField = value
        End Set
    End Property
    
    Public Property ImportesDEC() As tipo_importesdec
        Get
            Return Me.importesDECField
        End Get
        Set
            Me.importesDECField = value
        End Set
    End Property
End Class

''' <summary>
''' One beneficiary: an optional order number, a person, an always-written Orden, a free-text
''' description, an optional participation percentage and a linked loan record.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_beneficiario
    
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private personaField As tipo_persona
    
    ''' <summary>
    ''' Orden is separate from NumeroOrden and has no flag, so it is always written, 0 when unset,
    ''' while NumeroOrden can be left out.
    ''' </summary>
    Private ordenField As UInteger
    
    Private descripcionBeneficiarioField As String
    
    ''' <summary>
    ''' A Decimal with no range check. It is written only when PorcentajeParticipacionSpecified is
    ''' True, and nothing checks that beneficiaries' percentages add up to any total.
    ''' </summary>
    Private porcentajeParticipacionField As Decimal
    
    Private porcentajeParticipacionFieldSpecified As Boolean
    
    ''' <summary>
    ''' A reference, so Nothing omits the loan block entirely.
    ''' </summary>
    Private prestamoField As tipo_prestamo
    
    Public Property NumeroOrden() As UInteger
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
    
    Public Property Persona() As tipo_persona
        Get
            Return Me.personaField
        End Get
        Set
            Me.personaField = value
        End Set
    End Property
    
    Public Property Orden() As UInteger
        Get
            Return Me.ordenField
        End Get
        Set
            Me.ordenField = value
        End Set
    End Property
    
    Public Property DescripcionBeneficiario() As String
        Get
            Return Me.descripcionBeneficiarioField
        End Get
        Set
            Me.descripcionBeneficiarioField = value
        End Set
    End Property
    
    Public Property PorcentajeParticipacion() As Decimal
        Get
            Return Me.porcentajeParticipacionField
        End Get
        Set
            Me.porcentajeParticipacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PorcentajeParticipacionSpecified() As Boolean
        Get
            Return Me.porcentajeParticipacionFieldSpecified
        End Get
        Set
            Me.porcentajeParticipacionFieldSpecified = value
        End Set
    End Property
    
    Public Property Prestamo() As tipo_prestamo
        Get
            Return Me.prestamoField
        End Get
        Set
            Me.prestamoField = value
        End Set
    End Property
End Class
