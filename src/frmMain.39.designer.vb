Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label422 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty14 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty9 As System.Windows.Forms.TextBox
    Friend WithEvents Label423 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty3 As System.Windows.Forms.TextBox
    Friend WithEvents Label424 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty8 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty2 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty10 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty4 As System.Windows.Forms.TextBox
    Friend WithEvents Label425 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDuty7 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDuty1 As System.Windows.Forms.TextBox
    Friend WithEvents Label426 As System.Windows.Forms.Label
    Friend WithEvents Label427 As System.Windows.Forms.Label
    Friend WithEvents Label428 As System.Windows.Forms.Label
    Friend WithEvents Label429 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDuty30 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty29 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty24 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty23 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty18 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty17 As System.Windows.Forms.TextBox
    Friend WithEvents Label430 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDuty12 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty6 As System.Windows.Forms.TextBox
    Friend WithEvents Label431 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDuty11 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty5 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty27 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty21 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty26 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty28 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty22 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty25 As System.Windows.Forms.TextBox
    Friend WithEvents Label432 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDuty16 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDuty20 As System.Windows.Forms.TextBox

End Class
