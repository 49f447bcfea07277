' Holds an application id, a list of capitals, an address, a risk-class string and an activity for
' this risk type. It does not derive from the multirisk base, so it has its own Domicilio in place
' of SituacionRiesgo. It also carries no zone, areas or protection measures.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgoincendios
    
    Private idAplicacionField As String
    
    ''' <summary>
    ''' Written as a Capitales wrapper with Capital children, the same shape the multirisk
    ''' subclasses use, so tipo_capital entries are built the same way for either.
    ''' </summary>
    Private capitalesField() As tipo_capital
    
    Private domicilioField As tipo_domicilio
    
    Private claseRiesgoField As String
    
    Private actividadField As tipo_actividad
    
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
    <System.Xml.Serialization.XmlArrayItemAttribute("Capital", IsNullable:=false)>  _
    Public Property Capitales() As tipo_capital()
        Get
            Return Me.capitalesField
        End Get
        Set
            Me.capitalesField = value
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
    
    '''<remarks/>
    Public Property ClaseRiesgo() As String
        Get
            Return Me.claseRiesgoField
        End Get
        Set
            Me.claseRiesgoField = value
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
