' Holds the state of the main window form: byte buffers, a received-text string and counter, and
' many fixed-size integer arrays alongside Collection objects, all created by field initializers
' when the form is constructed. The constructor then builds the controls through
' InitializeComponent. Dispose releases the components container before the base Form cleans up.
Partial Public Class frmMain
    Inherits Form

    Private components As System.ComponentModel.IContainer

    Dim build As String = "080923"
    Public versionString As String = Application.ProductVersion
    Public version As Double = Val(versionString)
    ''' <summary>
    ''' Visual Basic array sizes are upper bounds, so BufferIn holds 65 bytes (0 to 64) and
    ''' BufferOut holds 17.
    ''' </summary>
    Dim BufferIn(64) As Byte
    Dim BufferOut(16) As Byte
    Dim receivedData As String = ""
    Dim commandCount As Integer = 0
    ''' <summary>
    ''' Holds 801 strings, indices 0 to 800.
    ''' </summary>
    Dim ArrayData(800) As String
    ''' <summary>
    ''' Each of these grids is 151 by 31 (indices 0 to 150 and 0 to 30).
    ''' </summary>
    Dim FileData(150, 30) As Integer
    Dim McuData(150, 30) As Integer
    Dim LocalData(150, 30) As Integer
    Dim LocalData2(150, 30) As Integer
    Dim ShiftMapE(20) As Integer
    Dim ShiftMapED(20) As Integer
    Dim ShiftMapS(20) As Integer
    Dim ShiftMapSD(20) As Integer
    ''' <summary>
    ''' Each table below is declared as a Collection plus two integer arrays of equal bound; for
    ''' example, TableBaseDuty and InTableBaseDuty both hold 8 entries.
    ''' </summary>
    Dim tblUpShiftDur As New Collection
    ''' <summary>
    ''' A bound of 30 gives 31 entries, one fewer than the down-shift and duty arrays with a bound
    ''' of 31, which hold 32.
    ''' </summary>
    Dim TableUpShiftDur(30) As Integer
    Dim InTableUpShiftDur(30) As Integer
    Dim tblDnShiftDur As New Collection
    Dim TableDnShiftDur(31) As Integer
    Dim InTableDnShiftDur(31) As Integer
    Dim tblUpShiftDuty As New Collection
    Dim TableUpShiftDuty(31) As Integer
    Dim InTableUpShiftDuty(31) As Integer
    Dim tblDnShiftDuty As New Collection
    Dim TableDnShiftDuty(31) As Integer
    Dim InTableDnShiftDuty(31) As Integer
    Dim tblShiftDurPRND As New Collection
    Dim TableShiftDurPRND(7) As Integer
    Dim InTableShiftDurPRND(7) As Integer
    Dim tblBaseDuty As New Collection
    Dim TableBaseDuty(7) As Integer
    Dim InTableBaseDuty(7) As Integer
    Dim tblBaseDutyPRND As New Collection
    Dim TableBaseDutyPRND(7) As Integer
    Dim InTableBaseDutyPRND(7) As Integer
    Dim tblBaseDutyTemp As New Collection
    Dim TableBaseDutyTemp(7) As Integer
    Dim InTableBaseDutyTemp(7) As Integer
    Dim tblShiftDurTemp As New Collection
    Dim TableShiftDurTemp(7) As Integer
    Dim InTableShiftDurTemp(7) As Integer
    Dim tblBaseDutyVolt As New Collection
    Dim TableBaseDutyVolt(7) As Integer
    Dim InTableBaseDutyVolt(7) As Integer
    Dim tblBaseDutyPRN As New Collection
    ''' <summary>
    ''' The PRN arrays hold 5 entries, indices 0 to 4.
    ''' </summary>
    Dim TableBaseDutyPRN(4) As Integer
    Dim InTableBaseDutyPRN(4) As Integer
    Dim McuByteData100(30) As Integer
    Dim McuByteData101(30) As Integer
    Dim McuByteData102(30) As Integer
    Dim McuByteData103(30) As Integer
    Dim McuByteData104(30) As Integer
    Dim McuByteData105(30) As Integer
    Dim McuByteData106(30) As Integer
    Dim McuByteData107(30) As Integer
    ''' <summary>
    ''' The word arrays hold 19 entries each, against 31 for the byte arrays above.
    ''' </summary>
    Dim McuWordData108(18) As Integer
    Dim McuWordData109(18) As Integer
    Dim McuWordData110(18) As Integer
    Dim mcuWordData111(18) As Integer

    ''' <summary>
    ''' Each MPH and KPH map has 21 entries, the same size as ShiftMapE through ShiftMapSD.
    ''' </summary>
    Dim ShiftMapE_MPH(20) As Integer
    Dim ShiftMapED_MPH(20) As Integer
    Dim ShiftMapS_MPH(20) As Integer
    Dim ShiftMapSD_MPH(20) As Integer

    Dim ShiftMapE_KPH(20) As Integer
    Dim ShiftMapED_KPH(20) As Integer
    Dim ShiftMapS_KPH(20) As Integer
    Dim ShiftMapSD_KPH(20) As Integer

    ''' <summary>
    ''' Twenty flags, indices 0 to 19.
    ''' </summary>
    Dim DataLoaded(19) As Boolean

    ''' <summary>
    ''' The field initializers above run before InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Finally makes the base Dispose run even if components.Dispose throws.
        Try
            ' The components check guards against a container that was never created. Components
            ' are released only when disposing is True, which is the call from Dispose and not
            ' from finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
