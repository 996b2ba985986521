Partial Class Form1

    ''' <summary>
    ''' Under Mono, a WCF call made from the window's thread waits for ever once the window has put
    ''' its synchronization context on that thread, because Mono's HTTP code resumes there while the
    ''' thread is blocked in the call. Every handler here calls synchronously, so the window needs
    ''' no such context.
    ''' </summary>
    Shared Sub New()
        System.Windows.Forms.WindowsFormsSynchronizationContext.AutoInstall = False
    End Sub

End Class
