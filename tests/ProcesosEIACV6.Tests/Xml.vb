''' <summary>Writes and reads messages with XmlSerializer, as the library's callers do.</summary>
Friend Module Xml

    Public Const Ns As String = "http://www.tirea.es/EIAC/ProcesosEIAC"

    Public Function Escribir(Of T)(valor As T) As String
        ' A StringWriter reports UTF-16, so the XML declaration that the serializer writes names
        ' utf-16.
        Dim texto As New StringWriter()
        Dim serializador As New XmlSerializer(GetType(T))
        serializador.Serialize(texto, valor)
        Return texto.ToString()
    End Function

    Public Function Leer(Of T)(texto As String) As T
        ' Malformed input or a value that can't be converted makes Deserialize throw
        ' InvalidOperationException, and the failure tests rely on that.
        Return CType(New XmlSerializer(GetType(T)).Deserialize(New StringReader(texto)), T)
    End Function

    ''' <summary>Writes the items as the Objetos of a document and returns those read back.</summary>
    Public Function IdaYVuelta(ParamArray items As Object()) As Object()
        ' The items are wrapped in a root document with Version set, and the caller gets back the
        ' newly read objects, not the ones passed in.
        Dim doc As New ProcesosEIAC With {.Version = claves_version.Item60,
                                          .Objetos = New ProcesosEIACObjetos With {.Items = items}}
        Return Leer(Of ProcesosEIAC)(Escribir(doc)).Objetos.Items
    End Function

    Public Function Proceso(codigo As claves_codigoproceso) As tipo_detalleproceso
        ' The transaction is fixed to CO, and Mediador below fixes the mediator class to CO in the
        ' same way, so callers supply only the code.
        Return New tipo_detalleproceso With {.CodigoProceso = codigo, .Transaccion = claves_transaccion.CO}
    End Function

    Public Function Mediador(codigo As String) As tipo_mediador
        Return New tipo_mediador With {.CodigoMediador = codigo, .ClaseMediador = claves_mediador.CO}
    End Function

End Module
