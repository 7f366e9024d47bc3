''' <summary>
''' Checks that the XML-serializable request and reply types read and write the element names,
''' element order and optional values the tests spell out. Read deserializes an XML string into a
''' given type, Write serializes an object into an XElement, and Names lists an element's direct
''' children in order, so one array comparison checks both presence and order. Reading tests check
''' that absent elements leave objects Nothing, lists Nothing and the matching Specified flags
''' False. Writing tests check that optional values appear only when their Specified flag is set,
''' and that numbers and dates are written independently of the current culture. One test switches
''' CurrentCulture and restores it in a Finally block so later tests are not affected.
''' </summary>
Public Class ReferenceTests

    Private Shared Function Read(Of T)(xml As String) As T
        ' Each test's XML string uses the target type's name as the root element, which is the
        ' root this serializer looks for.
        Return CType(New XmlSerializer(GetType(T)).Deserialize(New StringReader(xml)), T)
    End Function

    Private Shared Function Write(value As Object) As XElement
        Dim text As New StringWriter()
        ' The serializer is built from the runtime type of value, so value must not be Nothing;
        ' parsing the text lets tests query the result by element name.
        Call New XmlSerializer(value.GetType()).Serialize(text, value)
        Return XElement.Parse(text.ToString())
    End Function

    Private Shared Function Names(element As XElement) As String()
        ' Only direct children are listed, in document order, so nested elements must be checked
        ' with a separate call.
        Return element.Elements().Select(Function(child) child.Name.LocalName).ToArray()
    End Function

    <Fact>
    Public Sub ServiceCheckReplyReadsTheServers()
        Dim reply = Read(Of dummyRespType)("<dummyRespType><return><appserver>OK</appserver><authserver>AUTH</authserver><dbserver>DB</dbserver></return></dummyRespType>")
        Assert.Equal("OK", reply.return.appserver)
        Assert.Equal("AUTH", reply.return.authserver)
        Assert.Equal("DB", reply.return.dbserver)
        ' An empty root leaves return as Nothing rather than an object with empty server fields.
        Assert.Null(Read(Of dummyRespType)("<dummyRespType/>").return)
    End Sub

    <Fact>
    Public Sub CancellationResultKeepsErrorListsApart()
        Dim reply = Read(Of LpgAnulacionReturnType)("<LpgAnulacionReturnType><coe>330100000123</coe><resultado>A</resultado>" &
            "<errores><error><codigo>1</codigo><descripcion>uno</descripcion></error></errores>" &
            "<erroresFormato><error><codigo>2</codigo><descripcion>dos</descripcion></error><error><codigo>3</codigo><descripcion>tres</descripcion></error></erroresFormato>" &
            "<eventos><evento><codigo>4</codigo><descripcion>cuatro</descripcion></evento></eventos></LpgAnulacionReturnType>")
        ' coe is read as a Long; errores and erroresFormato both use error items yet must land in
        ' separate arrays, and eventos uses evento items.
        Assert.Equal(330100000123L, reply.coe)
        Assert.Equal("A", reply.resultado)
        Assert.Equal({"1"}, reply.errores.Select(Function(item) item.codigo))
        Assert.Equal({"2", "3"}, reply.erroresFormato.Select(Function(item) item.codigo))
        Assert.Equal("cuatro", reply.eventos.Single().descripcion)
    End Sub

    <Fact>
    Public Sub AdjustmentRequestIsWrittenAsTheServiceExpects()
        Dim culture = CultureInfo.CurrentCulture
        ' es-AR uses a comma as its decimal separator, so a culture-dependent writer would produce
        ' "1234,5" and fail the check further down.
        CultureInfo.CurrentCulture = New CultureInfo("es-AR")
        Try
            Dim request As New LpgAjusteBaseType With {.ptoEmision = 1, .nroOrden = 2, .coeAjustado = 330100000123, .codTipoAjuste = "C",
                .totalPesoNeto = 30000, .precioOperacion = 1234.5D, .codGrado = "G1", .valGrado = 1.01D, .valGradoSpecified = True,
                .factor = 98.5D, .precioFleteTn = 10, .datosAdicionales = "x",
                .certificados = {New LpgCertType With {.tipoCertificadoDeposito = "F1116B", .nroCertificadoDeposito = 5, .pesoNeto = 30000,
                    .codLocalidadProcedencia = 3, .codProvProcedencia = 2, .campania = 1213, .fechaCierre = New Date(2013, 5, 4, 15, 30, 0)}},
                .opcionales = {New LpgCodigoDescripcionType With {.codigo = "O1", .descripcion = "opcional"}}}
            Dim written = Write(request)
            ' factor holds 98.5 yet is missing from the expected list because factorSpecified is
            ' still False, while valGrado appears because valGradoSpecified is True.
            Assert.Equal({"ptoEmision", "nroOrden", "coeAjustado", "codTipoAjuste", "totalPesoNeto", "precioOperacion", "codGrado",
                "valGrado", "precioFleteTn", "datosAdicionales", "certificados", "opcionales"}, Names(written))
            Assert.Equal("1234.5", written.Element("precioOperacion").Value)
            Dim certificate = written.Element("certificados").Element("certificado")
            Assert.Equal({"tipoCertificadoDeposito", "nroCertificadoDeposito", "pesoNeto", "codLocalidadProcedencia",
                "codProvProcedencia", "campania", "fechaCierre"}, Names(certificate))
            ' fechaCierre was given a time of 15:30 but is written as a bare date.
            Assert.Equal("2013-05-04", certificate.Element("fechaCierre").Value)
            Assert.Equal("O1", written.Element("opcionales").Element("opcional").Element("codigo").Value)

            ' The second write flips the flags: valGrado must vanish, factor must appear as "98.5"
            ' despite the culture, and a Nothing certificados array drops its wrapper element
            ' entirely.
            request.valGradoSpecified = False
            request.factorSpecified = True
            request.certificados = Nothing
            written = Write(request)
            Assert.Null(written.Element("valGrado"))
            Assert.Equal("98.5", written.Element("factor").Value)
            Assert.Null(written.Element("certificados"))
        Finally
            CultureInfo.CurrentCulture = culture
        End Try
    End Sub

    <Fact>
    Public Sub LastOrderNumberTellsWhetherItCame()
        Dim reply = Read(Of LpgLiqUltNroOrdenReturnType)("<LpgLiqUltNroOrdenReturnType><nroOrden>27</nroOrden></LpgLiqUltNroOrdenReturnType>")
        ' nroOrdenSpecified is the only way to tell a real order number from the default 0.
        Assert.Equal(27L, reply.nroOrden)
        Assert.True(reply.nroOrdenSpecified)
        ' An errors-only reply with no nroOrden element leaves the flag False.
        Assert.False(Read(Of LpgLiqUltNroOrdenReturnType)("<LpgLiqUltNroOrdenReturnType><errores/></LpgLiqUltNroOrdenReturnType>").nroOrdenSpecified)
    End Sub

    <Fact>
    Public Sub DeductionWritesOptionalAmountsOnlyWithTheirFlags()
        Dim written = Write(New LpgDeduccionType With {.codigoConcepto = "AL", .diasAlmacenaje = 30, .diasAlmacenajeSpecified = True,
            .precioPKGdiario = 0.5D, .comisionGastosAdm = 2, .comisionGastosAdmSpecified = True, .baseCalculo = 100})
        ' precioPKGdiario and baseCalculo are set but missing from the expected list because their
        ' flags stay False; alicuotaIva was never set yet is written as "0", so it has no flag
        ' guarding it.
        Assert.Equal({"codigoConcepto", "diasAlmacenaje", "comisionGastosAdm", "alicuotaIva"}, Names(written))
        Assert.Equal("0", written.Element("alicuotaIva").Value)
    End Sub

    <Fact>
    Public Sub WithholdingKeepsItsValues()
        Dim entry As New LpgRetencionReturnType With {.importeRetencion = 105.5D,
            .retencion = New LpgRetencionType With {.codigoConcepto = "RI", .detalleAclaratorio = "d", .baseCalculo = 1000, .baseCalculoSpecified = True,
                .alicuota = 10.55D, .nroCertificadoRetencion = 77, .nroCertificadoRetencionSpecified = True,
                .fechaCertificadoRetencion = New Date(2013, 5, 4, 10, 0, 0), .fechaCertificadoRetencionSpecified = True,
                .importeCertificadoRetencion = 105.5D, .importeCertificadoRetencionSpecified = True}}
        Dim written = Write(entry)
        ' The 10:00 time is dropped on writing, which is why the value read back below equals the
        ' plain date at midnight.
        Assert.Equal("2013-05-04", written.Element("retencion").Element("fechaCertificadoRetencion").Value)
        ' Reading back the written XML checks that every value and flag survives a round trip.
        Dim readBack = Read(Of LpgRetencionReturnType)(written.ToString())
        Assert.Equal(105.5D, readBack.importeRetencion)
        Assert.Equal("RI", readBack.retencion.codigoConcepto)
        Assert.Equal("d", readBack.retencion.detalleAclaratorio)
        Assert.Equal(1000D, readBack.retencion.baseCalculo)
        Assert.Equal(10.55D, readBack.retencion.alicuota)
        Assert.Equal(77L, readBack.retencion.nroCertificadoRetencion)
        Assert.Equal(New Date(2013, 5, 4), readBack.retencion.fechaCertificadoRetencion)
        Assert.Equal(105.5D, readBack.retencion.importeCertificadoRetencion)
        Assert.True(readBack.retencion.importeCertificadoRetencionSpecified)

        Dim withoutDate = Read(Of LpgRetencionReturnType)("<LpgRetencionReturnType><retencion><codigoConcepto>RI</codigoConcepto><alicuota>1</alicuota></retencion><importeRetencion>1</importeRetencion></LpgRetencionReturnType>")
        ' A reply without fechaCertificadoRetencion leaves its Specified flag False.
        Assert.False(withoutDate.retencion.fechaCertificadoRetencionSpecified)
    End Sub

    <Fact>
    Public Sub CodeListsReadFromTheirOwnWrappers()
        ' The grade list nests an item element named gradoEnt inside a wrapper of the same name.
        Dim grades = Read(Of LpgGradoEntReturnType)("<LpgGradoEntReturnType><gradoEnt><gradoEnt><codigoDescripcion><codigo>G1</codigo><descripcion>Grado 1</descripcion></codigoDescripcion><valor>1.01</valor></gradoEnt></gradoEnt></LpgGradoEntReturnType>")
        Assert.Equal("G1", grades.gradoEnt.Single().codigoDescripcion.codigo)
        Assert.Equal(1.01D, grades.gradoEnt.Single().valor)
        ' Each pair gives a reply type and the name of its list property, which is also the
        ' wrapper element name in the generated XML.
        For Each list In {(GetType(LpgGradoRefReturnType), "gradosRef"), (GetType(LpgTipoGranoReturnType), "granos"),
                (GetType(LpgTipoDeduccionReturnType), "tiposDeduccion"), (GetType(LpgTipoRetencionReturnType), "tiposRetencion"),
                (GetType(LpgTipoCertDepReturnType), "tiposCertDep"), (GetType(LpgTipoActividadReturnType), "tiposActividad")}
            Dim reply = New XmlSerializer(list.Item1).Deserialize(New StringReader(
                $"<{list.Item1.Name}><{list.Item2}><codigoDescripcion><codigo>{list.Item2}</codigo><descripcion>d</descripcion></codigoDescripcion></{list.Item2}><errores/></{list.Item1.Name}>"))
            ' reply is typed Object here, so both this property read and the errores and eventos
            ' reads below are resolved late-bound at run time.
            Dim items As LpgCodigoDescripcionType() = CallByName(reply, list.Item2, CallType.Get)
            Assert.Equal(list.Item2, items.Single().codigo)
            ' An empty errores element yields an empty array, while the absent eventos element
            ' stays Nothing.
            Assert.Empty(reply.errores)
            Assert.Null(reply.eventos)
        Next
    End Sub

    <Fact>
    Public Sub SettlementQueryReadsSettlementAndAuthorization()
        ' The second certificado omits its type and closing date, and factor is omitted from the
        ' settlement.
        Dim reply = Read(Of LpgLiqConsReturnType)("<LpgLiqConsReturnType><liquidacion><ptoEmision>1</ptoEmision><nroOrden>27</nroOrden><totalPesoNeto>50000</totalPesoNeto>" &
            "<precioOperacion>1234.5</precioOperacion><codGrado>G1</codGrado><valGrado>1.01</valGrado><precioFleteTn>10</precioFleteTn><certificados>" &
            "<certificado><tipoCertificadoDeposito>F1116B</tipoCertificadoDeposito><nroCertificadoDeposito>5</nroCertificadoDeposito><pesoNeto>30000</pesoNeto><fechaCierre>2013-05-04</fechaCierre></certificado>" &
            "<certificado><nroCertificadoDeposito>6</nroCertificadoDeposito><pesoNeto>20000</pesoNeto></certificado></certificados>" &
            "<deducciones><deduccion><codigoConcepto>AL</codigoConcepto><diasAlmacenaje>30</diasAlmacenaje><alicuotaIva>21</alicuotaIva></deduccion></deducciones>" &
            "<opcionales><opcional><codigo>O1</codigo><descripcion>opcional</descripcion></opcional></opcionales></liquidacion>" &
            "<autorizacion><coe>330100000123</coe><retenciones><retencion><retencion><codigoConcepto>RI</codigoConcepto><alicuota>10.5</alicuota></retencion><importeRetencion>105</importeRetencion></retencion>" &
            "<retencion><retencion><codigoConcepto>RG</codigoConcepto><alicuota>2</alicuota></retencion><importeRetencion>20</importeRetencion></retencion></retenciones></autorizacion></LpgLiqConsReturnType>")
        Dim settlement = reply.liquidacion
        Assert.Equal(27L, settlement.nroOrden)
        Assert.Equal(1234.5D, settlement.precioOperacion)
        Assert.True(settlement.valGradoSpecified)
        Assert.False(settlement.factorSpecified)
        ' Certificate order follows the XML: numbers 5 then 6 with net weights 30000 then 20000.
        Assert.Equal({5L, 6L}, settlement.certificados.Select(Function(item) item.nroCertificadoDeposito))
        Assert.Equal({30000L, 20000L}, settlement.certificados.Select(Function(item) item.pesoNeto))
        Assert.Equal(New Date(2013, 5, 4), settlement.certificados(0).fechaCierre)
        Dim deduction = settlement.deducciones.Single()
        Assert.Equal("AL", deduction.codigoConcepto)
        Assert.Equal(30L, deduction.diasAlmacenaje)
        Assert.Equal(21D, deduction.alicuotaIva)
        Assert.Equal("O1", settlement.opcionales.Single().codigo)
        Assert.Equal(330100000123L, reply.autorizacion.coe)
        ' Each withholding entry nests a retencion element inside an outer retencion item, holding
        ' the concept code next to the amount.
        Assert.Equal({"RI", "RG"}, reply.autorizacion.retenciones.Select(Function(item) item.retencion.codigoConcepto))
        Assert.Equal({105D, 20D}, reply.autorizacion.retenciones.Select(Function(item) item.importeRetencion))

        ' An errors-only reply must leave both the settlement and the authorization Nothing, which
        ' is the case the example program guards against.
        Dim errorsOnly = Read(Of LpgLiqConsReturnType)("<LpgLiqConsReturnType><errores><error><codigo>1</codigo><descripcion>uno</descripcion></error></errores></LpgLiqConsReturnType>")
        Assert.Null(errorsOnly.liquidacion)
        Assert.Null(errorsOnly.autorizacion)
        Assert.Equal("uno", errorsOnly.errores.Single().descripcion)
    End Sub
End Class
