Partial Class FormWa
    Inherits System.Windows.Forms.Form

    Friend WithEvents LabelMai31 As System.Windows.Forms.Label
    Friend WithEvents LabelMai7 As System.Windows.Forms.Label
    Friend WithEvents LabelMai6 As System.Windows.Forms.Label
    Friend WithEvents LabelMai5 As System.Windows.Forms.Label
    Friend WithEvents LabelMai4 As System.Windows.Forms.Label
    Friend WithEvents ButtonMaiKan As System.Windows.Forms.Button
    Friend WithEvents LabelMai3 As System.Windows.Forms.Label
    Friend WithEvents LabelMai2 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMai3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMai2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMai1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxToki1 As System.Windows.Forms.TextBox
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents TextBoxToki2 As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxToki1 As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxToki2 As System.Windows.Forms.ListBox
    Friend WithEvents ButtonTokiOnOff As System.Windows.Forms.Button
    Friend WithEvents ListBoxSya As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxKan As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxRi As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxMai As System.Windows.Forms.ListBox
    Friend WithEvents ListBoxTubo As System.Windows.Forms.ListBox
    Friend WithEvents TabPageTyo As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSou As System.Windows.Forms.TabPage
    Friend WithEvents ListBoxToki3 As System.Windows.Forms.ListBox
    Friend WithEvents PanelSyoki1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonSyoki1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki8 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSyoki2 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki3 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki4 As System.Windows.Forms.Label
    Friend WithEvents PanelSyoki2 As System.Windows.Forms.Panel
    Friend WithEvents PanelSyoki3 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonSyoki23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki21 As System.Windows.Forms.RadioButton
    Friend WithEvents LabelSyoki6 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki5 As System.Windows.Forms.Label
    Friend WithEvents RadioButtonSyoki34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki39 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki36 As System.Windows.Forms.RadioButton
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

#Region " Windows フォーム デザイナで生成されたコード "

    ''' <summary>
    ''' Unlike the Friend fields, the main menu is Private, so other types in the assembly cannot
    ''' reach it through this form. Assigning a new object to any WithEvents field here moves its
    ''' Handles-bound handlers to that object and detaches them from the old one.
    ''' </summary>
    Private WithEvents MainMenu As System.Windows.Forms.MainMenu
#End Region

End Class
