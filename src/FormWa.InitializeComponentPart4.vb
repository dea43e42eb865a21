Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart4()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(FormWa))
        '設定(入力設定)
        Me.RadioButtonSyoki39.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki39.Text = "手書入力"
        Me.RadioButtonSyoki38.Location = New System.Drawing.Point(72, 38)
        Me.RadioButtonSyoki38.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki38.Text = "手書検索"
        Me.RadioButtonSyoki36.Location = New System.Drawing.Point(150, 20)
        Me.RadioButtonSyoki36.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki36.Text = "ローマ無変"
        Me.RadioButtonSyoki35.Location = New System.Drawing.Point(72, 20)
        Me.RadioButtonSyoki35.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki35.Text = "ローマ変"
        Me.RadioButtonSyoki31.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki31.Size = New System.Drawing.Size(66, 16)
        Me.RadioButtonSyoki31.Text = "終なし"
        Me.RadioButtonSyoki33.Location = New System.Drawing.Point(150, 2)
        Me.RadioButtonSyoki33.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki33.Text = "かな無変"
        Me.RadioButtonSyoki32.Location = New System.Drawing.Point(72, 2)
        Me.RadioButtonSyoki32.Size = New System.Drawing.Size(76, 16)
        Me.RadioButtonSyoki32.Text = "かな変"
        '
        'PanelSyoki3
        '
        Me.PanelSyoki3.BackColor = System.Drawing.Color.Bisque
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki27)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki25)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki26)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki24)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki21)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki23)
        Me.PanelSyoki3.Controls.Add(Me.RadioButtonSyoki22)
        Me.PanelSyoki3.Location = New System.Drawing.Point(4, 128)
        Me.PanelSyoki3.Size = New System.Drawing.Size(232, 56)
        '
        'RadioButtonSyoki27
        '
        Me.RadioButtonSyoki27.Location = New System.Drawing.Point(102, 38)
        Me.RadioButtonSyoki27.Size = New System.Drawing.Size(84, 16)
        Me.RadioButtonSyoki27.Text = "手書き入力"
        '
        'RadioButtonSyoki25
        '
        Me.RadioButtonSyoki25.Location = New System.Drawing.Point(102, 20)
        Me.RadioButtonSyoki25.Size = New System.Drawing.Size(100, 16)
        Me.RadioButtonSyoki25.Text = "ローマ字無変換"
        '
        'RadioButtonSyoki26
        '
        Me.RadioButtonSyoki26.Location = New System.Drawing.Point(4, 38)
        Me.RadioButtonSyoki26.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki26.Text = "手書き検索"
        '
        'RadioButtonSyoki24
        '
        Me.RadioButtonSyoki24.Location = New System.Drawing.Point(4, 20)
        Me.RadioButtonSyoki24.Size = New System.Drawing.Size(88, 16)
        Me.RadioButtonSyoki24.Text = "ローマ字変換"
        '
        'RadioButtonSyoki21
        '
        Me.RadioButtonSyoki21.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki21.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki21.Size = New System.Drawing.Size(56, 16)
        Me.RadioButtonSyoki21.Text = "漢なし"
        '
        'RadioButtonSyoki23
        '
        Me.RadioButtonSyoki23.Location = New System.Drawing.Point(136, 2)
        Me.RadioButtonSyoki23.Size = New System.Drawing.Size(80, 16)
        Me.RadioButtonSyoki23.Text = "かな無変換"
        '
        'RadioButtonSyoki22
        '
        Me.RadioButtonSyoki22.Location = New System.Drawing.Point(62, 2)
        Me.RadioButtonSyoki22.Size = New System.Drawing.Size(72, 16)
        Me.RadioButtonSyoki22.Text = "かな変換"
        '
        'PanelSyoki2
        '
        Me.PanelSyoki2.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki11)
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki13)
        Me.PanelSyoki2.Controls.Add(Me.RadioButtonSyoki12)
        Me.PanelSyoki2.Location = New System.Drawing.Point(4, 106)
        Me.PanelSyoki2.Size = New System.Drawing.Size(232, 20)
        '
        'RadioButtonSyoki11
        '
        Me.RadioButtonSyoki11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki11.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki11.Size = New System.Drawing.Size(56, 16)
        Me.RadioButtonSyoki11.Text = "数なし"
        '
        'RadioButtonSyoki13
        '
        Me.RadioButtonSyoki13.Location = New System.Drawing.Point(136, 2)
        Me.RadioButtonSyoki13.Size = New System.Drawing.Size(94, 16)
        Me.RadioButtonSyoki13.Text = "ローマ字記号"
        '
        'RadioButtonSyoki12
        '
        Me.RadioButtonSyoki12.Location = New System.Drawing.Point(62, 2)
        Me.RadioButtonSyoki12.Size = New System.Drawing.Size(72, 16)
        Me.RadioButtonSyoki12.Text = "かな記号"
        '
        'LabelSyoki4
        '
        Me.LabelSyoki4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki4.Location = New System.Drawing.Point(4, 90)
        Me.LabelSyoki4.Size = New System.Drawing.Size(48, 14)
        Me.LabelSyoki4.Text = "㊤数値"
        '
        'LabelSyoki3
        '
        Me.LabelSyoki3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki3.Location = New System.Drawing.Point(4, 30)
        Me.LabelSyoki3.Size = New System.Drawing.Size(70, 14)
        Me.LabelSyoki3.Text = "起動ページ"
        '
        'PanelSyoki1
        '
        Me.PanelSyoki1.BackColor = System.Drawing.Color.Bisque
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki8)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki7)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki6)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki5)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki4)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki3)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki2)
        Me.PanelSyoki1.Controls.Add(Me.RadioButtonSyoki1)
        Me.PanelSyoki1.Location = New System.Drawing.Point(4, 46)
        Me.PanelSyoki1.Size = New System.Drawing.Size(232, 38)
        '
        'RadioButtonSyoki8
        '
        Me.RadioButtonSyoki8.Location = New System.Drawing.Point(60, 20)
        Me.RadioButtonSyoki8.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki8.Text = "時刻"
        '
        'RadioButtonSyoki7
        '
        Me.RadioButtonSyoki7.Location = New System.Drawing.Point(4, 20)
        Me.RadioButtonSyoki7.Size = New System.Drawing.Size(54, 16)
        Me.RadioButtonSyoki7.Text = "マイル"
        '
        'RadioButtonSyoki6
        '
        Me.RadioButtonSyoki6.Location = New System.Drawing.Point(198, 2)
        Me.RadioButtonSyoki6.Size = New System.Drawing.Size(32, 16)
        Me.RadioButtonSyoki6.Text = "里"
        '
        'RadioButtonSyoki5
        '
        Me.RadioButtonSyoki5.Location = New System.Drawing.Point(164, 2)
        Me.RadioButtonSyoki5.Size = New System.Drawing.Size(32, 16)
        Me.RadioButtonSyoki5.Text = "坪"
        '
        'RadioButtonSyoki4
        '
        Me.RadioButtonSyoki4.Location = New System.Drawing.Point(128, 2)
        Me.RadioButtonSyoki4.Size = New System.Drawing.Size(34, 16)
        Me.RadioButtonSyoki4.Text = "升"
        '
        'RadioButtonSyoki3
        '
        Me.RadioButtonSyoki3.Location = New System.Drawing.Point(92, 2)
        Me.RadioButtonSyoki3.Size = New System.Drawing.Size(34, 16)
        Me.RadioButtonSyoki3.Text = "貫"
        '
        'RadioButtonSyoki2
        '
        Me.RadioButtonSyoki2.Location = New System.Drawing.Point(56, 2)
        Me.RadioButtonSyoki2.Size = New System.Drawing.Size(34, 16)
        Me.RadioButtonSyoki2.Text = "尺"
        '
        'RadioButtonSyoki1
        '
        Me.RadioButtonSyoki1.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki1.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki1.Text = "和暦"
        '
        'LabelSyoki2
        '
        Me.LabelSyoki2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSyoki2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelSyoki2.Location = New System.Drawing.Point(64, 4)
        Me.LabelSyoki2.Size = New System.Drawing.Size(172, 12)
        Me.LabelSyoki2.Text = "入力の設定は、動作に不安あり"
        '
        'LabelSyoki1
        '
        Me.LabelSyoki1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki1.ForeColor = System.Drawing.Color.DimGray
        Me.LabelSyoki1.Location = New System.Drawing.Point(4, 4)
        Me.LabelSyoki1.Size = New System.Drawing.Size(58, 20)
        Me.LabelSyoki1.Text = "設定①"
        '
        'TabPageSet2
        '
        Me.TabPageSet2.Controls.Add(Me.ButtonSetHoz2)
        Me.TabPageSet2.Controls.Add(Me.LSet2_6)
        Me.TabPageSet2.Controls.Add(Me.PSet2_4)
        Me.TabPageSet2.Controls.Add(Me.PSet2_3)
        Me.TabPageSet2.Controls.Add(Me.LSet2_5)
        Me.TabPageSet2.Controls.Add(Me.PanelSyoki2_2)
        Me.TabPageSet2.Controls.Add(Me.LabelSyoki2_4)
        Me.TabPageSet2.Controls.Add(Me.LabelSyoki2_3)
        Me.TabPageSet2.Controls.Add(Me.PanelSyoki2_1)
        Me.TabPageSet2.Controls.Add(Me.LabelSyoki2_2)
        Me.TabPageSet2.Controls.Add(Me.LabelSyoki2_1)
        Me.TabPageSet2.Location = New System.Drawing.Point(4, 4)
        Me.TabPageSet2.Size = New System.Drawing.Size(240, 245)
        Me.TabPageSet2.Text = "設定②"
        '
        'ButtonSetHoz2
        '
        Me.ButtonSetHoz2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ButtonSetHoz2.Location = New System.Drawing.Point(156, 20)
        Me.ButtonSetHoz2.Size = New System.Drawing.Size(76, 21)
        Me.ButtonSetHoz2.Text = "設定を保存"
        '
        'LSet2_6
        '
        Me.LSet2_6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LSet2_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LSet2_6.Location = New System.Drawing.Point(124, 116)
        Me.LSet2_6.Size = New System.Drawing.Size(114, 14)
        Me.LSet2_6.Text = "生数値の色"
        '
        'PSet2_4
        '
        Me.PSet2_4.BackColor = System.Drawing.Color.LemonChiffon
        Me.PSet2_4.Controls.Add(Me.RBSet2_41)
        Me.PSet2_4.Controls.Add(Me.RBSet2_43)
        Me.PSet2_4.Controls.Add(Me.RBSet2_42)
        Me.PSet2_4.Controls.Add(Me.Pset2_41)
        Me.PSet2_4.Controls.Add(Me.Pset2_42)
        Me.PSet2_4.Controls.Add(Me.Pset2_43)
        Me.PSet2_4.Location = New System.Drawing.Point(122, 132)
        Me.PSet2_4.Size = New System.Drawing.Size(114, 20)
        '
        'RBSet2_41
        '
        Me.RBSet2_41.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RBSet2_41.Location = New System.Drawing.Point(2, 2)
        Me.RBSet2_41.Size = New System.Drawing.Size(16, 16)
        Me.RBSet2_41.Text = "41"
        '
        'RBSet2_43
        '
        Me.RBSet2_43.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RBSet2_43.Location = New System.Drawing.Point(78, 2)
        Me.RBSet2_43.Size = New System.Drawing.Size(16, 16)
        Me.RBSet2_43.Text = "43"
        '
        'RBSet2_42
        '
        Me.RBSet2_42.Location = New System.Drawing.Point(40, 2)
        Me.RBSet2_42.Size = New System.Drawing.Size(16, 16)
        Me.RBSet2_42.Text = "42"
        '
        'Pset2_41
        '
        Me.Pset2_41.BackColor = System.Drawing.Color.Silver
        Me.Pset2_41.Location = New System.Drawing.Point(18, 2)
        Me.Pset2_41.Size = New System.Drawing.Size(18, 16)
        '
        'Pset2_42
        '
        Me.Pset2_42.BackColor = System.Drawing.Color.Gray
        Me.Pset2_42.Location = New System.Drawing.Point(56, 2)
        Me.Pset2_42.Size = New System.Drawing.Size(18, 16)
        '
        'Pset2_43
        '
        Me.Pset2_43.BackColor = System.Drawing.Color.Black
        Me.Pset2_43.Location = New System.Drawing.Point(94, 2)
        Me.Pset2_43.Size = New System.Drawing.Size(18, 16)
        '
        'PSet2_3
        '
        Me.PSet2_3.BackColor = System.Drawing.Color.Bisque
        Me.PSet2_3.Controls.Add(Me.RBSet2_31)
        Me.PSet2_3.Controls.Add(Me.RBSet2_33)
        Me.PSet2_3.Controls.Add(Me.RBSet2_32)
        Me.PSet2_3.Controls.Add(Me.Pset2_31)
        Me.PSet2_3.Controls.Add(Me.Pset2_32)
        Me.PSet2_3.Controls.Add(Me.Pset2_33)
        Me.PSet2_3.Location = New System.Drawing.Point(4, 132)
        Me.PSet2_3.Size = New System.Drawing.Size(114, 20)
        '
        'RBSet2_31
        '
        Me.RBSet2_31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RBSet2_31.Location = New System.Drawing.Point(2, 2)
        Me.RBSet2_31.Size = New System.Drawing.Size(16, 16)
        Me.RBSet2_31.Text = "31"
        '
        'RBSet2_33
        '
        Me.RBSet2_33.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.RBSet2_33.Location = New System.Drawing.Point(78, 2)
        Me.RBSet2_33.Size = New System.Drawing.Size(16, 16)
        Me.RBSet2_33.Text = "33"
        '
        'RBSet2_32
        '
        Me.RBSet2_32.Location = New System.Drawing.Point(40, 2)
        Me.RBSet2_32.Size = New System.Drawing.Size(16, 16)
        Me.RBSet2_32.Text = "32"
        '
        'Pset2_31
        '
        Me.Pset2_31.BackColor = System.Drawing.Color.LightCoral
        Me.Pset2_31.Location = New System.Drawing.Point(18, 2)
        Me.Pset2_31.Size = New System.Drawing.Size(18, 16)
        '
        'Pset2_32
        '
        Me.Pset2_32.BackColor = System.Drawing.Color.Red
        Me.Pset2_32.Location = New System.Drawing.Point(56, 2)
        Me.Pset2_32.Size = New System.Drawing.Size(18, 16)
        '
        'Pset2_33
        '
        Me.Pset2_33.BackColor = System.Drawing.Color.Black
        Me.Pset2_33.Location = New System.Drawing.Point(94, 2)
        Me.Pset2_33.Size = New System.Drawing.Size(18, 16)
        '
        'LSet2_5
        '
        Me.LSet2_5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LSet2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LSet2_5.Location = New System.Drawing.Point(6, 116)
        Me.LSet2_5.Size = New System.Drawing.Size(114, 14)
        Me.LSet2_5.Text = "案内文字の色"
        '
        'PanelSyoki2_2
        '
        Me.PanelSyoki2_2.BackColor = System.Drawing.Color.LemonChiffon
        Me.PanelSyoki2_2.Controls.Add(Me.RadioButtonSyoki2_24)
        Me.PanelSyoki2_2.Controls.Add(Me.RadioButtonSyoki2_21)
        Me.PanelSyoki2_2.Controls.Add(Me.RadioButtonSyoki2_23)
        Me.PanelSyoki2_2.Controls.Add(Me.RadioButtonSyoki2_22)
        Me.PanelSyoki2_2.Location = New System.Drawing.Point(4, 90)
        Me.PanelSyoki2_2.Size = New System.Drawing.Size(230, 20)
        '
        'RadioButtonSyoki2_24
        '
        Me.RadioButtonSyoki2_24.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki2_24.Location = New System.Drawing.Point(166, 2)
        Me.RadioButtonSyoki2_24.Size = New System.Drawing.Size(58, 16)
        Me.RadioButtonSyoki2_24.Text = "11pt"
        '
        'RadioButtonSyoki2_21
        '
        Me.RadioButtonSyoki2_21.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki2_21.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki2_21.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki2_21.Text = "8pt"
        '
        'RadioButtonSyoki2_23
        '
        Me.RadioButtonSyoki2_23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki2_23.Location = New System.Drawing.Point(112, 2)
        Me.RadioButtonSyoki2_23.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki2_23.Text = "10pt"
        '
        'RadioButtonSyoki2_22
        '
        Me.RadioButtonSyoki2_22.Location = New System.Drawing.Point(58, 2)
        Me.RadioButtonSyoki2_22.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki2_22.Text = "9pt"
        '
        'LabelSyoki2_4
        '
        Me.LabelSyoki2_4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki2_4.Location = New System.Drawing.Point(4, 74)
        Me.LabelSyoki2_4.Size = New System.Drawing.Size(232, 14)
        Me.LabelSyoki2_4.Text = "和暦の出来事と各ページの説明"
        '
        'LabelSyoki2_3
        '
        Me.LabelSyoki2_3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LabelSyoki2_3.Location = New System.Drawing.Point(4, 30)
        Me.LabelSyoki2_3.Size = New System.Drawing.Size(126, 14)
        Me.LabelSyoki2_3.Text = "和暦の時代以下３行"
        '
        'PanelSyoki2_1
        '
        Me.PanelSyoki2_1.BackColor = System.Drawing.Color.Bisque
        Me.PanelSyoki2_1.Controls.Add(Me.RadioButtonSyoki2_13)
        Me.PanelSyoki2_1.Controls.Add(Me.RadioButtonSyoki2_12)
        Me.PanelSyoki2_1.Controls.Add(Me.RadioButtonSyoki2_11)
        Me.PanelSyoki2_1.Location = New System.Drawing.Point(4, 46)
        Me.PanelSyoki2_1.Size = New System.Drawing.Size(232, 22)
        '
        'RadioButtonSyoki2_13
        '
        Me.RadioButtonSyoki2_13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki2_13.Location = New System.Drawing.Point(112, 2)
        Me.RadioButtonSyoki2_13.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki2_13.Text = "10pt."
        '
        'RadioButtonSyoki2_12
        '
        Me.RadioButtonSyoki2_12.Location = New System.Drawing.Point(58, 2)
        Me.RadioButtonSyoki2_12.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki2_12.Text = "9pt."
        '
        'RadioButtonSyoki2_11
        '
        Me.RadioButtonSyoki2_11.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.RadioButtonSyoki2_11.Location = New System.Drawing.Point(4, 2)
        Me.RadioButtonSyoki2_11.Size = New System.Drawing.Size(50, 16)
        Me.RadioButtonSyoki2_11.Text = "8pt."
        '
        'LabelSyoki2_2
        '
        Me.LabelSyoki2_2.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelSyoki2_2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelSyoki2_2.Location = New System.Drawing.Point(64, 4)
        Me.LabelSyoki2_2.Size = New System.Drawing.Size(172, 12)
        Me.LabelSyoki2_2.Text = "表示フォントのサイズ設定"
        '
        'LabelSyoki2_1
        '
        Me.LabelSyoki2_1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelSyoki2_1.ForeColor = System.Drawing.Color.DimGray
        Me.LabelSyoki2_1.Location = New System.Drawing.Point(4, 4)
        Me.LabelSyoki2_1.Size = New System.Drawing.Size(58, 20)
        Me.LabelSyoki2_1.Text = "設定②"
        '
        'TabPageSou
        '
        Me.TabPageSou.Controls.Add(Me.TextBoxSou)
        Me.TabPageSou.Location = New System.Drawing.Point(4, 4)
        Me.TabPageSou.Size = New System.Drawing.Size(240, 245)
        Me.TabPageSou.Text = "操作"
        '
        'TextBoxSou
        '
        Me.TextBoxSou.AcceptsReturn = True
        Me.TextBoxSou.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxSou.Location = New System.Drawing.Point(2, 4)
        Me.TextBoxSou.Multiline = True
        Me.TextBoxSou.ReadOnly = True
        Me.TextBoxSou.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxSou.Size = New System.Drawing.Size(236, 236)
        Me.TextBoxSou.Text = "操作案内と注意事項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "全体のこと、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①ファイルより、和暦の読込／保存（VALRAREL4Wareki.csv）内容は、年表と" & _
            "出来事。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②リストは、和暦の出来事や各ページの説明を広げて表示し元に戻す。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "和暦は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①西暦→和暦／和暦→西暦を表示。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②あ～ま・他（時代読み）や検索（時代・読み・天将関・出来事）指定が可能。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③注意)西暦→和暦で、終年号は次年号の１年と表示。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "④明治以降は、時代と和暦が同じなので時代行に満年齢と干支を表示。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑤出来事（ページ下）へ入力可能。ファイルから読込／保存可能(VALRAREL4Wareki.csv)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & _
            "⑥注意)出来事の更新は、和暦下に*が表示（入力後、ページ余白か和暦欄をクリック）される。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑦注意)出来事の改行は、csv側では[_]アンダーバー。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑧注意)csvファイルは、文字列は[Ｕｎｉｃｏｄｅ]ユニコード、区切り記号は[，]カンマ。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑨注意)私の持っている表計算ソフトで、保存時に[""]ダブルコーテーションが入るものや、区切り記号がタブに変更されるものがありまし" & _
            "た。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑩注意)[""]ダブルコーテーションは、削除して読込みますので問題なしです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑪注意)タブは、その数により読込み時エラーになるので、エラーを無視して読込むようにプログラムしています。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "⑫注意)その時代の出来事を作成予定でしたが、公の事実以外の史実には著作権があるそうですので中止しました。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "尺、貫、升、坪、里、マイルは、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①例．項目m/㎝/㎜の項目m/㎝で小数点（1.5など）の入力" & _
            "は不可。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②カーソルの位置の数値をもとに換算。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③換算の左（縦画面）・画面左下（横画面）に表示されるのは計算の確認用の生数値。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "④尺で換算後に、ｉｎ（インチ）をクリックするとｆｔ（フィート）の値もインチへ加算（ズボンの" & _
            "ウエストサイズ用）。再度の換算で戻る。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "時刻は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①停止で、月と時刻のスクロール可能。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②説明項目に、方向、十二支" & _
            "などの情報あり。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定①は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①起動ページと入力設定（㊤数値入力㊥漢字入力㊦終了時）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "注意)設定①の古新は、PocketPCのバージョンにより、入力パネルが誤操作する場合の対処" & _
            "用。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "設定②は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①フォントサイズ（和暦の時代以下３行、和暦の出来事と各ページの説明）とフォント色（案内文字の色、生数値の色）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PocketPC版の場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①設定で、起動ページと入力モードの設定が可能。入力モードの動作がおかしい場合は、" & _
            "なしを選択してください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②入力項目をクリックするとInputPanelを表示。それ以外をクリックするとInputPanelは閉じる。ダブルクリックすると入力値を全選択する。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③注意)PocketPCにより表示範囲に差があり、文字列の一部が欠けたり、リストボックスの表示行数が変わる場合" & _
            "がある。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PocketPC & Windows 共通版の場合" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①設定で、起動ページの設定が可能。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "私の使い方" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "和暦は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①その時代の出来事は、母艦（OpenOfficeCalc）でWSK4Wareki.csvを読込み、PocketPCへコ" & _
            "ピーして使用。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②注意)その時代の出来事でなくても、メモでも何でも自由です。"
        '
        'TabPageTyo
        '
        Me.TabPageTyo.Controls.Add(Me.TextBoxTyo)
        Me.TabPageTyo.Location = New System.Drawing.Point(4, 4)
        Me.TabPageTyo.Size = New System.Drawing.Size(240, 245)
        Me.TabPageTyo.Text = "著作"
        '
        'TextBoxTyo
        '
        Me.TextBoxTyo.AcceptsReturn = True
        Me.TextBoxTyo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTyo.Location = New System.Drawing.Point(2, 4)
        Me.TextBoxTyo.Multiline = True
        Me.TextBoxTyo.ReadOnly = True
        Me.TextBoxTyo.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxTyo.Size = New System.Drawing.Size(236, 236)
        Me.TextBoxTyo.Text = "著作権と免責事項" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "このソフトはフリーソフトです。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "①著作権は、作成者の青葉工房（あおばこうぼう）にあります。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "②このソフト（一部や全部）の、他への転用を禁じます。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "③配布は、できるだけ http://aoba-freesoft.example/ からのダウンロードでお願いします。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　雑誌" & _
            "・書籍などの場合は、事前に http://aoba-freesoft.example/ の お問い合わせ より、その旨メールをくださればコピーでの配布を許可します。（稀にお断りする場合もあります）" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "④免責事項は、このソフトを利用した結果における損害の如何なる責任も作成者は負いません。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　また、バグ修正やバージョンアップ、サポート義務も負いません。"
        '
        'MainMenu
        '
        Me.MainMenu.MenuItems.Add(Me.MIFile)
        Me.MainMenu.MenuItems.Add(Me.MIIdo)
        Me.MainMenu.MenuItems.Add(Me.MIList)
        Me.MainMenu.MenuItems.Add(Me.MISet)
        Me.MainMenu.MenuItems.Add(Me.MIHelp)
        'ファイル
        Me.MIFile.MenuItems.Add(Me.MIWaWaYom)
        Me.MIFile.MenuItems.Add(Me.MIWaWaHoz)
        Me.MIFile.MenuItems.Add(Me.MenuItem8)
        Me.MIFile.MenuItems.Add(Me.MIEnd)
        Me.MIFile.Text = "ファイル"
        Me.MIWaWaYom.Text = "和暦の読込(VALRAREL4Wareki.csv)"
        Me.MIWaWaHoz.Text = "和暦の保存(VALRAREL4Wareki.csv)"
        Me.MenuItem8.Text = "-"
        Me.MIEnd.Text = "終了"
        '移動
        Me.MIIdo.MenuItems.Add(Me.MenuItemWa)
        Me.MIIdo.MenuItems.Add(Me.MenuItemSya)
        Me.MIIdo.MenuItems.Add(Me.MenuItemKan)
        Me.MIIdo.MenuItems.Add(Me.MenuItemMasu)
        Me.MIIdo.MenuItems.Add(Me.MenuItemTubo)
        Me.MIIdo.MenuItems.Add(Me.MenuItemRi)
        Me.MIIdo.MenuItems.Add(Me.MenuItemMai)
        Me.MIIdo.MenuItems.Add(Me.MenuItemToki)
        Me.MIIdo.Text = "移動"
        Me.MenuItemWa.Text = "和暦"
        Me.MenuItemSya.Text = "尺"
        Me.MenuItemKan.Text = "貫"
        Me.MenuItemMasu.Text = "升"
        Me.MenuItemTubo.Text = "坪"
        Me.MenuItemRi.Text = "里"
        Me.MenuItemMai.Text = "マイル"
        Me.MenuItemToki.Text = "時刻"
        'リスト
        Me.MIList.Text = "リスト"
        '設定
        Me.MISet.MenuItems.Add(Me.MenuItemSet1)
        Me.MISet.MenuItems.Add(Me.MenuItemSet2)
        Me.MISet.Text = "設定"
        Me.MenuItemSet1.Text = "設定①"
        Me.MenuItemSet2.Text = "設定②"
        'ヘルプ
        Me.MIHelp.MenuItems.Add(Me.MISou)
        Me.MIHelp.MenuItems.Add(Me.MenuItem5)
        Me.MIHelp.MenuItems.Add(Me.MITyo)
        Me.MIHelp.MenuItems.Add(Me.MenuItem6)
        Me.MIHelp.MenuItems.Add(Me.MIVer)
        Me.MIHelp.Text = "ヘルプ"
        Me.MISou.Text = "操作と注意事項"
        Me.MenuItem5.Text = "-"
        Me.MITyo.Text = "著作権"
        Me.MenuItem6.Text = "-"
        Me.MIVer.Text = "バージョン情報"
        'Timer
        Me.Timer.Interval = 1000
        Me.DataGridTableStyle1.MappingName = "段階"
        Me.SaveFileDialogWa.FileName = "doc1"
        '
        'FormWa
        '
        Me.ClientSize = New System.Drawing.Size(248, 270)
        Me.Controls.Add(Me.TabControlWa)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Menu = Me.MainMenu
        Me.MinimizeBox = False
        Me.Text = "和暦・尺貫 v4.5.1 cf1"

    End Sub

End Class
