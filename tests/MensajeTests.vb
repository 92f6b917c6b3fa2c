Imports System.Xml.Linq
Imports Xunit

Public Class MensajeTests

    <Fact>
    Public Sub EscribeYLeeUnMensajeConLoteProcesoYPoliza()
        ' The message is checked twice: first as XML text, then after reading it back into
        ' objects. The XML checks cover the root name in the message namespace, the child order
        ' Lote, Proceso, Objetos, and enum values written as their code text.
        Dim poliza As New tipo_poliza With {
            .DatosPoliza = New tipo_datospoliza With {.Ramo = claves_ramo.Item211},
            .SituacionPoliza = claves_situacionpoliza.EV}

        Dim xml = Escribir(Mensaje(poliza))

        Dim raiz = XDocument.Parse(xml).Root
        Assert.Equal(Ns + "ProcesosEIAC", raiz.Name)
        Assert.Equal({"Lote", "Proceso", "Objetos"}, Hijos(raiz))
        Assert.Equal("L-1", Elemento(xml, "Lote", "IdLote").Value)
        Assert.Equal("131", Elemento(xml, "Proceso", "CodigoProceso").Value)
        Assert.Equal("211", Elemento(xml, "Objetos", "Poliza", "DatosPoliza", "Ramo").Value)
        Assert.Equal("EV", Elemento(xml, "Objetos", "Poliza", "SituacionPoliza").Value)

        Dim leido = Leer(xml)
        Assert.Equal("L-1", leido.Lote.IdLote)
        Assert.Equal(claves_codigoproceso.Item131, leido.Proceso.Item)
        ' Objetos.Items holds untyped objects, so the reader must rebuild exactly one item, typed
        ' tipo_poliza from its Poliza element name.
        Dim leida = Assert.IsType(Of tipo_poliza)(Assert.Single(leido.Objetos.Items))
        Assert.Equal(claves_ramo.Item211, leida.DatosPoliza.Ramo)
        Assert.Equal(claves_situacionpoliza.EV, leida.SituacionPoliza)
    End Sub
End Class
