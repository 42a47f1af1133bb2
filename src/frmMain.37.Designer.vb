Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label391 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur13 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur15 As System.Windows.Forms.TextBox
    Friend WithEvents Label392 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur14 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur9 As System.Windows.Forms.TextBox
    Friend WithEvents Label393 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur3 As System.Windows.Forms.TextBox
    Friend WithEvents Label394 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur8 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur2 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur10 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur4 As System.Windows.Forms.TextBox
    Friend WithEvents Label395 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur7 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur1 As System.Windows.Forms.TextBox
    Friend WithEvents Label396 As System.Windows.Forms.Label
    Friend WithEvents Label397 As System.Windows.Forms.Label
    Friend WithEvents Label398 As System.Windows.Forms.Label
    Friend WithEvents Label385 As System.Windows.Forms.Label
    Friend WithEvents Label399 As System.Windows.Forms.Label
    Friend WithEvents Label402 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyTemp6 As System.Windows.Forms.TextBox
    Friend WithEvents Label403 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyTemp5 As System.Windows.Forms.TextBox
    Friend WithEvents Label407 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyTemp3 As System.Windows.Forms.TextBox
    Friend WithEvents Label408 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyTemp2 As System.Windows.Forms.TextBox
    Friend WithEvents TBBaseDutyTemp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label409 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyTemp1 As System.Windows.Forms.TextBox
    Friend WithEvents Label412 As System.Windows.Forms.Label
    Friend WithEvents Label413 As System.Windows.Forms.Label
    Friend WithEvents Label400 As System.Windows.Forms.Label
    Friend WithEvents Label401 As System.Windows.Forms.Label
    Friend WithEvents TBShiftDurTemp6 As System.Windows.Forms.TextBox
    Friend WithEvents Label404 As System.Windows.Forms.Label
    Friend WithEvents TBShiftDurTemp5 As System.Windows.Forms.TextBox
    Friend WithEvents Label405 As System.Windows.Forms.Label
    Friend WithEvents TBShiftDurTemp3 As System.Windows.Forms.TextBox
    Friend WithEvents Label406 As System.Windows.Forms.Label
    Friend WithEvents TBShiftDurTemp2 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftDurTemp4 As System.Windows.Forms.TextBox
    Friend WithEvents Label410 As System.Windows.Forms.Label
    Friend WithEvents TBShiftDurTemp1 As System.Windows.Forms.TextBox

End Class
