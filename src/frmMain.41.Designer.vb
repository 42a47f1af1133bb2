Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents TBShiftMapS11 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapS8 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD18 As System.Windows.Forms.TextBox
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapSD14 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD17 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD19 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD15 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD16 As System.Windows.Forms.TextBox
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapSD11 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD13 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD12 As System.Windows.Forms.TextBox
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapSD8 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD10 As System.Windows.Forms.TextBox
    Friend WithEvents Label170 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapSD9 As System.Windows.Forms.TextBox
    Friend WithEvents Label171 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapS6 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapS2 As System.Windows.Forms.TextBox
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapS5 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapS1 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD6 As System.Windows.Forms.TextBox
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapSD2 As System.Windows.Forms.TextBox
    Friend WithEvents Label174 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapSD5 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD1 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD7 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD3 As System.Windows.Forms.TextBox
    Friend WithEvents Label176 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapSD4 As System.Windows.Forms.TextBox
    Friend WithEvents TBShiftMapSD0 As System.Windows.Forms.TextBox
    Friend WithEvents Label177 As System.Windows.Forms.Label
    Friend WithEvents Label178 As System.Windows.Forms.Label
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label180 As System.Windows.Forms.Label
    Friend WithEvents Label181 As System.Windows.Forms.Label
    Friend WithEvents TBShiftMapS7 As System.Windows.Forms.TextBox
End Class
