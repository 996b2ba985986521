' Stand-in for the remote stamping service: the ten operations of ConexionRemotaSoap, with the
' accounts of Cuentas.xml and the stamped documents kept in memory while it runs.
Imports System.Globalization
Imports System.IO
Imports System.Net.Mail
Imports System.Text
Imports System.Text.RegularExpressions
Imports System.Xml.Linq

Public Class Servicio

    ''' <summary>The namespace that the response classes of both clients declare.</summary>
    Private Shared ReadOnly R As XNamespace = "http://www.servicio-remoto.example/"

    Private Shared ReadOnly Operaciones As String() = {"GenerarCFDIv32", "GenerarCFDIv32Escritorio", "GenerarTicket", "CancelarCFDIs",
        "EnviarCFDI", "ObtenerDatosSucursal", "ObtenerNumeroCreditos", "ObtenerPDF", "ObtenerXMLPorReferencia", "ObtenerXMLPorUUID"}

    Private Const Remitente As String = "timbrado@localhost"

    Private Class Cuenta
        Public Usuario, Clave, Password, RFC, Nombre, NoSerie, FechaInicial, FechaFinal As String
        Public Creditos As Integer
    End Class

    Private Class Documento
        Public UUID, Referencia, XML, CBB As String
        Public Cancelado As Boolean
    End Class

    Private ReadOnly cuentas As New List(Of Cuenta)
    Private ReadOnly porUUID As New Dictionary(Of String, Documento)
    Private ReadOnly porReferencia As New Dictionary(Of String, Documento)
    Private ReadOnly tickets As New Dictionary(Of String, XElement)

    ''' <summary>The folder where EnviarCFDI leaves each message as an .eml file.</summary>
    Public ReadOnly Property Bandeja As String

    Public Sub New(rutaCuentas As String, bandeja As String)
        Me.Bandeja = bandeja
        For Each c In XDocument.Load(rutaCuentas).Root.Elements("Cuenta")
            cuentas.Add(New Cuenta With {.Usuario = c.@Usuario, .Clave = c.@Cuenta, .Password = c.@Password, .RFC = c.@RFC,
                .Nombre = c.@Nombre, .NoSerie = c.@NoSerie, .FechaInicial = c.@FechaInicial, .FechaFinal = c.@FechaFinal,
                .Creditos = Integer.Parse(c.@Creditos)})
        Next
    End Sub

    ''' <summary>
    ''' Runs one operation and answers the members of its result, or Nothing when the operation is
    ''' not one of the contract's.
    ''' </summary>
    Public Function Ejecutar(operacion As String, peticion As XElement) As List(Of XElement)
        If Not Operaciones.Contains(operacion) Then Return Nothing
        Dim credenciales = Hijo(peticion, "credenciales")
        Dim usuario = Valor(credenciales, "Usuario")
        Dim claveCuenta = Valor(credenciales, "Cuenta")
        Dim password = Valor(credenciales, "Password")
        Dim cuenta = cuentas.FirstOrDefault(Function(c) c.Usuario = usuario AndAlso c.Clave = claveCuenta AndAlso c.Password = password)
        Dim clave = If(Valor(peticion, "uuid"), Valor(peticion, "referencia"))
        Dim resultado As List(Of XElement)
        If cuenta Is Nothing Then
            resultado = Respuesta(False, "Credenciales inválidas")
        Else
            Select Case operacion
                Case "GenerarCFDIv32", "GenerarCFDIv32Escritorio"
                    resultado = Timbrar(cuenta, Hijo(peticion, "comprobante"), clave)
                Case "GenerarTicket"
                    resultado = GenerarTicket(cuenta, Hijo(peticion, "ticket"), clave)
                Case "CancelarCFDIs"
                    resultado = Cancelar(cuenta, Hijo(peticion, "uuids"), clave)
                Case "EnviarCFDI"
                    resultado = Enviar(cuenta, clave, Valor(peticion, "email"))
                Case "ObtenerDatosSucursal"
                    resultado = Respuesta(True, Nothing,
                        New XElement(R + "InformacionCertificado", New XElement(R + "FechaInicial", cuenta.FechaInicial),
                            New XElement(R + "FechaFinal", cuenta.FechaFinal), New XElement(R + "NoSerie", cuenta.NoSerie)),
                        New XElement(R + "InformacionFiscal", New XElement(R + "rfc", cuenta.RFC), New XElement(R + "nombre", cuenta.Nombre)))
                Case "ObtenerNumeroCreditos"
                    resultado = Respuesta(True, Nothing, New XElement(R + "NumeroCreditos", cuenta.Creditos))
                Case "ObtenerPDF"
                    Dim doc = Buscar(porUUID, cuenta, clave)
                    resultado = If(doc Is Nothing, NoEncontrado(clave),
                        Respuesta(True, Nothing, New XElement(R + "PDF", Convert.ToBase64String(Cfdi.Pdf(doc.XML, doc.Cancelado)))))
                Case Else
                    Dim doc = Buscar(If(operacion = "ObtenerXMLPorUUID", porUUID, porReferencia), cuenta, clave)
                    resultado = If(doc Is Nothing, NoEncontrado(clave),
                        Respuesta(True, Nothing, New XElement(R + "XML", doc.XML), New XElement(R + "CBB", doc.CBB)))
            End Select
        End If
        Console.WriteLine("{0} cuenta={1} clave={2} -> {3}", operacion, claveCuenta, clave,
            If(resultado(0).Value = "true", "OK", resultado(1).Value))
        Return resultado
    End Function

    ''' <summary>
    ''' Stamps a ComprobanteRemota or a ComprobanteR: both carry the same data, as elements in the
    ''' first and as attributes in the second. Each stamp uses one credit.
    ''' </summary>
    Private Function Timbrar(cuenta As Cuenta, comprobante As XElement, ByRef clave As String) As List(Of XElement)
        Dim receptor = Hijo(comprobante, "Receptor")
        If String.IsNullOrEmpty(Valor(receptor, "RFC")) Then Return Respuesta(False, "El comprobante no tiene un Receptor con RFC")
        If Not Elementos(comprobante, "Conceptos").Any() Then Return Respuesta(False, "El comprobante no tiene conceptos")
        If cuenta.Creditos <= 0 Then Return Respuesta(False, "La cuenta no tiene créditos de timbrado")
        cuenta.Creditos -= 1

        Dim doc As New Documento With {.UUID = Guid.NewGuid().ToString().ToUpperInvariant(),
            .Referencia = Valor(comprobante, "Referencia")}
        doc.XML = Cfdi.Construir(comprobante, cuenta.RFC, cuenta.Nombre, cuenta.NoSerie, doc.UUID)
        Dim total As Decimal
        Decimal.TryParse(Valor(comprobante, "total"), NumberStyles.Number, CultureInfo.InvariantCulture, total)
        doc.CBB = Cfdi.CodigoQR(String.Format(CultureInfo.InvariantCulture, "?re={0}&rr={1}&tt={2:0000000000.000000}&id={3}",
            cuenta.RFC, Valor(receptor, "RFC"), total, doc.UUID))
        porUUID(Llave(cuenta, doc.UUID)) = doc
        If Not String.IsNullOrEmpty(doc.Referencia) Then porReferencia(Llave(cuenta, doc.Referencia)) = doc
        clave = doc.UUID
        Return Respuesta(True, Nothing, New XElement(R + "XML", doc.XML), New XElement(R + "CBB", doc.CBB))
    End Function

    Private Function GenerarTicket(cuenta As Cuenta, ticket As XElement, ByRef clave As String) As List(Of XElement)
        If Not Elementos(ticket, "Conceptos").Any() Then Return Respuesta(False, "El ticket no tiene conceptos")
        clave = "TK" & Guid.NewGuid().ToString("N").Substring(0, 10).ToUpperInvariant()
        tickets(Llave(cuenta, clave)) = ticket
        Return Respuesta(True, Nothing, New XElement(R + "Referencia", clave), New XElement(R + "CBBUrl", Cfdi.CodigoQR(clave)))
    End Function

    Private Function Cancelar(cuenta As Cuenta, uuids As XElement, ByRef clave As String) As List(Of XElement)
        Dim fallidos As New List(Of String)
        Dim lista = If(uuids?.Elements().Select(Function(u) u.Value).ToList(), New List(Of String))
        clave = String.Join(",", lista)
        For Each uuid In lista
            Dim doc = Buscar(porUUID, cuenta, uuid)
            If String.IsNullOrEmpty(uuid) Then
                fallidos.Add("UUID vacío")
            ElseIf doc Is Nothing Then
                fallidos.Add(uuid & ": no existe")
            ElseIf doc.Cancelado Then
                fallidos.Add(uuid & ": ya estaba cancelado")
            Else
                ' Cancelling here only sets this in-memory flag, which ObtenerPDF then prints as
                ' CANCELADO; nothing is registered with the SAT, where a real CFDI cancellation
                ' takes effect.
                doc.Cancelado = True
            End If
        Next
        If lista.Count > 0 AndAlso fallidos.Count = 0 Then Return Respuesta(True, Nothing)
        Return Respuesta(False, "No se cancelaron todos los UUID", New XElement(R + "ErrorDetallado", String.Join("; ", fallidos)))
    End Function

    Private Function Enviar(cuenta As Cuenta, uuid As String, email As String) As List(Of XElement)
        Dim doc = Buscar(porUUID, cuenta, uuid)
        If doc Is Nothing Then Return NoEncontrado(uuid)
        If email Is Nothing OrElse Not Regex.IsMatch(email, "^[^@\s]+@[^@\s]+$") Then Return Respuesta(False, "Dirección de correo no válida: " & email)
        Directory.CreateDirectory(Bandeja)
        Using mensaje As New MailMessage(Remitente, email)
            mensaje.Subject = "CFDI " & doc.UUID
            mensaje.Body = "Se adjunta el CFDI con UUID " & doc.UUID & "."
            mensaje.Attachments.Add(Attachment.CreateAttachmentFromString(doc.XML, doc.UUID & ".xml", New UTF8Encoding(False), "text/xml"))
            Using smtp As New SmtpClient() With {.DeliveryMethod = SmtpDeliveryMethod.SpecifiedPickupDirectory, .PickupDirectoryLocation = Bandeja}
                smtp.Send(mensaje)
            End Using
        End Using
        Return Respuesta(True, Nothing)
    End Function

    Private Shared Function Buscar(indice As Dictionary(Of String, Documento), cuenta As Cuenta, clave As String) As Documento
        Dim doc As Documento = Nothing
        If String.IsNullOrEmpty(clave) Then Return Nothing
        indice.TryGetValue(Llave(cuenta, clave), doc)
        Return doc
    End Function

    ''' <summary>Documents and tickets are kept per account, so each account sees only its own.</summary>
    Private Shared Function Llave(cuenta As Cuenta, clave As String) As String
        Return cuenta.Clave & "|" & clave
    End Function

    Private Shared Function NoEncontrado(clave As String) As List(Of XElement)
        Return Respuesta(False, "No se encontró el CFDI: " & clave)
    End Function

    ''' <summary>
    ''' OperacionExitosa, ErrorGeneral and ErrorDetallado come first in every response class;
    ''' an ErrorGeneral of Nothing and members not passed are not sent.
    ''' </summary>
    Private Shared Function Respuesta(exitosa As Boolean, errorGeneral As String, ParamArray resto() As XElement) As List(Of XElement)
        Dim miembros As New List(Of XElement) From {New XElement(R + "OperacionExitosa", If(exitosa, "true", "false"))}
        If errorGeneral IsNot Nothing Then miembros.Add(New XElement(R + "ErrorGeneral", errorGeneral))
        miembros.AddRange(resto)
        Return miembros
    End Function

End Class
