Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TBUpShiftDur7 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur1 As System.Windows.Forms.TextBox
    Friend WithEvents Label266 As System.Windows.Forms.Label
    Friend WithEvents Label267 As System.Windows.Forms.Label
    Friend WithEvents Label268 As System.Windows.Forms.Label
    Friend WithEvents Label384 As System.Windows.Forms.Label
    Friend WithEvents Label373 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDuty6 As System.Windows.Forms.TextBox
    Friend WithEvents Label374 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDuty5 As System.Windows.Forms.TextBox
    Friend WithEvents Label378 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDuty3 As System.Windows.Forms.TextBox
    Friend WithEvents Label379 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDuty2 As System.Windows.Forms.TextBox
    Friend WithEvents TBBaseDuty4 As System.Windows.Forms.TextBox
    Friend WithEvents Label380 As System.Windows.Forms.Label
    Friend WithEvents TBBaseDuty1 As System.Windows.Forms.TextBox
    Friend WithEvents Label383 As System.Windows.Forms.Label
    Friend WithEvents Label269 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur30 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur29 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur24 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur23 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur18 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur17 As System.Windows.Forms.TextBox
    Friend WithEvents Label388 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur12 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur6 As System.Windows.Forms.TextBox
    Friend WithEvents Label389 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur11 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur5 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur27 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur21 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur26 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur28 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur22 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur25 As System.Windows.Forms.TextBox
    Friend WithEvents Label390 As System.Windows.Forms.Label
    Friend WithEvents TBDnShiftDur16 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur20 As System.Windows.Forms.TextBox
    Friend WithEvents TBDnShiftDur19 As System.Windows.Forms.TextBox
End Class
