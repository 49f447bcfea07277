' Defines the object model that XmlSerializer maps onto a processing document in one XML
' namespace: ProcesosEIAC is the root element, and the other classes describe a policy, a receipt
' with its dates, collection method, bank account, account holder, contact data and amounts. Every
' class keeps private fields behind plain get/set properties with no logic, so the XML shape comes
' only from member names, declaration order, types and attributes. Optional value-type members are
' paired with an XmlIgnore'd Specified flag that callers must set before serializing and read
' after deserializing. Arrays are written as a wrapper element named after the property, holding
' one child per entry under the XmlArrayItem name.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC"),  _
 System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC", IsNullable:=False)>  _
Public Class ProcesosEIAC
    
    ''' <summary>
    ''' The root has no named schema type (AnonymousType) and takes its element namespace from
    ''' XmlRoot. Its four child elements follow the declaration order of the properties (Version,
    ''' Lote, Proceso, Objetos), so reordering the properties reorders the output.
    ''' </summary>
    Private versionField As claves_version
    
    Private loteField As tipo_lote
    
    Private procesoField As tipo_proceso
    
    ''' <summary>
    ''' Objetos is the last child of the root. No flag pairs with it, so whether it appears depends
    ''' only on the value the serializer finds here.
    ''' </summary>
    Private objetosField As ProcesosEIACObjetos
    
    '''<remarks/>
    Public Property Version() As claves_version
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Lote() As tipo_lote
        Get
            Return Me.loteField
        End Get
        Set
            Me.loteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Proceso() As tipo_proceso
        Get
            Return Me.procesoField
        End Get
        Set
            Me.procesoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Objetos() As ProcesosEIACObjetos
        Get
            Return Me.objetosField
        End Get
        Set
            Me.objetosField = value
        End Set
    End Property
End Class

''' <summary>
''' Serializable lets runtime serializers copy the private fields. DebuggerStepThrough makes the
''' debugger step over these accessors. XmlType places the type in the same namespace as the root
''' element, and every class below repeats that same setting.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_datospoliza
    
    ''' <summary>
    ''' String members have no Specified flag: Nothing omits the element entirely, while an empty
    ''' string writes an empty element. A receiver can therefore tell the two apart, so they are not
    ''' interchangeable.
    ''' </summary>
    Private idPolizaField As String
    
    Private idAplicacionField As String
    
    ''' <summary>
    ''' Kept as text rather than a number, so leading zeros and non-digit characters pass through
    ''' serialization unchanged and no numeric range applies.
    ''' </summary>
    Private numeroSuplementoField As String
    
    ''' <summary>
    ''' The mediator and entity-code blocks sit between the suffix number and the line-of-business
    ''' block. The XML follows this declaration order, so moving a field also moves its element.
    ''' </summary>
    Private datosMediadorField As tipo_mediador
    
    Private codigoEntidadField As tipo_codigosid
    
    Private datosRamoField As tipo_ramo
    
    ''' <summary>
    ''' Declared last, so IdSolicitudMediador is the final child element of a policy block whenever
    ''' it is not Nothing.
    ''' </summary>
    Private idSolicitudMediadorField As String
    
    Public Property IdPoliza() As String
        Get
            Return Me.idPolizaField
        End Get
        Set
            Me.idPolizaField = value
        End Set
    End Property
    
    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set
            Me.idAplicacionField = value
        End Set
    End Property
    
    Public Property NumeroSuplemento() As String
        Get
            Return Me.numeroSuplementoField
        End Get
        Set
            Me.numeroSuplementoField = value
        End Set
    End Property
    
    Public Property DatosMediador() As tipo_mediador
        Get
            Return Me.datosMediadorField
        End Get
        Set
            Me.datosMediadorField = value
        End Set
    End Property
    
    Public Property CodigoEntidad() As tipo_codigosid
        Get
            Return Me.codigoEntidadField
        End Get
        Set
            Me.codigoEntidadField = value
        End Set
    End Property
    
    Public Property DatosRamo() As tipo_ramo
        Get
            Return Me.datosRamoField
        End Get
        Set
            Me.datosRamoField = value
        End Set
    End Property
    
    Public Property IdSolicitudMediador() As String
        Get
            Return Me.idSolicitudMediadorField
        End Get
        Set
            Me.idSolicitudMediadorField = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a claves_ramo value with four strings. Each string is written only when it is not Nothing,
''' and no check links a description to its code.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_ramo
    
    Private ramoDGSField As claves_ramo
    
    Private ramoEntidadField As String
    
    Private descripcionRamoField As String
    
    ''' <summary>
    ''' ModalidadRamo is free text like RamoEntidad, so no range or format check happens when it is
    ''' assigned or read.
    ''' </summary>
    Private modalidadRamoField As String
    
    Private descripcionModalidadField As String
    
    Public Property RamoDGS() As claves_ramo
        Get
            Return Me.ramoDGSField
        End Get
        Set
            Me.ramoDGSField = value
        End Set
    End Property
    
    Public Property RamoEntidad() As String
        Get
            Return Me.ramoEntidadField
        End Get
        Set
            Me.ramoEntidadField = value
        End Set
    End Property
    
    Public Property DescripcionRamo() As String
        Get
            Return Me.descripcionRamoField
        End Get
        Set
            Me.descripcionRamoField = value
        End Set
    End Property
    
    Public Property ModalidadRamo() As String
        Get
            Return Me.modalidadRamoField
        End Get
        Set
            Me.modalidadRamoField = value
        End Set
    End Property
    
    Public Property DescripcionModalidad() As String
        Get
            Return Me.descripcionModalidadField
        End Get
        Set
            Me.descripcionModalidadField = value
        End Set
    End Property
