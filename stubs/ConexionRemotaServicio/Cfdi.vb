' Stand-in for the remote stamping service: builds the CFDI 3.2 that a stamp answers, its QR code
' and its PDF. There is no SAT here, so the seals are SHA-256 digests of the document, not
' signatures.
Imports System.Drawing.Imaging
Imports System.Globalization
Imports System.IO
Imports System.Security.Cryptography
Imports System.Text
Imports System.Xml.Linq
Imports PdfSharpCore.Drawing
Imports PdfSharpCore.Pdf
Imports QRCoder

Friend Module Cfdi

    Private ReadOnly CfdiNs As XNamespace = "http://www.sat.gob.mx/cfd/3"
    Private ReadOnly TfdNs As XNamespace = "http://www.sat.gob.mx/TimbreFiscalDigital"

    ''' <summary>The serial number of the stand-in's own stamping certificate, made up.</summary>
    Private Const NoCertificadoSAT As String = "00001000000500000001"

    ''' <summary>
    ''' The CFDI of a ComprobanteRemota or a ComprobanteR, issued by the account and stamped with
    ''' uuid. Values are read by local name, so both clients' shapes give the same document.
    ''' </summary>
    Public Function Construir(comprobante As XElement, rfcEmisor As String, nombreEmisor As String, noCertificado As String, uuid As String) As String
        Dim receptor = Hijo(comprobante, "Receptor")
        Dim impuestos = Hijo(comprobante, "Impuestos")
        Dim tipo = Valor(comprobante, "tipoDeComprobante")
        If Valor(comprobante, "ClaveCFDI") = "FAC" Then tipo = "ingreso"
        Dim domicilio As New XElement(CfdiNs + "Domicilio", Copia(receptor, "calle", "noExterior", "noInterior", "colonia", "localidad",
            "referencia", "municipio", "estado", "pais", "codigoPostal"))
        Dim traslados = Elementos(impuestos, "Traslados").Select(Function(t) New XElement(CfdiNs + "Traslado", Copia(t, "impuesto", "tasa", "importe"))).ToList()
        Dim raiz As New XElement(CfdiNs + "Comprobante", New XAttribute(XNamespace.Xmlns + "cfdi", CfdiNs.NamespaceName),
            Atributo("version", "3.2"), Atributo("fecha", Date.Now.ToString("yyyy-MM-ddTHH:mm:ss")),
            Copia(comprobante, "formaDePago", "metodoDePago", "condicionesDePago", "subTotal", "total", "Moneda", "LugarExpedicion"),
            Atributo("noCertificado", noCertificado), Atributo("tipoDeComprobante", tipo),
            New XElement(CfdiNs + "Emisor", Atributo("rfc", rfcEmisor), Atributo("nombre", nombreEmisor),
                Elementos(comprobante, "RegimenesFiscales").Select(Function(r) New XElement(CfdiNs + "RegimenFiscal", Copia(r, "Regimen")))),
            New XElement(CfdiNs + "Receptor", Copia(receptor, "rfc", "nombre"), If(domicilio.HasAttributes, domicilio, Nothing)),
            New XElement(CfdiNs + "Conceptos", Elementos(comprobante, "Conceptos").Select(Function(concepto) New XElement(CfdiNs + "Concepto",
                Copia(concepto, "cantidad", "unidad", "noIdentificacion", "descripcion", "valorUnitario", "importe")))),
            New XElement(CfdiNs + "Impuestos", Copia(impuestos, "totalImpuestosRetenidos", "totalImpuestosTrasladados"),
                If(traslados.Any(), New XElement(CfdiNs + "Traslados", traslados), Nothing)))

        Dim fechaTimbrado = Date.Now.ToString("yyyy-MM-ddTHH:mm:ss")
        ' A real CFDI 3.2 Comprobante carries its own sello and certificado attributes, a
        ' signature of its cadena original and the issuer's certificate; this root gets neither,
        ' and selloCFD, a digest of the whole serialized element, appears only inside the
        ' TimbreFiscalDigital.
        Dim selloCFD = Digesto(raiz.ToString(SaveOptions.DisableFormatting))
        Dim selloSAT = Digesto(String.Format("||1.0|{0}|{1}|{2}|{3}||", uuid, fechaTimbrado, selloCFD, NoCertificadoSAT))
        raiz.Add(New XElement(CfdiNs + "Complemento", New XElement(TfdNs + "TimbreFiscalDigital", New XAttribute(XNamespace.Xmlns + "tfd", TfdNs.NamespaceName),
            Atributo("version", "1.0"), Atributo("UUID", uuid), Atributo("FechaTimbrado", fechaTimbrado), Atributo("selloCFD", selloCFD),
            Atributo("noCertificadoSAT", NoCertificadoSAT), Atributo("selloSAT", selloSAT))))
        Return New XDeclaration("1.0", "utf-8", Nothing).ToString() & Environment.NewLine & raiz.ToString()
    End Function

    ''' <summary>A QR code of texto as a Base64 JPEG.</summary>
    Public Function CodigoQR(texto As String) As String
        Using generador As New QRCodeGenerator(), datos = generador.CreateQrCode(texto, QRCodeGenerator.ECCLevel.M),
              codigo As New QRCode(datos), imagen = codigo.GetGraphic(4), flujo As New MemoryStream()
            imagen.Save(flujo, ImageFormat.Jpeg)
            Return Convert.ToBase64String(flujo.ToArray())
        End Using
    End Function

    ''' <summary>A one-page PDF of a stamped CFDI: issuer, receiver, concepts, totals, UUID and status.</summary>
    Public Function Pdf(xml As String, cancelado As Boolean) As Byte()
        Dim raiz = XDocument.Parse(xml).Root
        Dim emisor = Hijo(raiz, "Emisor")
        Dim receptor = Hijo(raiz, "Receptor")
        Dim timbre = Hijo(Hijo(raiz, "Complemento"), "TimbreFiscalDigital")
        Dim lineas As New List(Of String) From {
            "Comprobante Fiscal Digital por Internet 3.2",
            "",
            "Emisor: " & Valor(emisor, "rfc") & "  " & Valor(emisor, "nombre"),
            "Receptor: " & Valor(receptor, "rfc") & "  " & Valor(receptor, "nombre"),
            "",
            "Conceptos:"}
        For Each concepto In Elementos(raiz, "Conceptos")
            lineas.Add(String.Format("  {0} {1}  {2}  {3}  {4}", Valor(concepto, "cantidad"), Valor(concepto, "unidad"), Valor(concepto, "descripcion"),
                Valor(concepto, "valorUnitario"), Valor(concepto, "importe")))
        Next
        lineas.AddRange({"",
            "Subtotal: " & Valor(raiz, "subTotal"),
            "Impuestos trasladados: " & Valor(Hijo(raiz, "Impuestos"), "totalImpuestosTrasladados"),
            "Total: " & Valor(raiz, "total") & " " & Valor(raiz, "Moneda"),
            "",
            "UUID: " & Valor(timbre, "UUID"),
            "Fecha de timbrado: " & Valor(timbre, "FechaTimbrado"),
            "Estado: " & If(cancelado, "CANCELADO", "VIGENTE")})

        Dim documento As New PdfDocument()
        Using grafico = XGraphics.FromPdfPage(documento.AddPage())
            Dim fuente As New XFont("DejaVu Sans", 10)
            For i = 0 To lineas.Count - 1
                grafico.DrawString(lineas(i), fuente, XBrushes.Black, 40, 50 + i * 16)
            Next
        End Using
        Using flujo As New MemoryStream()
            documento.Save(flujo)
            Return flujo.ToArray()
        End Using
    End Function

    ''' <summary>A child element found by local name, in any namespace and letter case.</summary>
    Friend Function Hijo(elemento As XElement, nombre As String) As XElement
        If elemento Is Nothing Then Return Nothing
        Return elemento.Elements().FirstOrDefault(Function(e) String.Equals(e.Name.LocalName, nombre, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>The items of a list element such as Conceptos, whatever their element name.</summary>
    Friend Function Elementos(elemento As XElement, lista As String) As IEnumerable(Of XElement)
        Dim contenedor = Hijo(elemento, lista)
        Return If(contenedor Is Nothing, Enumerable.Empty(Of XElement)(), contenedor.Elements())
    End Function

    ''' <summary>An attribute or a child element's text, found by local name like Hijo.</summary>
    Friend Function Valor(elemento As XElement, nombre As String) As String
        If elemento Is Nothing Then Return Nothing
        Dim atributo = elemento.Attributes().FirstOrDefault(Function(a) String.Equals(a.Name.LocalName, nombre, StringComparison.OrdinalIgnoreCase))
        If atributo IsNot Nothing Then Return atributo.Value
        Dim h = Hijo(elemento, nombre)
        Return If(h Is Nothing OrElse h.HasElements, Nothing, h.Value)
    End Function

    Private Function Copia(origen As XElement, ParamArray nombres() As String) As IEnumerable(Of XAttribute)
        Return nombres.Select(Function(n) Atributo(n, Valor(origen, n))).Where(Function(a) a IsNot Nothing).ToList()
    End Function

    Private Function Atributo(nombre As String, valor As String) As XAttribute
        Return If(String.IsNullOrEmpty(valor), Nothing, New XAttribute(nombre, valor))
    End Function

    Private Function Digesto(texto As String) As String
        Using sha As SHA256 = SHA256.Create()
            Return Convert.ToBase64String(sha.ComputeHash(Encoding.UTF8.GetBytes(texto)))
        End Using
    End Function

End Module
