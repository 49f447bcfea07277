' Carries the data for this health-assistance risk type: a nested natural person plus application
' id, employee id and modality strings. Every member is a reference type, so none has a Specified
' flag and each is omitted from the XML when Nothing.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgoasistenciasanitaria
    
    ''' <summary>
    ''' Uses the same tipo_personafisica type as the travel-assistance and decesos classes, so
    ''' person data is built the same way for all three.
    ''' </summary>
    Private personaField As tipo_personafisica
    
    Private idAplicacionField As String
    
    Private idEmpleadoField As String
    
    Private modalidadField As String
    
    '''<remarks/>
    Public Property Persona() As tipo_personafisica
        Get
            Return Me.personaField
        End Get
        Set
            Me.personaField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdAplicacion() As String
        Get
            Return Me.idAplicacionField
        End Get
        Set
            Me.idAplicacionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property IdEmpleado() As String
        Get
            Return Me.idEmpleadoField
        End Get
        Set
            Me.idEmpleadoField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Modalidad() As String
        Get
            Return Me.modalidadField
        End Get
        Set
            Me.modalidadField = value
        End Set
    End Property
End Class
