Imports Xunit

''' <summary>
''' The serializer rules the jobs rest on: optional flags, code texts, choices, dates, lists and
''' element order.
''' </summary>
Public Class ReglasTests

    ''' <summary>
    ''' Wraps each argument as the Item of a new riesgo, one riesgo per argument in argument order.
    ''' No other poliza member is set.
    ''' </summary>
    Private Shared Function PolizaConRiesgos(ParamArray riesgos As Object()) As tipo_poliza
        Return New tipo_poliza With {.DatosRiesgos = riesgos.Select(Function(r) New n_tipo_riesgoRiesgo With {.Item = r}).ToArray()}
    End Function

    <Fact>
    Public Sub UnValorOpcionalSoloSeEscribeConSuMarcaYLeerloLaPone()
        ' NumeroFicheros gets 3 without its flag, while SecuenciaFichero gets 2 with its flag. The
        ' pair shows that the flag alone decides whether a value is written.
        Dim mensajeEscrito = Mensaje()
        mensajeEscrito.Lote.NumeroFicheros = 3
        mensajeEscrito.Lote.SecuenciaFichero = 2
        mensajeEscrito.Lote.SecuenciaFicheroSpecified = True

        Dim xml = Escribir(mensajeEscrito)

        ' The 3 in NumeroFicheros is not written, and neither is any Lote member left as Nothing.
        Assert.Equal({"IdLote", "SecuenciaFichero"}, Hijos(Elemento(xml, "Lote")))
        Dim leido = Leer(xml).Lote
        ' Reading sets a flag only for an element that is present, so NumeroFicheros stays 0 and
        ' unflagged.
        Assert.False(leido.NumeroFicherosSpecified)
        Assert.Equal(0UI, leido.NumeroFicheros)
        Assert.True(leido.SecuenciaFicheroSpecified)
        Assert.Equal(2UI, leido.SecuenciaFichero)
    End Sub

    <Fact>
    Public Sub LasClavesVanPorSuTextoYUnaClaveFueraDeSuListaNoSeLee()
        Dim mensajeEscrito = Mensaje(New tipo_poliza With {
            .DatosPoliza = New tipo_datospoliza With {.Ramo = claves_ramo.Item2101},
            .Suplementos = {New n_tipo_suplementopolizaSuplemento With {.ClaseSuplemento = claves_clasesuplemento.IN}}})
        ' Proceso.Item takes the code enum here, so Proceso writes CodigoProceso with text 271.
        mensajeEscrito.Proceso.Item = claves_codigoproceso.Item271

        Dim xml = Escribir(mensajeEscrito)

        Assert.Equal("271", Elemento(xml, "Proceso", "CodigoProceso").Value)
        Assert.Equal("2101", Elemento(xml, "Objetos", "Poliza", "DatosPoliza", "Ramo").Value)
        Assert.Equal("IN", Elemento(xml, "Objetos", "Poliza", "Suplementos", "Suplemento", "ClaseSuplemento").Value)
        Dim leido = Leer(xml)
        Assert.Equal(claves_codigoproceso.Item271, leido.Proceso.Item)
        Dim poliza = CType(leido.Objetos.Items(0), tipo_poliza)
        Assert.Equal(claves_ramo.Item2101, poliza.DatosPoliza.Ramo)
        Assert.Equal(claves_clasesuplemento.IN, poliza.Suplementos(0).ClaseSuplemento)

        ' The Replace depends on the writer's exact unprefixed text for Ramo. When the text 2102
        ' is not accepted by claves_ramo, Deserialize throws InvalidOperationException, and its
        ' inner message names the rejected text.
        Dim ex = Assert.Throws(Of InvalidOperationException)(Function() Leer(xml.Replace("<Ramo>2101</Ramo>", "<Ramo>2102</Ramo>")))
        Assert.Contains("2102", ex.InnerException.Message)
    End Sub

    <Theory>
    <InlineData("OtrosDanos", GetType(tipo_otrosdanos))>
    <InlineData("OtrosMultirriesgos", GetType(tipo_otrosmultirriesgos))>
    <InlineData("OtrosRiesgos", GetType(tipo_otrosriesgos))>
    <InlineData("RiesgoAccidentes", GetType(tipo_riesgoaccidentes))>
    <InlineData("RiesgoAsistenciaSanitaria", GetType(tipo_riesgoasistenciasanitaria))>
    <InlineData("RiesgoAsistenciaViaje", GetType(tipo_riesgoasistenciaviaje))>
    <InlineData("RiesgoAutos", GetType(tipo_riesgoautos))>
    <InlineData("RiesgoCaucion", GetType(tipo_riesgocaucion))>
    <InlineData("RiesgoComercios", GetType(tipo_riesgocomercios))>
    <InlineData("RiesgoComunidades", GetType(tipo_riesgocomunidades))>
    <InlineData("RiesgoConstruccion", GetType(tipo_riesgoconstruccion))>
    <InlineData("RiesgoCredito", GetType(tipo_riesgocredito))>
    <InlineData("RiesgoDecesos", GetType(tipo_riesgodecesos))>
    <InlineData("RiesgoDefensaJuridica", GetType(tipo_riesgodefensajuridica))>
    <InlineData("RiesgoHogar", GetType(tipo_riesgohogar))>
    <InlineData("RiesgoIncendios", GetType(tipo_riesgoincendios))>
    <InlineData("RiesgoIndustriales", GetType(tipo_riesgoindustriales))>
    <InlineData("RiesgoPerdidasDiversas", GetType(tipo_riesgoperdidasdiversas))>
    <InlineData("RiesgoRC", GetType(tipo_riesgoRC))>
    <InlineData("RiesgoSalud", GetType(tipo_riesgosalud))>
    <InlineData("RiesgoTransportes", GetType(tipo_riesgotransportes))>
    <InlineData("RiesgoVida", GetType(tipo_riesgovida))>
    Public Sub CadaRiesgoSeEscribeConSuNombreYSeLeeComoSuTipo(nombre As String, tipo As Type)
        ' Activator.CreateInstance uses each type's parameterless constructor, so every case
        ' writes a riesgo whose choice element has no member set.
        Dim xml = Escribir(Mensaje(PolizaConRiesgos(Activator.CreateInstance(tipo))))

        ' FechaInicio appears although it is never set, and the choice element's name must be the
        ' expected name for that type.
        Assert.Equal({"FechaInicio", nombre}, Hijos(Elemento(xml, "Objetos", "Poliza", "DatosRiesgos", "Riesgo")))
        Dim poliza = CType(Leer(xml).Objetos.Items(0), tipo_poliza)
        Assert.IsType(tipo, poliza.DatosRiesgos(0).Item)
    End Sub

    ''' <summary>
    ''' Writing checks that each choice is valid. A type outside the riesgo choices, such as
    ''' tipo_viaje, throws InvalidOperationException, and so do parallel arrays of unequal length,
    ''' here two values with one name.
    ''' </summary>
    <Fact>
    Public Sub UnaEleccionSoloAdmiteSusTiposYNombres()
        Assert.Throws(Of InvalidOperationException)(Function() Escribir(Mensaje(PolizaConRiesgos(New tipo_viaje()))))
        Dim franquicia As New n_tipo_franquiciaFranquicia With {.Items = {100D, 500D}, .ItemsElementName = {ItemsChoiceType.ValorMinimo}}
        Dim cobertura As New n_tipo_coberturaCobertura With {.DatosFranquicias = {franquicia}}
        Dim poliza = PolizaConRiesgos(New tipo_riesgovida())
        poliza.DatosRiesgos(0).DatosCoberturas = {cobertura}
        Assert.Throws(Of InvalidOperationException)(Function() Escribir(Mensaje(poliza)))

        ' A tipo_personajuridica in Tomador.Item selects the PersonaJuridica element and reads
        ' back as the same type.
        Dim tomador As New tipo_poliza With {.Tomador = New tipo_persona With {.Item = New tipo_personajuridica With {.RazonSocial = "Talleres SA"}}}
        Dim xml = Escribir(Mensaje(tomador))
        Assert.Equal("Talleres SA", Elemento(xml, "Objetos", "Poliza", "Tomador", "PersonaJuridica", "RazonSocial").Value)
        Dim leida = CType(Leer(xml).Objetos.Items(0), tipo_poliza)
        Assert.Equal("Talleres SA", Assert.IsType(Of tipo_personajuridica)(leida.Tomador.Item).RazonSocial)
    End Sub

    <Fact>
    Public Sub UnaFechaPierdeLaHoraYUnaListaVaciaNoEsUnaListaAusente()
        Dim poliza = PolizaConRiesgos(New tipo_riesgovida())
        ' The 15:30 time is not written. FechaInicio is serialized as a date only and reads back
        ' as midnight on the same day.
        poliza.DatosRiesgos(0).FechaInicio = New Date(2026, 3, 4, 15, 30, 0)
        ' An empty OtrosDatos array is written as an empty element and reads back as an empty
        ' array. DatosComisiones, left as Nothing, has no element and reads back as Nothing.
        poliza.OtrosDatos = {}

        Dim xml = Escribir(Mensaje(poliza))

        Assert.Equal("2026-03-04", Elemento(xml, "Objetos", "Poliza", "DatosRiesgos", "Riesgo", "FechaInicio").Value)
        Dim polizaXml = Elemento(xml, "Objetos", "Poliza")
        Assert.Empty(polizaXml.Element(Ns + "OtrosDatos").Elements())
        Assert.Null(polizaXml.Element(Ns + "DatosComisiones"))
        Dim leida = CType(Leer(xml).Objetos.Items(0), tipo_poliza)
        Assert.Equal(New Date(2026, 3, 4), leida.DatosRiesgos(0).FechaInicio)
        Assert.Empty(leida.OtrosDatos)
        Assert.Null(leida.DatosComisiones)
    End Sub

    <Fact>
    Public Sub CadaMultirriesgoOrdenaActividadYClaseInmuebleComoLosDeclara()
        Dim actividad As New tipo_actividad With {.IdActividad = "A1"}
        ' The two risk types get the same values but write them in different orders:
        ' OtrosMultirriesgos puts Actividad before ClaseInmueble, and RiesgoIndustriales puts
        ' ClaseInmueble first. XML built for one cannot be assumed valid for the other.
        Dim otros As New tipo_otrosmultirriesgos With {.Zona = claves_zona.UR, .ZonaSpecified = True,
            .Actividad = actividad, .ClaseInmueble = claves_claseinmueble.LC, .ClaseInmuebleSpecified = True}
        Dim industriales As New tipo_riesgoindustriales With {.Zona = claves_zona.UR, .ZonaSpecified = True,
            .Actividad = actividad, .ClaseInmueble = claves_claseinmueble.LC, .ClaseInmuebleSpecified = True}

        Dim xml = Escribir(Mensaje(PolizaConRiesgos(otros, industriales)))

        Dim riesgos = Elemento(xml, "Objetos", "Poliza", "DatosRiesgos").Elements(Ns + "Riesgo").ToArray()
        Assert.Equal({"Zona", "Actividad", "ClaseInmueble"}, Hijos(riesgos(0).Element(Ns + "OtrosMultirriesgos")))
        Assert.Equal({"Zona", "ClaseInmueble", "Actividad"}, Hijos(riesgos(1).Element(Ns + "RiesgoIndustriales")))
        Dim leidos = CType(Leer(xml).Objetos.Items(0), tipo_poliza).DatosRiesgos
        Assert.Equal("A1", Assert.IsType(Of tipo_otrosmultirriesgos)(leidos(0).Item).Actividad.IdActividad)
        Assert.Equal(claves_claseinmueble.LC, Assert.IsType(Of tipo_riesgoindustriales)(leidos(1).Item).ClaseInmueble)
    End Sub
End Class
