Partial Class Paddata
    Inherits System.Windows.Forms.Form

    Friend WithEvents relstatComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents ReleaseTypeBox As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents nope As System.Windows.Forms.RadioButton
    Friend WithEvents yup As System.Windows.Forms.RadioButton
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents BuyNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BuyOnlineNowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents datusedTextBox As System.Windows.Forms.TextBox
    Friend WithEvents dattdyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents haltCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents thexmlbox As System.Windows.Forms.TextBox
    Friend WithEvents UnlockToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lstfoldrTextBox As System.Windows.Forms.TextBox
End Class