End Class

''' <summary>
''' Receipt record and the largest aggregate here. It ties dates (tipo_fechas), collection method
''' (tipo_gestioncobro) and amounts (tipo_importesrecibo) to five repeated lists. For example, two
''' commissions are written as one DatosComisiones element holding two Comision elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_datosrecibo
    
    Private idReciboField As String
    
    Private situacionReciboField As claves_situacionrecibo
    
    Private claseReciboField As claves_claserecibo
    
    Private fechasField As tipo_fechas
    
    Private gestionCobroField As tipo_gestioncobro
    
    Private datosImportesField As tipo_importesrecibo
    
    ''' <summary>
    ''' Held as an array, not a list. Adding an entry means building a new array, for example with
    ''' ReDim Preserve, and assigning it back. Nothing omits the DatosComisiones wrapper, while a
    ''' zero-length array writes an empty wrapper.
    ''' </summary>
    Private datosComisionesField() As tipo_comision
    
    ''' <summary>
    ''' Receipt movements, written inside a MovimientosRecibo wrapper as Movimiento children in
    ''' array index order.
    ''' </summary>
    Private movimientosReciboField() As tipo_movimientorecibo
    
    Private datosMediadorField As tipo_mediador
    
    ''' <summary>
    ''' Related receipts. On reading, each ReciboRelacionado child becomes one entry, in document
    ''' order, of a new array stored here.
    ''' </summary>
    Private recibosRelacionadosField() As tipo_reciborelacionado
    
    ''' <summary>
    ''' A single string placed between two arrays, so its element appears after RecibosRelacionados
    ''' and before RiesgosRecibo in the output.
    ''' </summary>
    Private idRemesaField As String
    
    Private riesgosReciboField() As tipo_riesgorecsin
    
    ''' <summary>
    ''' Free-form extra data, written last in the receipt as Dato children of an OtrosDatos wrapper.
    ''' </summary>
    Private otrosDatosField() As tipo_otrodato
    
    Public Property IdRecibo() As String
        Get
            Return Me.idReciboField
        End Get
        Set
            Me.idReciboField = value
        End Set
    End Property
    
    Public Property SituacionRecibo() As claves_situacionrecibo
        Get
            Return Me.situacionReciboField
        End Get
        Set
            Me.situacionReciboField = value
        End Set
    End Property
    
    Public Property ClaseRecibo() As claves_claserecibo
        Get
            Return Me.claseReciboField
        End Get
        Set
            Me.claseReciboField = value
        End Set
    End Property
    
    Public Property Fechas() As tipo_fechas
        Get
            Return Me.fechasField
        End Get
        Set
            Me.fechasField = value
        End Set
    End Property
    
    Public Property GestionCobro() As tipo_gestioncobro
        Get
            Return Me.gestionCobroField
        End Get
        Set
            Me.gestionCobroField = value
        End Set
    End Property
    
    Public Property DatosImportes() As tipo_importesrecibo
        Get
            Return Me.datosImportesField
        End Get
        Set
            Me.datosImportesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each non-Nothing array entry becomes a Comision element inside DatosComisiones.
    ''' IsNullable:=False means these item elements are never written with xsi:nil.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Comision", IsNullable:=false)>  _
    Public Property DatosComisiones() As tipo_comision()
        Get
            Return Me.datosComisionesField
        End Get
        Set
            ' The array reference is stored as given, so changes the caller later makes to its
            ' entries show up in what gets serialized.
            Me.datosComisionesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Three movements give one MovimientosRecibo wrapper with three Movimiento children. On
    ''' reading, the children are collected back into an array of the same length.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Movimiento", IsNullable:=false)>  _
    Public Property MovimientosRecibo() As tipo_movimientorecibo()
        Get
            Return Me.movimientosReciboField
        End Get
        Set
            Me.movimientosReciboField = value
        End Set
    End Property
    
    Public Property DatosMediador() As tipo_mediador
        Get
            Return Me.datosMediadorField
        End Get
        Set
            Me.datosMediadorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Item elements are named ReciboRelacionado. A document using any other child name inside the
    ''' wrapper does not fill this array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("ReciboRelacionado", IsNullable:=false)>  _
    Public Property RecibosRelacionados() As tipo_reciborelacionado()
        Get
            Return Me.recibosRelacionadosField
        End Get
        Set
            Me.recibosRelacionadosField = value
        End Set
    End Property
    
    Public Property IdRemesa() As String
        Get
            Return Me.idRemesaField
        End Get
        Set
            Me.idRemesaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are written as RiesgoRecSin children of the RiesgosRecibo wrapper, in array index
    ''' order.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("RiesgoRecSin", IsNullable:=false)>  _
    Public Property RiesgosRecibo() As tipo_riesgorecsin()
        Get
            Return Me.riesgosReciboField
        End Get
        Set
            Me.riesgosReciboField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Entries are written as Dato children of the OtrosDatos wrapper. Nothing omits the wrapper,
    ''' and an empty array leaves it empty.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dato", IsNullable:=false)>  _
    Public Property OtrosDatos() As tipo_otrodato()
        Get
            Return Me.otrosDatosField
        End Get
        Set
            Me.otrosDatosField = value
        End Set
    End Property
End Class

''' <summary>
''' Date block of a receipt. DataType is not set, so each Date is written in xs:dateTime form
''' including the time of day. Five dates are mandatory in the output; FechaFinSeguro,
''' FechaSolicitud and FechaPrimerVencimiento appear only when their Specified flag is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_fechas
    
    ''' <summary>
    ''' A Date cannot be Nothing and has no flag here, so FechaSituacion is written on every
    ''' serialization. Left unassigned, it goes out as the minimum Date value (midnight, 1 January
    ''' of year 1) instead of being omitted.
    ''' </summary>
    Private fechaSituacionField As Date
    
    Private fechaEfectoInicialField As Date
    
    ''' <summary>
    ''' Like FechaEfectoInicial, FechaEfectoActual is always written. The code does not require it
    ''' to fall on or after the initial effect date.
    ''' </summary>
    Private fechaEfectoActualField As Date
    
    Private fechaVencimientoField As Date
    
    ''' <summary>
    ''' FechaFinSeguro only reaches the XML when fechaFinSeguroFieldSpecified is True. Assigning
    ''' FechaFinSeguro alone does not raise the flag, so the date would be silently dropped.
    ''' </summary>
    Private fechaFinSeguroField As Date
    
    ''' <summary>
    ''' Defaults to False, so a fresh tipo_fechas omits FechaFinSeguro. Deserialization sets the
    ''' flag to True when the element is present.
    ''' </summary>
    Private fechaFinSeguroFieldSpecified As Boolean
    
    Private fechaSolicitudField As Date
    
    ''' <summary>
    ''' Governs FechaSolicitud the same way. With the flag False, any value stored in
    ''' fechaSolicitudField is ignored on output.
    ''' </summary>
    Private fechaSolicitudFieldSpecified As Boolean
    
    ''' <summary>
    ''' FechaEmision has no Specified flag, unlike its neighbours, so it is always written even when
    ''' never assigned.
    ''' </summary>
    Private fechaEmisionField As Date
    
    Private fechaPrimerVencimientoField As Date
    
    ''' <summary>
    ''' Set it together with FechaPrimerVencimiento. After reading, a False flag means the element
    ''' was absent, and the date then holds its default.
    ''' </summary>
    Private fechaPrimerVencimientoFieldSpecified As Boolean
    
    Public Property FechaSituacion() As Date
        Get
            Return Me.fechaSituacionField
        End Get
        Set
            Me.fechaSituacionField = value
        End Set
    End Property
    
    Public Property FechaEfectoInicial() As Date
        Get
            Return Me.fechaEfectoInicialField
        End Get
        Set
            Me.fechaEfectoInicialField = value
        End Set
    End Property
    
    Public Property FechaEfectoActual() As Date
        Get
            Return Me.fechaEfectoActualField
        End Get
        Set
            Me.fechaEfectoActualField = value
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
    
    Public Property FechaFinSeguro() As Date
        Get
            Return Me.fechaFinSeguroField
        End Get
        Set
            Me.fechaFinSeguroField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag out of the XML. XmlSerializer recognises the NameSpecified pattern,
    ''' uses the flag to decide whether to write FechaFinSeguro, and sets it when reading.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaFinSeguroSpecified() As Boolean
        Get
            Return Me.fechaFinSeguroFieldSpecified
        End Get
        Set
            Me.fechaFinSeguroFieldSpecified = value
        End Set
    End Property
    
    Public Property FechaSolicitud() As Date
        Get
            Return Me.fechaSolicitudField
        End Get
        Set
            Me.fechaSolicitudField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaSolicitudSpecified() As Boolean
        Get
            Return Me.fechaSolicitudFieldSpecified
        End Get
        Set
            Me.fechaSolicitudFieldSpecified = value
        End Set
    End Property
    
    Public Property FechaEmision() As Date
        Get
            Return Me.fechaEmisionField
        End Get
        Set
            Me.fechaEmisionField = value
        End Set
    End Property
    
    Public Property FechaPrimerVencimiento() As Date
        Get
            Return Me.fechaPrimerVencimientoField
        End Get
        Set
            Me.fechaPrimerVencimientoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaPrimerVencimientoSpecified() As Boolean
        Get
            Return Me.fechaPrimerVencimientoFieldSpecified
        End Get
        Set
            Me.fechaPrimerVencimientoFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Collection-method block: the management class, the payment form with an optional bank account,
''' and an optional document-support code controlled by SoporteDocumentalSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_gestioncobro
    
    Private claseGestionField As claves_clasegestion
    
    Private datosFormaPagoField As tipo_formapago
    
    Private soporteDocumentalField As claves_soporte
    
    ''' <summary>
    ''' SoporteDocumental is written only when this is True. A value assigned without raising the
    ''' flag is lost on serialization.
    ''' </summary>
    Private soporteDocumentalFieldSpecified As Boolean
    
    Public Property ClaseGestion() As claves_clasegestion
        Get
            Return Me.claseGestionField
        End Get
        Set
            Me.claseGestionField = value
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
    
    Public Property SoporteDocumental() As claves_soporte
        Get
            Return Me.soporteDocumentalField
        End Get
        Set
            Me.soporteDocumentalField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Excluded from the XML itself. On reading it becomes True exactly when a SoporteDocumental
    ''' element was found.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property SoporteDocumentalSpecified() As Boolean
        Get
            Return Me.soporteDocumentalFieldSpecified
        End Get
        Set
            Me.soporteDocumentalFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Pairs a payment-form code with an optional bank account. Nothing in this class checks that the
''' account is present or absent for a given ClaseFormaPago.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_formapago
    
    Private claseFormaPagoField As claves_formapago
    
    Private datosCuentaCorrienteField As tipo_cuentacorriente
    
    Public Property ClaseFormaPago() As claves_formapago
        Get
            Return Me.claseFormaPagoField
        End Get
        Set
            Me.claseFormaPagoField = value
        End Set
    End Property
    
    Public Property DatosCuentaCorriente() As tipo_cuentacorriente
        Get
            Return Me.datosCuentaCorrienteField
        End Get
        Set
            Me.datosCuentaCorrienteField = value
        End Set
    End Property
End Class

''' <summary>
''' IBAN and BIC are plain strings. No format or check-digit validation happens on assignment or
''' serialization, and Nothing omits the element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_cuentacorriente
    
    Private iBANField As String
    
    Private bICField As String
    
    ''' <summary>
    ''' Account holder, wrapped in tipo_persona, which holds either a natural person or a legal
    ''' entity.
    ''' </summary>
    Private titularField As tipo_persona
    
    Public Property IBAN() As String
        Get
            Return Me.iBANField
        End Get
        Set
            Me.iBANField = value
        End Set
    End Property
    
    Public Property BIC() As String
        Get
            Return Me.bICField
        End Get
        Set
            Me.bICField = value
        End Set
    End Property
    
    Public Property Titular() As tipo_persona
        Get
            Return Me.titularField
        End Get
        Set
            Me.titularField = value
        End Set
    End Property
End Class

''' <summary>
''' Wrapper holding a single party whose element name depends on which of two classes is stored.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_persona
    
    ''' <summary>
    ''' Typed as Object because either of two element shapes may appear here. Callers must test the
    ''' runtime type, for example with TypeOf, before casting the value returned by Item.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' The serializer picks the element name from the runtime type: tipo_personafisica is written
    ''' as PersonaFisica and tipo_personajuridica as PersonaJuridica. On reading, the element name
    ''' decides which class is created. Any other type makes Serialize throw
    ''' InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("PersonaFisica", GetType(tipo_personafisica)),  _
     System.Xml.Serialization.XmlElementAttribute("PersonaJuridica", GetType(tipo_personajuridica))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

''' <summary>
''' Natural-person record. Its children are written in declaration order, so IdPersona comes
''' directly before IdCliente here, whereas tipo_personajuridica places RazonSocial between them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_personafisica
    
    ''' <summary>
    ''' Unlike EstadoCivil, neither TipoIdentificacion nor Sexo has a Specified flag in this class.
    ''' </summary>
    Private tipoIdentificacionField As claves_tipoidentificacion
    
    Private idPersonaField As String
    
    Private idClienteField As String
    
    Private nombreField As String
    
    ''' <summary>
    ''' Two separate surname fields, written as Apellido1 then Apellido2. When Apellido2 is Nothing,
    ''' only the first element appears.
    ''' </summary>
    Private apellido1Field As String
    
    Private apellido2Field As String
    
    Private sexoField As claves_sexo
    
    Private domicilioField As tipo_domicilio
    
    ''' <summary>
    ''' The birth date is optional. It is written only when fechaNacimientoFieldSpecified is True,
    ''' and then in xs:dateTime form.
    ''' </summary>
    Private fechaNacimientoField As Date
    
    Private fechaNacimientoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Held as free text, so no language-code format is enforced here.
    ''' </summary>
    Private idiomaField As String
    
    Private profesionField As tipo_profesion
    
    Private estadoCivilField As claves_estadocivil
    
    ''' <summary>
    ''' Controls whether EstadoCivil is written. It starts as False, so a marital status set without
    ''' this flag never reaches the XML.
    ''' </summary>
    Private estadoCivilFieldSpecified As Boolean
    
    ''' <summary>
    ''' Contact lists for the person, using the same tipo_contacto shape that legal entities use.
    ''' </summary>
    Private datosContactoField As tipo_contacto
    
    Public Property TipoIdentificacion() As claves_tipoidentificacion
        Get
            Return Me.tipoIdentificacionField
        End Get
        Set
            Me.tipoIdentificacionField = value
        End Set
    End Property
    
    Public Property IdPersona() As String
        Get
            Return Me.idPersonaField
        End Get
        Set
            Me.idPersonaField = value
        End Set
    End Property
    
    Public Property IdCliente() As String
        Get
            Return Me.idClienteField
        End Get
        Set
            Me.idClienteField = value
        End Set
    End Property
    
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
        End Set
    End Property
    
    Public Property Apellido1() As String
        Get
            Return Me.apellido1Field
        End Get
        Set
            Me.apellido1Field = value
        End Set
    End Property
    
    Public Property Apellido2() As String
        Get
            Return Me.apellido2Field
        End Get
        Set
            Me.apellido2Field = value
        End Set
    End Property
    
    Public Property Sexo() As claves_sexo
        Get
            Return Me.sexoField
        End Get
        Set
            Me.sexoField = value
        End Set
    End Property
    
    Public Property Domicilio() As tipo_domicilio
        Get
            Return Me.domicilioField
        End Get
        Set
            Me.domicilioField = value
        End Set
    End Property
    
    Public Property FechaNacimiento() As Date
        Get
            Return Me.fechaNacimientoField
        End Get
        Set
            Me.fechaNacimientoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore hides the flag from the XML while XmlSerializer still reads and writes it through
    ''' the Specified naming convention.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaNacimientoSpecified() As Boolean
        Get
            Return Me.fechaNacimientoFieldSpecified
        End Get
        Set
            Me.fechaNacimientoFieldSpecified = value
        End Set
    End Property
    
    Public Property Idioma() As String
        Get
            Return Me.idiomaField
        End Get
        Set
            Me.idiomaField = value
        End Set
    End Property
    
    Public Property Profesion() As tipo_profesion
        Get
            Return Me.profesionField
        End Get
        Set
            Me.profesionField = value
        End Set
    End Property
    
    Public Property EstadoCivil() As claves_estadocivil
        Get
            Return Me.estadoCivilField
        End Get
        Set
            Me.estadoCivilField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property EstadoCivilSpecified() As Boolean
        Get
            Return Me.estadoCivilFieldSpecified
        End Get
        Set
            Me.estadoCivilFieldSpecified = value
        End Set
    End Property
    
    Public Property DatosContacto() As tipo_contacto
        Get
            Return Me.datosContactoField
        End Get
        Set
            Me.datosContactoField = value
        End Set
    End Property
End Class

''' <summary>
''' Postal address used by both party types. Every member except Provincia is a string, so every
''' member except Provincia disappears from the output when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_domicilio
    
    Private nombreViaField As String
    
    ''' <summary>
    ''' Kept as text so leading zeros survive: a postal code such as 08001 is written back exactly,
    ''' whereas an integer type would turn it into 8001.
    ''' </summary>
    Private codigoPostalField As String
    
    Private poblacionField As String
    
    ''' <summary>
    ''' A UInteger with no Specified flag, so Provincia is always written. An unset address sends 0,
    ''' and values are limited to 0 through 4294967295, with no negatives.
    ''' </summary>
    Private provinciaField As UInteger
    
    Private claseViaField As String
    
    Private otrosDatosViaField As String
    
    ''' <summary>
    ''' Country as free text, with no format check here.
    ''' </summary>
    Private paisField As String
    
    Public Property NombreVia() As String
        Get
            Return Me.nombreViaField
        End Get
        Set
            Me.nombreViaField = value
        End Set
    End Property
    
    Public Property CodigoPostal() As String
        Get
            Return Me.codigoPostalField
        End Get
        Set
            Me.codigoPostalField = value
        End Set
    End Property
    
    Public Property Poblacion() As String
        Get
            Return Me.poblacionField
        End Get
        Set
            Me.poblacionField = value
        End Set
    End Property
    
    Public Property Provincia() As UInteger
        Get
            Return Me.provinciaField
        End Get
        Set
            Me.provinciaField = value
        End Set
    End Property
    
    Public Property ClaseVia() As String
        Get
            Return Me.claseViaField
        End Get
        Set
            Me.claseViaField = value
        End Set
    End Property
    
    Public Property OtrosDatosVia() As String
        Get
            Return Me.otrosDatosViaField
        End Get
        Set
            Me.otrosDatosViaField = value
        End Set
    End Property
    
    Public Property Pais() As String
        Get
            Return Me.paisField
        End Get
        Set
            Me.paisField = value
        End Set
    End Property
End Class

''' <summary>
''' Profession as a code plus a description. Both are strings, and nothing ties one to the other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_profesion
    
    Private codigoField As String
    
    Private descripcionField As String
    
    Public Property Codigo() As String
        Get
            Return Me.codigoField
        End Get
        Set
            Me.codigoField = value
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
''' Contact lists of a party. The four arrays are independent, and any of them may be Nothing
''' (wrapper omitted) or empty (empty wrapper).
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_contacto
    
    Private telefonosField() As tipo_telefono
    
    Private emailsField() As tipo_email
    
    Private perfilesField() As tipo_perfil
    
    Private consentimientosField() As tipo_consentimiento
    
    ''' <summary>
    ''' Each phone entry is written as a Telefono child of the Telefonos wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Telefono", IsNullable:=false)>  _
    Public Property Telefonos() As tipo_telefono()
        Get
            Return Me.telefonosField
        End Get
        Set
            Me.telefonosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Email", IsNullable:=false)>  _
    Public Property Emails() As tipo_email()
        Get
            Return Me.emailsField
        End Get
        Set
            Me.emailsField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Each profile entry is written as a Perfil child of the Perfiles wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Perfil", IsNullable:=false)>  _
    Public Property Perfiles() As tipo_perfil()
        Get
            Return Me.perfilesField
        End Get
        Set
            Me.perfilesField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Consent entries are written as Consentimiento children. Each entry carries its own
    ''' true/false value.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayItemAttribute("Consentimiento", IsNullable:=false)>  _
    Public Property Consentimientos() As tipo_consentimiento()
        Get
            Return Me.consentimientosField
        End Get
        Set
            Me.consentimientosField = value
        End Set
    End Property
End Class

''' <summary>
''' Phone entry: the number as a token string plus an optional class governed by ClaseSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_telefono
    
    Private númeroField As String
    
    Private claseField As claves_telefono
    
    ''' <summary>
    ''' Clase is written only when this is True, so a phone number can be sent without any class.
    ''' </summary>
    Private claseFieldSpecified As Boolean
    
    ''' <summary>
    ''' DataType token maps the string to xs:token. The property name, accented letter included, is
    ''' used verbatim as the element name, so renaming the property changes the XML element name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property Número() As String
        Get
            Return Me.númeroField
        End Get
        Set
            Me.númeroField = value
        End Set
    End Property
    
    Public Property Clase() As claves_telefono
        Get
            Return Me.claseField
        End Get
        Set
            Me.claseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaseSpecified() As Boolean
        Get
            Return Me.claseFieldSpecified
        End Get
        Set
            Me.claseFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' E-mail entry with the same layout as tipo_telefono: a token string plus an optional class.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_email
    
    Private direccionField As String
    
    Private claseField As claves_email
    
    Private claseFieldSpecified As Boolean
    
    ''' <summary>
    ''' The address is mapped to xs:token. Its content is not checked here for being a valid e-mail
    ''' address.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="token")>  _
    Public Property Direccion() As String
        Get
            Return Me.direccionField
        End Get
        Set
            Me.direccionField = value
        End Set
    End Property
    
    Public Property Clase() As claves_email
        Get
            Return Me.claseField
        End Get
        Set
            Me.claseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ClaseSpecified() As Boolean
        Get
            Return Me.claseFieldSpecified
        End Get
        Set
            Me.claseFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Profile entry. Unlike phones and e-mails, Clase here has no Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_perfil
    
    Private identificadorField As String
    
    Private claseField As claves_perfil
    
    Public Property Identificador() As String
        Get
            Return Me.identificadorField
        End Get
        Set
            Me.identificadorField = value
        End Set
    End Property
    
    Public Property Clase() As claves_perfil
        Get
            Return Me.claseField
        End Get
        Set
            Me.claseField = value
        End Set
    End Property
