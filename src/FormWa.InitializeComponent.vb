Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    Private Sub InitializeComponent()
        Me.TabControlWa = New System.Windows.Forms.TabControl
        Me.TabPageWa = New System.Windows.Forms.TabPage
        Me.TextBoxWa3 = New System.Windows.Forms.TextBox
        Me.ButtonWarekiHoz = New System.Windows.Forms.Button
        Me.LabelWa8 = New System.Windows.Forms.Label
        Me.PanelWa1 = New System.Windows.Forms.Panel
        Me.LabelWa1 = New System.Windows.Forms.Label
        Me.ButtonKen = New System.Windows.Forms.Button
        Me.LabelWa10 = New System.Windows.Forms.Label
        Me.ButtonNaYaRaWa = New System.Windows.Forms.Button
        Me.ButtonMa = New System.Windows.Forms.Button
        Me.ButtonHa = New System.Windows.Forms.Button
        Me.ButtonTa = New System.Windows.Forms.Button
        Me.ButtonSa = New System.Windows.Forms.Button
        Me.ButtonKa = New System.Windows.Forms.Button
        Me.ButtonA = New System.Windows.Forms.Button
        Me.LabelWa5 = New System.Windows.Forms.Label
        Me.TextBoxWa2 = New System.Windows.Forms.TextBox
        Me.ListBoxWa = New System.Windows.Forms.ListBox
        Me.LabelWa4 = New System.Windows.Forms.Label
        Me.TextBoxWa1 = New System.Windows.Forms.TextBox
        Me.ButtonWaKan = New System.Windows.Forms.Button
        Me.LabelWa3 = New System.Windows.Forms.Label
        Me.LabelWa2 = New System.Windows.Forms.Label
        Me.LabelWa7 = New System.Windows.Forms.Label
        Me.LabelWa6 = New System.Windows.Forms.Label
        Me.TabPageSya = New System.Windows.Forms.TabPage
        Me.ListBoxSya = New System.Windows.Forms.ListBox
        Me.ButtonSyaIn = New System.Windows.Forms.Button
        Me.LabelSya36 = New System.Windows.Forms.Label
        Me.LabelSya35 = New System.Windows.Forms.Label
        Me.LabelSya34 = New System.Windows.Forms.Label
        Me.TextBoxSya9 = New System.Windows.Forms.TextBox
        Me.LabelSya14 = New System.Windows.Forms.Label
        Me.LabelSya13 = New System.Windows.Forms.Label
        Me.LabelSya33 = New System.Windows.Forms.Label
        Me.LabelSya32 = New System.Windows.Forms.Label
        Me.TextBoxSya8 = New System.Windows.Forms.TextBox
        Me.LabelSya12 = New System.Windows.Forms.Label
        Me.LabelSya31 = New System.Windows.Forms.Label
        Me.TextBoxSya7 = New System.Windows.Forms.TextBox
        Me.TextBoxSya6 = New System.Windows.Forms.TextBox
        Me.LabelSya10 = New System.Windows.Forms.Label
        Me.LabelSya9 = New System.Windows.Forms.Label
        Me.TextBoxSya5 = New System.Windows.Forms.TextBox
        Me.TextBoxSya4 = New System.Windows.Forms.TextBox
        Me.TextBoxSya3 = New System.Windows.Forms.TextBox
        Me.LabelSya8 = New System.Windows.Forms.Label
        Me.LabelSya7 = New System.Windows.Forms.Label
        Me.LabelSya6 = New System.Windows.Forms.Label
        Me.LabelSya5 = New System.Windows.Forms.Label
        Me.TextBoxSya2 = New System.Windows.Forms.TextBox
        Me.TextBoxSya1 = New System.Windows.Forms.TextBox
        Me.ButtonSyaKan = New System.Windows.Forms.Button
        Me.LabelSya30 = New System.Windows.Forms.Label
        Me.LabelSya4 = New System.Windows.Forms.Label
        Me.LabelSya3 = New System.Windows.Forms.Label
        Me.LabelSya2 = New System.Windows.Forms.Label
        Me.LabelSya1 = New System.Windows.Forms.Label
        Me.TabPageKan = New System.Windows.Forms.TabPage
        Me.ListBoxKan = New System.Windows.Forms.ListBox
        Me.LabelKan36 = New System.Windows.Forms.Label
        Me.LabelKan35 = New System.Windows.Forms.Label
        Me.LabelKan34 = New System.Windows.Forms.Label
        Me.LabelKan33 = New System.Windows.Forms.Label
        Me.LabelKan32 = New System.Windows.Forms.Label
        Me.LabelKan31 = New System.Windows.Forms.Label
        Me.TextBoxKan9 = New System.Windows.Forms.TextBox
        Me.LabelKan13 = New System.Windows.Forms.Label
        Me.TextBoxKan8 = New System.Windows.Forms.TextBox
        Me.LabelKan12 = New System.Windows.Forms.Label
        Me.TextBoxKan7 = New System.Windows.Forms.TextBox
        Me.LabelKan11 = New System.Windows.Forms.Label
        Me.TextBoxKan6 = New System.Windows.Forms.TextBox
        Me.TextBoxKan5 = New System.Windows.Forms.TextBox
        Me.LabelKan10 = New System.Windows.Forms.Label
        Me.LabelKan9 = New System.Windows.Forms.Label
        Me.LabelKan8 = New System.Windows.Forms.Label
        Me.TextBoxKan4 = New System.Windows.Forms.TextBox
        Me.TextBoxKan3 = New System.Windows.Forms.TextBox
        Me.LabelKan7 = New System.Windows.Forms.Label
        Me.LabelKan6 = New System.Windows.Forms.Label
        Me.LabelKan5 = New System.Windows.Forms.Label
        Me.TextBoxKan2 = New System.Windows.Forms.TextBox
        Me.TextBoxKan1 = New System.Windows.Forms.TextBox
        Me.ButtonKanKan = New System.Windows.Forms.Button
        Me.LabelKan30 = New System.Windows.Forms.Label
        Me.LabelKan4 = New System.Windows.Forms.Label
        Me.LabelKan3 = New System.Windows.Forms.Label
        Me.LabelKan2 = New System.Windows.Forms.Label
        Me.LabelKan1 = New System.Windows.Forms.Label
        Me.TabPageMasu = New System.Windows.Forms.TabPage
        Me.ListBoxMasu = New System.Windows.Forms.ListBox
        Me.LabelMasu13 = New System.Windows.Forms.Label
        Me.LabelMasu14 = New System.Windows.Forms.Label
        Me.TextBoxMasu8 = New System.Windows.Forms.TextBox
        Me.TextBoxMasu9 = New System.Windows.Forms.TextBox
        Me.LabelMasu15 = New System.Windows.Forms.Label
        Me.LabelMasu11 = New System.Windows.Forms.Label
        Me.LabelMasu7 = New System.Windows.Forms.Label
        Me.LabelMasu36 = New System.Windows.Forms.Label
        Me.LabelMasu35 = New System.Windows.Forms.Label
        Me.LabelMasu34 = New System.Windows.Forms.Label
        Me.LabelMasu33 = New System.Windows.Forms.Label
        Me.LabelMasu32 = New System.Windows.Forms.Label
        Me.LabelMasu31 = New System.Windows.Forms.Label
        Me.TextBoxMasu6 = New System.Windows.Forms.TextBox
        Me.LabelMasu10 = New System.Windows.Forms.Label
        Me.TextBoxMasu7 = New System.Windows.Forms.TextBox
        Me.LabelMasu9 = New System.Windows.Forms.Label
        Me.TextBoxMasu4 = New System.Windows.Forms.TextBox
        Me.TextBoxMasu5 = New System.Windows.Forms.TextBox
        Me.LabelMasu12 = New System.Windows.Forms.Label
        Me.LabelMasu8 = New System.Windows.Forms.Label
        Me.TextBoxMasu3 = New System.Windows.Forms.TextBox
        Me.TextBoxMasu2 = New System.Windows.Forms.TextBox
        Me.LabelMasu6 = New System.Windows.Forms.Label
        Me.LabelMasu5 = New System.Windows.Forms.Label
        Me.LabelMasu4 = New System.Windows.Forms.Label
        Me.TextBoxMasu1 = New System.Windows.Forms.TextBox
        Me.ButtonMasuKan = New System.Windows.Forms.Button
        Me.LabelMasu30 = New System.Windows.Forms.Label
        Me.LabelMasu3 = New System.Windows.Forms.Label
        Me.LabelMasu2 = New System.Windows.Forms.Label
        Me.LabelMasu1 = New System.Windows.Forms.Label
        Me.TabPageTubo = New System.Windows.Forms.TabPage
        Me.ListBoxTubo = New System.Windows.Forms.ListBox
        Me.LabelTubo36 = New System.Windows.Forms.Label
        Me.LabelTubo35 = New System.Windows.Forms.Label
        Me.LabelTubo34 = New System.Windows.Forms.Label
        Me.LabelTubo33 = New System.Windows.Forms.Label
        Me.LabelTubo32 = New System.Windows.Forms.Label
        Me.LabelTubo31 = New System.Windows.Forms.Label
        Me.LabelTubo12 = New System.Windows.Forms.Label
        Me.LabelTubo11 = New System.Windows.Forms.Label
        Me.TextBoxTubo6 = New System.Windows.Forms.TextBox
        Me.LabelTubo10 = New System.Windows.Forms.Label
        Me.LabelTubo9 = New System.Windows.Forms.Label
        Me.LabelTubo7 = New System.Windows.Forms.Label
        Me.TextBoxTubo3 = New System.Windows.Forms.TextBox
        Me.LabelTubo6 = New System.Windows.Forms.Label
        Me.TextBoxTubo4 = New System.Windows.Forms.TextBox
        Me.TextBoxTubo5 = New System.Windows.Forms.TextBox
        Me.LabelTubo8 = New System.Windows.Forms.Label
        Me.TextBoxTubo2 = New System.Windows.Forms.TextBox
        Me.LabelTubo5 = New System.Windows.Forms.Label
        Me.LabelTubo4 = New System.Windows.Forms.Label
        Me.TextBoxTubo1 = New System.Windows.Forms.TextBox
        Me.ButtonTuboKan = New System.Windows.Forms.Button
        Me.LabelTubo30 = New System.Windows.Forms.Label
        Me.LabelTubo3 = New System.Windows.Forms.Label
        Me.LabelTubo2 = New System.Windows.Forms.Label
        Me.LabelTubo1 = New System.Windows.Forms.Label
        Me.TabPageRi = New System.Windows.Forms.TabPage
        Me.ListBoxRi = New System.Windows.Forms.ListBox
        Me.LabelRi11 = New System.Windows.Forms.Label
        Me.LabelRi9 = New System.Windows.Forms.Label
        Me.LabelRi36 = New System.Windows.Forms.Label
        Me.LabelRi35 = New System.Windows.Forms.Label
        Me.LabelRi34 = New System.Windows.Forms.Label
        Me.LabelRi33 = New System.Windows.Forms.Label
        Me.LabelRi32 = New System.Windows.Forms.Label
        Me.LabelRi31 = New System.Windows.Forms.Label
        Me.TextBoxRi4 = New System.Windows.Forms.TextBox
        Me.LabelRi7 = New System.Windows.Forms.Label
        Me.TextBoxRi3 = New System.Windows.Forms.TextBox
        Me.LabelRi6 = New System.Windows.Forms.Label
        Me.TextBoxRi6 = New System.Windows.Forms.TextBox
        Me.LabelRi8 = New System.Windows.Forms.Label
        Me.LabelRi10 = New System.Windows.Forms.Label
        Me.TextBoxRi5 = New System.Windows.Forms.TextBox
        Me.TextBoxRi1 = New System.Windows.Forms.TextBox
        Me.LabelRi3 = New System.Windows.Forms.Label
        Me.LabelRi2 = New System.Windows.Forms.Label
        Me.TextBoxRi2 = New System.Windows.Forms.TextBox
        Me.ButtonRiKan = New System.Windows.Forms.Button
        Me.LabelRi30 = New System.Windows.Forms.Label
        Me.LabelRi5 = New System.Windows.Forms.Label
        Me.LabelRi4 = New System.Windows.Forms.Label
        Me.LabelRi1 = New System.Windows.Forms.Label
        Me.TabPageMai = New System.Windows.Forms.TabPage
        Me.ListBoxMai = New System.Windows.Forms.ListBox
        Me.LabelMai36 = New System.Windows.Forms.Label
        Me.LabelMai35 = New System.Windows.Forms.Label
        Me.LabelMai34 = New System.Windows.Forms.Label
        Me.LabelMai33 = New System.Windows.Forms.Label
        Me.LabelMai32 = New System.Windows.Forms.Label
        Me.LabelMai31 = New System.Windows.Forms.Label
        Me.TextBoxMai3 = New System.Windows.Forms.TextBox
        Me.LabelMai7 = New System.Windows.Forms.Label
        Me.LabelMai6 = New System.Windows.Forms.Label
        Me.TextBoxMai2 = New System.Windows.Forms.TextBox
        Me.LabelMai5 = New System.Windows.Forms.Label
        Me.LabelMai4 = New System.Windows.Forms.Label
        Me.TextBoxMai1 = New System.Windows.Forms.TextBox
        Me.ButtonMaiKan = New System.Windows.Forms.Button
        Me.LabelMai30 = New System.Windows.Forms.Label
        Me.LabelMai3 = New System.Windows.Forms.Label
        Me.LabelMai2 = New System.Windows.Forms.Label
        Me.LabelMai1 = New System.Windows.Forms.Label
        Me.TabPageToki = New System.Windows.Forms.TabPage
        Me.ListBoxToki3 = New System.Windows.Forms.ListBox
        Me.ButtonTokiOnOff = New System.Windows.Forms.Button
        Me.TextBoxToki2 = New System.Windows.Forms.TextBox
        Me.ListBoxToki1 = New System.Windows.Forms.ListBox
        Me.ListBoxToki2 = New System.Windows.Forms.ListBox
        Me.TextBoxToki1 = New System.Windows.Forms.TextBox
        Me.LabelToki30 = New System.Windows.Forms.Label
        Me.LabelToki1 = New System.Windows.Forms.Label
        Me.TabPageSet1 = New System.Windows.Forms.TabPage
        Me.PanelSyoki8 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki52 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki51 = New System.Windows.Forms.RadioButton
        Me.ButtonSetHoz1 = New System.Windows.Forms.Button
        Me.LabelSyoki6 = New System.Windows.Forms.Label
        Me.LabelSyoki5 = New System.Windows.Forms.Label
        Me.PanelSyoki4 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki34 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki37 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki39 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki38 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki36 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki35 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki31 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki33 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki32 = New System.Windows.Forms.RadioButton
        Me.PanelSyoki3 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki27 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki25 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki26 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki24 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki21 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki23 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki22 = New System.Windows.Forms.RadioButton
        Me.PanelSyoki2 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki11 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki13 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki12 = New System.Windows.Forms.RadioButton
        Me.LabelSyoki4 = New System.Windows.Forms.Label
        Me.LabelSyoki3 = New System.Windows.Forms.Label
        Me.PanelSyoki1 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki8 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki7 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki6 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki5 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki4 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki3 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki2 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki1 = New System.Windows.Forms.RadioButton
        Me.LabelSyoki2 = New System.Windows.Forms.Label
        Me.LabelSyoki1 = New System.Windows.Forms.Label
        Me.TabPageSet2 = New System.Windows.Forms.TabPage
        Me.ButtonSetHoz2 = New System.Windows.Forms.Button
        Me.LSet2_6 = New System.Windows.Forms.Label
        Me.PSet2_4 = New System.Windows.Forms.Panel
        Me.RBSet2_41 = New System.Windows.Forms.RadioButton
        Me.RBSet2_43 = New System.Windows.Forms.RadioButton
        Me.RBSet2_42 = New System.Windows.Forms.RadioButton
        Me.Pset2_41 = New System.Windows.Forms.Panel
        Me.Pset2_42 = New System.Windows.Forms.Panel
        Me.Pset2_43 = New System.Windows.Forms.Panel
        Me.PSet2_3 = New System.Windows.Forms.Panel
        Me.RBSet2_31 = New System.Windows.Forms.RadioButton
        Me.RBSet2_33 = New System.Windows.Forms.RadioButton
        Me.RBSet2_32 = New System.Windows.Forms.RadioButton
        Me.Pset2_31 = New System.Windows.Forms.Panel
        Me.Pset2_32 = New System.Windows.Forms.Panel
        Me.Pset2_33 = New System.Windows.Forms.Panel
        Me.LSet2_5 = New System.Windows.Forms.Label
        Me.PanelSyoki2_2 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki2_24 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki2_21 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki2_23 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki2_22 = New System.Windows.Forms.RadioButton
        Me.LabelSyoki2_4 = New System.Windows.Forms.Label
        Me.LabelSyoki2_3 = New System.Windows.Forms.Label
        Me.PanelSyoki2_1 = New System.Windows.Forms.Panel
        Me.RadioButtonSyoki2_13 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki2_12 = New System.Windows.Forms.RadioButton
        Me.RadioButtonSyoki2_11 = New System.Windows.Forms.RadioButton
        Me.LabelSyoki2_2 = New System.Windows.Forms.Label
        Me.LabelSyoki2_1 = New System.Windows.Forms.Label
        Me.TabPageSou = New System.Windows.Forms.TabPage
        Me.TextBoxSou = New System.Windows.Forms.TextBox
        Me.TabPageTyo = New System.Windows.Forms.TabPage
        Me.TextBoxTyo = New System.Windows.Forms.TextBox
        Me.MainMenu = New System.Windows.Forms.MainMenu
        Me.MIFile = New System.Windows.Forms.MenuItem
        Me.MIWaWaYom = New System.Windows.Forms.MenuItem
        Me.MIWaWaHoz = New System.Windows.Forms.MenuItem
        Me.MenuItem8 = New System.Windows.Forms.MenuItem
        Me.MIEnd = New System.Windows.Forms.MenuItem
        Me.MIIdo = New System.Windows.Forms.MenuItem
        Me.MenuItemWa = New System.Windows.Forms.MenuItem
        Me.MenuItemSya = New System.Windows.Forms.MenuItem
        Me.MenuItemKan = New System.Windows.Forms.MenuItem
        Me.MenuItemMasu = New System.Windows.Forms.MenuItem
        Me.MenuItemTubo = New System.Windows.Forms.MenuItem
        Me.MenuItemRi = New System.Windows.Forms.MenuItem
        Me.MenuItemMai = New System.Windows.Forms.MenuItem
        Me.MenuItemToki = New System.Windows.Forms.MenuItem
        Me.MIList = New System.Windows.Forms.MenuItem
        Me.MISet = New System.Windows.Forms.MenuItem
        Me.MenuItemSet1 = New System.Windows.Forms.MenuItem
        Me.MenuItemSet2 = New System.Windows.Forms.MenuItem
        Me.MIHelp = New System.Windows.Forms.MenuItem
        Me.MISou = New System.Windows.Forms.MenuItem
        Me.MenuItem5 = New System.Windows.Forms.MenuItem
        Me.MITyo = New System.Windows.Forms.MenuItem
        Me.MenuItem6 = New System.Windows.Forms.MenuItem
        Me.MIVer = New System.Windows.Forms.MenuItem
        Me.InputPanel = New Microsoft.WindowsCE.Forms.InputPanel
        Me.Timer = New System.Windows.Forms.Timer
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.OpenFileDialogWa = New System.Windows.Forms.OpenFileDialog
        Me.SaveFileDialogWa = New System.Windows.Forms.SaveFileDialog
        '
        'TabControlWa
        '
        Me.TabControlWa.Controls.Add(Me.TabPageWa)
        Me.TabControlWa.Controls.Add(Me.TabPageSya)
        Me.TabControlWa.Controls.Add(Me.TabPageKan)
        Me.TabControlWa.Controls.Add(Me.TabPageMasu)
        Me.TabControlWa.Controls.Add(Me.TabPageTubo)
        Me.TabControlWa.Controls.Add(Me.TabPageRi)
        Me.TabControlWa.Controls.Add(Me.TabPageMai)
        Me.TabControlWa.Controls.Add(Me.TabPageToki)
        Me.TabControlWa.Controls.Add(Me.TabPageSet1)
        Me.TabControlWa.Controls.Add(Me.TabPageSet2)
        Me.TabControlWa.Controls.Add(Me.TabPageSou)
        Me.TabControlWa.Controls.Add(Me.TabPageTyo)
        Me.TabControlWa.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TabControlWa.SelectedIndex = 0
        Me.TabControlWa.Size = New System.Drawing.Size(248, 270)
        '
        'TabPageWa
        '
        Me.TabPageWa.Controls.Add(Me.TextBoxWa3)
        Me.TabPageWa.Controls.Add(Me.ButtonWarekiHoz)
        Me.TabPageWa.Controls.Add(Me.LabelWa8)
        Me.TabPageWa.Controls.Add(Me.PanelWa1)
        Me.TabPageWa.Controls.Add(Me.ButtonKen)
        Me.TabPageWa.Controls.Add(Me.LabelWa10)
        Me.TabPageWa.Controls.Add(Me.ButtonNaYaRaWa)
        Me.TabPageWa.Controls.Add(Me.ButtonMa)
        Me.TabPageWa.Controls.Add(Me.ButtonHa)
        Me.TabPageWa.Controls.Add(Me.ButtonTa)
        Me.TabPageWa.Controls.Add(Me.ButtonSa)
        Me.TabPageWa.Controls.Add(Me.ButtonKa)
        Me.TabPageWa.Controls.Add(Me.ButtonA)
        Me.TabPageWa.Controls.Add(Me.LabelWa5)
        Me.TabPageWa.Controls.Add(Me.TextBoxWa2)
        Me.TabPageWa.Controls.Add(Me.ListBoxWa)
        Me.TabPageWa.Controls.Add(Me.LabelWa4)
        Me.TabPageWa.Controls.Add(Me.TextBoxWa1)
        Me.TabPageWa.Controls.Add(Me.ButtonWaKan)
        Me.TabPageWa.Controls.Add(Me.LabelWa3)
        Me.TabPageWa.Controls.Add(Me.LabelWa2)
        Me.TabPageWa.Controls.Add(Me.LabelWa7)
        Me.TabPageWa.Controls.Add(Me.LabelWa6)
        Me.TabPageWa.Location = New System.Drawing.Point(4, 4)
        Me.TabPageWa.Size = New System.Drawing.Size(240, 245)
        Me.TabPageWa.Text = "和暦"
        '
        'TextBoxWa3
        '
        Me.TextBoxWa3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxWa3.Location = New System.Drawing.Point(2, 188)
        Me.TextBoxWa3.Multiline = True
        Me.TextBoxWa3.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxWa3.Size = New System.Drawing.Size(236, 56)
        Me.TextBoxWa3.Text = ""
        '
        'ButtonWarekiHoz
        '
        Me.ButtonWarekiHoz.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonWarekiHoz.Location = New System.Drawing.Point(54, 2)
        Me.ButtonWarekiHoz.Size = New System.Drawing.Size(178, 18)
        Me.ButtonWarekiHoz.Text = "和暦の保存(VALRAREL4Wareki.csv)"
        Me.ButtonWarekiHoz.Visible = False
        '
        'LabelWa8
        '
        Me.LabelWa8.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa8.Location = New System.Drawing.Point(2, 172)
        Me.LabelWa8.Size = New System.Drawing.Size(236, 14)
        '
        'PanelWa1
        '
        Me.PanelWa1.Controls.Add(Me.LabelWa1)
        Me.PanelWa1.Location = New System.Drawing.Point(2, 2)
        Me.PanelWa1.Size = New System.Drawing.Size(52, 28)
        '
        'LabelWa1
        '
        Me.LabelWa1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Bold)
        Me.LabelWa1.ForeColor = System.Drawing.Color.Maroon
        Me.LabelWa1.Location = New System.Drawing.Point(2, 2)
        Me.LabelWa1.Size = New System.Drawing.Size(48, 24)
        Me.LabelWa1.Text = "和暦"
        '
        'ButtonKen
        '
        Me.ButtonKen.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ButtonKen.Location = New System.Drawing.Point(22, 118)
        Me.ButtonKen.Size = New System.Drawing.Size(36, 18)
        Me.ButtonKen.Text = "検索"
        '
        'LabelWa10
        '
        Me.LabelWa10.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa10.ForeColor = System.Drawing.Color.Red
        Me.LabelWa10.Location = New System.Drawing.Point(54, 4)
        Me.LabelWa10.Size = New System.Drawing.Size(182, 12)
        Me.LabelWa10.Text = "和暦データの入力、保存が可能です"
        '
        'ButtonNaYaRaWa
        '
        Me.ButtonNaYaRaWa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ButtonNaYaRaWa.Location = New System.Drawing.Point(4, 118)
        Me.ButtonNaYaRaWa.Size = New System.Drawing.Size(18, 18)
        Me.ButtonNaYaRaWa.Text = "他"
        '
        'ButtonMa
        '
        Me.ButtonMa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ButtonMa.Location = New System.Drawing.Point(40, 100)
        Me.ButtonMa.Size = New System.Drawing.Size(18, 18)
        Me.ButtonMa.Text = "ま"
        '
        'ButtonHa
        '
        Me.ButtonHa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ButtonHa.Location = New System.Drawing.Point(22, 100)
        Me.ButtonHa.Size = New System.Drawing.Size(18, 18)
        Me.ButtonHa.Text = "は"
        '
        'ButtonTa
        '
        Me.ButtonTa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ButtonTa.Location = New System.Drawing.Point(4, 100)
        Me.ButtonTa.Size = New System.Drawing.Size(18, 18)
        Me.ButtonTa.Text = "た"
        '
        'ButtonSa
        '
        Me.ButtonSa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ButtonSa.Location = New System.Drawing.Point(40, 82)
        Me.ButtonSa.Size = New System.Drawing.Size(18, 18)
        Me.ButtonSa.Text = "さ"
        '
        'ButtonKa
        '
        Me.ButtonKa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ButtonKa.Location = New System.Drawing.Point(22, 82)
        Me.ButtonKa.Size = New System.Drawing.Size(18, 18)
        Me.ButtonKa.Text = "か"
        '
        'ButtonA
        '
        Me.ButtonA.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ButtonA.Location = New System.Drawing.Point(4, 82)
        Me.ButtonA.Size = New System.Drawing.Size(18, 18)
        Me.ButtonA.Text = "あ"
        '
        'LabelWa5
        '
        Me.LabelWa5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa5.Location = New System.Drawing.Point(216, 88)
        Me.LabelWa5.Size = New System.Drawing.Size(20, 18)
        Me.LabelWa5.Text = "年"
        '
        'TextBoxWa2
        '
        Me.TextBoxWa2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxWa2.Location = New System.Drawing.Point(210, 62)
        Me.TextBoxWa2.MaxLength = 2
        Me.TextBoxWa2.Size = New System.Drawing.Size(24, 22)
        Me.TextBoxWa2.Text = ""
        '
        'ListBoxWa
        '
        Me.ListBoxWa.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.ListBoxWa.Location = New System.Drawing.Point(60, 60)
        Me.ListBoxWa.Size = New System.Drawing.Size(148, 80)
        '
        'LabelWa4
        '
        Me.LabelWa4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa4.Location = New System.Drawing.Point(6, 62)
        Me.LabelWa4.Size = New System.Drawing.Size(52, 18)
        Me.LabelWa4.Text = "和暦→"
        '
        'TextBoxWa1
        '
        Me.TextBoxWa1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxWa1.Location = New System.Drawing.Point(112, 32)
        Me.TextBoxWa1.MaxLength = 4
        Me.TextBoxWa1.Size = New System.Drawing.Size(40, 22)
        Me.TextBoxWa1.Text = ""
        '
        'ButtonWaKan
        '
        Me.ButtonWaKan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonWaKan.Location = New System.Drawing.Point(186, 22)
        Me.ButtonWaKan.Size = New System.Drawing.Size(46, 34)
        Me.ButtonWaKan.Text = "換算"
        '
        'LabelWa3
        '
        Me.LabelWa3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa3.Location = New System.Drawing.Point(156, 34)
        Me.LabelWa3.Size = New System.Drawing.Size(22, 20)
        Me.LabelWa3.Text = "年"
        '
        'LabelWa2
        '
        Me.LabelWa2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa2.Location = New System.Drawing.Point(58, 34)
        Me.LabelWa2.Size = New System.Drawing.Size(52, 18)
        Me.LabelWa2.Text = "西暦→"
        '
        'LabelWa7
        '
        Me.LabelWa7.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa7.Location = New System.Drawing.Point(2, 156)
        Me.LabelWa7.Size = New System.Drawing.Size(236, 14)
        '
        'LabelWa6
        '
        Me.LabelWa6.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelWa6.Location = New System.Drawing.Point(2, 140)
        Me.LabelWa6.Size = New System.Drawing.Size(236, 14)
        '
        'TabPageSya
        '
        Me.TabPageSya.Controls.Add(Me.ListBoxSya)
        Me.TabPageSya.Controls.Add(Me.ButtonSyaIn)
        Me.TabPageSya.Controls.Add(Me.LabelSya36)
        Me.TabPageSya.Controls.Add(Me.LabelSya35)
        Me.TabPageSya.Controls.Add(Me.LabelSya34)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya9)
        Me.TabPageSya.Controls.Add(Me.LabelSya14)
        Me.TabPageSya.Controls.Add(Me.LabelSya13)
        Me.TabPageSya.Controls.Add(Me.LabelSya33)
        Me.TabPageSya.Controls.Add(Me.LabelSya32)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya8)
        Me.TabPageSya.Controls.Add(Me.LabelSya12)
        Me.TabPageSya.Controls.Add(Me.LabelSya31)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya7)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya6)
        Me.TabPageSya.Controls.Add(Me.LabelSya10)
        Me.TabPageSya.Controls.Add(Me.LabelSya9)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya5)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya4)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya3)
        Me.TabPageSya.Controls.Add(Me.LabelSya8)
        Me.TabPageSya.Controls.Add(Me.LabelSya7)
        Me.TabPageSya.Controls.Add(Me.LabelSya6)
        Me.TabPageSya.Controls.Add(Me.LabelSya5)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya2)
        Me.TabPageSya.Controls.Add(Me.TextBoxSya1)
        Me.TabPageSya.Controls.Add(Me.ButtonSyaKan)
        Me.TabPageSya.Controls.Add(Me.LabelSya30)
        Me.TabPageSya.Controls.Add(Me.LabelSya4)
        Me.TabPageSya.Controls.Add(Me.LabelSya3)
        Me.TabPageSya.Controls.Add(Me.LabelSya2)
        Me.TabPageSya.Controls.Add(Me.LabelSya1)
        Me.TabPageSya.Location = New System.Drawing.Point(4, 4)
        Me.TabPageSya.Size = New System.Drawing.Size(240, 245)
        Me.TabPageSya.Text = "尺"
        '
        'ListBoxSya
        '
        Me.ListBoxSya.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ListBoxSya.Items.Add("尺貫法の長さについて")
        Me.ListBoxSya.Items.Add("単位の基　1尺＝10/33m")
        Me.ListBoxSya.Items.Add("里（り）・・・1里＝36町≒3．9273km")
        Me.ListBoxSya.Items.Add("町（ちょう）・・・1町＝60間≒109．09m")
        Me.ListBoxSya.Items.Add("丈（じょう）・・・1丈＝10尺≒3.0303m")
        Me.ListBoxSya.Items.Add("間（けん）・・・1間＝6尺≒1.8182m")
        Me.ListBoxSya.Items.Add("尺（しゃく）・・・1尺＝10寸≒30.303cm")
        Me.ListBoxSya.Items.Add("寸（すん）・・・1寸＝10分≒3.0303cm")
        Me.ListBoxSya.Items.Add("分（ぶ）・・・1分＝10厘≒3.0303mm")
        Me.ListBoxSya.Items.Add("厘（りん）・・・1厘＝10毛≒0.30303mm")
        Me.ListBoxSya.Items.Add("毛（もう）・・・1毛≒0.030303mm")
        Me.ListBoxSya.Items.Add("")
        Me.ListBoxSya.Items.Add("布用の単位")
        Me.ListBoxSya.Items.Add("鯨尺（くじら）1.25尺＝25/66m≒0.37878m")
        Me.ListBoxSya.Items.Add("")
        Me.ListBoxSya.Items.Add("㎞（キロメートル）・・・1㎞＝1,000m")
        Me.ListBoxSya.Items.Add("m（メートル）・・・1m＝100㎝")
        Me.ListBoxSya.Items.Add("㎝（センチメートル）・・・1㎝＝10㎜")
        Me.ListBoxSya.Items.Add("㎜（ミリメートル）")
        Me.ListBoxSya.Items.Add("")
        Me.ListBoxSya.Items.Add("フィート（ｆｔ）・インチ（ｉｎ）")
        Me.ListBoxSya.Items.Add("1ｆｔ=0.3048m")
        Me.ListBoxSya.Items.Add("1ｉｎ=1/12ft=2.54cm")
        Me.ListBoxSya.Items.Add("")
        Me.ListBoxSya.Items.Add("ヤード（ｙｄ）")
        Me.ListBoxSya.Items.Add("1ｙｄ=3ｆｔ=0.9144m")
        Me.ListBoxSya.Items.Add("")
        Me.ListBoxSya.Items.Add("チェーン（）")
        Me.ListBoxSya.Items.Add("1=22yd=20.12m")
        Me.ListBoxSya.Location = New System.Drawing.Point(2, 182)
        Me.ListBoxSya.Size = New System.Drawing.Size(236, 62)
        '
        'ButtonSyaIn
        '
        Me.ButtonSyaIn.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonSyaIn.Location = New System.Drawing.Point(206, 120)
        Me.ButtonSyaIn.Size = New System.Drawing.Size(26, 22)
        Me.ButtonSyaIn.Text = "in"
        '
        'LabelSya36
        '
        Me.LabelSya36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya36.ForeColor = System.Drawing.Color.Silver
        Me.LabelSya36.Location = New System.Drawing.Point(126, 40)
        Me.LabelSya36.Size = New System.Drawing.Size(58, 12)
        '
        'LabelSya35
        '
        Me.LabelSya35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya35.ForeColor = System.Drawing.Color.Silver
        Me.LabelSya35.Location = New System.Drawing.Point(66, 40)
        Me.LabelSya35.Size = New System.Drawing.Size(58, 12)
        '
        'LabelSya34
        '
        Me.LabelSya34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya34.ForeColor = System.Drawing.Color.Silver
        Me.LabelSya34.Location = New System.Drawing.Point(6, 40)
        Me.LabelSya34.Size = New System.Drawing.Size(58, 12)
        '
        'TextBoxSya9
        '
        Me.TextBoxSya9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya9.Location = New System.Drawing.Point(76, 148)
        Me.TextBoxSya9.MaxLength = 9
        Me.TextBoxSya9.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxSya9.Text = ""
        '
        'LabelSya14
        '
        Me.LabelSya14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya14.Location = New System.Drawing.Point(146, 152)
        Me.LabelSya14.Size = New System.Drawing.Size(24, 18)
        Me.LabelSya14.Text = "yd"
        '
        'LabelSya13
        '
        Me.LabelSya13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya13.Location = New System.Drawing.Point(12, 152)
        Me.LabelSya13.Size = New System.Drawing.Size(64, 18)
        Me.LabelSya13.Text = "ヤード →"
        '
        'LabelSya33
        '
        Me.LabelSya33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya33.ForeColor = System.Drawing.Color.Silver
        Me.LabelSya33.Location = New System.Drawing.Point(126, 26)
        Me.LabelSya33.Size = New System.Drawing.Size(58, 12)
        '
        'LabelSya32
        '
        Me.LabelSya32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya32.ForeColor = System.Drawing.Color.Silver
        Me.LabelSya32.Location = New System.Drawing.Point(66, 26)
        Me.LabelSya32.Size = New System.Drawing.Size(58, 12)
        '
        'TextBoxSya8
        '
        Me.TextBoxSya8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya8.Location = New System.Drawing.Point(188, 62)
        Me.TextBoxSya8.MaxLength = 1
        Me.TextBoxSya8.Size = New System.Drawing.Size(16, 22)
        Me.TextBoxSya8.Text = ""
        '
        'LabelSya12
        '
        Me.LabelSya12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya12.Location = New System.Drawing.Point(206, 66)
        Me.LabelSya12.Size = New System.Drawing.Size(18, 18)
        Me.LabelSya12.Text = "㎜"
        '
        'LabelSya31
        '
        Me.LabelSya31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya31.ForeColor = System.Drawing.Color.Silver
        Me.LabelSya31.Location = New System.Drawing.Point(6, 26)
        Me.LabelSya31.Size = New System.Drawing.Size(58, 12)
        '
        'TextBoxSya7
        '
        Me.TextBoxSya7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya7.Location = New System.Drawing.Point(168, 120)
        Me.TextBoxSya7.MaxLength = 4
        Me.TextBoxSya7.Size = New System.Drawing.Size(36, 22)
        Me.TextBoxSya7.Text = ""
        '
        'TextBoxSya6
        '
        Me.TextBoxSya6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya6.Location = New System.Drawing.Point(76, 120)
        Me.TextBoxSya6.MaxLength = 9
        Me.TextBoxSya6.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxSya6.Text = ""
        '
        'LabelSya10
        '
        Me.LabelSya10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya10.Location = New System.Drawing.Point(146, 124)
        Me.LabelSya10.Size = New System.Drawing.Size(18, 18)
        Me.LabelSya10.Text = "ｆｔ"
        '
        'LabelSya9
        '
        Me.LabelSya9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya9.Location = New System.Drawing.Point(12, 124)
        Me.LabelSya9.Size = New System.Drawing.Size(64, 18)
        Me.LabelSya9.Text = "フィート→"
        '
        'TextBoxSya5
        '
        Me.TextBoxSya5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya5.Location = New System.Drawing.Point(188, 90)
        Me.TextBoxSya5.MaxLength = 1
        Me.TextBoxSya5.Size = New System.Drawing.Size(16, 22)
        Me.TextBoxSya5.Text = ""
        '
        'TextBoxSya4
        '
        Me.TextBoxSya4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya4.Location = New System.Drawing.Point(146, 90)
        Me.TextBoxSya4.MaxLength = 1
        Me.TextBoxSya4.Size = New System.Drawing.Size(16, 22)
        Me.TextBoxSya4.Text = ""
        '
        'TextBoxSya3
        '
        Me.TextBoxSya3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya3.Location = New System.Drawing.Point(50, 90)
        Me.TextBoxSya3.MaxLength = 9
        Me.TextBoxSya3.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxSya3.Text = ""
        '
        'LabelSya8
        '
        Me.LabelSya8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya8.Location = New System.Drawing.Point(206, 94)
        Me.LabelSya8.Size = New System.Drawing.Size(20, 18)
        Me.LabelSya8.Text = "分"
        '
        'LabelSya7
        '
        Me.LabelSya7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya7.Location = New System.Drawing.Point(164, 94)
        Me.LabelSya7.Size = New System.Drawing.Size(20, 18)
        Me.LabelSya7.Text = "寸"
        '
        'LabelSya6
        '
        Me.LabelSya6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya6.Location = New System.Drawing.Point(120, 94)
        Me.LabelSya6.Size = New System.Drawing.Size(22, 18)
        Me.LabelSya6.Text = "尺"
        '
        'LabelSya5
        '
        Me.LabelSya5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya5.Location = New System.Drawing.Point(12, 94)
        Me.LabelSya5.Size = New System.Drawing.Size(38, 18)
        Me.LabelSya5.Text = "尺→"
        '
        'TextBoxSya2
        '
        Me.TextBoxSya2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya2.Location = New System.Drawing.Point(142, 62)
        Me.TextBoxSya2.MaxLength = 2
        Me.TextBoxSya2.Size = New System.Drawing.Size(22, 22)
        Me.TextBoxSya2.Text = ""
        '
        'TextBoxSya1
        '
        Me.TextBoxSya1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSya1.Location = New System.Drawing.Point(50, 62)
        Me.TextBoxSya1.MaxLength = 9
        Me.TextBoxSya1.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxSya1.Text = ""
        '
        'ButtonSyaKan
        '
        Me.ButtonSyaKan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonSyaKan.Location = New System.Drawing.Point(186, 22)
        Me.ButtonSyaKan.Size = New System.Drawing.Size(46, 34)
        Me.ButtonSyaKan.Text = "換算"
        '
        'LabelSya30
        '
        Me.LabelSya30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelSya30.Location = New System.Drawing.Point(28, 4)
        Me.LabelSya30.Size = New System.Drawing.Size(210, 12)
        Me.LabelSya30.Text = "身長や飛行機の高度のため作成"
        '
        'LabelSya4
        '
        Me.LabelSya4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya4.Location = New System.Drawing.Point(166, 66)
        Me.LabelSya4.Size = New System.Drawing.Size(18, 18)
        Me.LabelSya4.Text = "㎝"
        '
        'LabelSya3
        '
        Me.LabelSya3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya3.Location = New System.Drawing.Point(120, 66)
        Me.LabelSya3.Size = New System.Drawing.Size(18, 18)
        Me.LabelSya3.Text = "ｍ"
        '
        'LabelSya2
        '
        Me.LabelSya2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSya2.Location = New System.Drawing.Point(12, 66)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
