' Raises a form-level flag when the user switches to either of two shift tabs.
#Region " Imports "

Imports System.Math
Imports OpenDeviceInterface

#End Region

Partial Public Class frmMain

    Dim mapload As Boolean

#Region "TAB CONTROL Events"

    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        ' Tabs are matched by Name string, so renaming either page stops the flag being set.
        If TabControl1.SelectedTab.Name.ToString = "TabPageShiftE" Then

            mapload = True

        ElseIf TabControl1.SelectedTab.Name.ToString = "TabPageShiftS" Then
            mapload = True
        End If
    End Sub

#End Region

End Class
