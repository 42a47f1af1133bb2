Imports System.Reflection

''' <summary>
''' Builds the program's forms as the program does (its default instances) and reaches the form's
''' private members by name.
''' </summary>
Module Forms

    Function Main() As TelroNia.frmMain
        Return TelroNia.My.MyProject.Forms.frmMain
    End Function

    Function Field(form As Object, name As String) As Object
        Return form.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).GetValue(form)
    End Function

    Sub SetField(form As Object, name As String, value As Object)
        form.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).SetValue(form, value)
    End Sub

    Function Invoke(form As Object, name As String, ParamArray args() As Object) As Object
        Return form.GetType().GetMethod(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.IgnoreCase).Invoke(form, args)
    End Function

    ''' <summary>Presses a key in a control, as its KeyDown event comes from the keyboard.</summary>
    Sub Key(control As Control, key As Keys)
        control.GetType().GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {New KeyEventArgs(key)})
    End Sub

    ''' <summary>Clicks a control, as the mouse does.</summary>
    Sub Click(control As Control)
        control.GetType().GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Lets timers and queued events of the forms run for a while.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

End Module

''' <summary>
''' The device stand-in that tests/run.sh starts: its port, its log, and the program connected to it.
''' </summary>
Module Device

    ReadOnly Property Port As String = Environment.GetEnvironmentVariable("DEVICE_PORT")

    ''' <summary>Shows the main window and connects it to the stand-in, as Connect does.</summary>
    Function Connect() As TelroNia.frmMain
        Dim form = Forms.Main()
        form.Show()
        form.TabControl1.SelectedTab = form.TabPageConn
        If Not Field(form, "USBConnected") Then
            form.cmbPort.Text = Port
            form.btnConnect.PerformClick()
            WaitFor(Function() Field(form, "USBConnected"), 15000)
        End If
        Pump(300)
        Return form
    End Function

    Sub Disconnect(form As TelroNia.frmMain)
        ' The map counts as unchanged, so that no question to save it comes up.
        Array.Copy(Field(form, "LocalData"), Field(form, "LocalData2"), CType(Field(form, "LocalData"), Array).Length)
        form.TabControl1.SelectedTab = form.TabPageConn
        form.btnDisconnect.PerformClick()
    End Sub

    ''' <summary>Waits until the stand-in's log has a line holding the text after the mark.</summary>
    Function Logged(text As String, Optional since As Integer = 0) As Boolean
        Return WaitFor(Function() ReadLog().IndexOf(text, since) >= 0, 5000)
    End Function

    ''' <summary>Where the stand-in's log ends now.</summary>
    Function Mark() As Integer
        Return ReadLog().Length
    End Function

    Function ReadLog() As String
        Using reader As New IO.StreamReader(New IO.FileStream(Environment.GetEnvironmentVariable("DEVICE_LOG"), IO.FileMode.Open, IO.FileAccess.Read, IO.FileShare.ReadWrite))
            Return reader.ReadToEnd()
        End Using
    End Function

    ''' <summary>Stops (STOP) or resumes (CONT) the stand-in's process.</summary>
    Sub Signal(name As String)
        For Each line In IO.File.ReadAllLines(Environment.GetEnvironmentVariable("DEVICE_PID"))
            If line.StartsWith("device ") Then Process.Start("kill", "-" & name & " " & line.Substring(7)).WaitForExit()
        Next
    End Sub

    Function WaitFor(condition As Func(Of Boolean), milliseconds As Integer) As Boolean
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Not condition()
            If Now > until Then Return False
            Pump(50)
        End While
        Return True
    End Function

End Module
