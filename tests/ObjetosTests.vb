Imports Xunit

''' <summary>
''' One test for each kind of object a message carries: written through the root serializer, then
''' read back.
''' </summary>
Public Class ObjetosTests

    <Fact>
    Public Sub UnaPolizaDeAutosSeEscribeEnOrdenYSeLeeEntera()
        ' NumeroOrden is written only because NumeroOrdenSpecified is True. Without the flag the
        ' element would be left out, as ReglasTests shows for Lote.
        Dim conductor As New n_tipo_conductorConductor With {
            .NumeroOrden = 1, .NumeroOrdenSpecified = True,
            .DatosConductor = New tipo_personafisica With {.Nombre = "Luis"},
            .ClaseConductor = claves_conductor.OC, .FechaPermiso = New Date(2010, 5, 4), .TipoPermiso = "B"}
        ' Items and ItemsElementName are parallel arrays: Items(i) is written under the name in
        ' ItemsElementName(i), so 100 becomes ValorMinimo and 500 becomes ValorMaximo. Their
        ' lengths must match; ReglasTests shows that a mismatch throws on write.
        Dim franquicia As New n_tipo_franquiciaFranquicia With {
            .ClaseFranquicia = claves_franquicia.PE,
            .Items = {100D, 500D},
            .ItemsElementName = {ItemsChoiceType.ValorMinimo, ItemsChoiceType.ValorMaximo}}
        ' Riesgo.Item is a choice, and the type tipo_riesgoautos selects the element name
        ' RiesgoAutos, which the assertions on Riesgo's children check.
        Dim riesgo As New n_tipo_riesgoRiesgo With {
            .FechaInicio = New Date(2026, 1, 1),
            .Item = New tipo_riesgoautos With {
                .Vehiculo = New tipo_vehiculo With {
                    .ClaseVehiculo = claves_clasevehiculo.TU, .CategoriaVehiculo = claves_categoriavehiculo.MO,
                    .Combustible = claves_combustible.EL, .UsoVehiculo = claves_usovehiculo.SP},
                .Conductores = {conductor}},
            .DatosCoberturas = {New n_tipo_coberturaCobertura With {.IdCobertura = "DP", .DatosFranquicias = {franquicia}}}}
        ' The Item members of Tomador and DatosFormaPago are also choices resolved by runtime
        ' type: tipo_personafisica is written as PersonaFisica and tipo_cuentacorriente as
        ' DatosCuentaCorriente.
        Dim poliza As New tipo_poliza With {
            .DatosPoliza = New tipo_datospoliza With {.Ramo = claves_ramo.Item211},
            .DatosRiesgos = {riesgo},
            .FraccionPago = claves_fraccionpago.SE,
            .GestionCobro = New tipo_gestioncobro With {
                .ClaseGestion = claves_clasegestion.ME,
                .DatosFormaPago = New tipo_formapago With {
                    .Item = New tipo_cuentacorriente With {.IBAN = "ES9121000418450200051332", .Entidad = "0049"}}},
            .Tomador = New tipo_persona With {.Item = New tipo_personafisica With {
                .TipoIdentificacion = claves_tipoidentificacion.NI, .IdPersona = "12345678Z", .Nombre = "Ana", .Sexo = claves_sexo.MU}}}

        Dim xml = Escribir(Mensaje(poliza))

        ' SituacionPoliza, ClasePoliza and DuracionPoliza appear although this test never sets
        ' them, so they are written with whatever default they hold. The order checked is the
        ' serializer's mapping order, not the order of the With initializer.
        Assert.Equal({"DatosPoliza", "SituacionPoliza", "ClasePoliza", "DuracionPoliza", "DatosRiesgos", "FraccionPago", "GestionCobro", "Tomador"},
                     Hijos(Elemento(xml, "Objetos", "Poliza")))
        Dim riesgoXml = Elemento(xml, "Objetos", "Poliza", "DatosRiesgos", "Riesgo")
        ' Riesgo members left as Nothing produce no element, so only the three members set here
        ' appear.
        Assert.Equal({"FechaInicio", "RiesgoAutos", "DatosCoberturas"}, Hijos(riesgoXml))
        Dim vehiculo = riesgoXml.Element(Ns + "RiesgoAutos").Element(Ns + "Vehiculo")
        Assert.Equal({"ClaseVehiculo", "CategoriaVehiculo", "Combustible", "UsoVehiculo"}, Hijos(vehiculo))
        ' Element values are each enum's code text, so TU, MO, EL and SP come out in the vehicle's
        ' member order.
        Assert.Equal({"TU", "MO", "EL", "SP"}, vehiculo.Elements().Select(Function(e) e.Value))
        Assert.Equal({"NumeroOrden", "DatosConductor", "ClaseConductor", "FechaPermiso", "TipoPermiso"},
                     Hijos(riesgoXml.Element(Ns + "RiesgoAutos").Element(Ns + "Conductores").Element(Ns + "Conductor")))
        Dim franquiciaXml = riesgoXml.Element(Ns + "DatosCoberturas").Element(Ns + "Cobertura").Element(Ns + "DatosFranquicias").Element(Ns + "Franquicia")
        Assert.Equal({"ClaseFranquicia", "ValorMinimo", "ValorMaximo"}, Hijos(franquiciaXml))
        ' The decimals are written without trailing decimal places: 100D becomes "100" and 500D
        ' becomes "500". ClaseFranquicia precedes the choice elements.
        Assert.Equal({"PE", "100", "500"}, franquiciaXml.Elements().Select(Function(e) e.Value))
        Assert.Equal("12345678Z", Elemento(xml, "Objetos", "Poliza", "Tomador", "PersonaFisica", "IdPersona").Value)
        ' The path runs through DatosCuentaCorriente, the name chosen by the tipo_cuentacorriente
        ' type held in DatosFormaPago.Item.
        Assert.Equal("ES9121000418450200051332",
                     Elemento(xml, "Objetos", "Poliza", "GestionCobro", "DatosFormaPago", "DatosCuentaCorriente", "IBAN").Value)

        ' The earlier assertions already proved the XML shape. From here on, each member is
        ' checked after the reader rebuilds the typed object graph from element names.
        Dim leida = CType(Leer(xml).Objetos.Items(0), tipo_poliza)
        Assert.Equal(claves_fraccionpago.SE, leida.FraccionPago)
        Dim leido = Assert.Single(leida.DatosRiesgos)
        Assert.Equal(New Date(2026, 1, 1), leido.FechaInicio)
        ' The reader chooses the type from the element name RiesgoAutos, so Item comes back as
        ' tipo_riesgoautos rather than as a general object.
        Dim autos = Assert.IsType(Of tipo_riesgoautos)(leido.Item)
        Assert.Equal(claves_clasevehiculo.TU, autos.Vehiculo.ClaseVehiculo)
        Assert.Equal(claves_categoriavehiculo.MO, autos.Vehiculo.CategoriaVehiculo)
        Assert.Equal(claves_combustible.EL, autos.Vehiculo.Combustible)
        Assert.Equal(claves_usovehiculo.SP, autos.Vehiculo.UsoVehiculo)
        Dim leidoConductor = Assert.Single(autos.Conductores)
        ' NumeroOrden reads back as 1 because the flag set before writing made the element
        ' present, and reading it sets the value.
        Assert.Equal(1UI, leidoConductor.NumeroOrden)
        Assert.Equal("Luis", leidoConductor.DatosConductor.Nombre)
        Assert.Equal(claves_conductor.OC, leidoConductor.ClaseConductor)
        Assert.Equal(New Date(2010, 5, 4), leidoConductor.FechaPermiso)
        Assert.Equal("B", leidoConductor.TipoPermiso)
        Dim leidaCobertura = Assert.Single(leido.DatosCoberturas)
        Assert.Equal("DP", leidaCobertura.IdCobertura)
        Dim leidaFranquicia = Assert.Single(leidaCobertura.DatosFranquicias)
        Assert.Equal(claves_franquicia.PE, leidaFranquicia.ClaseFranquicia)
        ' Both parallel arrays come back in document order, so each value stays paired with its
        ' element name: 100 with ValorMinimo and 500 with ValorMaximo.
        Assert.Equal({100D, 500D}, leidaFranquicia.Items)
        Assert.Equal({ItemsChoiceType.ValorMinimo, ItemsChoiceType.ValorMaximo}, leidaFranquicia.ItemsElementName)
        Assert.Equal(claves_clasegestion.ME, leida.GestionCobro.ClaseGestion)
        ' The element name DatosCuentaCorriente maps back to tipo_cuentacorriente, and Entidad
        ' survives the round trip along with IBAN.
        Dim cuenta = Assert.IsType(Of tipo_cuentacorriente)(leida.GestionCobro.DatosFormaPago.Item)
        Assert.Equal("ES9121000418450200051332", cuenta.IBAN)
        Assert.Equal("0049", cuenta.Entidad)
        Dim tomador = Assert.IsType(Of tipo_personafisica)(leida.Tomador.Item)
        Assert.Equal(claves_tipoidentificacion.NI, tomador.TipoIdentificacion)
        Assert.Equal("12345678Z", tomador.IdPersona)
        Assert.Equal("Ana", tomador.Nombre)
        Assert.Equal(claves_sexo.MU, tomador.Sexo)
    End Sub

    <Fact>
    Public Sub UnReciboLlevaSusDatosYMovimientos()
        ' The recibo has two movimientos, and only the second carries an Anulacion. Its
        ' MotivoAnulacion also needs MotivoAnulacionSpecified set, or it would not be written.
        Dim recibo As New tipo_recibo With {.DatosRecibo = New tipo_datosrecibo With {
            .SituacionRecibo = claves_situacionrecibo.DE,
            .DatosImportes = New tipo_importesrecibo With {.Importes = New tipo_importes With {
                .PrimaTotal = 412.35D, .DatosCargos = {New n_tipo_cargoCargo With {.ClaseCargo = claves_cargo.CL}}}},
            .MovimientosRecibo = {
                New n_tipo_movimientoreciboMovimiento With {.ClaseMovimiento = claves_clasemovimientorecibo.EM, .FechaMovimiento = New Date(2026, 2, 1)},
                New n_tipo_movimientoreciboMovimiento With {.ClaseMovimiento = claves_clasemovimientorecibo.AN, .FechaMovimiento = New Date(2026, 3, 1),
                    .Anulacion = New tipo_anulacionrecibo With {.MotivoAnulacion = claves_anulacionrecibo.PE, .MotivoAnulacionSpecified = True}}}}}

        Dim xml = Escribir(Mensaje(recibo))

        Dim datos = Elemento(xml, "Objetos", "Recibo", "DatosRecibo")
        ' Only the members this test sets appear under DatosRecibo, in the mapping's order.
        Assert.Equal({"SituacionRecibo", "DatosImportes", "MovimientosRecibo"}, Hijos(datos))
        Assert.Equal("DE", datos.Element(Ns + "SituacionRecibo").Value)
        Dim importes = datos.Element(Ns + "DatosImportes").Element(Ns + "Importes")
        ' Decimals are written in culture-invariant form, so 412.35D becomes "412.35" with a dot
        ' whatever the current culture.
        Assert.Equal("412.35", importes.Element(Ns + "PrimaTotal").Value)
        Assert.Equal("CL", importes.Element(Ns + "DatosCargos").Element(Ns + "Cargo").Element(Ns + "ClaseCargo").Value)
        Dim movimientos = datos.Element(Ns + "MovimientosRecibo").Elements(Ns + "Movimiento").ToArray()
        Assert.Equal(2, movimientos.Length)
        ' The first movimiento's Anulacion is Nothing, so no element is written for it at all,
        ' rather than an empty one.
        Assert.Null(movimientos(0).Element(Ns + "Anulacion"))
        Assert.Equal("PE", movimientos(1).Element(Ns + "Anulacion").Element(Ns + "MotivoAnulacion").Value)

        Dim leido = Assert.IsType(Of tipo_recibo)(Leer(xml).Objetos.Items(0)).DatosRecibo
        Assert.Equal(claves_situacionrecibo.DE, leido.SituacionRecibo)
        Assert.Equal(412.35D, leido.DatosImportes.Importes.PrimaTotal)
        Assert.Equal(claves_cargo.CL, Assert.Single(leido.DatosImportes.Importes.DatosCargos).ClaseCargo)
        ' The movimientos keep their array order through the round trip: EM first, then AN.
        Assert.Equal({claves_clasemovimientorecibo.EM, claves_clasemovimientorecibo.AN}, leido.MovimientosRecibo.Select(Function(m) m.ClaseMovimiento))
        Assert.Equal(New Date(2026, 3, 1), leido.MovimientosRecibo(1).FechaMovimiento)
        ' An absent Anulacion element leaves the member as Nothing after reading.
        Assert.Null(leido.MovimientosRecibo(0).Anulacion)
        Assert.Equal(claves_anulacionrecibo.PE, leido.MovimientosRecibo(1).Anulacion.MotivoAnulacion)
    End Sub

    <Fact>
    Public Sub UnaLiquidacionLlevaSuEstado()
        ' The smallest object case: a liquidacion with a single enum member, written as its code
        ' text PE.
        Dim xml = Escribir(Mensaje(New tipo_liquidacion With {.EstadoLiquidacion = claves_estadoliquidacion.PE}))

        Assert.Equal("PE", Elemento(xml, "Objetos", "Liquidacion", "EstadoLiquidacion").Value)
        ' Assert.Single also proves that the reader produced no extra items from the one
        ' Liquidacion element.
        Dim leida = Assert.IsType(Of tipo_liquidacion)(Assert.Single(Leer(xml).Objetos.Items))
        Assert.Equal(claves_estadoliquidacion.PE, leida.EstadoLiquidacion)
    End Sub

    <Fact>
    Public Sub UnSiniestroEscribeLaReservaConSuMarcaYNoLaIndemnizacionSinElla()
        ' ImporteReserva has its flag set. ImporteIndemnizacion holds 900 but no flag, so the
        ' writer drops it even though the value is not zero.
        Dim siniestro As New tipo_siniestro With {
            .DatosSiniestro = New tipo_datossiniestro With {
                .IdSiniestroEntidad = "S-77",
                .SituacionesSiniestro = {
                    New n_tipo_situacionsiniestroSituacion With {.SituacionSiniestro = claves_situacionsiniestro.AP},
                    New n_tipo_situacionsiniestroSituacion With {.SituacionSiniestro = claves_situacionsiniestro.RC}},
                .AccionesSiniestro = {New n_tipo_accionsiniestroAccion With {.ClaseAccion = claves_accionsiniestro.PR}},
                .ImporteReserva = 1500.5D, .ImporteReservaSpecified = True,
                .ImporteIndemnizacion = 900D},
            .ErrorDevolucion = New tipo_errordevolucion With {.FechaError = New Date(2026, 4, 2), .MotivoDevolucion = claves_devolucion.PD}}

        Dim xml = Escribir(Mensaje(siniestro))

        Dim datos = Elemento(xml, "Objetos", "Siniestro", "DatosSiniestro")
        ' Each Situacion element's value is its code, AP then RC, in array order.
        Assert.Equal({"AP", "RC"}, datos.Element(Ns + "SituacionesSiniestro").Elements(Ns + "Situacion").Select(Function(e) e.Value))
        Assert.Equal("PR", datos.Element(Ns + "AccionesSiniestro").Element(Ns + "Accion").Element(Ns + "ClaseAccion").Value)
        ' The decimal 1500.5D is written as "1500.5", with no padding to two decimals.
        Assert.Equal("1500.5", datos.Element(Ns + "ImporteReserva").Value)
        ' The 900 set without its flag leaves no trace in the XML.
        Assert.Null(datos.Element(Ns + "ImporteIndemnizacion"))

        Dim leido = Assert.IsType(Of tipo_siniestro)(Leer(xml).Objetos.Items(0))
        Assert.Equal("S-77", leido.DatosSiniestro.IdSiniestroEntidad)
        Assert.Equal({claves_situacionsiniestro.AP, claves_situacionsiniestro.RC},
                     leido.DatosSiniestro.SituacionesSiniestro.Select(Function(s) s.SituacionSiniestro))
        Assert.Equal(claves_accionsiniestro.PR, Assert.Single(leido.DatosSiniestro.AccionesSiniestro).ClaseAccion)
        Assert.True(leido.DatosSiniestro.ImporteReservaSpecified)
        Assert.Equal(1500.5D, leido.DatosSiniestro.ImporteReserva)
        ' After reading, the flag is False and ImporteIndemnizacion is the default 0. A value set
        ' without its flag does not survive a round trip.
        Assert.False(leido.DatosSiniestro.ImporteIndemnizacionSpecified)
        Assert.Equal(0D, leido.DatosSiniestro.ImporteIndemnizacion)
        ' ErrorDevolucion sits beside DatosSiniestro and comes back with its date and motive.
        Assert.Equal(New Date(2026, 4, 2), leido.ErrorDevolucion.FechaError)
        Assert.Equal(claves_devolucion.PD, leido.ErrorDevolucion.MotivoDevolucion)
    End Sub

    <Fact>
    Public Sub ElDetalleDeProcesoEligeElElementoPorElTipoDeLaClave()
        ' Mensaje with no arguments gives an empty Items array. Proceso.Item is then replaced by a
        ' detail list instead of a code, so Proceso writes DetalleProcesos rather than
        ' CodigoProceso.
        Dim mensajeEscrito = Mensaje()
        ' Both details hold the code CA, but from different enum types. The serializer chooses
        ' ClaseRecibo or ClaseSiniestro from the value's type, not from its text.
        mensajeEscrito.Proceso.Item = New n_tipo_detalleproceso With {.DetalleProceso = {
            New n_tipo_detalleprocesoDetalleProceso With {.Item = claves_claserecibo.CA},
            New n_tipo_detalleprocesoDetalleProceso With {.Item = claves_clasesiniestro.CA, .Transaccion = claves_transaccion.RE}}}

        Dim xml = Escribir(mensajeEscrito)

        Dim detalles = Elemento(xml, "Proceso", "DetalleProcesos").Elements(Ns + "DetalleProceso").ToArray()
        ' Transaccion and Periodo are written in both details, even where this test sets neither,
        ' so they are not optional.
        Assert.Equal({"ClaseRecibo", "Transaccion", "Periodo"}, Hijos(detalles(0)))
        Assert.Equal({"ClaseSiniestro", "Transaccion", "Periodo"}, Hijos(detalles(1)))
        Assert.Equal("CA", detalles(1).Element(Ns + "ClaseSiniestro").Value)

        Dim leidos = Assert.IsType(Of n_tipo_detalleproceso)(Leer(xml).Proceso.Item).DetalleProceso
        ' On reading, the element name decides the enum type, so the same text CA comes back as
        ' two different enum types.
        Assert.Equal(claves_claserecibo.CA, Assert.IsType(Of claves_claserecibo)(leidos(0).Item))
        Assert.Equal(claves_clasesiniestro.CA, Assert.IsType(Of claves_clasesiniestro)(leidos(1).Item))
        Assert.Equal(claves_transaccion.RE, leidos(1).Transaccion)
    End Sub
End Class
