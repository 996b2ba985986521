' Stand-in for the remote stamping service: starts the server on the prefix of App.config and
' serves until the process ends.
Imports System.Configuration
Imports System.IO

Module Programa

    Sub Main()
        Dim ajustes = ConfigurationManager.AppSettings
        Dim base = AppDomain.CurrentDomain.BaseDirectory
        Dim servicio As New Servicio(Path.Combine(base, "Cuentas.xml"), Path.Combine(base, If(ajustes("Bandeja"), "Bandeja")))
        Dim servidor As New Servidor(If(ajustes("Prefijo"), "http://localhost:8765/"), servicio)
        servidor.Iniciar()
        Console.WriteLine("Servicio de timbrado (stand-in) escuchando en {0}", servidor.Prefijo)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
