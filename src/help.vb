''' <summary>
''' Fills RichTextBox1 with help text chosen by frmMain.HelpInt, which is read once as the form
''' loads, so the caller must set it before showing this form. The value 0 closes the form at once,
''' each value from 1 to 10 picks one topic, and any other value leaves the box with the text it was
''' designed with. Button1 closes the form.
''' </summary>
Public Class help

    ''' <summary>
    ''' Only closes the form; nothing shown here is passed back to frmMain.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Each topic has its own independent If, so every check runs in turn, but since HelpInt holds
    ''' one value at most one branch assigns the text. After Close for 0, the remaining checks still
    ''' run and simply match nothing.
    ''' </summary>
    Public Sub help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If frmMain.HelpInt = 0 Then
            Me.Close()
        End If
        If frmMain.HelpInt = 1 Then
            ' The Connect topic is the longest text: port selection, baud rate by device and
            ' firmware, and the button that keeps changes after a power cycle.
            RichTextBox1.Text = " Connect help here:" & vbCrLf & " " & vbCrLf & "Select correct com port and press connect, if com port does not show up be sure to plug in usb cable and power up SMART device before launching program. Press 'refresh port' after switching devices or powering up your SMART device." & vbCrLf & " " & vbCrLf & "Baud rate must be correct, SMART 75 = 19,200 - SMART 100.1 firmware 007 and older = 19,200 - firmware 008 and newer = 38,400 " & vbCrLf & " " & vbCrLf & "'Make Saved changes Permanent' button will make all changes save to internal flash memory on the SMART device. If you do not save changes, all changes you made will be lost when SMART device is power cycled. "
        End If
        If frmMain.HelpInt = 2 Then
            ' The Interface topic adds a note that the hold-up and hold-down button functions need
            ' that function left unconfigured on the inputs tab.
            RichTextBox1.Text = " Interface help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device." & vbCrLf & " " & vbCrLf & "When using 'hold up button' or 'hold down button' function, the function must not be configured on the inputs tab to work."
        End If
        If frmMain.HelpInt = 3 Then
            ' Topics 3, 5, 6, 7, 8, 9 and 10 repeat the same enter-key sentence under different
            ' headings, so a wording change must be made in every one of those branches.
            RichTextBox1.Text = " Downshift help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device."
        End If
        If frmMain.HelpInt = 4 Then
            ' The Up-Shifter topic appends a note favouring speed-based shift maps over the RPM up
            ' shifter.
            RichTextBox1.Text = " Up-Shifter help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device." & vbCrLf & " " & vbCrLf & "Use of speed based shift maps recommended over RPM up shifter, but feature included on 100.1 for those that wish to use it"
        End If
        If frmMain.HelpInt = 5 Then
            RichTextBox1.Text = " Advanced help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device."
        End If
        If frmMain.HelpInt = 6 Then
            RichTextBox1.Text = " Lockup help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device."
        End If
        If frmMain.HelpInt = 7 Then
            RichTextBox1.Text = " I/O help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device."
        End If
        If frmMain.HelpInt = 8 Then
            RichTextBox1.Text = " Solenoids help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device."
        End If
        If frmMain.HelpInt = 9 Then
            RichTextBox1.Text = " Shift Map help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device."
        End If
        If frmMain.HelpInt = 10 Then
            ' 10 is the highest value handled, so a new topic needs another If block here and a
            ' matching HelpInt value set by the caller.
            RichTextBox1.Text = " Digital Input help here:" & vbCrLf & " " & vbCrLf & "After making changes to any values, pressing the 'enter' key is necessary to send the updated value to the SMART device. If sound is enabled, you will hear a confirmation beep when values are updated on the SMART device."
        End If
    End Sub

End Class
