' Combines an application id, a vehicle, a person and an address into one XML element for this
' risk type. Any of them left as Nothing is simply not written.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgodefensajuridica
    
    Private idAplicacionField As String
    
    Private vehiculoField As tipo_vehiculo
    
    ''' <summary>
    ''' Declared as tipo_persona, not the tipo_personafisica used by the assistance and decesos
    ''' classes, so the two person members are not the same declared type.
    ''' </summary>
    Private personaField As tipo_persona
    
    Private domicilioField As tipo_domicilio
    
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
    
    '''<remarks/>
    Public Property Domicilio() As tipo_domicilio
        Get
            Return Me.domicilioField
        End Get
        Set
            Me.domicilioField = value
        End Set
    End Property
End Class
