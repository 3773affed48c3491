' Helpers maximize Form1 on login and show the notifaction popup titled with the browser page's
' title.
Imports System.Runtime.InteropServices

Module main
    Private Declare Function FlashWindow Lib "user32" _
(ByVal hWnd As Long, ByVal bInvert As Long) As Long
    Public Sub Login()
        Form1.WindowState = FormWindowState.Maximized
    End Sub
    Public Sub MessageRecived()
        notifaction.Show()
        notifaction.Label1.Text = Form1.WebBrowser1.DocumentTitle.ToString
        ' The popup restarts this timer when it closes.
        Form1.NotifactionTimer.Stop()
    End Sub
End Module
