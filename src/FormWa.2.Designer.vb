Partial Class FormWa
    Inherits System.Windows.Forms.Form

    Friend WithEvents OpenFileDialogWa As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveFileDialogWa As System.Windows.Forms.SaveFileDialog
    Friend WithEvents LabelMasu13 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu14 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMasu8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMasu9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMasu15 As System.Windows.Forms.Label
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MIFile As System.Windows.Forms.MenuItem
    Friend WithEvents MIIdo As System.Windows.Forms.MenuItem
    Friend WithEvents MIList As System.Windows.Forms.MenuItem
    Friend WithEvents MISet As System.Windows.Forms.MenuItem
    Friend WithEvents MIHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MIEnd As System.Windows.Forms.MenuItem
    Friend WithEvents MIVer As System.Windows.Forms.MenuItem
    Friend WithEvents MIWaWaYom As System.Windows.Forms.MenuItem
    Friend WithEvents MIWaWaHoz As System.Windows.Forms.MenuItem
    Friend WithEvents RBSet2_41 As System.Windows.Forms.RadioButton
    Friend WithEvents RBSet2_43 As System.Windows.Forms.RadioButton
    Friend WithEvents RBSet2_42 As System.Windows.Forms.RadioButton
    Friend WithEvents RBSet2_31 As System.Windows.Forms.RadioButton
    Friend WithEvents RBSet2_33 As System.Windows.Forms.RadioButton
    Friend WithEvents RBSet2_32 As System.Windows.Forms.RadioButton
    Friend WithEvents LSet2_6 As System.Windows.Forms.Label
    Friend WithEvents PSet2_4 As System.Windows.Forms.Panel
    Friend WithEvents Pset2_41 As System.Windows.Forms.Panel
    Friend WithEvents Pset2_42 As System.Windows.Forms.Panel
    Friend WithEvents Pset2_43 As System.Windows.Forms.Panel
    Friend WithEvents PSet2_3 As System.Windows.Forms.Panel
    Friend WithEvents Pset2_31 As System.Windows.Forms.Panel
    Friend WithEvents Pset2_32 As System.Windows.Forms.Panel
    Friend WithEvents Pset2_33 As System.Windows.Forms.Panel
    Friend WithEvents LSet2_5 As System.Windows.Forms.Label
    Friend WithEvents MISou As System.Windows.Forms.MenuItem
    Friend WithEvents MITyo As System.Windows.Forms.MenuItem
    Friend WithEvents ButtonSetHoz1 As System.Windows.Forms.Button
    Friend WithEvents ButtonSetHoz2 As System.Windows.Forms.Button
    Friend WithEvents ButtonWarekiHoz As System.Windows.Forms.Button
    Friend WithEvents RadioButtonSyoki51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki52 As System.Windows.Forms.RadioButton
    Friend WithEvents PanelSyoki8 As System.Windows.Forms.Panel

End Class