End Class

''' <summary>
''' Consent entry. Situacion is a Boolean with no Specified flag, so it is always written as true or
''' false; an unset consent goes out as false rather than being absent.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_consentimiento
    
    Private claseField As claves_consentimiento
    
    Private situacionField As Boolean
    
    Public Property Clase() As claves_consentimiento
        Get
            Return Me.claseField
        End Get
        Set
            Me.claseField = value
        End Set
    End Property
    
    Public Property Situacion() As Boolean
        Get
            Return Me.situacionField
        End Get
        Set
            Me.situacionField = value
        End Set
    End Property
End Class

''' <summary>
''' Legal-entity record. RazonSocial sits between IdPersona and IdCliente in declaration order, and
''' therefore in the output. Actividad replaces the personal details of tipo_personafisica.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_personajuridica
    
    Private tipoIdentificacionField As claves_tipoidentificacion
    
    Private idPersonaField As String
    
    Private razonSocialField As String
    
    Private idClienteField As String
    
    Private domicilioField As tipo_domicilio
    
    Private idiomaField As String
    
    ''' <summary>
    ''' Business activity as a code-plus-description pair. It is omitted when Nothing.
    ''' </summary>
    Private actividadField As tipo_actividad
    
    Private datosContactoField As tipo_contacto
    
    Public Property TipoIdentificacion() As claves_tipoidentificacion
        Get
            Return Me.tipoIdentificacionField
        End Get
        Set
            Me.tipoIdentificacionField = value
        End Set
    End Property
    
    Public Property IdPersona() As String
        Get
            Return Me.idPersonaField
        End Get
        Set
            Me.idPersonaField = value
        End Set
    End Property
    
    Public Property RazonSocial() As String
        Get
            Return Me.razonSocialField
        End Get
        Set
            Me.razonSocialField = value
        End Set
    End Property
    
    Public Property IdCliente() As String
        Get
            Return Me.idClienteField
        End Get
        Set
            Me.idClienteField = value
        End Set
    End Property
    
    Public Property Domicilio() As tipo_domicilio
        Get
            Return Me.domicilioField
        End Get
        Set
            Me.domicilioField = value
        End Set
    End Property
    
    Public Property Idioma() As String
        Get
            Return Me.idiomaField
        End Get
        Set
            Me.idiomaField = value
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
    
    Public Property DatosContacto() As tipo_contacto
        Get
            Return Me.datosContactoField
        End Get
        Set
            Me.datosContactoField = value
        End Set
    End Property
End Class

''' <summary>
''' Activity identifier and its description, both strings that are written only when not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_actividad
    
    Private idActividadField As String
    
    Private descripcionActividadField As String
    
    Public Property IdActividad() As String
        Get
            Return Me.idActividadField
        End Get
        Set
            Me.idActividadField = value
        End Set
    End Property
    
    Public Property DescripcionActividad() As String
        Get
            Return Me.descripcionActividadField
        End Get
        Set
            Me.descripcionActividadField = value
        End Set
    End Property
End Class

''' <summary>
''' Groups two amount blocks, Importes and ImportesDEC, written in that order. Importes is omitted
''' when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_importesrecibo
    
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
''' Amount block. Decimal values are written with a dot as the decimal separator regardless of the
''' thread culture. PrimaTotal is always written; PrimaNeta is written only when PrimaNetaSpecified
''' is True.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_importes
    
    ''' <summary>
    ''' Always written. Left unset, it goes out as 0 rather than being omitted, and nothing here
    ''' restricts its sign.
    ''' </summary>
    Private primaTotalField As Decimal
    
    Private primaNetaField As Decimal
    
    ''' <summary>
    ''' Lets a zero net premium be told apart from a missing one. Value 0 with the flag True writes
    ''' 0; with the flag False, no PrimaNeta element is written.
    ''' </summary>
    Private primaNetaFieldSpecified As Boolean
    
    Private datosMonedaField As tipo_moneda
    
    ''' <summary>
    ''' Charges, written as Cargo children of the DatosCargos wrapper. The code does not check that
    ''' they add up to PrimaTotal.
    ''' </summary>
    Private datosCargosField() As tipo_cargo
    
    ''' <summary>
    ''' Other amounts, written as Importe children of the OtrosImportes wrapper.
    ''' </summary>
    Private otrosImportesField() As tipo_otroimporte
    
    Public Property PrimaTotal() As Decimal
        Get
            Return Me.primaTotalField
        End Get
        Set
            Me.primaTotalField = value
        End Set
    End Property
    
    Public Property PrimaNeta() As Decimal
        Get
            Return Me.primaNetaField
        End Get
        Set
            Me.primaNetaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PrimaNetaSpecified() As Boolean
        Get
            Return Me.primaNetaFieldSpecified
        End Get
        Set
            Me.primaNetaFieldSpecified = value
        End Set
    End Property
    
    Public Property DatosMoneda() As tipo_moneda
        Get
            Return Me.datosMonedaField
        End Get
        Set
            Me.datosMonedaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Cargo", IsNullable:=false)>  _
    Public Property DatosCargos() As tipo_cargo()
        Get
            Return Me.datosCargosField
        End Get
        Set
            Me.datosCargosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayItemAttribute("Importe", IsNullable:=false)>  _
    Public Property OtrosImportes() As tipo_otroimporte()
        Get
            Return Me.otrosImportesField
        End Get
        Set
            Me.otrosImportesField = value
        End Set
    End Property
