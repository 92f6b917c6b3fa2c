Imports System.IO
Imports System.Xml.Linq
Imports System.Xml.Serialization
Imports Xunit

Public Class MensajeTests

    Friend Shared ReadOnly Ns As XNamespace = "http://www.tirea.es/EIAC/ProcesosEIAC"
    Private Shared ReadOnly Serializador As New XmlSerializer(GetType(ProcesosEIAC))

    Friend Shared Function Escribir(mensaje As ProcesosEIAC) As String
        Using escritor As New StringWriter()
            Serializador.Serialize(escritor, mensaje)
            Return escritor.ToString()
        End Using
    End Function

    Friend Shared Function Leer(xml As String) As ProcesosEIAC
        Using lector As New StringReader(xml)
            Return CType(Serializador.Deserialize(lector), ProcesosEIAC)
        End Using
    End Function

    Friend Shared Function Mensaje(ParamArray objetos As Object()) As ProcesosEIAC
        Return New ProcesosEIAC With {
            .Lote = New tipo_lote With {.IdLote = "L-1"},
            .Proceso = New tipo_proceso With {.Item = claves_codigoproceso.Item131},
            .Objetos = New ProcesosEIACObjetos With {.Items = objetos}}
    End Function

    <Fact>
    Public Sub EscribeYLeeUnMensajeConLoteProcesoYPoliza()
        Dim poliza As New tipo_poliza With {
            .DatosPoliza = New tipo_datospoliza With {.Ramo = claves_ramo.Item211},
            .SituacionPoliza = claves_situacionpoliza.EV}

        Dim xml = Escribir(Mensaje(poliza))

        Dim raiz = XDocument.Parse(xml).Root
        Assert.Equal(Ns + "ProcesosEIAC", raiz.Name)
        Assert.Equal({"Lote", "Proceso", "Objetos"}, raiz.Elements().Select(Function(e) e.Name.LocalName))
        Assert.Equal("L-1", raiz.Element(Ns + "Lote").Element(Ns + "IdLote").Value)
        Assert.Equal("131", raiz.Element(Ns + "Proceso").Element(Ns + "CodigoProceso").Value)
        Dim escrita = raiz.Element(Ns + "Objetos").Element(Ns + "Poliza")
        Assert.Equal("211", escrita.Element(Ns + "DatosPoliza").Element(Ns + "Ramo").Value)
        Assert.Equal("EV", escrita.Element(Ns + "SituacionPoliza").Value)

        Dim leido = Leer(xml)
        Assert.Equal("L-1", leido.Lote.IdLote)
        Assert.Equal(claves_codigoproceso.Item131, leido.Proceso.Item)
        Dim leida = Assert.IsType(Of tipo_poliza)(Assert.Single(leido.Objetos.Items))
        Assert.Equal(claves_ramo.Item211, leida.DatosPoliza.Ramo)
        Assert.Equal(claves_situacionpoliza.EV, leida.SituacionPoliza)
    End Sub
End Class
