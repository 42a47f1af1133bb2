' Stand-in for the bootloader tool (Update\AN1310ui.exe), which writes new firmware into the shift
' controller once the updater window has put it into its bootloader. That tool can't be had here,
' so this one only shows that it was started: a window with one line of text, and a line appended
' to a log file (BOOTLOADER_LOG, default /tmp/bootloader.log).

Imports System.IO
Imports System.Windows.Forms

Module Program
    Sub Main(args As String())
        Dim text = $"Bootloader stand-in started {DateTime.Now:yyyy-MM-dd HH:mm:ss} (pid {Process.GetCurrentProcess().Id}) as {Reflection.Assembly.GetExecutingAssembly().Location}"
        Dim logPath = Environment.GetEnvironmentVariable("BOOTLOADER_LOG")
        If String.IsNullOrEmpty(logPath) Then logPath = "/tmp/bootloader.log"
        Try
            File.AppendAllText(logPath, text & Environment.NewLine)
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            ' The window still shows that it was started.
        End Try

        Dim window As New Form With {.Text = "AN1310ui (bootloader stand-in)", .Width = 640, .Height = 120}
        window.Controls.Add(New Label With {.Text = text, .Dock = DockStyle.Fill, .TextAlign = Drawing.ContentAlignment.MiddleCenter})
        Application.Run(window)
    End Sub
End Module