End Class

''' <summary>
''' One charge line. NumeroOrden is optional through its flag, Importe is always written, and
''' DescripcionCargo is omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_cargo
    
    Private numeroOrdenField As UInteger
    
    ''' <summary>
    ''' With NumeroOrden at 0, a True flag writes 0 and a False flag writes nothing, so 0 and absent
    ''' stay distinct. Nothing here checks that order numbers are unique within the array.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean
    
    Private claseCargoField As claves_cargo
    
    ''' <summary>
    ''' Always written, and negative amounts are accepted unchanged.
    ''' </summary>
    Private importeField As Decimal
    
    Private descripcionCargoField As String
    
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
    
    Public Property ClaseCargo() As claves_cargo
        Get
            Return Me.claseCargoField
        End Get
        Set
            Me.claseCargoField = value
        End Set
    End Property
    
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property DescripcionCargo() As String
        Get
            Return Me.descripcionCargoField
        End Get
        Set
            Me.descripcionCargoField = value
        End Set
    End Property
End Class

''' <summary>
''' Same layout as tipo_cargo, but with a claves_otroimporte class and its own description field.
''' NumeroOrden is again optional through NumeroOrdenSpecified.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_otroimporte
    
    Private numeroOrdenField As UInteger
    
    ''' <summary>
    ''' Defaults to False, so an order number assigned without raising this flag is left out of the
    ''' XML.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean
    
    Private claseOtroImporteField As claves_otroimporte
    
    ''' <summary>
    ''' A Decimal with no Specified flag, so Importe is written on every serialization, as 0 when
    ''' unset.
    ''' </summary>
    Private importeField As Decimal
    
    Private descripcionOtroImporteField As String
    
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
    
    Public Property ClaseOtroImporte() As claves_otroimporte
        Get
            Return Me.claseOtroImporteField
        End Get
        Set
            Me.claseOtroImporteField = value
        End Set
    End Property
    
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
        End Set
    End Property
    
    Public Property DescripcionOtroImporte() As String
        Get
            Return Me.descripcionOtroImporteField
        End Get
        Set
            Me.descripcionOtroImporteField = value
        End Set
    End Property
End Class
