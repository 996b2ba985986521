Imports System.IO
Imports System.Text
Imports Xunit

''' <summary>The WSRemota32 client against the stand-in, with documents that a stamp returns.</summary>
<Collection("Servicio")>
Public Class WSRemota32Tests

    Private ReadOnly servicio As ConexionRemotaServicio.Servicio
    ''' <summary>
    ''' This is the WSRemota32 proxy, a separate generated client from WSRemota32_Test with its own
    ''' types.
    ''' </summary>
    Private ReadOnly cliente As New WSRemota32.ConexionRemotaSoapClient()

    Public Sub New(fixture As ServicioFixture)
        servicio = fixture.Servicio
    End Sub

    ''' <summary>
    ''' User and account get the same name. Passing a password other than the default lets a test
    ''' check that credentials are refused.
    ''' </summary>
    Private Shared Function Credenciales(cuenta As String, Optional password As String = "YOUR_PASSWORD") As WSRemota32.Credenciales
        Return New WSRemota32.Credenciales With {.Usuario = cuenta, .Cuenta = cuenta, .Password = password}
    End Function

    Private Shared Function Comprobante(referencia As String) As WSRemota32.ComprobanteRemota
        Return New WSRemota32.ComprobanteRemota With {.ClaveCFDI = "FAC", .formaDePago = "Pago en una sola exhibición",
            .metodoDePago = "Efectivo", .Moneda = "MXN", .subTotal = 100D, .total = 116D, .LugarExpedicion = "Puebla, Puebla",
            .Referencia = referencia,
            .Receptor = New WSRemota32.ReceptorR With {.RFC = "XAXX010101000", .Nombre = "Cliente de Prueba"},
            .Conceptos = {New WSRemota32.ConceptoR With {.cantidad = 1D, .unidad = "NO APLICA", .descripcion = "Servicio",
                                                         .valorUnitario = 100D, .importe = 100D}}}
    End Function

    ''' <summary>Stamps a new CFDI for DEMO320006FEL and answers the stamp.</summary>
    Private Function Timbrar(Optional referencia As String = Nothing) As WSRemota32.RespuestaOperacion
        ' When no reference is given, a fresh GUID is used. This keeps lookups by reference from
        ' matching CFDIs stamped earlier in the shared service.
        Dim respuesta = cliente.GenerarCFDIv32(Credenciales("DEMO320006FEL"), Comprobante(If(referencia, Guid.NewGuid().ToString())))
        ' Asserting here makes a failed stamp fail the calling test at its cause, not later on a
        ' null XML.
        Assert.True(respuesta.OperacionExitosa, respuesta.ErrorGeneral)
        Return respuesta
    End Function

    <Fact>
    Public Sub XMLPorUUIDYPorReferencia_DevuelvenElXMLTimbrado_SoloALaCuentaQueTimbro()
        Dim referencia = Guid.NewGuid().ToString()
        Dim timbrado = Timbrar(referencia)
        Dim id = UUID(timbrado.XML)

        Dim porUUID = cliente.ObtenerXMLPorUUID(Credenciales("DEMO320006FEL"), id)
        Dim porReferencia = cliente.ObtenerXMLPorReferencia(Credenciales("DEMO320006FEL"), referencia)
        ' A second account asks for the same UUID. The service must not return another account's
        ' CFDI.
        Dim deOtraCuenta = cliente.ObtenerXMLPorUUID(Credenciales("DEMO010101000"), id)

        Assert.Equal(timbrado.XML, porUUID.XML)
        Assert.Equal(timbrado.CBB, porUUID.CBB)
        Assert.Equal(timbrado.XML, porReferencia.XML)
        Assert.False(deOtraCuenta.OperacionExitosa)
        ' On refusal, XML is Nothing rather than empty.
        Assert.Null(deOtraCuenta.XML)
    End Sub

    <Fact>
    Public Sub ObtenerPDF_DevuelveUnPDF()
        Dim respuesta = cliente.ObtenerPDF(Credenciales("DEMO320006FEL"), UUID(Timbrar().XML))

        Assert.True(respuesta.OperacionExitosa, respuesta.ErrorGeneral)
        Assert.Equal("%PDF", Encoding.ASCII.GetString(Convert.FromBase64String(respuesta.PDF), 0, 4))
    End Sub

    <Fact>
    Public Sub CancelarCFDIs_CancelaUnaVez_YNombraCadaUUIDQueNoCancela()
        Dim id = UUID(Timbrar().XML)

        Dim primera = cliente.CancelarCFDIs(Credenciales("DEMO320006FEL"), {id})
        ' This call mixes the already-cancelled UUID with an unknown one. The whole call fails,
        ' and ErrorDetallado names each UUID with its own reason.
        Dim segunda = cliente.CancelarCFDIs(Credenciales("DEMO320006FEL"), {id, "DESCONOCIDO"})

        Assert.True(primera.OperacionExitosa, primera.ErrorDetallado)
        Assert.False(segunda.OperacionExitosa)
        Assert.Contains(id & ": ya estaba cancelado", segunda.ErrorDetallado)
        Assert.Contains("DESCONOCIDO: no existe", segunda.ErrorDetallado)
    End Sub

    <Fact>
    Public Sub EnviarCFDI_DejaUnEmlEnLaBandeja_SoloConUnaDireccionValida()
        Dim id = UUID(Timbrar().XML)
        ' The folder must exist before GetFiles counts mails in it.
        Directory.CreateDirectory(servicio.Bandeja)
        Dim antes = Directory.GetFiles(servicio.Bandeja, "*.eml").Length

        ' An address without "@" must be refused, and it leaves no file behind.
        Dim invalida = cliente.EnviarCFDI(Credenciales("DEMO320006FEL"), id, "cliente.example")
        Dim valida = cliente.EnviarCFDI(Credenciales("DEMO320006FEL"), id, "cliente@correo.example")

        Assert.False(invalida.OperacionExitosa)
        Assert.True(valida.OperacionExitosa, valida.ErrorGeneral)
        Dim nuevos = Directory.GetFiles(servicio.Bandeja, "*.eml")
        ' Only the valid address adds a file, so the count grows by exactly one.
        Assert.Equal(antes + 1, nuevos.Length)
        ' At least one .eml must mention "CFDI " followed by the UUID.
        Assert.Contains(nuevos, Function(ruta) File.ReadAllText(ruta).Contains("CFDI " & id))
    End Sub

    <Fact>
    Public Sub GenerarCFDIv32Escritorio_GastaUnCredito_YSinReceptorNoTimbra()
        ' Receptor and Concepto come from the WSRemota32_Test namespace. Those types must stay
        ' assignable to the members of WSRemota32.ComprobanteR for this to compile.
        Dim comprobante As New WSRemota32.ComprobanteR With {.formaDePago = "Pago en una sola exhibición", .metodoDePago = "Efectivo",
            .Moneda = "MXN", .subTotal = 100D, .total = 116D, .tipoDeComprobante = "ingreso",
            .Receptor = New WSRemota32_Test.Receptor With {.rfc = "XAXX010101000", .nombre = "Cliente de Escritorio"},
            .Conceptos = {New WSRemota32_Test.Concepto With {.cantidad = 1D, .unidad = "PZA", .descripcion = "Pieza", .valorUnitario = 100D, .importe = 100D}}}
        Dim antes = cliente.ObtenerNumeroCreditos(Credenciales("DEMO320006FEL")).NumeroCreditos

        Dim timbrado = cliente.GenerarCFDIv32Escritorio(Credenciales("DEMO320006FEL"), comprobante)
        ' The same object is reused with its receiver cleared, so the missing receiver is the only
        ' difference between the two calls.
        comprobante.Receptor = Nothing
        Dim sinReceptor = cliente.GenerarCFDIv32Escritorio(Credenciales("DEMO320006FEL"), comprobante)

        Assert.True(timbrado.OperacionExitosa, timbrado.ErrorGeneral)
        Assert.Contains("rfc=""XAXX010101000""", timbrado.XML)
        Assert.False(sinReceptor.OperacionExitosa)
        Assert.Null(sinReceptor.XML)
        ' Two calls but only one credit spent, so the refused stamp costs nothing: for example, 10
        ' before gives 9 after.
        Assert.Equal(antes - 1, cliente.ObtenerNumeroCreditos(Credenciales("DEMO320006FEL")).NumeroCreditos)
    End Sub

    <Fact>
    Public Sub GenerarCFDIv32_ConCredencialesInvalidas_NoTimbra()
        ' The right account with the wrong password "OTRA".
        Dim respuesta = cliente.GenerarCFDIv32(Credenciales("DEMO320006FEL", "OTRA"), Comprobante("Prueba360"))

        Assert.False(respuesta.OperacionExitosa)
        ' The error text is compared exactly, so any change to the service's wording breaks this
        ' test.
        Assert.Equal("Credenciales inválidas", respuesta.ErrorGeneral)
        Assert.Null(respuesta.XML)
    End Sub

End Class
