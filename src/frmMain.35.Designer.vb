Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TabPage10 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents TBUpShiftDur30 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur29 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur24 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur23 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur18 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur17 As System.Windows.Forms.TextBox
    Friend WithEvents Label369 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDur12 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur6 As System.Windows.Forms.TextBox
    Friend WithEvents Label371 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDur11 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur5 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur27 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur21 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur26 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur28 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur22 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur25 As System.Windows.Forms.TextBox
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDur16 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur20 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur19 As System.Windows.Forms.TextBox
    Friend WithEvents Label261 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDur13 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur15 As System.Windows.Forms.TextBox
    Friend WithEvents Label262 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDur14 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur9 As System.Windows.Forms.TextBox
    Friend WithEvents Label263 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDur3 As System.Windows.Forms.TextBox
    Friend WithEvents Label264 As System.Windows.Forms.Label
    Friend WithEvents TBUpShiftDur8 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur2 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur10 As System.Windows.Forms.TextBox
    Friend WithEvents TBUpShiftDur4 As System.Windows.Forms.TextBox
    Friend WithEvents Label265 As System.Windows.Forms.Label

End Class
