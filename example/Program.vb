''' <summary>
''' Reads the ProcesosEIAC document named by its argument and writes it back to standard output.
''' </summary>
Module Program

    Function Main(args As String()) As Integer
        If args.Length <> 1 Then
            Console.Error.WriteLine("uso: dotnet run --project example -- <documento.xml>")
            Return 1
        End If
        Dim serializador As New XmlSerializer(GetType(ProcesosEIAC))
        Try
            Dim documento As ProcesosEIAC
            Using lector = File.OpenRead(args(0))
                ' On malformed or mismatched XML, Deserialize throws InvalidOperationException
                ' with the cause in InnerException, which is why the handler below appends the
                ' inner message.
                documento = CType(serializador.Deserialize(lector), ProcesosEIAC)
            End Using
            ' The same serializer writes the result, so the output follows the mapping that read
            ' it, after the input file has been closed.
            serializador.Serialize(Console.Out, documento)
            Console.Out.WriteLine()
            Return 0
        Catch ex As Exception
            Console.Error.WriteLine(If(ex.InnerException Is Nothing, ex.Message, ex.Message & " " & ex.InnerException.Message))
            Return 1
        End Try
    End Function

End Module
