Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label411 As System.Windows.Forms.Label
    Friend WithEvents Label366 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyVolt6 As System.Windows.Forms.TextBox
    Friend WithEvents Label370 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyVolt5 As System.Windows.Forms.TextBox
    Friend WithEvents Label372 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyVolt3 As System.Windows.Forms.TextBox
    Friend WithEvents Label375 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyVolt2 As System.Windows.Forms.TextBox
    Friend WithEvents TBBaseDutyVolt4 As System.Windows.Forms.TextBox
    Friend WithEvents Label376 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDutyVolt1 As System.Windows.Forms.TextBox
    Friend WithEvents Label377 As System.Windows.Forms.Label
    Friend WithEvents Label417 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty30 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty29 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty24 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty23 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty18 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty17 As System.Windows.Forms.TextBox
    Friend WithEvents Label418 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty12 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty6 As System.Windows.Forms.TextBox
    Friend WithEvents Label419 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty11 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty5 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty27 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty21 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty26 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty28 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty22 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty25 As System.Windows.Forms.TextBox
    Friend WithEvents Label420 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty16 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty20 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty19 As System.Windows.Forms.TextBox
    Friend WithEvents Label421 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty13 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty15 As System.Windows.Forms.TextBox
End Class
