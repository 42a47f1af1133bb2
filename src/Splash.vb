''' <summary>
''' Shows a splash screen with frmMain's version number, then on Timer1's first tick shows frmMain
''' and hides itself. Clicking Label4 opens a web page, and any failure to start it is ignored.
''' </summary>
Public Class Splash
    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Timer1.Enabled = True

        LabelSplashVersion.Text = "SMART PC Software Version = " & frmMain.version.ToString("n")

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        frmMain.Show()
        ' Disabling the timer makes the hand-off to frmMain run only once.
        Timer1.Enabled = False
        Me.Visible = False

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click
        Try
            System.Diagnostics.Process.Start("http://www.dorvato.com")
        Catch
        End Try

    End Sub

End Class
