' Gathers an application id, an activity, a loan, a vehicle and a person into one XML element for
' this risk type. Every member is a reference that is omitted when Nothing. Which of loan, vehicle
' or person appears is decided purely by which properties the caller sets.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgoperdidasdiversas
    
    Private idAplicacionField As String
    
    Private actividadField As tipo_actividad
    
    Private prestamoField As tipo_prestamo
    
    Private vehiculoField As tipo_vehiculo
    
    ''' <summary>
    ''' Declared as tipo_persona, the same type used by tipo_riesgodefensajuridica, so person data
    ''' takes one shape in both.
    ''' </summary>
    Private personaField As tipo_persona
    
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
    Public Property Actividad() As tipo_actividad
        Get
            Return Me.actividadField
        End Get
        Set
            Me.actividadField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Prestamo() As tipo_prestamo
        Get
            Return Me.prestamoField
        End Get
        Set
            Me.prestamoField = value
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
    
    '''<remarks/>
    Public Property Persona() As tipo_persona
        Get
            Return Me.personaField
        End Get
        Set
            Me.personaField = value
        End Set
    End Property
End Class
