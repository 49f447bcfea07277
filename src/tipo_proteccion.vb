' Records one protection measure as XML: an optional order number, a measure id and description,
' and a sub-measure id and value, all held as text except the order number. Entries of this type
' appear as Proteccion items inside the MedidasProteccion list of the multirisk base type.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_proteccion
    
    Private numeroOrdenField As UInteger
    
    ''' <summary>
    ''' NumeroOrden is a UInteger and can't be Nothing, so this flag alone decides whether it is
    ''' written. A deserialized element holding 0 still sets the flag to True, which tells an
    ''' explicit 0 apart from an absent number.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean
    
    Private idMedidaField As String
    
    Private descripcionMedidaField As String
    
    Private idSubmedidaField As String
    
    ''' <summary>
    ''' The sub-measure value is a plain string, so no numeric conversion or range check happens in
    ''' this class, and Nothing omits the element.
    ''' </summary>
    Private valorSubmedidaField As String
    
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
    Public Property IdMedida() As String
        Get
            Return Me.idMedidaField
        End Get
        Set
            Me.idMedidaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property DescripcionMedida() As String
        Get
            Return Me.descripcionMedidaField
        End Get
        Set
            Me.descripcionMedidaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdSubmedida() As String
        Get
            Return Me.idSubmedidaField
        End Get
        Set
            Me.idSubmedidaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ValorSubmedida() As String
        Get
            Return Me.valorSubmedidaField
        End Get
        Set
            Me.valorSubmedidaField = value
        End Set
    End Property
End Class
