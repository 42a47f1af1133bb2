Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TBShiftMapED8 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED4 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED0 As System.Windows.Forms.TextBox
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapED15 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED12 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapE15 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapE12 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapED19 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED16 As System.Windows.Forms.TextBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapE19 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapE16 As System.Windows.Forms.TextBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxPRND As System.Windows.Forms.GroupBox
    Friend WithEvents LabelAI2Value As System.Windows.Forms.Label
    Friend WithEvents LabelAI1Value As System.Windows.Forms.Label
    Friend WithEvents GroupBox46 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapED5 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED1 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED9 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED13 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED17 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED6 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapED2 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED10 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED14 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapED18 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapE11 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapE8 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapE18 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapE10 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapE14 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapE6 As System.Windows.Forms.TextBox
End Class
