' Describes a company as XML data: turnover, client and employee counts, a scope string and a
' nested activity. The three numeric members are value types that cannot be Nothing, so each is
' paired with an XmlIgnore'd Specified flag. XmlSerializer reads that flag to decide whether to
' write the element, and sets it to True when it reads one. A caller who assigns a number must
' also set its flag, or the value is silently dropped from the output.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_empresa
    
    Private facturacionField As Decimal
    
    ''' <summary>
    ''' Defaults to False, so Facturacion stays out of serialized XML until a caller sets this. For
    ''' example, Facturacion = 1500.50 with the flag still False produces no element at all.
    ''' </summary>
    Private facturacionFieldSpecified As Boolean
    
    Private numeroClientesField As UInteger
    
    Private numeroClientesFieldSpecified As Boolean
    
    Private numeroEmpleadosField As UInteger
    
    Private numeroEmpleadosFieldSpecified As Boolean
    
    ''' <summary>
    ''' Ambito and Actividad are references, and a Nothing value is simply omitted, so neither needs
    ''' a Specified flag.
    ''' </summary>
    Private ambitoField As String
    
    Private actividadField As tipo_actividad
    
    '''<remarks/>
    Public Property Facturacion() As Decimal
        Get
            Return Me.facturacionField
        End Get
        Set
            Me.facturacionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property FacturacionSpecified() As Boolean
        Get
            Return Me.facturacionFieldSpecified
        End Get
        Set
            Me.facturacionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumeroClientes() As UInteger
        Get
            Return Me.numeroClientesField
        End Get
        Set
            Me.numeroClientesField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroClientesSpecified() As Boolean
        Get
            Return Me.numeroClientesFieldSpecified
        End Get
        Set
            Me.numeroClientesFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumeroEmpleados() As UInteger
        Get
            Return Me.numeroEmpleadosField
        End Get
        Set
            Me.numeroEmpleadosField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroEmpleadosSpecified() As Boolean
        Get
            Return Me.numeroEmpleadosFieldSpecified
        End Get
        Set
            Me.numeroEmpleadosFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Ambito() As String
        Get
            Return Me.ambitoField
        End Get
        Set
            Me.ambitoField = value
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
