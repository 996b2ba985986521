Imports System.Xml.Linq

''' <summary>
''' Stamps one invoice through the WSRemota32_Test client, then prints its UUID, the answer of
''' ObtenerXMLPorUUID for it and the stamping credits left.
''' </summary>
Module Ejemplo

    Sub Main()
        Dim servicio As New ConexionRemotaSoapClient()
        ' One Credenciales object serves all three calls below.
        Dim credenciales As New Credenciales() With {.Usuario = "DEMO320006FEL", .Cuenta = "DEMO320006FEL", .Password = "YOUR_PASSWORD"}
        ' Importe 100 is cantidad 1 × valorUnitario 100 and equals subTotal; total is a literal,
        ' and nothing here computes it from the other amounts.
        Dim comprobante As New ComprobanteRemota() With {.ClaveCFDI = "FAC", .formaDePago = "Pago en una sola exhibición",
            .metodoDePago = "Efectivo", .Moneda = "MXN", .subTotal = 100D, .total = 116D, .LugarExpedicion = "Puebla, Puebla",
            .Receptor = New ReceptorR() With {.RFC = "XAXX010101000", .Nombre = "Cliente de Prueba"},
            .Conceptos = {New ConceptoR() With {.cantidad = 1D, .unidad = "NO APLICA", .descripcion = "Servicio de prueba",
                                                .valorUnitario = 100D, .importe = 100D}}}

        Dim timbrado = servicio.GenerarCFDIv32(credenciales, comprobante)
        ' A failed stamp leaves no XML to take a UUID from, so only ErrorGeneral is printed and
        ' the later calls are skipped.
        If Not timbrado.OperacionExitosa Then
            Console.WriteLine("Error General: {0}", timbrado.ErrorGeneral)
            Return
        End If
        ' Single throws unless the stamped XML holds exactly one TimbreFiscalDigital in the SAT
        ' namespace; its unqualified UUID attribute is the key for the lookup below.
        Dim uuid = XDocument.Parse(timbrado.XML).Descendants(XName.Get("TimbreFiscalDigital", "http://www.sat.gob.mx/TimbreFiscalDigital")).Single().@UUID
        Console.WriteLine("UUID: {0}", uuid)

        Dim consulta = servicio.ObtenerXMLPorUUID(credenciales, uuid)
        Console.WriteLine("ObtenerXMLPorUUID, Operacion Exitosa: {0}", consulta.OperacionExitosa)
        Console.WriteLine(consulta.XML)

        Console.WriteLine("Creditos: {0}", servicio.ObtenerNumeroCreditos(credenciales).NumeroCreditos)
    End Sub

End Module
