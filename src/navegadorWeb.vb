''' <summary>
''' When shown, suppresses WebBrowser1 script error dialogs, blocks the UI thread five seconds,
''' processes queued messages, then sends Page Down to the focused control.
''' </summary>
Public Class navegadorWeb

    Private Sub navegadorWeb_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        WebBrowser1.ScriptErrorsSuppressed = True
        System.Threading.Thread.Sleep(5000)
        System.Windows.Forms.Application.DoEvents()
        System.Windows.Forms.SendKeys.Send("{PGDN}")

    End Sub

End Class
