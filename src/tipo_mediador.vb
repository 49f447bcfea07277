'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Public Class tipo_mediador
    
    ''' <summary>
    ''' Mediator code as text; the tests pass M01 to M04 through Mediador and expect each one
    ''' unchanged after a round trip.
    ''' </summary>
    Private codigoMediadorField As String
    
    ''' <summary>
    ''' Mediator class key; the policy test never assigns it directly yet expects CO back, so that
    ''' value has to come from how Mediador builds the object.
    ''' </summary>
    Private claseMediadorField As claves_mediador
    
    '''<remarks/>
    Public Property CodigoMediador() As String
        Get
            Return Me.codigoMediadorField
        End Get
        Set
            Me.codigoMediadorField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ClaseMediador() As claves_mediador
        Get
            Return Me.claseMediadorField
        End Get
        Set
            Me.claseMediadorField = value
        End Set
    End Property
End Class
