''' <summary>One round trip per kind of message in ProcesosEIACObjetos, and a whole document.</summary>
Public Class MensajesTests

    ''' <summary>
    ''' Builds one policy with a person as holder, a motor risk and a home risk with one cover, then
    ''' checks that every nested level survives one write and read.
    ''' </summary>
    <Fact>
    Public Sub Poliza_con_tomador_dos_riesgos_y_cobertura()
        Dim poliza As New tipo_poliza With {
            .DetalleProceso = Proceso(claves_codigoproceso.Item131),
            .DatosPoliza = New tipo_datospoliza With {
                .IdPoliza = "P-1", .DatosMediador = Mediador("M01"),
                .CodigoEntidad = New tipo_codigosid With {.CodigoDGS = "C0720"},
                .DatosRamo = New tipo_ramo With {.RamoDGS = claves_ramo.Item211}},
            .Tomador = New tipo_persona With {.Item = New tipo_personafisica With {.Nombre = "Ana", .Sexo = claves_sexo.MU}},
            .DatosRiesgos = {
                New tipo_riesgo With {.IdRiesgo = "R1", .Item = New tipo_riesgoautos With {
                    .Vehiculo = New tipo_vehiculo With {.Matricula = "1234BCD"}}},
                New tipo_riesgo With {.IdRiesgo = "R2", .Item = New tipo_riesgohogar With {.UsoInmueble = claves_usoinmueble.SE},
                    .DatosCoberturas = {New tipo_cobertura With {.IdCobertura = "INC", .CapitalAsegurado = 150000.5,
                                                                 .CapitalAseguradoSpecified = True}}}}}

        ' Single throws unless IdaYVuelta yields exactly one object, and CType throws
        ' InvalidCastException if it is not a tipo_poliza, so a wrong count or type fails here
        ' before any assertion runs.
        Dim leida = CType(IdaYVuelta(poliza).Single(), tipo_poliza)

        Assert.Equal(claves_codigoproceso.Item131, leida.DetalleProceso.CodigoProceso)
        Assert.Equal("M01", leida.DatosPoliza.DatosMediador.CodigoMediador)
        ' ClaseMediador is never set in this test, so this passes only if Mediador gives the
        ' mediador a class of CO that survives the round trip.
        Assert.Equal(claves_mediador.CO, leida.DatosPoliza.DatosMediador.ClaseMediador)
        Assert.Equal("C0720", leida.DatosPoliza.CodigoEntidad.CodigoDGS)
        Assert.Equal(claves_ramo.Item211, leida.DatosPoliza.DatosRamo.RamoDGS)
        ' Tomador.Item is a polymorphic slot; the cast back to tipo_personafisica checks that the
        ' subtype written is the one read.
        Assert.Equal("Ana", CType(leida.Tomador.Item, tipo_personafisica).Nombre)
        ' Index 0 must be the motor risk and index 1 the home risk, so this also checks that array
        ' order is kept.
        Assert.Equal("1234BCD", CType(leida.DatosRiesgos(0).Item, tipo_riesgoautos).Vehiculo.Matricula)
        Dim hogar = leida.DatosRiesgos(1)
        Assert.Equal(claves_usoinmueble.SE, CType(hogar.Item, tipo_riesgohogar).UsoInmueble)
        ' The capital reads back as 150000.5 only because CapitalAseguradoSpecified was set to
        ' True; with the flag False the serializer leaves the element out and the read value stays
        ' at its default.
        Assert.Equal(150000.5, hogar.DatosCoberturas.Single().CapitalAsegurado)
    End Sub

    ''' <summary>
    ''' Round-trips a recibo whose amounts sit two levels deep, inside DatosImportes and then
    ''' Importes, next to its currency and mediator.
    ''' </summary>
    <Fact>
    Public Sub Recibo_con_importes_y_mediador()
        Dim recibo As New tipo_recibo With {
            .DetalleProceso = Proceso(claves_codigoproceso.Item211),
            .DatosPoliza = New tipo_datospoliza With {.IdPoliza = "P-1"},
            .DatosRecibo = New tipo_datosrecibo With {
                .IdRecibo = "R-9", .SituacionRecibo = claves_situacionrecibo.CO, .ClaseRecibo = claves_claserecibo.SU,
                .DatosImportes = New tipo_importesrecibo With {.Importes = New tipo_importes With {
                    .PrimaTotal = 412.37D, .PrimaNeta = 350D, .PrimaNetaSpecified = True,
                    .DatosMoneda = New tipo_moneda With {.CodigoMoneda = "EUR"}}},
                .DatosMediador = Mediador("M02")}}

        Dim leido = CType(IdaYVuelta(recibo).Single(), tipo_recibo)

        Assert.Equal(claves_codigoproceso.Item211, leido.DetalleProceso.CodigoProceso)
        Assert.Equal("P-1", leido.DatosPoliza.IdPoliza)
        Assert.Equal("R-9", leido.DatosRecibo.IdRecibo)
        Assert.Equal(claves_situacionrecibo.CO, leido.DatosRecibo.SituacionRecibo)
        Assert.Equal(claves_claserecibo.SU, leido.DatosRecibo.ClaseRecibo)
        Dim importes = leido.DatosRecibo.DatosImportes.Importes
        Assert.Equal(412.37D, importes.PrimaTotal)
        ' PrimaNeta reads back as 350 because PrimaNetaSpecified was set; PrimaTotal has no such
        ' flag set in this initializer and is still expected back as 412.37.
        Assert.Equal(350D, importes.PrimaNeta)
        Assert.Equal("EUR", importes.DatosMoneda.CodigoMoneda)
        Assert.Equal("M02", leido.DatosRecibo.DatosMediador.CodigoMediador)
    End Sub

    ''' <summary>
    ''' Round-trips a siniestro with an occurrence date, a currency and one opposing party whose own
    ''' policy and entity code are nested under it.
    ''' </summary>
    <Fact>
    Public Sub Siniestro_con_moneda_y_contrario()
        Dim siniestro As New tipo_siniestro With {
            .DetalleProceso = Proceso(claves_codigoproceso.Item311),
            .DatosSiniestro = New tipo_datossiniestro With {
                .IdSiniestroEntidad = "S-5", .FechaOcurrencia = New Date(2026, 3, 14),
                .DatosMoneda = New tipo_moneda With {.CodigoMoneda = "EUR"},
                .Contrarios = {New tipo_contrario With {.DatosPoliza = New tipo_polizacontrario With {
                    .IdPoliza = "X-77", .CodigoEntidad = New tipo_codigosid With {.CodigoDGS = "C0517"}}}}}}

        ' Takes DatosSiniestro straight away, so every later check reads from that nested object.
        Dim leido = CType(IdaYVuelta(siniestro).Single(), tipo_siniestro).DatosSiniestro

        Assert.Equal("S-5", leido.IdSiniestroEntidad)
        ' Date equality compares ticks and ignores Kind, so this passes as long as the day and its
        ' midnight time come back.
        Assert.Equal(New Date(2026, 3, 14), leido.FechaOcurrencia)
        Assert.Equal("EUR", leido.DatosMoneda.CodigoMoneda)
        ' Single requires exactly one contrario to come back.
        Dim contraria = leido.Contrarios.Single().DatosPoliza
        Assert.Equal("X-77", contraria.IdPoliza)
        Assert.Equal("C0517", contraria.CodigoEntidad.CodigoDGS)
    End Sub

    ''' <summary>
    ''' Unlike the other round trips, this one keeps the written text so it can check the XML shape
    ''' as well as the values read back.
    ''' </summary>
    <Fact>
    Public Sub Liquidacion_con_dos_recibos()
        Dim liquidacion As New tipo_liquidacion With {
            .DetalleProceso = Proceso(claves_codigoproceso.Item721), .IdLiquidacion = "L-3",
            .ClaseLiquidacion = claves_claseliquidacion.CE, .EstadoLiquidacion = claves_estadoliquidacion.PE,
            .FechaLiquidacion = New Date(2026, 11, 30), .DatosMediador = Mediador("M03"),
            .CodigoEntidad = New tipo_codigosid With {.CodigoDGS = "C0720"},
            .ClaseImporte = claves_importeliquidacion.PA, .Importe = 1250.75D,
            .DatosRecibos = {New tipo_datosrecibo With {.IdRecibo = "R-1"}, New tipo_datosrecibo With {.IdRecibo = "R-2"}}}

        ' The settlement goes out inside a ProcesosEIACObjetos container, through its Items array.
        Dim texto = Escribir(New ProcesosEIACObjetos With {.Items = {liquidacion}})
        Dim leida = CType(Leer(Of ProcesosEIACObjetos)(texto).Items.Single(), tipo_liquidacion)

        Dim ns As XNamespace = Xml.Ns
        ' Names must be qualified with the namespace, since a bare name would match nothing; two
        ' DatosRecibo children under DatosRecibos confirm the wrapper layout set by the
        ' XmlArrayItem attribute.
        Assert.Equal(2, XDocument.Parse(texto).Descendants(ns + "DatosRecibos").Elements(ns + "DatosRecibo").Count())
        Assert.Equal("L-3", leida.IdLiquidacion)
        Assert.Equal(claves_claseliquidacion.CE, leida.ClaseLiquidacion)
        Assert.Equal(claves_estadoliquidacion.PE, leida.EstadoLiquidacion)
        Assert.Equal(New Date(2026, 11, 30), leida.FechaLiquidacion)
        Assert.Equal("M03", leida.DatosMediador.CodigoMediador)
        Assert.Equal("C0720", leida.CodigoEntidad.CodigoDGS)
        Assert.Equal(claves_importeliquidacion.PA, leida.ClaseImporte)
        Assert.Equal(1250.75D, leida.Importe)
        ' Compares the IdRecibo values in sequence, so R-1 must come back before R-2.
        Assert.Equal({"R-1", "R-2"}, leida.DatosRecibos.Select(Function(r) r.IdRecibo))
    End Sub

    ''' <summary>
    ''' Round-trips a cash-account movement whose amount is negative.
    ''' </summary>
    <Fact>
    Public Sub CuentaEfectivo_con_movimiento()
        Dim cuenta As New tipo_cuentaefectivo With {
            .DetalleProceso = Proceso(claves_codigoproceso.Item771), .DatosMediador = Mediador("M04"),
            .CodigoEntidad = New tipo_codigosid With {.CodigoDGS = "C0720"}, .ClaseConcepto = claves_claseconcepto.RC,
            .FechaMovimiento = New Date(2026, 12, 1), .Importe = -80.1D}

        Dim leida = CType(IdaYVuelta(cuenta).Single(), tipo_cuentaefectivo)

        Assert.Equal(claves_codigoproceso.Item771, leida.DetalleProceso.CodigoProceso)
        ' Transaccion is not assigned in this test, so the expected CO has to come from Proceso
        ' and survive the trip.
        Assert.Equal(claves_transaccion.CO, leida.DetalleProceso.Transaccion)
        Assert.Equal("M04", leida.DatosMediador.CodigoMediador)
        Assert.Equal("C0720", leida.CodigoEntidad.CodigoDGS)
        Assert.Equal(claves_claseconcepto.RC, leida.ClaseConcepto)
        Assert.Equal(New Date(2026, 12, 1), leida.FechaMovimiento)
        ' The negative Decimal must keep its sign and value through writing and reading.
        Assert.Equal(-80.1D, leida.Importe)
    End Sub

    ''' <summary>
    ''' Reads a full document from XML text rather than from objects, checks header, process list
    ''' and objects, then writes it back and checks the written shape.
    ''' </summary>
    <Fact>
    Public Sub Documento_ProcesosEIAC_con_cabecera_y_dos_objetos()
        ' The literal declares the namespace as default, so every element in it, nested ones
        ' included, is in the namespace the generated types are bound to; without it the reader
        ' would not match these elements.
        Dim documento = <ProcesosEIAC xmlns="http://www.tirea.es/EIAC/ProcesosEIAC">
                            <Version>6.0</Version>
                            <Lote><IdLote>L-2026-12</IdLote><NumeroFicheros>1</NumeroFicheros></Lote>
                            <Proceso><DetalleProcesos>
                                <DetalleProceso><CodigoProceso>211</CodigoProceso><Transaccion>CO</Transaccion></DetalleProceso>
                                <DetalleProceso><CodigoProceso>311</CodigoProceso><Transaccion>OR</Transaccion></DetalleProceso>
                            </DetalleProcesos></Proceso>
                            <Objetos>
                                <Recibo><DatosRecibo><IdRecibo>R-9</IdRecibo><RecibosRelacionados><ReciboRelacionado>
                                    <IdRecibo>R-8</IdRecibo><CausaRelacion>SE</CausaRelacion>
                                </ReciboRelacionado></RecibosRelacionados></DatosRecibo></Recibo>
                                <Siniestro><DatosSiniestro><IdSiniestroEntidad>S-5</IdSiniestroEntidad></DatosSiniestro></Siniestro>
                            </Objetos>
                        </ProcesosEIAC>

        ' ToString turns the literal into text, so it goes through the same Leer path as written
        ' output.
        Dim leido = Leer(Of ProcesosEIAC)(documento.ToString())

        ' The text 6.0 is expected to read as Item60, and the checks on the written document
        ' expect it to go back out as 6.0.
        Assert.Equal(claves_version.Item60, leido.Version)
        Assert.Equal("L-2026-12", leido.Lote.IdLote)
        ' The flag is expected True only because NumeroFicheros appears in the input; the reader
        ' sets it when it finds the element.
        Assert.True(leido.Lote.NumeroFicherosSpecified)
        ' Proceso.Item holds whichever choice the document used; the DetalleProcesos element must
        ' come back as n_tipo_detalleproceso, or the cast throws.
        Dim detalles = CType(leido.Proceso.Item, n_tipo_detalleproceso).DetalleProceso
        Assert.Equal({claves_codigoproceso.Item211, claves_codigoproceso.Item311}, detalles.Select(Function(d) d.CodigoProceso))
        Assert.Equal(claves_transaccion.OR, detalles(1).Transaccion)
        Assert.Equal("R-9", CType(leido.Objetos.Items(0), tipo_recibo).DatosRecibo.IdRecibo)
        ' The related recibo is nested inside DatosRecibo under RecibosRelacionados, and Single
        ' requires exactly one of them.
        Dim relacionado = CType(leido.Objetos.Items(0), tipo_recibo).DatosRecibo.RecibosRelacionados.Single()
        Assert.Equal("R-8", relacionado.IdRecibo)
        Assert.Equal(claves_causarelacion.SE, relacionado.CausaRelacion)
        Assert.Equal("S-5", CType(leido.Objetos.Items(1), tipo_siniestro).DatosSiniestro.IdSiniestroEntidad)

        ' Writes the object graph read above back to text and parses it, so the checks below test
        ' the writer against the reader's own result.
        Dim escrito = XDocument.Parse(Escribir(leido)).Root
        Dim ns As XNamespace = Xml.Ns
        Assert.Equal(ns + "ProcesosEIAC", escrito.Name)
        Assert.Equal("6.0", escrito.Element(ns + "Version").Value)
        ' Only the two header DetalleProceso entries carry CodigoProceso; the Recibo and Siniestro
        ' were read without a DetalleProceso, so their Nothing values must add no element.
        Assert.Equal(2, escrito.Descendants(ns + "CodigoProceso").Count())
        ' The Objetos children keep their input order and element names, Recibo then Siniestro,
        ' each chosen by the type of its item.
        Assert.Equal({"Recibo", "Siniestro"}, escrito.Element(ns + "Objetos").Elements().Select(Function(e) e.Name.LocalName))
    End Sub

End Class
