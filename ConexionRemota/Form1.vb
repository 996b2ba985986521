' Builds sample requests for a remote invoicing SOAP service and shows each reply in
' TextBox_RespuestaServicio, with one button handler per operation. Every handler creates its own
' ConexionRemotaSoapClient and Credenciales, makes one synchronous call, and formats
' OperacionExitosa, ErrorGeneral and ErrorDetallado as text. Handlers that receive files write
' them to the application's base directory, decoding Base64 fields to bytes first. Several
' handlers reuse the same output file names, so each run overwrites the previous files. No state
' is shared between handlers, so they can be clicked in any order, and nothing is caught, so a
' service or file exception leaves the handler before the final text box update.
Imports System.Text
Imports System.IO

''' <summary>
''' Ejemplos de llamados a los servicios.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Fills a complete ComprobanteRemota with a receptor, one concept carrying its own IVA detail,
    ''' and document-level taxes, then sends it to GenerarCFDIv32; the amounts at the concept, tax
    ''' and document levels have to agree, as traced below.
    ''' </summary>
    Private Sub Button_EmitirCFDi_Click(sender As Object, e As EventArgs) Handles Button_EmitirCFDi.Click
        'Creamos la instancia al cliente para conectarnos a los servicios
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        'Definimos las credenciales para poder autenticarnos. Contactar al administrador del servicio para obtener las credenciales.
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO320006FEL", .Cuenta = "DEMO320006FEL", .Password = "YOUR_PASSWORD"}
        'Creamos la instancia del Comprobante a Emitir
        Dim ComprobanteEmitir As New WSRemota32.ComprobanteRemota() With {.ClaveCFDI = "FAC", .formaDePago = "Pago en una sola exhibición", .metodoDePago = "Efectivo", _
                                                                       .Moneda = "MXN", .subTotal = 100D, .total = 116D, .ImporteConLetra = "Cien Pesos con 16/100", _
                                                                       .LugarExpedicion = "Puebla, Puebla", .condicionesDePago = "", .FechaTipoCambio = "2013-04-24"}
        'Datos del receptor    
        ComprobanteEmitir.Receptor = New WSRemota32.ReceptorR() With {.RFC = "XAXX010101000", .Nombre = "Empresa Invalida S.A de C.V", _
                                                                   .NombreCliente = "Cliente de Prueba", .emailContacto = "contacto@correo.example", _
                                                                   .calle = "Calle sol", .noExterior = "1200", .noInterior = "", .colonia = "Animas", .localidad = "Puebla", _
                                                                   .referencia = "Atras de torre chedrahui", _
                                                                   .municipio = "Puebla", .estado = "Puebla", .pais = "México", .codigoPostal = "72200"}
        'Agregamos el regimen fiscal de la persona
        Dim RegimenesFiscales As New List(Of WSRemota32.RegimenFiscalR)
        ' Only one regime is added, and the list is turned into an array because that is the form
        ' RegimenesFiscales is assigned in; more regimes would be added to the list before this
        ' conversion.
        RegimenesFiscales.Add(New WSRemota32.RegimenFiscalR() With {.Regimen = "Regimen general de las personas fisicas"})
        ComprobanteEmitir.RegimenesFiscales = RegimenesFiscales.ToArray()
        'Agregamos los conceptos
        Dim ListadoConceptos As New List(Of WSRemota32.ConceptoR)

        Dim ConceptoEmitir As WSRemota32.ConceptoR
        ' This list holds only the taxes of this one concept, separate from the document-level
        ' ListadoTraslados built further down.
        Dim Traslados As List(Of WSRemota32.DetalleTraslado)

        Traslados = New List(Of WSRemota32.DetalleTraslado)
        ' A new ConceptoR is created for each concept; reusing the same instance for a second
        ' concept would make both array entries point to one object.
        ConceptoEmitir = New WSRemota32.ConceptoR()
        ' Here importe equals cantidad times valorUnitario, 1 × 100 = 100. Keep the three in
        ' step when changing any of them.
        ConceptoEmitir.cantidad = 1D
        ConceptoEmitir.noIdentificacion = "234234"
        ConceptoEmitir.unidad = "NO APLICA"
        ConceptoEmitir.descripcion = "DESCRIPCION PRUEBA 1"
        ConceptoEmitir.valorUnitario = 100D
        ConceptoEmitir.importe = 100D
        ' DetalleConcepto must be created before the next lines set TipoCalculo and Traslados on
        ' it, otherwise those assignments would throw a NullReferenceException.
        ConceptoEmitir.DetalleConcepto = New WSRemota32.DetallesConcepto
        ConceptoEmitir.DetalleConcepto.TipoCalculo = WSRemota32.TipoCalculoPartida.PARTIDA

        Dim traslado1 As WSRemota32.DetalleTraslado = New WSRemota32.DetalleTraslado
        ' Nombre, impuesto and tasa on this concept tax use the same values as the document-level
        ' TrasladoR below, so changing the rate means editing both places.
        traslado1.Nombre = "IVA 16%"
        traslado1.impuesto = "IVA"
        ' tasa is written as a percentage, 16 rather than 0.16, and importe is that rate applied
        ' to the concept importe: 100 × 16 / 100 = 16.
        traslado1.tasa = 16D
        traslado1.importe = 16D

        Traslados.Add(traslado1)

        ' The detail list is copied to an array only after traslado1 is added; anything added to
        ' Traslados after this line would not reach the concept.
        ConceptoEmitir.DetalleConcepto.Traslados = Traslados.ToArray()
        ListadoConceptos.Add(ConceptoEmitir)

        ' ListadoConceptos has one element, so Conceptos is a one-element array; adding concepts
        ' means raising subTotal, total and the tax totals to match.
        ComprobanteEmitir.Conceptos = ListadoConceptos.ToArray()

        ' Document totals follow the concept: subTotal 100 plus totalImpuestosTrasladados 16 minus
        ' totalImpuestosRetenidos 0 gives the total of 116 set on the comprobante above.
        ComprobanteEmitir.Impuestos = New WSRemota32.ImpuestosR()
        ComprobanteEmitir.Impuestos.totalImpuestosRetenidos = 0D
        ComprobanteEmitir.Impuestos.totalImpuestosTrasladados = 16D

        Dim ListadoTraslados As New List(Of WSRemota32.TrasladoR)

        Dim Traslado As WSRemota32.TrasladoR
        Traslado = New WSRemota32.TrasladoR

        ' This document-level traslado repeats the concept's IVA, rate 16 and amount 16, and
        ' carries the same 16 as totalImpuestosTrasladados, so those values change together.
        Traslado.NombreImpuesto = "IVA 16%"
        Traslado.Impuesto = "IVA"
        Traslado.Tasa = 16D
        Traslado.Importe = 16D

        ListadoTraslados.Add(Traslado)
        ComprobanteEmitir.Impuestos.Traslados = ListadoTraslados.ToArray()

        ComprobanteEmitir.Referencia = "Prueba360"
        'Definimos la respuesta a recibir
        Dim RespuestaTimbrado As New WSRemota32.RespuestaOperacion()
        'Hacemos el llamado al servicio
        RespuestaTimbrado = ServicioRemota.GenerarCFDIv32(CredencialesRemotas, ComprobanteEmitir)
        'Manejo de la respuesta 
        Dim Respuesta As New StringBuilder()

        ' Each line ends with ControlChars.CrLf so the three fields show on separate lines, and a
        ' field the service leaves as Nothing is formatted as empty text.
        Respuesta.AppendFormat("Operacion Exitosa: {0}{1}", RespuestaTimbrado.OperacionExitosa, ControlChars.CrLf)
        Respuesta.AppendFormat("Error General: {0}{1}", RespuestaTimbrado.ErrorGeneral, ControlChars.CrLf)
        Respuesta.AppendFormat("Error Detallado: {0}{1}", RespuestaTimbrado.ErrorDetallado, ControlChars.CrLf)

        'Si se genero el timbre, guardamos los archivos del XML y la imagen del CBB
        If RespuestaTimbrado.XML IsNot Nothing Then
            ' The returned XML string is written as text, replacing any earlier file of this name,
            ' which the two lookup handlers below also write.
            Respuesta.AppendFormat("XML Incluido {0}", ControlChars.CrLf)
            File.WriteAllText(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\MiXML_Timbrado_WS32Nueva.xml"), RespuestaTimbrado.XML)
        End If

        ' CBB arrives as Base64 text and is decoded to bytes before writing; text that is not
        ' valid Base64 makes Convert.FromBase64String throw a FormatException, which ends the
        ' handler before the text box is updated.
        If RespuestaTimbrado.CBB IsNot Nothing Then
            Respuesta.AppendFormat("CBB Incluido {0}", ControlChars.CrLf)
            File.WriteAllBytes(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\CBBGenerado.jpg"), Convert.FromBase64String(RespuestaTimbrado.CBB))
        End If

        ' The assignment replaces whatever the text box showed before, so only the latest reply is
        ' visible.
        TextBox_RespuestaServicio.Text = Respuesta.ToString()
    End Sub

    ''' <summary>
    ''' Sends every string in uuids to CancelarCFDIs in one call; the service takes an array, so
    ''' several entries can be cancelled together.
    ''' </summary>
    Private Sub Button_CancelarCFDi_Click(sender As Object, e As EventArgs) Handles Button_CancelarCFDi.Click
        'Creamos la instancia al cliente para conectarnos a los servicios
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        'Definimos las credenciales para poder autenticarnos. Contactar al administrador del servicio para obtener las credenciales.
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO010101000", .Cuenta = "DEMO010101000", .Password = "YOUR_PASSWORD"}
        'Definimos la respuesta a recibir
        Dim RespuestaCancelacion As New WSRemota32.RespuestaCancelacionR()
        'Hacemos el llamado al servicio
        Dim uuids As New List(Of String)
        ' Each string added to uuids becomes one entry of the array sent to the service.
        uuids.Add("")
        RespuestaCancelacion = ServicioRemota.CancelarCFDIs(CredencialesRemotas, uuids.ToArray)
        'Manejo de la respuesta 
        Dim Respuesta As New StringBuilder()

        ' RespuestaCancelacionR exposes the same three status fields as the other replies and is
        ' formatted the same way; this handler writes no file.
        Respuesta.AppendFormat("Operacion Exitosa: {0}{1}", RespuestaCancelacion.OperacionExitosa, ControlChars.CrLf)
        Respuesta.AppendFormat("Error General: {0}{1}", RespuestaCancelacion.ErrorGeneral, ControlChars.CrLf)
        Respuesta.AppendFormat("Error Detallado: {0}{1}", RespuestaCancelacion.ErrorDetallado, ControlChars.CrLf)

        TextBox_RespuestaServicio.Text = Respuesta.ToString()
    End Sub

    ''' <summary>
    ''' Requests a PDF through ObtenerPDF, passing the credentials and one string argument, and
    ''' saves it as PDFGenerado.pdf when the reply includes one.
    ''' </summary>
    Private Sub Button_ObtenerPDF_Click(sender As Object, e As EventArgs) Handles Button_ObtenerPDF.Click
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO010101000", .Cuenta = "DEMO010101000", .Password = "YOUR_PASSWORD"}
        Dim RespuestaOperacion As New WSRemota32.RespuestaOperacion()
        RespuestaOperacion = ServicioRemota.ObtenerPDF(CredencialesRemotas, "")
        'Manejo de la respuesta 
        Dim Respuesta As New StringBuilder()

        Respuesta.AppendFormat("Operacion Exitosa: {0}{1}", RespuestaOperacion.OperacionExitosa, ControlChars.CrLf)
        Respuesta.AppendFormat("Error General: {0}{1}", RespuestaOperacion.ErrorGeneral, ControlChars.CrLf)
        Respuesta.AppendFormat("Error Detallado: {0}{1}", RespuestaOperacion.ErrorDetallado, ControlChars.CrLf)

        ' PDF is Base64 text; the decoded bytes replace any earlier PDFGenerado.pdf, and invalid
        ' Base64 throws before the text box is set.
        If RespuestaOperacion.PDF IsNot Nothing Then
            Respuesta.AppendFormat("PDF Incluido {0}", ControlChars.CrLf)
            File.WriteAllBytes(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\PDFGenerado.pdf"), Convert.FromBase64String(RespuestaOperacion.PDF))
        End If
        TextBox_RespuestaServicio.Text = Respuesta.ToString()
    End Sub

    ''' <summary>
    ''' Unlike the other handlers, this one appends to the text box instead of replacing it, so
    ''' results from earlier clicks stay in front of the new ones.
    ''' </summary>
    Private Sub Button_ObtenerDatosSucursal_Click(sender As Object, e As EventArgs) Handles Button_ObtenerDatosSucursal.Click
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO010101000", .Cuenta = "DEMO010101000", .Password = "YOUR_PASSWORD"}
        Dim Respuesta As New WSRemota32.RespuestaDatosSucursal()
        Respuesta = ServicioRemota.ObtenerDatosSucursal(CredencialesRemotas)

        Dim Mensaje As New StringBuilder()
        Mensaje.AppendFormat("Operacion Exitosa: {0}{1}", Respuesta.OperacionExitosa, ControlChars.CrLf)
        Mensaje.AppendFormat("Error General: {0}{1}", Respuesta.ErrorGeneral, ControlChars.CrLf)
        Mensaje.AppendFormat("Error Detallado: {0}{1}", Respuesta.ErrorDetallado, ControlChars.CrLf)

        ' The certificate fields are appended one after another with no separator or line break,
        ' and they come before the status lines, which are added last.
        If Respuesta.InformacionCertificado IsNot Nothing Then
            TextBox_RespuestaServicio.Text &= Respuesta.InformacionCertificado.FechaInicial
            TextBox_RespuestaServicio.Text &= Respuesta.InformacionCertificado.FechaFinal
            TextBox_RespuestaServicio.Text &= Respuesta.InformacionCertificado.NoSerie
        End If

        ' InformacionFiscal is checked separately from InformacionCertificado, so either block is
        ' skipped on its own when the service returns Nothing for it.
        If Respuesta.InformacionFiscal IsNot Nothing Then
            TextBox_RespuestaServicio.Text &= Respuesta.InformacionFiscal.rfc
            TextBox_RespuestaServicio.Text &= Respuesta.InformacionFiscal.nombre
        End If

        ' The status text is added after any certificate and fiscal values, so it ends up at the
        ' end of the text box.
        TextBox_RespuestaServicio.Text &= Mensaje.ToString()

    End Sub

    ''' <summary>
    ''' Looks up a stored document through ObtenerXMLPorReferencia and saves XML and CBB under the
    ''' same names that Button_EmitirCFDi_Click uses, replacing the files it wrote.
    ''' </summary>
    Private Sub Button_ObtenerXMLReferencia_Click(sender As Object, e As EventArgs) Handles Button_ObtenerXMLReferencia.Click
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO010101000", .Cuenta = "DEMO010101000", .Password = "YOUR_PASSWORD"}
        Dim RespuestaOperacion As New WSRemota32.RespuestaOperacion()
        RespuestaOperacion = ServicioRemota.ObtenerXMLPorReferencia(CredencialesRemotas, "")
        Dim Respuesta As New StringBuilder()
        Respuesta.AppendFormat("Operacion Exitosa: {0}{1}", RespuestaOperacion.OperacionExitosa, ControlChars.CrLf)
        Respuesta.AppendFormat("Error General: {0}{1}", RespuestaOperacion.ErrorGeneral, ControlChars.CrLf)
        Respuesta.AppendFormat("Error Detallado: {0}{1}", RespuestaOperacion.ErrorDetallado, ControlChars.CrLf)

        ' The XML and CBB checks are independent, so a reply with only one of the two writes only
        ' that file.
        If RespuestaOperacion.XML IsNot Nothing Then
            Respuesta.AppendFormat("XML Incluido {0}", ControlChars.CrLf)
            File.WriteAllText(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\MiXML_Timbrado_WS32Nueva.xml"), RespuestaOperacion.XML)
        End If

        If RespuestaOperacion.CBB IsNot Nothing Then
            Respuesta.AppendFormat("CBB Incluido {0}", ControlChars.CrLf)
            File.WriteAllBytes(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\CBBGenerado.jpg"), Convert.FromBase64String(RespuestaOperacion.CBB))
        End If
        TextBox_RespuestaServicio.Text = Respuesta.ToString()
    End Sub

    ''' <summary>
    ''' Same flow as the reference lookup, but the call goes to ObtenerXMLPorUUID; the output files
    ''' are shared with the other handlers and overwritten here.
    ''' </summary>
    Private Sub Button_ObtenerXMLUUID_Click(sender As Object, e As EventArgs) Handles Button_ObtenerXMLUUID.Click
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO010101000", .Cuenta = "DEMO010101000", .Password = "YOUR_PASSWORD"}
        Dim RespuestaOperacion As New WSRemota32.RespuestaOperacion()
        RespuestaOperacion = ServicioRemota.ObtenerXMLPorUUID(CredencialesRemotas, "")
        Dim Respuesta As New StringBuilder()
        Respuesta.AppendFormat("Operacion Exitosa: {0}{1}", RespuestaOperacion.OperacionExitosa, ControlChars.CrLf)
        Respuesta.AppendFormat("Error General: {0}{1}", RespuestaOperacion.ErrorGeneral, ControlChars.CrLf)
        Respuesta.AppendFormat("Error Detallado: {0}{1}", RespuestaOperacion.ErrorDetallado, ControlChars.CrLf)

        If RespuestaOperacion.XML IsNot Nothing Then
            Respuesta.AppendFormat("XML Incluido {0}", ControlChars.CrLf)
            File.WriteAllText(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\MiXML_Timbrado_WS32Nueva.xml"), RespuestaOperacion.XML)
        End If

        ' CBB is decoded from Base64 exactly as in the issuing handler, so malformed text throws a
        ' FormatException at this point.
        If RespuestaOperacion.CBB IsNot Nothing Then
            Respuesta.AppendFormat("CBB Incluido {0}", ControlChars.CrLf)
            File.WriteAllBytes(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\CBBGenerado.jpg"), Convert.FromBase64String(RespuestaOperacion.CBB))
        End If
        TextBox_RespuestaServicio.Text = Respuesta.ToString()
    End Sub

    ''' <summary>
    ''' EnviarCFDI takes two string arguments after the credentials; only the status fields of the
    ''' reply are shown, and no file is written.
    ''' </summary>
    Private Sub Button_EnviarCFDi_Click(sender As Object, e As EventArgs) Handles Button_EnviarCFDi.Click
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO010101000", .Cuenta = "DEMO010101000", .Password = "YOUR_PASSWORD"}
        Dim RespuestaOperacion As New WSRemota32.RespuestaOperacion()
        RespuestaOperacion = ServicioRemota.EnviarCFDI(CredencialesRemotas, "", "")

        Dim Respuesta As New StringBuilder()
        Respuesta.AppendFormat("Operacion Exitosa: {0}{1}", RespuestaOperacion.OperacionExitosa, ControlChars.CrLf)
        Respuesta.AppendFormat("Error General: {0}{1}", RespuestaOperacion.ErrorGeneral, ControlChars.CrLf)
        Respuesta.AppendFormat("Error Detallado: {0}{1}", RespuestaOperacion.ErrorDetallado, ControlChars.CrLf)

        TextBox_RespuestaServicio.Text = Respuesta.ToString()
    End Sub

    ''' <summary>
    ''' Builds the same comprobante as Button_EmitirCFDi_Click, but without a Receptor and without
    ''' per-concept Traslados, and sends it to GenerarTicket instead.
    ''' </summary>
    Private Sub Button_GenerarTicket_Click(sender As Object, e As EventArgs) Handles Button_GenerarTicket.Click
        'Creamos la instancia al cliente para conectarnos a los servicios
        Dim ServicioRemota As New WSRemota32.ConexionRemotaSoapClient()
        'Definimos las credenciales para poder autenticarnos. Contactar al administrador del servicio para obtener las credenciales.
        Dim CredencialesRemotas As New WSRemota32.Credenciales() With {.Usuario = "DEMO010101000", .Cuenta = "DEMO010101000", .Password = "YOUR_PASSWORD"}
        'Creamos la instancia del Comprobante a Emitir
        Dim ComprobanteEmitir As New WSRemota32.ComprobanteRemota() With {.ClaveCFDI = "FAC", .formaDePago = "Pago en una sola exhibición", .metodoDePago = "Efectivo", _
                                                                          .Moneda = "MXN", .subTotal = 100D, .total = 116D, .ImporteConLetra = "Cien Pesos con 16/100", _
                                                                          .LugarExpedicion = "Puebla, Puebla", .condicionesDePago = "", .FechaTipoCambio = "2013-04-24"}


        'Agregamos el regimen fiscal de la persona
        Dim RegimenesFiscales As New List(Of WSRemota32.RegimenFiscalR)
        RegimenesFiscales.Add(New WSRemota32.RegimenFiscalR() With {.Regimen = "Regimen general de las personas fisicas"})
        ComprobanteEmitir.RegimenesFiscales = RegimenesFiscales.ToArray()
        'Agregamos los conceptos
        Dim ListadoConceptos As New List(Of WSRemota32.ConceptoR)

        Dim ConceptoEmitir As WSRemota32.ConceptoR

        ConceptoEmitir = New WSRemota32.ConceptoR()
        ConceptoEmitir.cantidad = 1D
        ConceptoEmitir.noIdentificacion = "234234"
        ConceptoEmitir.unidad = "NO APLICA"
        ConceptoEmitir.descripcion = "DESCRIPCION PRUEBA 1"
        ConceptoEmitir.valorUnitario = 100D
        ConceptoEmitir.importe = 100D
        ConceptoEmitir.DetalleConcepto = New WSRemota32.DetallesConcepto
        ' DetalleConcepto gets TipoCalculo but no Traslados array here, so the concept carries no
        ' tax detail of its own.
        ConceptoEmitir.DetalleConcepto.TipoCalculo = WSRemota32.TipoCalculoPartida.PARTIDA

        ListadoConceptos.Add(ConceptoEmitir)

        ComprobanteEmitir.Conceptos = ListadoConceptos.ToArray()

        ComprobanteEmitir.Impuestos = New WSRemota32.ImpuestosR()
        ComprobanteEmitir.Impuestos.totalImpuestosRetenidos = 0D
        ' The tax totals stay at 16 even though the concept has no Traslados, so the
        ' document-level IVA is the only place that amount appears; subTotal 100 plus 16 still
        ' gives total 116.
        ComprobanteEmitir.Impuestos.totalImpuestosTrasladados = 16D

        Dim ListadoTraslados As New List(Of WSRemota32.TrasladoR)

        Dim Traslado As WSRemota32.TrasladoR
        Traslado = New WSRemota32.TrasladoR

        Traslado.NombreImpuesto = "IVA 16%"
        Traslado.Impuesto = "IVA"
        Traslado.Tasa = 16D
        Traslado.Importe = 16D

        ListadoTraslados.Add(Traslado)
        ComprobanteEmitir.Impuestos.Traslados = ListadoTraslados.ToArray()

        ' Referencia is sent with the ticket request, and the reply's own Referencia field is
        ' checked further down.
        ComprobanteEmitir.Referencia = "Prueba360"
        'Definimos la respuesta a recibir
        Dim RespuestaTicket As New WSRemota32.RespuestaTicket()
        'Hacemos el llamado al servicio
        RespuestaTicket = ServicioRemota.GenerarTicket(CredencialesRemotas, ComprobanteEmitir)
        'Manejo de la respuesta 
        Dim Respuesta As New StringBuilder()

        Respuesta.AppendFormat("Operacion Exitosa: {0}{1}", RespuestaTicket.OperacionExitosa, ControlChars.CrLf)
        Respuesta.AppendFormat("Error General: {0}{1}", RespuestaTicket.ErrorGeneral, ControlChars.CrLf)
        Respuesta.AppendFormat("Error Detallado: {0}{1}", RespuestaTicket.ErrorDetallado, ControlChars.CrLf)

        ' CBBUrl is decoded as Base64 and saved as CBBGenerado.jpg, the same file the other
        ' handlers write, so non-Base64 content throws a FormatException here.
        If RespuestaTicket.CBBUrl IsNot Nothing Then
            Respuesta.AppendFormat("CBBUrl Incluido {0}", ControlChars.CrLf)
            File.WriteAllBytes(String.Concat(AppDomain.CurrentDomain.BaseDirectory, "\CBBGenerado.jpg"), Convert.FromBase64String(RespuestaTicket.CBBUrl))
        End If

        ' When Referencia comes back, it is appended to a fixed ticket address as its id query
        ' value, and it is added to the text box's existing content rather than replacing it.
        If RespuestaTicket.Referencia IsNot Nothing Then
            TextBox_RespuestaServicio.Text = TextBox_RespuestaServicio.Text & "https://www.pac-timbrado.example/CFDI_FD_TEST/Presentacion/Ticket/FacturarTicket.aspx?id=" & RespuestaTicket.Referencia
        End If

        ' The status lines go after the ticket address, and the text box is never cleared first,
        ' so output from earlier clicks stays in front.
        TextBox_RespuestaServicio.Text = TextBox_RespuestaServicio.Text & Respuesta.ToString()
    End Sub
End Class
