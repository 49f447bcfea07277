' Defines plain data classes that XmlSerializer maps to and from XML elements in the namespace
' named in each XmlTypeAttribute. No member computes or validates anything: each property only
' reads or writes its backing field, so values reach the XML exactly as callers set them. The
' classes nest by reference: tipo_siniestro holds tipo_datossiniestro and tipo_errordevolucion,
' tipo_datossiniestro holds arrays such as tipo_riesgorecsin, and each tipo_riesgorecsin holds
' tipo_cobertura items that in turn hold tipo_limite, tipo_franquicia and tipo_comision arrays.
' Optional value-type members are paired with an XxxSpecified flag, which callers must set
' together with the value.
Imports System.ComponentModel
Imports System.Xml.Serialization


''' <summary>
''' The same attribute block sits on every class here. XmlTypeAttribute places the type in the given
''' namespace, Serializable also allows binary serialization, and DebuggerStepThrough makes the
''' debugger step over the trivial accessors. The class is marked as xsd tool output, so shape
''' changes are meant to come from the schema rather than from hand edits.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_importesdec
    
    ''' <summary>
    ''' PrimaTotalAnualizada has no Specified companion, so XmlSerializer always writes it; an
    ''' instance that never had it set still emits 0.
    ''' </summary>
    Private primaTotalAnualizadaField As Decimal
    
    ''' <summary>
    ''' Like the total premium, this amount is always written, and nothing checks how it relates to
    ''' PrimaTotalAnualizada.
    ''' </summary>
    Private primaNetaAnualizadaField As Decimal
    
    Private comisionAnualizadaField As Decimal
    
    ''' <summary>
    ''' Gates the ComisionAnualizada element. For example, with ComisionAnualizada = 12.5 and this
    ''' flag False, no element is written at all; when reading XML that contains the element,
    ''' XmlSerializer sets the flag to True.
    ''' </summary>
    Private comisionAnualizadaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Unlike the Decimal amounts beside it, this is a Double with no Specified flag, so it is
    ''' always written using Double's XML formatting.
    ''' </summary>
    Private capitalAseguradoAgregadoField As Double
    
    '''<remarks/>
    Public Property PrimaTotalAnualizada() As Decimal
        Get
            Return Me.primaTotalAnualizadaField
        End Get
        Set
            ' Stores the value as given; negative or zero premiums pass through unchanged to the
            ' XML.
            Me.primaTotalAnualizadaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PrimaNetaAnualizada() As Decimal
        Get
            Return Me.primaNetaAnualizadaField
        End Get
        Set
            Me.primaNetaAnualizadaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ComisionAnualizada() As Decimal
        Get
            Return Me.comisionAnualizadaField
        End Get
        Set
            ' Assigning the amount does not flip ComisionAnualizadaSpecified; a caller that sets
            ' only this property gets no ComisionAnualizada element on output.
            Me.comisionAnualizadaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ComisionAnualizadaSpecified() As Boolean
        Get
            ' XmlIgnore keeps the flag itself out of the XML; it only steers whether
            ' ComisionAnualizada is emitted.
            Return Me.comisionAnualizadaFieldSpecified
        End Get
        Set
            Me.comisionAnualizadaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CapitalAseguradoAgregado() As Double
        Get
            Return Me.capitalAseguradoAgregadoField
        End Get
        Set
            Me.capitalAseguradoAgregadoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_comision
    
    ''' <summary>
    ''' UInteger means the order number ranges from 0 to 4294967295; negative values cannot be
    ''' stored. It is written only while NumeroOrdenSpecified is True.
    ''' </summary>
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' The enum has no Specified flag, so it is always written; an unassigned field serializes
    ''' whatever value the enum's zero default maps to.
    ''' </summary>
    Private claseComisionField As claves_clasecomision
    
    ''' <summary>
    ''' ComisionBruta, ComisionLiquida, Base and RetencionIRPF are stored independently; no relation
    ''' among them is computed or checked here, and each reaches the XML only when its own flag is
    ''' True.
    ''' </summary>
    Private comisionBrutaField As Decimal
    
    Private comisionBrutaFieldSpecified As Boolean
    
    ''' <summary>
    ''' A liquid commission can be emitted without a gross commission, or the reverse, because each
    ''' has a separate flag.
    ''' </summary>
    Private comisionLiquidaField As Decimal
    
    Private comisionLiquidaFieldSpecified As Boolean
    
    Private baseField As Decimal
    
    Private baseFieldSpecified As Boolean
    
    ''' <summary>
    ''' Same optional pattern: the Decimal value is ignored on output while RetencionIRPFSpecified
    ''' is False.
    ''' </summary>
    Private retencionIRPFField As Decimal
    
    Private retencionIRPFFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            ' Assignment alone leaves NumeroOrdenSpecified untouched, so set both to get a
            ' NumeroOrden element.
            Me.numeroOrdenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            ' When deserializing, XmlSerializer turns this True if the NumeroOrden element was
            ' present and leaves it False otherwise, which lets readers tell an absent order from
            ' an explicit 0.
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseComision() As claves_clasecomision
        Get
            Return Me.claseComisionField
        End Get
        Set
            Me.claseComisionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ComisionBruta() As Decimal
        Get
            Return Me.comisionBrutaField
        End Get
        Set
            Me.comisionBrutaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ComisionBrutaSpecified() As Boolean
        Get
            Return Me.comisionBrutaFieldSpecified
        End Get
        Set
            Me.comisionBrutaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ComisionLiquida() As Decimal
        Get
            Return Me.comisionLiquidaField
        End Get
        Set
            Me.comisionLiquidaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ComisionLiquidaSpecified() As Boolean
        Get
            Return Me.comisionLiquidaFieldSpecified
        End Get
        Set
            Me.comisionLiquidaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Base() As Decimal
        Get
            Return Me.baseField
        End Get
        Set
            Me.baseField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property BaseSpecified() As Boolean
        Get
            Return Me.baseFieldSpecified
        End Get
        Set
            Me.baseFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property RetencionIRPF() As Decimal
        Get
            Return Me.retencionIRPFField
        End Get
        Set
            Me.retencionIRPFField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property RetencionIRPFSpecified() As Boolean
        Get
            Return Me.retencionIRPFFieldSpecified
        End Get
        Set
            Me.retencionIRPFFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_movimientorecibo
    
    ''' <summary>
    ''' Here, unlike in the other classes, NumeroOrden has no Specified flag, so every movement
    ''' writes an order number, 0 when never set.
    ''' </summary>
    Private numeroOrdenField As UInteger
    
    ''' <summary>
    ''' Always written; the movement's class comes from the claves_clasemovimientorecibo enum.
    ''' </summary>
    Private claseMovimientoField As claves_clasemovimientorecibo
    
    ''' <summary>
    ''' Also always written; a Date that was never assigned serializes as 0001-01-01T00:00:00.
    ''' </summary>
    Private fechaMovimientoField As Date
    
    ''' <summary>
    ''' Reference type: when null the Anulacion element is omitted, so a movement without a
    ''' cancellation simply leaves this unset.
    ''' </summary>
    Private anulacionField As tipo_anulacionrecibo
    
    '''<remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseMovimiento() As claves_clasemovimientorecibo
        Get
            Return Me.claseMovimientoField
        End Get
        Set
            Me.claseMovimientoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaMovimiento() As Date
        Get
            Return Me.fechaMovimientoField
        End Get
        Set
            Me.fechaMovimientoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Anulacion() As tipo_anulacionrecibo
        Get
            Return Me.anulacionField
        End Get
        Set
            ' Stores the reference itself, so later changes to the same tipo_anulacionrecibo
            ' object show up in this movement's output.
            Me.anulacionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_anulacionrecibo
    
    ''' <summary>
    ''' Always written, even when the descriptive strings below are null.
    ''' </summary>
    Private motivoAnulacionField As claves_anulacionrecibo
    
    ''' <summary>
    ''' A null string omits the element, while an empty string writes an empty element; both are
    ''' stored as given, without length or content checks.
    ''' </summary>
    Private descripcionMotivoField As String
    
    ''' <summary>
    ''' Free text with no format imposed here.
    ''' </summary>
    Private referenciaAnulacionField As String
    
    '''<remarks/>
    Public Property MotivoAnulacion() As claves_anulacionrecibo
        Get
            Return Me.motivoAnulacionField
        End Get
        Set
            Me.motivoAnulacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionMotivo() As String
        Get
            Return Me.descripcionMotivoField
        End Get
        Set
            Me.descripcionMotivoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ReferenciaAnulacion() As String
        Get
            Return Me.referenciaAnulacionField
        End Get
        Set
            Me.referenciaAnulacionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_reciborelacionado
    
    ''' <summary>
    ''' Kept as a string, so leading zeros and any characters survive the round trip; nothing here
    ''' checks that it names an existing receipt.
    ''' </summary>
    Private idReciboField As String
    
    ''' <summary>
    ''' Always written, since enums carry no Specified flag in this class.
    ''' </summary>
    Private causaRelacionField As claves_causarelacion
    
    '''<remarks/>
    Public Property IdRecibo() As String
        Get
            Return Me.idReciboField
        End Get
        Set
            Me.idReciboField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CausaRelacion() As claves_causarelacion
        Get
            Return Me.causaRelacionField
        End Get
        Set
            Me.causaRelacionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_riesgorecsin
    
    ''' <summary>
    ''' Optional order number, emitted only when NumeroOrdenSpecified is True.
    ''' </summary>
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private descripcionRiesgoField As String
    
    ''' <summary>
    ''' IdRiesgo, IdAgrupacion and IdCentroFacturacion are independent strings; each is omitted when
    ''' null.
    ''' </summary>
    Private idRiesgoField As String
    
    Private idAgrupacionField As String
    
    Private idCentroFacturacionField As String
    
    ''' <summary>
    ''' Serialized as a DatosCoberturas wrapper with one Cobertura child per entry. A null array
    ''' omits the wrapper, an empty array writes an empty wrapper, and IsNullable False means null
    ''' entries are skipped rather than written as nil.
    ''' </summary>
    Private datosCoberturasField() As tipo_cobertura
    
    '''<remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionRiesgo() As String
        Get
            Return Me.descripcionRiesgoField
        End Get
        Set
            Me.descripcionRiesgoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdRiesgo() As String
        Get
            Return Me.idRiesgoField
        End Get
        Set
            Me.idRiesgoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdAgrupacion() As String
        Get
            Return Me.idAgrupacionField
        End Get
        Set
            Me.idAgrupacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdCentroFacturacion() As String
        Get
            Return Me.idCentroFacturacionField
        End Get
        Set
            Me.idCentroFacturacionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Cobertura", IsNullable:=false)>  _
    Public Property DatosCoberturas() As tipo_cobertura()
        Get
            Return Me.datosCoberturasField
        End Get
        Set
            ' The array reference is stored, not copied, so edits the caller makes to the array
            ' afterwards change what gets serialized.
            Me.datosCoberturasField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_cobertura
    
    ''' <summary>
    ''' tipo_cobertura is the innermost aggregate: it carries dates, capital, valuation mode and the
    ''' arrays of limits, deductibles and commissions for one coverage.
    ''' </summary>
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    Private idCoberturaField As String
    
    Private descripcionCoberturaField As String
    
    ''' <summary>
    ''' FechaInicio and FechaFin are optional and independent; nothing here orders start before end
    ''' or requires one when the other is given.
    ''' </summary>
    Private fechaInicioField As Date
    
    ''' <summary>
    ''' Leave False to keep a default 0001-01-01 date from appearing in the XML.
    ''' </summary>
    Private fechaInicioFieldSpecified As Boolean
    
    Private fechaFinField As Date
    
    Private fechaFinFieldSpecified As Boolean
    
    ''' <summary>
    ''' Double amount with its own flag; its textual counterpart DescripcionCapitalAsegurado can be
    ''' sent with or without it.
    ''' </summary>
    Private capitalAseguradoField As Double
    
    Private capitalAseguradoFieldSpecified As Boolean
    
    Private descripcionCapitalAseguradoField As String
    
    ''' <summary>
    ''' No Specified flag, so the valuation mode is written for every coverage.
    ''' </summary>
    Private modalidadValoracionField As claves_modalidadvaloracion
    
    ''' <summary>
    ''' Wrapped as DatosLimitesAsegurados containing Limite elements, with the same null and empty
    ''' array behavior as the other wrapped arrays.
    ''' </summary>
    Private datosLimitesAseguradosField() As tipo_limite
    
    ''' <summary>
    ''' Wrapped as DatosFranquicias containing Franquicia elements.
    ''' </summary>
    Private datosFranquiciasField() As tipo_franquicia
    
    ''' <summary>
    ''' A single nested object rather than an array; when null, the DatosImportes element is
    ''' omitted.
    ''' </summary>
    Private datosImportesField As tipo_importes
    
    ''' <summary>
    ''' Wrapped as DatosComisiones containing Comision elements, each a tipo_comision with its own
    ''' optional amounts.
    ''' </summary>
    Private datosComisionesField() As tipo_comision
    
    '''<remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdCobertura() As String
        Get
            Return Me.idCoberturaField
        End Get
        Set
            Me.idCoberturaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionCobertura() As String
        Get
            Return Me.descripcionCoberturaField
        End Get
        Set
            Me.descripcionCoberturaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaInicio() As Date
        Get
            Return Me.fechaInicioField
        End Get
        Set
            ' Setting the start date does not mark it as specified; set FechaInicioSpecified too.
            Me.fechaInicioField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaInicioSpecified() As Boolean
        Get
            Return Me.fechaInicioFieldSpecified
        End Get
        Set
            Me.fechaInicioFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaFin() As Date
        Get
            Return Me.fechaFinField
        End Get
        Set
            Me.fechaFinField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FechaFinSpecified() As Boolean
        Get
            Return Me.fechaFinFieldSpecified
        End Get
        Set
            Me.fechaFinFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property CapitalAsegurado() As Double
        Get
            Return Me.capitalAseguradoField
        End Get
        Set
            ' Stored as given, with no rounding, so the Double's exact value is what gets
            ' formatted into the XML.
            Me.capitalAseguradoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property CapitalAseguradoSpecified() As Boolean
        Get
            Return Me.capitalAseguradoFieldSpecified
        End Get
        Set
            Me.capitalAseguradoFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionCapitalAsegurado() As String
        Get
            Return Me.descripcionCapitalAseguradoField
        End Get
        Set
            Me.descripcionCapitalAseguradoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModalidadValoracion() As claves_modalidadvaloracion
        Get
            Return Me.modalidadValoracionField
        End Get
        Set
            Me.modalidadValoracionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Limite", IsNullable:=false)>  _
    Public Property DatosLimitesAsegurados() As tipo_limite()
        Get
            Return Me.datosLimitesAseguradosField
        End Get
        Set
            Me.datosLimitesAseguradosField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Franquicia", IsNullable:=false)>  _
    Public Property DatosFranquicias() As tipo_franquicia()
        Get
            Return Me.datosFranquiciasField
        End Get
        Set
            Me.datosFranquiciasField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatosImportes() As tipo_importes
        Get
            Return Me.datosImportesField
        End Get
        Set
            Me.datosImportesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Comision", IsNullable:=false)>  _
    Public Property DatosComisiones() As tipo_comision()
        Get
            Return Me.datosComisionesField
        End Get
        Set
            ' Array reference kept as is; replacing an element in the caller's array later alters
            ' this coverage's output.
            Me.datosComisionesField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_limite
    
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' Always written; only the numeric bounds are optional.
    ''' </summary>
    Private claseLimiteField As claves_claselimite
    
    Private descripcionLimiteField As String
    
    ''' <summary>
    ''' LimiteMaximo and LimiteMinimo each have their own flag, so either bound may appear alone,
    ''' and nothing here checks that the minimum does not exceed the maximum.
    ''' </summary>
    Private limiteMaximoField As Decimal
    
    Private limiteMaximoFieldSpecified As Boolean
    
    Private limiteMinimoField As Decimal
    
    ''' <summary>
    ''' Gates LimiteMinimo the same way LimiteMaximoSpecified gates the maximum.
    ''' </summary>
    Private limiteMinimoFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseLimite() As claves_claselimite
        Get
            Return Me.claseLimiteField
        End Get
        Set
            Me.claseLimiteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionLimite() As String
        Get
            Return Me.descripcionLimiteField
        End Get
        Set
            Me.descripcionLimiteField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LimiteMaximo() As Decimal
        Get
            Return Me.limiteMaximoField
        End Get
        Set
            ' The value is kept whatever its sign or scale.
            Me.limiteMaximoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LimiteMaximoSpecified() As Boolean
        Get
            Return Me.limiteMaximoFieldSpecified
        End Get
        Set
            Me.limiteMaximoFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LimiteMinimo() As Decimal
        Get
            Return Me.limiteMinimoField
        End Get
        Set
            Me.limiteMinimoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property LimiteMinimoSpecified() As Boolean
        Get
            Return Me.limiteMinimoFieldSpecified
        End Get
        Set
            Me.limiteMinimoFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_franquicia
    
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' Always written, even when no amounts or periods follow.
    ''' </summary>
    Private claseFranquiciaField As claves_franquicia
    
    Private descripcionFranquiciaField As String
    
    ''' <summary>
    ''' Holds the deductible amounts for the choice elements; position i pairs with position i of
    ''' itemsElementNameField.
    ''' </summary>
    Private itemsField() As Decimal
    
    ''' <summary>
    ''' Parallel to itemsField: each entry picks which element name the amount at the same index is
    ''' written under, so both arrays must have the same length.
    ''' </summary>
    Private itemsElementNameField() As ItemsChoiceType
    
    ''' <summary>
    ''' Periodo pairs with PeriodoFranquiciaUds, and each has its own flag, so a unit count can be
    ''' sent without its period or the reverse.
    ''' </summary>
    Private periodoField As claves_periodo
    
    Private periodoFieldSpecified As Boolean
    
    Private periodoFranquiciaUdsField As UInteger
    
    Private periodoFranquiciaUdsFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional percentage stored as given; no range such as 0 to 100 is enforced.
    ''' </summary>
    Private porcentajeField As Decimal
    
    Private porcentajeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Second period pair, independent of the deductible period above: PeriodoCarencia with
    ''' PeriodoCarenciaUds.
    ''' </summary>
    Private periodoCarenciaField As claves_periodo
    
    Private periodoCarenciaFieldSpecified As Boolean
    
    ''' <summary>
    ''' UInteger, so the count cannot be negative; it is written only when
    ''' PeriodoCarenciaUdsSpecified is True.
    ''' </summary>
    Private periodoCarenciaUdsField As UInteger
    
    Private periodoCarenciaUdsFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseFranquicia() As claves_franquicia
        Get
            Return Me.claseFranquiciaField
        End Get
        Set
            Me.claseFranquiciaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionFranquicia() As String
        Get
            Return Me.descripcionFranquiciaField
        End Get
        Set
            Me.descripcionFranquiciaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ValorExacto", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("ValorMaximo", GetType(Decimal)),  _
     System.Xml.Serialization.XmlElementAttribute("ValorMinimo", GetType(Decimal)),  _
     System.Xml.Serialization.XmlChoiceIdentifierAttribute("ItemsElementName")>  _
    Public Property Items() As Decimal()
        Get
            ' XmlChoiceIdentifier links this array to ItemsElementName, so the same Decimal type
            ' can appear as ValorExacto, ValorMaximo or ValorMinimo.
            Return Me.itemsField
        End Get
        Set
            ' Example: Items = {100, 500} with ItemsElementName naming ValorMinimo then
            ' ValorMaximo writes ValorMinimo 100 followed by ValorMaximo 500. Reading the XML
            ' fills both arrays in that same order.
            Me.itemsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("ItemsElementName"),  _
     System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ItemsElementName() As ItemsChoiceType()
        Get
            Return Me.itemsElementNameField
        End Get
        Set
            ' The choice array is XmlIgnore, so it never appears in the XML; XmlSerializer reads
            ' it only to name each Items entry and fills it when deserializing.
            Me.itemsElementNameField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Periodo() As claves_periodo
        Get
            Return Me.periodoField
        End Get
        Set
            Me.periodoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodoSpecified() As Boolean
        Get
            Return Me.periodoFieldSpecified
        End Get
        Set
            ' Without this flag set, Periodo is left out even if it holds a meaningful enum value.
            Me.periodoFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PeriodoFranquiciaUds() As UInteger
        Get
            Return Me.periodoFranquiciaUdsField
        End Get
        Set
            Me.periodoFranquiciaUdsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodoFranquiciaUdsSpecified() As Boolean
        Get
            Return Me.periodoFranquiciaUdsFieldSpecified
        End Get
        Set
            Me.periodoFranquiciaUdsFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Porcentaje() As Decimal
        Get
            Return Me.porcentajeField
        End Get
        Set
            ' Setting the percentage alone leaves PorcentajeSpecified False, so nothing is written
            ' until the flag is set too.
            Me.porcentajeField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PorcentajeSpecified() As Boolean
        Get
            Return Me.porcentajeFieldSpecified
        End Get
        Set
            Me.porcentajeFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PeriodoCarencia() As claves_periodo
        Get
            Return Me.periodoCarenciaField
        End Get
        Set
            Me.periodoCarenciaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodoCarenciaSpecified() As Boolean
        Get
            Return Me.periodoCarenciaFieldSpecified
        End Get
        Set
            Me.periodoCarenciaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PeriodoCarenciaUds() As UInteger
        Get
            Return Me.periodoCarenciaUdsField
        End Get
        Set
            Me.periodoCarenciaUdsField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property PeriodoCarenciaUdsSpecified() As Boolean
        Get
            Return Me.periodoCarenciaUdsFieldSpecified
        End Get
        Set
            Me.periodoCarenciaUdsFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_otrodato
    
    ''' <summary>
    ''' Optional order number used to sequence generic data items.
    ''' </summary>
    Private numeroOrdenField As UInteger
    
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' IdDato, DescripcionDato, IdSubdato and ValorSubdato are free strings forming a generic
    ''' key/value record; none is checked against the others.
    ''' </summary>
    Private idDatoField As String
    
    Private descripcionDatoField As String
    
    Private idSubdatoField As String
    
    ''' <summary>
    ''' Null omits the element; an empty string writes an empty one.
    ''' </summary>
    Private valorSubdatoField As String
    
    '''<remarks/>
    Public Property NumeroOrden() As UInteger
        Get
            Return Me.numeroOrdenField
        End Get
        Set
            Me.numeroOrdenField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroOrdenSpecified() As Boolean
        Get
            Return Me.numeroOrdenFieldSpecified
        End Get
        Set
            Me.numeroOrdenFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdDato() As String
        Get
            Return Me.idDatoField
        End Get
        Set
            Me.idDatoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionDato() As String
        Get
            Return Me.descripcionDatoField
        End Get
        Set
            Me.descripcionDatoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdSubdato() As String
        Get
            Return Me.idSubdatoField
        End Get
        Set
            Me.idSubdatoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValorSubdato() As String
        Get
            Return Me.valorSubdatoField
        End Get
        Set
            ' Stored exactly as given, so any typing of the value is up to the reader.
            Me.valorSubdatoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_errordevolucion
    
    ''' <summary>
    ''' FechaError has no Specified flag and is always written, unlike ValorFecha further down.
    ''' </summary>
    Private fechaErrorField As Date
    
    ''' <summary>
    ''' Always written as an enum value.
    ''' </summary>
    Private motivoDevolucionField As claves_devolucion
    
    ''' <summary>
    ''' Always written; 0 when never assigned.
    ''' </summary>
    Private importeDevolucionField As Decimal
    
    Private valorFechaField As Date
    
    ''' <summary>
    ''' The only optional member here; ValorFecha is omitted while this stays False.
    ''' </summary>
    Private valorFechaFieldSpecified As Boolean
    
    ''' <summary>
    ''' Null omits the element.
    ''' </summary>
    Private descripcionMotivoField As String
    
    '''<remarks/>
    Public Property FechaError() As Date
        Get
            Return Me.fechaErrorField
        End Get
        Set
            Me.fechaErrorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property MotivoDevolucion() As claves_devolucion
        Get
            Return Me.motivoDevolucionField
        End Get
        Set
            Me.motivoDevolucionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ImporteDevolucion() As Decimal
        Get
            Return Me.importeDevolucionField
        End Get
        Set
            Me.importeDevolucionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValorFecha() As Date
        Get
            Return Me.valorFechaField
        End Get
        Set
            Me.valorFechaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ValorFechaSpecified() As Boolean
        Get
            Return Me.valorFechaFieldSpecified
        End Get
        Set
            ' Set alongside ValorFecha; XmlSerializer sets it True on read when the element was
            ' present.
            Me.valorFechaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionMotivo() As String
        Get
            Return Me.descripcionMotivoField
        End Get
        Set
            Me.descripcionMotivoField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_siniestro
    
    ''' <summary>
    ''' tipo_siniestro is a container of four references; each element is omitted when its reference
    ''' is null, so any subset may be sent.
    ''' </summary>
    Private detalleProcesoField As tipo_detalleproceso
    
    Private datosPolizaField As tipo_datospoliza
    
    Private datosSiniestroField As tipo_datossiniestro
    
    ''' <summary>
    ''' Present only when the claim carries a return error; otherwise leave it null.
    ''' </summary>
    Private errorDevolucionField As tipo_errordevolucion
    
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
    Public Property DatosPoliza() As tipo_datospoliza
        Get
            Return Me.datosPolizaField
        End Get
        Set
            Me.datosPolizaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatosSiniestro() As tipo_datossiniestro
        Get
            Return Me.datosSiniestroField
        End Get
        Set
            Me.datosSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ErrorDevolucion() As tipo_errordevolucion
        Get
            Return Me.errorDevolucionField
        End Get
        Set
            ' Stores the reference without copying.
            Me.errorDevolucionField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_datossiniestro
    
    ''' <summary>
    ''' Two independent identifiers, both strings and both optional in the XML because null omits
    ''' them.
    ''' </summary>
    Private idSiniestroEntidadField As String
    
    Private idSiniestroMediadorField As String
    
    ''' <summary>
    ''' FechaDeclaracion and FechaOcurrencia are always written; nothing here orders occurrence
    ''' before declaration.
    ''' </summary>
    Private fechaDeclaracionField As Date
    
    Private fechaOcurrenciaField As Date
    
    ''' <summary>
    ''' Always-written enum, unlike the optional situations array below.
    ''' </summary>
    Private posicionSiniestroField As claves_posicionsiniestro
    
    ''' <summary>
    ''' Wrapped as SituacionesSiniestro containing Situacion elements.
    ''' </summary>
    Private situacionesSiniestroField() As tipo_situacionsiniestro
    
    Private descripcionSiniestroField As String
    
    Private tipologiaSiniestroField As claves_tipologiasiniestro
    
    ''' <summary>
    ''' Single nested object; omitted when null.
    ''' </summary>
    Private aseguradoField As tipo_asegurado
    
    ''' <summary>
    ''' Wrapped as Contrarios containing Contrario elements; a null array drops the wrapper.
    ''' </summary>
    Private contrariosField() As tipo_contrario
    
    ''' <summary>
    ''' With its flag this Boolean has three outcomes: not written, true or false, written as the
    ''' XML literals.
    ''' </summary>
    Private dAAField As Boolean
    
    Private dAAFieldSpecified As Boolean
    
    ''' <summary>
    ''' Autoridades, AccionesSiniestro and Convenios are each wrapped arrays with Autoridad, Accion
    ''' and Convenio items respectively.
    ''' </summary>
    Private autoridadesField() As tipo_autoridad
    
    Private accionesSiniestroField() As tipo_accionsiniestro
    
    Private conveniosField() As tipo_convenio
    
    ''' <summary>
    ''' Single nested object that is omitted when null; the amounts below are plain Decimals and are
    ''' not converted using it.
    ''' </summary>
    Private datosMonedaField As tipo_moneda
    
    ''' <summary>
    ''' ImporteIndemnizacion and ImporteReserva are optional and independent, each gated by its own
    ''' Specified flag.
    ''' </summary>
    Private importeIndemnizacionField As Decimal
    
    Private importeIndemnizacionFieldSpecified As Boolean
    
    Private importeReservaField As Decimal
    
    Private importeReservaFieldSpecified As Boolean
    
    Private descripcionReservaField As String
    
    ''' <summary>
    ''' TotalPagos and TotalRecobros are stored values, not sums of PagosSiniestro; keeping them
    ''' consistent is the caller's job.
    ''' </summary>
    Private totalPagosField As Decimal
    
    Private totalPagosFieldSpecified As Boolean
    
    Private totalRecobrosField As Decimal
    
    Private totalRecobrosFieldSpecified As Boolean
    
    ''' <summary>
    ''' Wrapped as PagosSiniestro containing PagoSiniestro elements.
    ''' </summary>
    Private pagosSiniestroField() As tipo_pagosiniestro
    
    ''' <summary>
    ''' Wrapped as FigurasSiniestro containing Figura elements.
    ''' </summary>
    Private figurasSiniestroField() As tipo_figura
    
    ''' <summary>
    ''' Single address object, omitted when null.
    ''' </summary>
    Private lugarSiniestroField As tipo_domicilio
    
    ''' <summary>
    ''' Wrapped as RiesgosSiniestro containing RiesgoRecSin elements, each a tipo_riesgorecsin with
    ''' its own nested coverages, which is how claim data reaches coverages, limits and deductibles.
    ''' </summary>
    Private riesgosSiniestroField() As tipo_riesgorecsin
    
    ''' <summary>
    ''' Wrapped as Expedientes containing Expediente elements.
    ''' </summary>
    Private expedientesField() As tipo_expediente
    
    ''' <summary>
    ''' Wrapped as OtrosDatos containing Dato elements, each a tipo_otrodato key/value record.
    ''' </summary>
    Private otrosDatosField() As tipo_otrodato
    
    '''<remarks/>
    Public Property IdSiniestroEntidad() As String
        Get
            Return Me.idSiniestroEntidadField
        End Get
        Set
            Me.idSiniestroEntidadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdSiniestroMediador() As String
        Get
            Return Me.idSiniestroMediadorField
        End Get
        Set
            Me.idSiniestroMediadorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaDeclaracion() As Date
        Get
            Return Me.fechaDeclaracionField
        End Get
        Set
            Me.fechaDeclaracionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property FechaOcurrencia() As Date
        Get
            Return Me.fechaOcurrenciaField
        End Get
        Set
            Me.fechaOcurrenciaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property PosicionSiniestro() As claves_posicionsiniestro
        Get
            Return Me.posicionSiniestroField
        End Get
        Set
            Me.posicionSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Situacion", IsNullable:=false)>  _
    Public Property SituacionesSiniestro() As tipo_situacionsiniestro()
        Get
            Return Me.situacionesSiniestroField
        End Get
        Set
            Me.situacionesSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionSiniestro() As String
        Get
            Return Me.descripcionSiniestroField
        End Get
        Set
            Me.descripcionSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TipologiaSiniestro() As claves_tipologiasiniestro
        Get
            Return Me.tipologiaSiniestroField
        End Get
        Set
            Me.tipologiaSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Asegurado() As tipo_asegurado
        Get
            Return Me.aseguradoField
        End Get
        Set
            Me.aseguradoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Contrario", IsNullable:=false)>  _
    Public Property Contrarios() As tipo_contrario()
        Get
            Return Me.contrariosField
        End Get
        Set
            Me.contrariosField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DAA() As Boolean
        Get
            Return Me.dAAField
        End Get
        Set
            ' Setting DAA alone writes nothing until DAASpecified is also True.
            Me.dAAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DAASpecified() As Boolean
        Get
            Return Me.dAAFieldSpecified
        End Get
        Set
            Me.dAAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Autoridad", IsNullable:=false)>  _
    Public Property Autoridades() As tipo_autoridad()
        Get
            Return Me.autoridadesField
        End Get
        Set
            Me.autoridadesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Accion", IsNullable:=false)>  _
    Public Property AccionesSiniestro() As tipo_accionsiniestro()
        Get
            Return Me.accionesSiniestroField
        End Get
        Set
            Me.accionesSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Convenio", IsNullable:=false)>  _
    Public Property Convenios() As tipo_convenio()
        Get
            Return Me.conveniosField
        End Get
        Set
            Me.conveniosField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DatosMoneda() As tipo_moneda
        Get
            Return Me.datosMonedaField
        End Get
        Set
            Me.datosMonedaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ImporteIndemnizacion() As Decimal
        Get
            Return Me.importeIndemnizacionField
        End Get
        Set
            ' Without ImporteIndemnizacionSpecified set, this amount stays out of the XML.
            Me.importeIndemnizacionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImporteIndemnizacionSpecified() As Boolean
        Get
            Return Me.importeIndemnizacionFieldSpecified
        End Get
        Set
            Me.importeIndemnizacionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ImporteReserva() As Decimal
        Get
            Return Me.importeReservaField
        End Get
        Set
            Me.importeReservaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ImporteReservaSpecified() As Boolean
        Get
            Return Me.importeReservaFieldSpecified
        End Get
        Set
            Me.importeReservaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionReserva() As String
        Get
            Return Me.descripcionReservaField
        End Get
        Set
            Me.descripcionReservaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalPagos() As Decimal
        Get
            Return Me.totalPagosField
        End Get
        Set
            ' Accepts any Decimal; it is not recomputed when PagosSiniestro changes.
            Me.totalPagosField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalPagosSpecified() As Boolean
        Get
            Return Me.totalPagosFieldSpecified
        End Get
        Set
            Me.totalPagosFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property TotalRecobros() As Decimal
        Get
            Return Me.totalRecobrosField
        End Get
        Set
            Me.totalRecobrosField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property TotalRecobrosSpecified() As Boolean
        Get
            Return Me.totalRecobrosFieldSpecified
        End Get
        Set
            Me.totalRecobrosFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("PagoSiniestro", IsNullable:=false)>  _
    Public Property PagosSiniestro() As tipo_pagosiniestro()
        Get
            Return Me.pagosSiniestroField
        End Get
        Set
            ' Stores the caller's array reference; later edits to it change the output.
            Me.pagosSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Figura", IsNullable:=false)>  _
    Public Property FigurasSiniestro() As tipo_figura()
        Get
            Return Me.figurasSiniestroField
        End Get
        Set
            Me.figurasSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property LugarSiniestro() As tipo_domicilio
        Get
            Return Me.lugarSiniestroField
        End Get
        Set
            Me.lugarSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("RiesgoRecSin", IsNullable:=false)>  _
    Public Property RiesgosSiniestro() As tipo_riesgorecsin()
        Get
            Return Me.riesgosSiniestroField
        End Get
        Set
            ' Same reference semantics: the tipo_riesgorecsin objects are shared with the caller,
            ' not copied.
            Me.riesgosSiniestroField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Expediente", IsNullable:=false)>  _
    Public Property Expedientes() As tipo_expediente()
        Get
            Return Me.expedientesField
        End Get
        Set
            Me.expedientesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlArrayItemAttribute("Dato", IsNullable:=false)>  _
    Public Property OtrosDatos() As tipo_otrodato()
        Get
            Return Me.otrosDatosField
        End Get
        Set
            ' Last wrapped array of the claim; a null value omits OtrosDatos entirely, while an
            ' empty array writes an empty wrapper.
            Me.otrosDatosField = value
        End Set
    End Property
End Class
