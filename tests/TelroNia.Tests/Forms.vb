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

    ''' <summary>Lets timers and queued events of the forms run for a while.</summary>
    Sub Pump(milliseconds As Integer)
        Dim until As Date = Now.AddMilliseconds(milliseconds)
        While Now < until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

End Module
