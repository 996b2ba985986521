Imports System.Configuration
Imports System.IO
Imports System.ServiceModel.Configuration
Imports System.Xml.Linq
Imports ConexionRemotaServicio
Imports Xunit

''' <summary>
''' Starts the stand-in for the stamping service in this process, at the address of the first
''' client endpoint in app.config, with a new outbox for the run.
''' </summary>
Public Class ServicioFixture
    Implements IDisposable

    Public ReadOnly Servicio As Servicio
    Private ReadOnly servidor As Servidor

    Public Sub New()
        Dim clientes = CType(ConfigurationManager.GetSection("system.serviceModel/client"), ClientSection)
        Servicio = New Servicio(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Cuentas.xml"),
                                Path.Combine(Path.GetTempPath(), "Bandeja" & Guid.NewGuid().ToString("N")))
        servidor = New Servidor(clientes.Endpoints(0).Address.GetLeftPart(UriPartial.Authority) & "/", Servicio)
        servidor.Iniciar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        servidor.Detener()
    End Sub

End Class

<CollectionDefinition("Servicio")>
Public Class ServicioCollection
    Implements ICollectionFixture(Of ServicioFixture)
End Class

Friend Module Timbre

    ''' <summary>The UUID of the TimbreFiscalDigital of a stamped CFDI.</summary>
    Function UUID(xml As String) As String
        Return XDocument.Parse(xml).Descendants(XName.Get("TimbreFiscalDigital", "http://www.sat.gob.mx/TimbreFiscalDigital")).Single().@UUID
    End Function

End Module
