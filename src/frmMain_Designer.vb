' Declares the controls of a Windows Forms window for configuring inputs: most group boxes pair a
' combo box that picks an input with one radio button that sets its polarity. A few groups instead
' hold two radio buttons around a combo box, or only a combo box. The fields are Friend, so other
' code in the same assembly can read and set these controls directly. Declaration order has no
' effect on placement, tab order or nesting; those come from the code that creates and adds the
' controls.
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every field is WithEvents, so any Handles clause follows the field: assigning a new control
    ''' instance to it moves those handlers to the new control.
    ''' </summary>
    Friend WithEvents GroupBox71 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnAutoSw As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' With AutoCheck on, which is the default, clicking a lone radio button that is already
    ''' checked does not clear it, so turning it off again takes code that sets Checked to False.
    ''' </summary>
    Friend WithEvents RBfnAutoLow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox70 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnBrakeSw As System.Windows.Forms.ComboBox
    Friend WithEvents RBfnBrakeLow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnDnBtn As System.Windows.Forms.ComboBox
    Friend WithEvents RBfnDnBtnLow As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' The gear selector and throttle position sensor groups hold only an input choice and have no
    ''' polarity buttons.
    ''' </summary>
    Friend WithEvents GBprnd As System.Windows.Forms.GroupBox
    Friend WithEvents CbFnPRND As System.Windows.Forms.ComboBox
    Friend WithEvents GBtps As System.Windows.Forms.GroupBox
    Friend WithEvents CbFnTPS As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnOverdriveSw As System.Windows.Forms.ComboBox
    Friend WithEvents RBfnOverdriveLow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBoxDIxConfig3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnWinterSw As System.Windows.Forms.ComboBox
    Friend WithEvents RBfnWinterLow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Radio buttons in the same parent container are mutually exclusive, so if RadioButton11 and
    ''' RadioButton12 sit in one group box, checking one clears the other.
    ''' </summary>
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox73 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox74 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox77 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnStallSw As System.Windows.Forms.ComboBox
    Friend WithEvents RBfnStallLow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox78 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnReverseSw As System.Windows.Forms.ComboBox
    Friend WithEvents RBfnReverseLow As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Renaming any of these fields breaks every Handles clause that names it, so rename the field
    ''' and its handlers together.
    ''' </summary>
    Friend WithEvents GroupBoxDIxConfig2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox80 As System.Windows.Forms.GroupBox
    Friend WithEvents CBfnLowSw As System.Windows.Forms.ComboBox
    Friend WithEvents RBfnLowLow As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox81 As System.Windows.Forms.GroupBox

End Class
