' Holds one rehabilitation entry: an optional order number, a year kept as text, and a
' description. Instances appear as Rehabilitacion items in the Rehabilitaciones list of
' tipo_otrosmultirriesgos.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_rehabilitacion
    
    Private numeroOrdenField As UInteger
    
    ''' <summary>
    ''' The order number is emitted only when this is True, and a fresh instance starts with it
    ''' False.
    ''' </summary>
    Private numeroOrdenFieldSpecified As Boolean
    
    ''' <summary>
    ''' Typed String but marked gYear, so the text should hold a year in XML Schema form, such as a
    ''' four-digit year.
    ''' </summary>
    Private antiguedadField As String
    
    Private descripcionField As String
    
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
    <System.Xml.Serialization.XmlElementAttribute(DataType:="gYear")>  _
    Public Property Antiguedad() As String
        Get
            Return Me.antiguedadField
        End Get
        Set
            Me.antiguedadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
End Class
