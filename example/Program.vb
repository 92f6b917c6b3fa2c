Imports System.IO
Imports System.Xml
Imports System.Xml.Serialization

''' <summary>
''' Reads the ProcesosEIAC file named by the first argument and writes it back, indented, to
''' standard output.
''' </summary>
Module Program

    ''' <summary>
    ''' A missing argument or missing file prints a message to standard error and sets exit code 1
    ''' without throwing. Output is written only after the whole file has been read.
    ''' </summary>
    Sub Main(args As String())
        If args.Length = 0 Then
            Console.Error.WriteLine("uso: dotnet run --project example -- <fichero ProcesosEIAC>")
            Environment.ExitCode = 1
            Return
        End If
        If Not File.Exists(args(0)) Then
            Console.Error.WriteLine("no existe el fichero: " & args(0))
            Environment.ExitCode = 1
            Return
        End If

        Dim serializador As New XmlSerializer(GetType(ProcesosEIAC))
        Dim mensaje As Object
        Try
            Using lector = File.OpenRead(args(0))
                mensaje = serializador.Deserialize(lector)
            End Using
        Catch ex As InvalidOperationException
            ' XmlSerializer reports malformed XML or unmapped values as InvalidOperationException
            ' and puts the specific cause in the inner exception, so both messages are printed.
            Console.Error.WriteLine(ex.Message)
            If ex.InnerException IsNot Nothing Then Console.Error.WriteLine(ex.InnerException.Message)
            Environment.ExitCode = 1
            Return
        End Try

        ' End Using disposes the writer, which flushes the buffered XML to Console.Out before the
        ' trailing line break is written.
        Using escritor = XmlWriter.Create(Console.Out, New XmlWriterSettings With {.Indent = True})
            serializador.Serialize(escritor, mensaje)
        End Using
        Console.WriteLine()
    End Sub
End Module
