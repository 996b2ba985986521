Imports System.IO
Imports System.Text
Imports ConexionRemota.WSRemota32_Test
Imports Xunit

''' <summary>Each operation of the WSRemota32_Test client against the stand-in.</summary>
<Collection("Servicio")>
Public Class WSRemota32TestTests

    ''' <summary>
    ''' Taken from the collection fixture, which xUnit shares with every test class marked
    ''' "Servicio". Credit counts, stamped CFDIs and outbox files therefore carry over from test to
    ''' test, and the assertions here only compare values read before and after each call.
    ''' </summary>
    Private ReadOnly servicio As ConexionRemotaServicio.Servicio
    ''' <summary>
    ''' The default constructor reads its endpoint from app.config. The fixture listens only at the
    ''' scheme, host and port of the first client endpoint, so this client reaches the service only
    ''' while its configured address shares that authority.
    ''' </summary>
    Private ReadOnly cliente As New ConexionRemotaSoapClient()
    ''' <summary>
    ''' The WSRemota32 tests show that a different password is refused with "Credenciales
    ''' inválidas". They also show that another account cannot read CFDIs stamped under this one.
    ''' </summary>
    Private ReadOnly credenciales As New Credenciales With {.Usuario = "DEMO320006FEL", .Cuenta = "DEMO320006FEL", .Password = "YOUR_PASSWORD"}

    ''' <summary>
    ''' xUnit builds a new instance of this class for each test, but passes the same fixture to
    ''' every one.
    ''' </summary>
    Public Sub New(fixture As ServicioFixture)
        servicio = fixture.Servicio
    End Sub

    ''' <summary>
    ''' Builds a consistent voucher: one concept of 1 × 100 = 100 gives subtotal 100, and total 116.
    ''' The reference is what ObtenerXMLPorReferencia looks up later.
    ''' </summary>
    Private Shared Function Comprobante(referencia As String) As ComprobanteRemota
        Return New ComprobanteRemota With {.ClaveCFDI = "FAC", .formaDePago = "Pago en una sola exhibición",
            .metodoDePago = "Efectivo", .Moneda = "MXN", .subTotal = 100D, .total = 116D, .LugarExpedicion = "Puebla, Puebla",
            .Referencia = referencia,
            .Receptor = New ReceptorR With {.RFC = "XAXX010101000", .Nombre = "Cliente de Prueba"},
            .Conceptos = {New ConceptoR With {.cantidad = 1D, .unidad = "NO APLICA", .descripcion = "Servicio",
                                              .valorUnitario = 100D, .importe = 100D}}}
    End Function

    <Fact>
    Public Sub GenerarCFDIv32_DevuelveXMLYCBB_YGastaUnCredito()
        ' Read before stamping, so that the count after a successful stamp must be exactly one
        ' lower.
        Dim antes = cliente.ObtenerNumeroCreditos(credenciales)

        Dim timbrado = cliente.GenerarCFDIv32(credenciales, Comprobante(Guid.NewGuid().ToString()))

        ' ErrorGeneral is the assertion message, so a failed stamp reports the service's own
        ' reason.
        Assert.True(timbrado.OperacionExitosa, timbrado.ErrorGeneral)
        Assert.Contains("TimbreFiscalDigital", timbrado.XML)
        ' FromBase64String throws on malformed input, so this also checks that the CBB is valid
        ' base64.
        Assert.NotEmpty(Convert.FromBase64String(timbrado.CBB))
        Assert.True(antes.OperacionExitosa)
        ' For example, 10 credits before the stamp must read 9 afterwards.
        Assert.Equal(antes.NumeroCreditos - 1, cliente.ObtenerNumeroCreditos(credenciales).NumeroCreditos)
    End Sub

    <Fact>
    Public Sub CFDITimbrado_SeConsultaSeEnviaYSeCancela()
        Dim referencia = Guid.NewGuid().ToString()
        Dim timbrado = cliente.GenerarCFDIv32(credenciales, Comprobante(referencia))
        Dim id = UUID(timbrado.XML)
        ' The outbox is a new temp folder that may not exist until the first mail. GetFiles throws
        ' if the folder is missing, and CreateDirectory does nothing if it already exists.
        Directory.CreateDirectory(servicio.Bandeja)
        Dim correos = Directory.GetFiles(servicio.Bandeja, "*.eml").Length

        Assert.Equal(timbrado.XML, cliente.ObtenerXMLPorReferencia(credenciales, referencia).XML)
        Assert.Equal(timbrado.XML, cliente.ObtenerXMLPorUUID(credenciales, id).XML)
        ' The decoded bytes must begin with the PDF signature "%PDF".
        Assert.Equal("%PDF", Encoding.ASCII.GetString(Convert.FromBase64String(cliente.ObtenerPDF(credenciales, id).PDF), 0, 4))
        Assert.True(cliente.EnviarCFDI(credenciales, id, "cliente@correo.example").OperacionExitosa)
        Assert.Equal(correos + 1, Directory.GetFiles(servicio.Bandeja, "*.eml").Length)
        ' Cancelling comes last because the earlier lookups, the PDF and the mail all use this
        ' UUID.
        Assert.True(cliente.CancelarCFDIs(credenciales, {id}).OperacionExitosa)
    End Sub

    <Fact>
    Public Sub GenerarCFDIv32Escritorio_TimbraUnComprobanteR()
        ' The concept 2 × 50 gives the importe and subtotal of 100.
        Dim comprobante As New ComprobanteR With {.formaDePago = "Pago en una sola exhibición", .metodoDePago = "Efectivo",
            .Moneda = "MXN", .subTotal = 100D, .total = 116D, .tipoDeComprobante = "ingreso",
            .Receptor = New Receptor With {.rfc = "XAXX010101000", .nombre = "Cliente de Escritorio"},
            .Conceptos = {New Concepto With {.cantidad = 2D, .unidad = "PZA", .descripcion = "Pieza", .valorUnitario = 50D, .importe = 100D}}}

        Dim timbrado = cliente.GenerarCFDIv32Escritorio(credenciales, comprobante)

        Assert.True(timbrado.OperacionExitosa, timbrado.ErrorGeneral)
        Assert.Contains("nombre=""Cliente de Escritorio""", timbrado.XML)
        Assert.Contains("descripcion=""Pieza""", timbrado.XML)
    End Sub

    <Fact>
    Public Sub GenerarTicket_DevuelveUnaReferenciaYSuCodigo()
        ' The fixed reference "Ticket" is sent, yet the returned reference must start with "TK".
        Dim ticket = cliente.GenerarTicket(credenciales, Comprobante("Ticket"))

        Assert.True(ticket.OperacionExitosa, ticket.ErrorGeneral)
        Assert.StartsWith("TK", ticket.Referencia)
        ' Despite its name, CBBUrl must decode as base64.
        Assert.NotEmpty(Convert.FromBase64String(ticket.CBBUrl))
    End Sub

    <Fact>
    Public Sub ObtenerDatosSucursal_DevuelveElCertificadoYLosDatosFiscalesDeLaCuenta()
        Dim datos = cliente.ObtenerDatosSucursal(credenciales)

        Assert.True(datos.OperacionExitosa)
        ' These exact values must match the data the service holds for this account.
        Assert.Equal("00001000000301234567", datos.InformacionCertificado.NoSerie)
        Assert.Equal("2028-01-15T10:00:00", datos.InformacionCertificado.FechaFinal)
        Assert.Equal("DPM320006QW5", datos.InformacionFiscal.rfc)
    End Sub

End Class
