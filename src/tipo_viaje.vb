' Describes a trip as XML: origin and destination strings plus a duration and a passenger count.
' Both counts are UInteger values that cannot be Nothing, so each has an XmlIgnore'd Specified
' flag. XmlSerializer writes a count only when its flag is True, and sets the flag when it reads
' the element.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_viaje
    
    Private origenField As String
    
    Private destinoField As String
    
    ''' <summary>
    ''' A bare unsigned integer with no unit attached here, so a negative or fractional value in
    ''' incoming XML fails to parse.
    ''' </summary>
    Private duracionField As UInteger
    
    ''' <summary>
    ''' Setting Duracion = 7 without also setting this flag writes no Duracion element.
    ''' </summary>
    Private duracionFieldSpecified As Boolean
    
    Private numeroPasajerosField As UInteger
    
    ''' <summary>
    ''' With this flag True, a passenger count of 0 is written as 0, which keeps it distinct from an
    ''' absent count.
    ''' </summary>
    Private numeroPasajerosFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property Origen() As String
        Get
            Return Me.origenField
        End Get
        Set
            Me.origenField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Destino() As String
        Get
            Return Me.destinoField
        End Get
        Set
            Me.destinoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Duracion() As UInteger
        Get
            Return Me.duracionField
        End Get
        Set
            Me.duracionField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property DuracionSpecified() As Boolean
        Get
            Return Me.duracionFieldSpecified
        End Get
        Set
            Me.duracionFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property NumeroPasajeros() As UInteger
        Get
            Return Me.numeroPasajerosField
        End Get
        Set
            Me.numeroPasajerosField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property NumeroPasajerosSpecified() As Boolean
        Get
            Return Me.numeroPasajerosFieldSpecified
        End Get
        Set
            Me.numeroPasajerosFieldSpecified = value
        End Set
    End Property
End Class
