''' <summary>The serialization rules the messages rest on.</summary>
Public Class ReglasTests

    ''' <summary>
    ''' Only FechaFinSpecified varies between calls, and FechaFin is always 1 Jan 2027, so any
    ''' difference in the output comes from the flag alone.
    ''' </summary>
    Private Shared Function RiesgoConFechaFin(especificada As Boolean) As tipo_poliza
        Return New tipo_poliza With {.DatosRiesgos = {New tipo_riesgo With {
            .IdRiesgo = "R1", .FechaFin = New Date(2027, 1, 1), .FechaFinSpecified = especificada}}}
    End Function

    <Fact>
    Public Sub Valor_opcional_se_escribe_solo_con_su_Specified_y_lo_marca_al_leer()
        ' With the flag false, XmlSerializer leaves FechaFin out even though the property holds a
        ' date, and reading that text back leaves the flag false.
        Dim sinMarca = Escribir(New ProcesosEIACObjetos With {.Items = {RiesgoConFechaFin(False)}})
        Assert.DoesNotContain("FechaFin", sinMarca)
        Assert.False(CType(Leer(Of ProcesosEIACObjetos)(sinMarca).Items(0), tipo_poliza).DatosRiesgos(0).FechaFinSpecified)

        Dim riesgo = CType(IdaYVuelta(RiesgoConFechaFin(True)).Single(), tipo_poliza).DatosRiesgos(0)
        ' On reading, the serializer sets the Specified flag when the element is present, so the
        ' date and the flag come back together.
        Assert.True(riesgo.FechaFinSpecified)
        Assert.Equal(New Date(2027, 1, 1), riesgo.FechaFin)
    End Sub

    <Fact>
    Public Sub Miembros_de_eleccion_escriben_y_leen_el_nombre_elegido()
        ' Each row writes its Item under the element that ItemElementName names, so the same
        ' decimal appears as Porcentaje in one row and Importe in the next.
        Dim cuadro = {New tipo_pagadorcuadro With {.Pagador = claves_pagador.TOMADOR, .Item = 60D, .ItemElementName = ItemChoiceType.Porcentaje},
                      New tipo_pagadorcuadro With {.Pagador = claves_pagador.TERCERO, .Item = 99.5D, .ItemElementName = ItemChoiceType.Importe}}
        ' Items and ItemsElementName are parallel arrays: position 0 pairs 100 with ValorMinimo,
        ' and position 1 pairs 500 with ValorMaximo.
        Dim franquicia As New tipo_franquicia With {.Items = {100D, 500D},
            .ItemsElementName = {ItemsChoiceType.ValorMinimo, ItemsChoiceType.ValorMaximo}}
        Dim poliza As New tipo_poliza With {
            .DatosPolizaColectiva = New tipo_polizacolectiva With {.CondicionesColectivo = New tipo_condicionescolectivo With {
                .DistribucionPago = New tipo_distribucionpago With {.CuadroFinanciacion = cuadro}}},
            .DatosRiesgos = {New tipo_riesgo With {.DatosCoberturas = {New tipo_cobertura With {.DatosFranquicias = {franquicia}}}}}}
        ' The code member Item861 is expected to be written as the text 861.
        Dim documento As New ProcesosEIAC With {.Proceso = New tipo_proceso With {.Item = claves_codigoproceso.Item861},
                                                .Objetos = New ProcesosEIACObjetos With {.Items = {poliza}}}

        Dim texto = Escribir(documento)
        Dim leido = Leer(Of ProcesosEIAC)(texto)

        Assert.Contains("<Porcentaje>60</Porcentaje>", texto)
        Assert.Contains("<Importe>99.5</Importe>", texto)
        Assert.Contains("<ValorMinimo>100</ValorMinimo>", texto)
        Assert.Contains("<CodigoProceso>861</CodigoProceso>", texto)
        Assert.Equal(claves_codigoproceso.Item861, leido.Proceso.Item)
        Dim leida = CType(leido.Objetos.Items(0), tipo_poliza)
        Dim filas = leida.DatosPolizaColectiva.CondicionesColectivo.DistribucionPago.CuadroFinanciacion
        ' Reading restores the chosen names in document order, and that order is the only thing
        ' that tells a percentage from an amount.
        Assert.Equal({ItemChoiceType.Porcentaje, ItemChoiceType.Importe}, filas.Select(Function(f) f.ItemElementName))
        Assert.Equal({60D, 99.5D}, filas.Select(Function(f) f.Item))
        Dim leidaFranquicia = leida.DatosRiesgos(0).DatosCoberturas(0).DatosFranquicias(0)
        Assert.Equal({ItemsChoiceType.ValorMinimo, ItemsChoiceType.ValorMaximo}, leidaFranquicia.ItemsElementName)
        Assert.Equal({100D, 500D}, leidaFranquicia.Items)
    End Sub

    <Fact>
    Public Sub Riesgo_de_un_tipo_no_listado_no_se_puede_escribir()
        ' The risk's Item holds a policy, which the test expects the choice to reject;
        ' XmlSerializer reports write failures as InvalidOperationException.
        Dim poliza As New tipo_poliza With {.DatosRiesgos = {New tipo_riesgo With {.Item = New tipo_poliza()}}}
        Assert.Throws(Of InvalidOperationException)(Sub() Escribir(New ProcesosEIACObjetos With {.Items = {poliza}}))
    End Sub

    <Fact>
    Public Sub Codigo_de_proceso_desconocido_no_se_puede_leer()
        ' The namespace matches Ns so the reader reaches CodigoProceso, and 130 is expected to
        ' fall outside the code list, so the enum conversion fails.
        Dim documento = <ProcesosEIAC xmlns="http://www.tirea.es/EIAC/ProcesosEIAC"><Objetos>
                            <Recibo><DetalleProceso><CodigoProceso>130</CodigoProceso></DetalleProceso></Recibo>
                        </Objetos></ProcesosEIAC>
        Assert.Throws(Of InvalidOperationException)(Function() Leer(Of ProcesosEIAC)(documento.ToString()))
    End Sub

    <Fact>
    Public Sub Decimales_se_escriben_con_punto_aunque_la_cultura_use_coma()
        Dim anterior = CultureInfo.CurrentCulture
        ' A clone of the invariant culture is writable, so only its decimal separator changes to a
        ' comma.
        Dim conComa = CType(CultureInfo.InvariantCulture.Clone(), CultureInfo)
        conComa.NumberFormat.NumberDecimalSeparator = ","
        ' CurrentCulture is per thread, and the Finally block restores it so that later tests see
        ' the original culture.
        CultureInfo.CurrentCulture = conComa
        Try
            Dim texto = Escribir(New ProcesosEIACObjetos With {.Items = {New tipo_cuentaefectivo With {.Importe = 1234.56D}}})
            ' XmlSerializer formats decimals independently of culture, so the point survives the
            ' comma culture and 1234.56 reads back exactly.
            Assert.Contains("<Importe>1234.56</Importe>", texto)
            Assert.Equal(1234.56D, CType(Leer(Of ProcesosEIACObjetos)(texto).Items(0), tipo_cuentaefectivo).Importe)
        Finally
            CultureInfo.CurrentCulture = anterior
        End Try
    End Sub

End Class
