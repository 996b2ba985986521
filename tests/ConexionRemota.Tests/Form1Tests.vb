Imports System.IO
Imports System.Windows.Forms
Imports System.Xml.Linq
Imports Xunit

''' <summary>Each button of Form1, clicked on the shown form against the stand-in.</summary>
<Collection("Servicio")>
Public Class Form1Tests

    ''' <summary>
    ''' AppDomain's BaseDirectory normally ends with a separator, so the two paths below contain a
    ''' doubled backslash, which Windows path handling accepts.
    ''' </summary>
    Private Shared ReadOnly Base As String = AppDomain.CurrentDomain.BaseDirectory

    ''' <summary>The paths Form1 writes to, built the way Form1 builds them.</summary>
    Private Shared ReadOnly ArchivoXML As String = String.Concat(Base, "\MiXML_Timbrado_WS32Nueva.xml")
    Private Shared ReadOnly ArchivoCBB As String = String.Concat(Base, "\CBBGenerado.jpg")

    ''' <summary>
    ''' Both files are deleted first, so any file found afterward was written by this click;
    ''' File.Delete does not throw for a missing file. The form is shown so its controls exist
    ''' before the named top-level button is clicked, and the response box is read before the form
    ''' is disposed.
    ''' </summary>
    Private Shared Function Pulsar(boton As String) As String
        File.Delete(ArchivoXML)
        File.Delete(ArchivoCBB)
        Using ventana As New Form1()
            ventana.Show()
            CType(ventana.Controls(boton), Button).PerformClick()
            Return ventana.Controls("TextBox_RespuestaServicio").Text
        End Using
    End Function

    Private Shared Function EsJPEG(ruta As String) As Boolean
        Dim bytes = File.ReadAllBytes(ruta)
        ' A JPEG begins with the SOI marker FF D8, and the next marker starts with FF, so these
        ' three bytes serve as a format check.
        Return bytes.Length > 3 AndAlso bytes(0) = &HFF AndAlso bytes(1) = &HD8 AndAlso bytes(2) = &HFF
    End Function

    <Fact>
    Public Sub EmitirCFDi_GuardaElXMLTimbradoYElCBB()
        Dim texto = Pulsar("Button_EmitirCFDi")

        Assert.StartsWith("Operacion Exitosa: True", texto)
        Assert.Contains("XML Incluido", texto)
        Assert.Contains("<tfd:TimbreFiscalDigital", File.ReadAllText(ArchivoXML))
        Assert.True(EsJPEG(ArchivoCBB))

        ' The concepts add up to the subtotal, and the traslado is its tax at the rate, as declared.
        Dim cfdi As XNamespace = "http://www.sat.gob.mx/cfd/3"
        Dim comprobante = XDocument.Parse(File.ReadAllText(ArchivoXML)).Root
        ' Single makes the test fail unless exactly one Traslado was stamped.
        Dim traslado = comprobante.Descendants(cfdi + "Traslado").Single()
        Assert.Equal(CDec(comprobante.Attribute("subTotal")), comprobante.Descendants(cfdi + "Concepto").Sum(Function(c) CDec(c.Attribute("importe"))))
        ' Tasa is read as a percentage: with subTotal 100 and tasa 16, the traslado importe must
        ' be 100 × 16 / 100 = 16, and totalImpuestosTrasladados must equal it.
        Assert.Equal(CDec(comprobante.Attribute("subTotal")) * CDec(traslado.Attribute("tasa")) / 100D, CDec(traslado.Attribute("importe")))
        Assert.Equal(CDec(comprobante.Element(cfdi + "Impuestos").Attribute("totalImpuestosTrasladados")), CDec(traslado.Attribute("importe")))
    End Sub

    ''' <summary>These buttons send an empty UUID or reference, so the service's refusal shows.</summary>
    <Theory>
    <InlineData("Button_CancelarCFDi", "UUID vacío")>
    <InlineData("Button_ObtenerPDF", "No se encontró el CFDI")>
    <InlineData("Button_ObtenerXMLReferencia", "No se encontró el CFDI")>
    <InlineData("Button_ObtenerXMLUUID", "No se encontró el CFDI")>
    <InlineData("Button_EnviarCFDi", "No se encontró el CFDI")>
    Public Sub BotonConClaveVacia_MuestraLaRespuestaDelServicio(boton As String, mensaje As String)
        Dim texto = Pulsar(boton)

        Assert.StartsWith("Operacion Exitosa: False", texto)
        Assert.Contains(mensaje, texto)
        ' No XML file appearing shows that a refused call writes nothing to disk.
        Assert.False(File.Exists(ArchivoXML))
    End Sub

    <Fact>
    Public Sub DatosSucursal_MuestraCertificadoYDatosFiscalesAntesDelEstado()
        Dim texto = Pulsar("Button_ObtenerDatosSucursal")

        Assert.StartsWith("2023-06-01T09:30:002027-06-01T09:30:0000001000000307654321" &
                          "EPR010101AB3Ensayos y Pruebas del Centro S.A. de C.V.Operacion Exitosa: True", texto)
    End Sub

    <Fact>
    Public Sub GenerarTicket_MuestraLaLigaConLaReferenciaYLuegoElEstado()
        Dim texto = Pulsar("Button_GenerarTicket")

        Assert.Matches("^https://www\.pac-timbrado\.example/CFDI_FD_TEST/Presentacion/Ticket/FacturarTicket\.aspx\?id=TK\w+Operacion Exitosa: True", texto)
        Assert.True(EsJPEG(ArchivoCBB))
    End Sub

End Class
