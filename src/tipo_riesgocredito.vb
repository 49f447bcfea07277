' Groups an application id, a nested activity, a nested company and a modality string into one XML
' element for this risk type. Every member is a reference, so each is omitted when Nothing and
' none needs a Specified flag.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_riesgocredito
    
    Private idAplicacionField As String
    
    Private actividadField As tipo_actividad
    
    ''' <summary>
    ''' Turnover and headcounts within tipo_empresa are written only when their own Specified flags
    ''' are set on that object.
    ''' </summary>
    Private empresaField As tipo_empresa
    
    Private modalidadField As String
    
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
    Public Property Empresa() As tipo_empresa
        Get
            Return Me.empresaField
        End Get
        Set
            Me.empresaField = value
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
