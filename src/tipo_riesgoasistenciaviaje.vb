' Holds the data for this travel-assistance risk type: the natural person, application and
' employee ids, a nested trip and a nested vehicle. All members are references and each is omitted
' when Nothing. A record that sets only the trip, or only the vehicle, therefore serializes
' without the other element.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgoasistenciaviaje
    
    Private personaField As tipo_personafisica
    
    Private idAplicacionField As String
    
    Private idEmpleadoField As String
    
    ''' <summary>
    ''' Trip details live in tipo_viaje, where Duracion and NumeroPasajeros need their own Specified
    ''' flags set before they are written.
    ''' </summary>
    Private viajeField As tipo_viaje
    
    Private vehiculoField As tipo_vehiculo
    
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
    Public Property Viaje() As tipo_viaje
        Get
            Return Me.viajeField
        End Get
        Set
            Me.viajeField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Vehiculo() As tipo_vehiculo
        Get
            Return Me.vehiculoField
        End Get
        Set
            Me.vehiculoField = value
        End Set
    End Property
End Class
