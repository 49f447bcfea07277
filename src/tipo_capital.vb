' Holds one capital entry as an XML-serializable record made of a bien key, a valuation-mode key,
' a Double amount and free text, written as child elements in declared order under the schema
' namespace set on the class.
Imports System.Xml.Serialization

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.6.81.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.tirea.es/EIAC/ProcesosEIAC")>  _
Partial Public Class tipo_capital
    
    Private bienField As claves_bien
    
    Private modalidadValoracionField As claves_modalidadvaloracion
    
    ''' <summary>
    ''' There is no ImporteSpecified companion, so XmlSerializer always writes Importe, and an
    ''' amount that was never set is emitted as 0 rather than left out.
    ''' </summary>
    Private importeField As Double
    
    ''' <summary>
    ''' Descripcion is a reference, so when it is Nothing XmlSerializer writes no element for it.
    ''' </summary>
    Private descripcionField As String
    
    '''<remarks/>
    Public Property Bien() As claves_bien
        Get
            Return Me.bienField
        End Get
        Set
            Me.bienField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property ModalidadValoracion() As claves_modalidadvaloracion
        Get
            Return Me.modalidadValoracionField
        End Get
        Set
            Me.modalidadValoracionField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property Importe() As Double
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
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
