' Stand-in for the remote stamping service: the SOAP 1.1 side. It reads each request by local
' name, hands the operation to Servicio and writes the answer the way the WCF clients expect it.
Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.Xml.Linq

''' <summary>
''' Serves one request at a time on a background thread that Iniciar starts after opening the
''' listener; Detener closes the listener, so the wait in Escuchar fails with a caught exception and
''' the loop ends. Unknown operations and thrown errors come back as SOAP faults with status 500.
''' </summary>
Public Class Servidor

    ''' <summary>The namespace on the ServiceContract of both clients.</summary>
    Private Const ContratoNs As String = "http://www.melderix.com/"

    Private Shared ReadOnly SoapNs As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ReadOnly oyente As New HttpListener()
    Private ReadOnly servicio As Servicio
    Private hilo As Thread

    Public ReadOnly Property Prefijo As String

    Public Sub New(prefijo As String, servicio As Servicio)
        Me.Prefijo = prefijo
        Me.servicio = servicio
        oyente.Prefixes.Add(prefijo)
    End Sub

    Public Sub Iniciar()
        oyente.Start()
        hilo = New Thread(AddressOf Escuchar) With {.IsBackground = True}
        hilo.Start()
    End Sub

    Public Sub Detener()
        oyente.Close()
    End Sub

    Private Sub Escuchar()
        Do
            Dim contexto As HttpListenerContext
            Try
                contexto = oyente.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException OrElse TypeOf ex Is InvalidOperationException
                Return
            End Try
            Atender(contexto)
        Loop
    End Sub

    Private Sub Atender(contexto As HttpListenerContext)
        Dim estado = 200
        Dim contenido As XElement
        Try
            Dim peticion = XDocument.Load(contexto.Request.InputStream).Root.Elements().
                First(Function(e) e.Name.LocalName = "Body").Elements().FirstOrDefault()
            Dim operacion = If(peticion Is Nothing, "", peticion.Name.LocalName)
            Dim resultado = servicio.Ejecutar(operacion, peticion)
            If resultado Is Nothing Then
                estado = 500
                contenido = Falla("s:Client", "Operación desconocida: " & operacion)
            Else
                Dim ns As XNamespace = ContratoNs
                contenido = New XElement(ns + (operacion & "Response"), New XElement(ns + (operacion & "Result"), resultado))
            End If
        Catch ex As Exception
            estado = 500
            contenido = Falla("s:Server", ex.Message)
        End Try
        Dim sobre As New XElement(SoapNs + "Envelope", New XAttribute(XNamespace.Xmlns + "s", SoapNs), New XElement(SoapNs + "Body", contenido))
        Dim bytes = Encoding.UTF8.GetBytes(sobre.ToString(SaveOptions.DisableFormatting))
        contexto.Response.StatusCode = estado
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.ContentLength64 = bytes.Length
        contexto.Response.OutputStream.Write(bytes, 0, bytes.Length)
        contexto.Response.Close()
    End Sub

    Private Shared Function Falla(codigo As String, mensaje As String) As XElement
        Return New XElement(SoapNs + "Fault", New XElement("faultcode", codigo), New XElement("faultstring", mensaje))
    End Function

End Class
