Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic

Partial Public Class FormWa
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "
    
    Friend WithEvents RadioButtonSyoki35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki24 As System.Windows.Forms.RadioButton
    Friend WithEvents ButtonKen As System.Windows.Forms.Button
    Friend WithEvents RadioButtonSyoki4 As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItemWa As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemSya As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemKan As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMasu As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemTubo As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemRi As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemMai As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItemToki As System.Windows.Forms.MenuItem
    Friend WithEvents TextBoxTyo As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSou As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxWa3 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents TabPageSet1 As System.Windows.Forms.TabPage
    Friend WithEvents MenuItemSet1 As System.Windows.Forms.MenuItem
    Friend WithEvents LabelSyoki1 As System.Windows.Forms.Label
    Friend WithEvents PanelSyoki4 As System.Windows.Forms.Panel
    Friend WithEvents ButtonNaYaRaWa As System.Windows.Forms.Button
    Friend WithEvents LabelRi9 As System.Windows.Forms.Label
    Friend WithEvents LabelRi10 As System.Windows.Forms.Label
    Friend WithEvents LabelWa6 As System.Windows.Forms.Label
    Friend WithEvents PanelWa1 As System.Windows.Forms.Panel
    Friend WithEvents ButtonSyaIn As System.Windows.Forms.Button
    Friend WithEvents TabPageSet2 As System.Windows.Forms.TabPage
    Friend WithEvents LabelSyoki2_4 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki2_3 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki2_2 As System.Windows.Forms.Label
    Friend WithEvents LabelSyoki2_1 As System.Windows.Forms.Label
    Friend WithEvents PanelSyoki2_2 As System.Windows.Forms.Panel
    Friend WithEvents PanelSyoki2_1 As System.Windows.Forms.Panel
    Friend WithEvents RadioButtonSyoki2_21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2_23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2_22 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2_13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2_12 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2_11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonSyoki2_24 As System.Windows.Forms.RadioButton
    Friend WithEvents MenuItemSet2 As System.Windows.Forms.MenuItem
    Friend WithEvents LabelWa1 As System.Windows.Forms.Label
    Friend WithEvents LabelWa2 As System.Windows.Forms.Label
    Friend WithEvents LabelWa3 As System.Windows.Forms.Label
    Friend WithEvents ButtonWaKan As System.Windows.Forms.Button
    Friend WithEvents TabControlWa As System.Windows.Forms.TabControl
    Friend WithEvents TabPageWa As System.Windows.Forms.TabPage
    Friend WithEvents TabPageSya As System.Windows.Forms.TabPage
    Friend WithEvents TabPageTubo As System.Windows.Forms.TabPage
    Friend WithEvents TabPageToki As System.Windows.Forms.TabPage
    Friend WithEvents TabPageKan As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMasu As System.Windows.Forms.TabPage
    Friend WithEvents TabPageRi As System.Windows.Forms.TabPage
    Friend WithEvents TabPageMai As System.Windows.Forms.TabPage
    Friend WithEvents TextBoxWa1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWa4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxWa2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelWa5 As System.Windows.Forms.Label
    Friend WithEvents ListBoxWa As System.Windows.Forms.ListBox
    Friend WithEvents LabelWa8 As System.Windows.Forms.Label
    Friend WithEvents LabelWa7 As System.Windows.Forms.Label
    Friend WithEvents ButtonA As System.Windows.Forms.Button
    Friend WithEvents ButtonKa As System.Windows.Forms.Button
    Friend WithEvents ButtonSa As System.Windows.Forms.Button
    Friend WithEvents ButtonHa As System.Windows.Forms.Button
    Friend WithEvents ButtonTa As System.Windows.Forms.Button
    Friend WithEvents ButtonMa As System.Windows.Forms.Button
    Friend WithEvents LabelWa10 As System.Windows.Forms.Label
    Friend WithEvents LabelSya1 As System.Windows.Forms.Label
    Friend WithEvents LabelSya2 As System.Windows.Forms.Label
    Friend WithEvents LabelSya3 As System.Windows.Forms.Label
    Friend WithEvents LabelSya4 As System.Windows.Forms.Label
    Friend WithEvents LabelSya30 As System.Windows.Forms.Label
    Friend WithEvents ButtonSyaKan As System.Windows.Forms.Button
    Friend WithEvents TextBoxSya2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSya5 As System.Windows.Forms.Label
    Friend WithEvents LabelSya6 As System.Windows.Forms.Label
    Friend WithEvents LabelSya7 As System.Windows.Forms.Label
    Friend WithEvents LabelSya8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSya3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSya4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSya5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSya7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxSya6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSya10 As System.Windows.Forms.Label
    Friend WithEvents LabelSya9 As System.Windows.Forms.Label
    Friend WithEvents LabelSya31 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSya8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSya12 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSya1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSya32 As System.Windows.Forms.Label
    Friend WithEvents LabelSya33 As System.Windows.Forms.Label
    Friend WithEvents LabelKan1 As System.Windows.Forms.Label
    Friend WithEvents LabelKan2 As System.Windows.Forms.Label
    Friend WithEvents LabelKan13 As System.Windows.Forms.Label
    Friend WithEvents LabelKan12 As System.Windows.Forms.Label
    Friend WithEvents LabelKan11 As System.Windows.Forms.Label
    Friend WithEvents LabelKan10 As System.Windows.Forms.Label
    Friend WithEvents LabelKan9 As System.Windows.Forms.Label
    Friend WithEvents LabelKan8 As System.Windows.Forms.Label
    Friend WithEvents LabelKan7 As System.Windows.Forms.Label
    Friend WithEvents LabelKan6 As System.Windows.Forms.Label
    Friend WithEvents LabelKan5 As System.Windows.Forms.Label
    Friend WithEvents LabelKan30 As System.Windows.Forms.Label
    Friend WithEvents LabelKan4 As System.Windows.Forms.Label
    Friend WithEvents LabelKan3 As System.Windows.Forms.Label
    Friend WithEvents TextBoxKan9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxKan1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelToki30 As System.Windows.Forms.Label
    Friend WithEvents LabelToki1 As System.Windows.Forms.Label
    Friend WithEvents LabelRi30 As System.Windows.Forms.Label
    Friend WithEvents LabelRi1 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo30 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo1 As System.Windows.Forms.Label
    Friend WithEvents LabelMai30 As System.Windows.Forms.Label
    Friend WithEvents LabelMai1 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu30 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu1 As System.Windows.Forms.Label
    Friend WithEvents TextBoxSya9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSya14 As System.Windows.Forms.Label
    Friend WithEvents LabelSya13 As System.Windows.Forms.Label
    Friend WithEvents LabelSya36 As System.Windows.Forms.Label
    Friend WithEvents LabelSya35 As System.Windows.Forms.Label
    Friend WithEvents LabelSya34 As System.Windows.Forms.Label
    Friend WithEvents LabelKan36 As System.Windows.Forms.Label
    Friend WithEvents LabelKan35 As System.Windows.Forms.Label
    Friend WithEvents LabelKan34 As System.Windows.Forms.Label
    Friend WithEvents LabelKan33 As System.Windows.Forms.Label
    Friend WithEvents LabelKan32 As System.Windows.Forms.Label
    Friend WithEvents LabelKan31 As System.Windows.Forms.Label
    Friend WithEvents ButtonKanKan As System.Windows.Forms.Button
    Friend WithEvents TextBoxMasu6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMasu10 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu9 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMasu4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMasu8 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMasu3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMasu2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMasu6 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu5 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMasu1 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonMasuKan As System.Windows.Forms.Button
    Friend WithEvents LabelMasu3 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu2 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu36 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu35 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu34 As System.Windows.Forms.Label
    Friend WithEvents LabelMai32 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu33 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu32 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu31 As System.Windows.Forms.Label
    Friend WithEvents TextBoxMasu7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxMasu5 As System.Windows.Forms.TextBox
    Friend WithEvents ListBoxMasu As System.Windows.Forms.ListBox
    Friend WithEvents LabelTubo11 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo10 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo9 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo7 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo6 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo8 As System.Windows.Forms.Label
    Friend WithEvents LabelMai33 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo5 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo4 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo3 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo2 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo36 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo35 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo34 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo33 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo32 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo31 As System.Windows.Forms.Label
    Friend WithEvents ButtonTuboKan As System.Windows.Forms.Button
    Friend WithEvents TextBoxTubo6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMai34 As System.Windows.Forms.Label
    Friend WithEvents TextBoxTubo3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTubo4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTubo5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTubo2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxTubo1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' InputPanel is the device's soft input panel. While it is open it covers part of the screen,
    ''' Bounds gives the covered area, and EnabledChanged is raised when it opens or closes.
    ''' </summary>
    Friend WithEvents InputPanel As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents LabelMasu12 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu7 As System.Windows.Forms.Label
    Friend WithEvents LabelMasu11 As System.Windows.Forms.Label
    Friend WithEvents LabelTubo12 As System.Windows.Forms.Label
    Friend WithEvents LabelRi36 As System.Windows.Forms.Label
    Friend WithEvents LabelRi35 As System.Windows.Forms.Label
    Friend WithEvents LabelMai35 As System.Windows.Forms.Label
    Friend WithEvents LabelRi34 As System.Windows.Forms.Label
    Friend WithEvents LabelRi33 As System.Windows.Forms.Label
    Friend WithEvents LabelRi32 As System.Windows.Forms.Label
    Friend WithEvents LabelRi31 As System.Windows.Forms.Label
    Friend WithEvents LabelRi7 As System.Windows.Forms.Label
    Friend WithEvents LabelRi6 As System.Windows.Forms.Label
    Friend WithEvents LabelRi8 As System.Windows.Forms.Label
    Friend WithEvents LabelRi3 As System.Windows.Forms.Label
    Friend WithEvents LabelRi2 As System.Windows.Forms.Label
    Friend WithEvents LabelRi5 As System.Windows.Forms.Label
    Friend WithEvents LabelRi4 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRi4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelMai36 As System.Windows.Forms.Label
    Friend WithEvents TextBoxRi3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRi1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRi2 As System.Windows.Forms.TextBox
    Friend WithEvents ButtonRiKan As System.Windows.Forms.Button
    Friend WithEvents TextBoxRi6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxRi5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelRi11 As System.Windows.Forms.Label
#End Region

    ''' <summary>
    ''' UpDoFg is a Short, so it starts at 0 and holds only -32768 to 32767. Storing a larger
    ''' Integer in it raises an OverflowException unless integer overflow checks are turned off for
    ''' the project.
    ''' </summary>
    Dim UpDoFg As Short

    Dim Disply As Integer

    Dim TabConWaSelInd As Integer

End Class
