Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.Serialization

''' <summary>
''' Writes and reads whole messages the way a caller does, through one XmlSerializer of the root.
''' </summary>
Friend Module Serializacion

    ''' <summary>
    ''' The message namespace. Elemento, Hijos callers and the tests build every element name from
    ''' it.
    ''' </summary>
    Friend ReadOnly Ns As XNamespace = "http://www.tirea.es/EIAC/ProcesosEIAC"
    ''' <summary>
    ''' Created once and shared by Escribir and Leer, so every test writes and reads through the
    ''' same root mapping.
    ''' </summary>
    Private ReadOnly Serializador As New XmlSerializer(GetType(ProcesosEIAC))

    ''' <summary>
    ''' A StringWriter reports UTF-16, so the returned text declares that encoding. Leer reads it
    ''' back from a string, where the declaration does no harm.
    ''' </summary>
    Friend Function Escribir(mensaje As ProcesosEIAC) As String
        Using escritor As New StringWriter()
            Serializador.Serialize(escritor, mensaje)
            Return escritor.ToString()
        End Using
    End Function

    ''' <summary>
    ''' Failures propagate as InvalidOperationException, with the cause in the inner exception,
    ''' which the tests inspect.
    ''' </summary>
    Friend Function Leer(xml As String) As ProcesosEIAC
        Using lector As New StringReader(xml)
            Return CType(Serializador.Deserialize(lector), ProcesosEIAC)
        End Using
    End Function

    ''' <summary>
    ''' Fixes the Lote IdLote to "L-1" and the process code to 131, so tests vary only the objects.
    ''' Calling with no arguments gives an empty Items array, not Nothing.
    ''' </summary>
    Friend Function Mensaje(ParamArray objetos As Object()) As ProcesosEIAC
        Return New ProcesosEIAC With {
            .Lote = New tipo_lote With {.IdLote = "L-1"},
            .Proceso = New tipo_proceso With {.Item = claves_codigoproceso.Item131},
            .Objetos = New ProcesosEIACObjetos With {.Items = objetos}}
    End Function

    ''' <summary>The element reached from the root through the given local names.</summary>
    Friend Function Elemento(xml As String, ParamArray ruta As String()) As XElement
        ' Each step takes the first child with that name in Ns. A missing middle step leaves
        ' Nothing and makes the next step throw, while a missing last step returns Nothing.
        Dim actual = XDocument.Parse(xml).Root
        For Each nombre In ruta
            actual = actual.Element(Ns + nombre)
        Next
        Return actual
    End Function

    Friend Function Hijos(elemento As XElement) As String()
        ' Only direct children, in document order, with namespaces dropped, so comparisons use
        ' bare local names.
        Return elemento.Elements().Select(Function(e) e.Name.LocalName).ToArray()
    End Function
End Module
