Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

    Private Sub InitializeComponentPart2()
        '
        'LabelSya2
        '
        Me.LabelSya2.Size = New System.Drawing.Size(38, 18)
        Me.LabelSya2.Text = "㍍→"
        '
        'LabelSya1
        '
        Me.LabelSya1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelSya1.ForeColor = System.Drawing.Color.Red
        Me.LabelSya1.Location = New System.Drawing.Point(4, 4)
        Me.LabelSya1.Size = New System.Drawing.Size(22, 20)
        Me.LabelSya1.Text = "尺"
        '
        'TabPageKan
        '
        Me.TabPageKan.Controls.Add(Me.ListBoxKan)
        Me.TabPageKan.Controls.Add(Me.LabelKan36)
        Me.TabPageKan.Controls.Add(Me.LabelKan35)
        Me.TabPageKan.Controls.Add(Me.LabelKan34)
        Me.TabPageKan.Controls.Add(Me.LabelKan33)
        Me.TabPageKan.Controls.Add(Me.LabelKan32)
        Me.TabPageKan.Controls.Add(Me.LabelKan31)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan9)
        Me.TabPageKan.Controls.Add(Me.LabelKan13)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan8)
        Me.TabPageKan.Controls.Add(Me.LabelKan12)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan7)
        Me.TabPageKan.Controls.Add(Me.LabelKan11)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan6)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan5)
        Me.TabPageKan.Controls.Add(Me.LabelKan10)
        Me.TabPageKan.Controls.Add(Me.LabelKan9)
        Me.TabPageKan.Controls.Add(Me.LabelKan8)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan4)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan3)
        Me.TabPageKan.Controls.Add(Me.LabelKan7)
        Me.TabPageKan.Controls.Add(Me.LabelKan6)
        Me.TabPageKan.Controls.Add(Me.LabelKan5)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan2)
        Me.TabPageKan.Controls.Add(Me.TextBoxKan1)
        Me.TabPageKan.Controls.Add(Me.ButtonKanKan)
        Me.TabPageKan.Controls.Add(Me.LabelKan30)
        Me.TabPageKan.Controls.Add(Me.LabelKan4)
        Me.TabPageKan.Controls.Add(Me.LabelKan3)
        Me.TabPageKan.Controls.Add(Me.LabelKan2)
        Me.TabPageKan.Controls.Add(Me.LabelKan1)
        Me.TabPageKan.Location = New System.Drawing.Point(4, 4)
        Me.TabPageKan.Size = New System.Drawing.Size(240, 245)
        Me.TabPageKan.Text = "貫"
        '
        'ListBoxKan
        '
        Me.ListBoxKan.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ListBoxKan.Items.Add("尺貫法の（質量）重さについて")
        Me.ListBoxKan.Items.Add("単位の基　1貫＝15/4kg＝3.75kg")
        Me.ListBoxKan.Items.Add("貫（かん）・・・1貫＝1,000匁＝3.75kg")
        Me.ListBoxKan.Items.Add("匁（もんめ）・・・1匁＝10分＝3.75g")
        Me.ListBoxKan.Items.Add("分（ぶ）・・・1分＝10厘＝0.375g")
        Me.ListBoxKan.Items.Add("厘（りん）・・・1厘＝10毛＝37.5㎎")
        Me.ListBoxKan.Items.Add("毛（もう）・・・1毛＝3.75㎎")
        Me.ListBoxKan.Items.Add("")
        Me.ListBoxKan.Items.Add("斤（きん）・・・1斤＝160匁＝600g")
        Me.ListBoxKan.Items.Add("")
        Me.ListBoxKan.Items.Add("kg（キログラム）・・・1㎏＝1,000g")
        Me.ListBoxKan.Items.Add("g（グラム）・・・1g＝1,000mg")
        Me.ListBoxKan.Items.Add("mg（ミリグラム）")
        Me.ListBoxKan.Items.Add("")
        Me.ListBoxKan.Items.Add("ポンド（lb）・オンス（oz）")
        Me.ListBoxKan.Items.Add("1lb=453.6g")
        Me.ListBoxKan.Items.Add("1oz=1/16lb=28.35g")
        Me.ListBoxKan.Items.Add("")
        Me.ListBoxKan.Items.Add("トン")
        Me.ListBoxKan.Items.Add("メートル 1ｔ=1,000㎏")
        Me.ListBoxKan.Items.Add("英トン 1=1,016.1㎏")
        Me.ListBoxKan.Items.Add("米トン 1=907.2㎏")
        Me.ListBoxKan.Location = New System.Drawing.Point(2, 182)
        Me.ListBoxKan.Size = New System.Drawing.Size(236, 62)
        '
        'LabelKan36
        '
        Me.LabelKan36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan36.ForeColor = System.Drawing.Color.Silver
        Me.LabelKan36.Location = New System.Drawing.Point(126, 40)
        Me.LabelKan36.Size = New System.Drawing.Size(58, 12)
        '
        'LabelKan35
        '
        Me.LabelKan35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan35.ForeColor = System.Drawing.Color.Silver
        Me.LabelKan35.Location = New System.Drawing.Point(66, 40)
        Me.LabelKan35.Size = New System.Drawing.Size(58, 12)
        '
        'LabelKan34
        '
        Me.LabelKan34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan34.ForeColor = System.Drawing.Color.Silver
        Me.LabelKan34.Location = New System.Drawing.Point(6, 40)
        Me.LabelKan34.Size = New System.Drawing.Size(58, 12)
        '
        'LabelKan33
        '
        Me.LabelKan33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan33.ForeColor = System.Drawing.Color.Silver
        Me.LabelKan33.Location = New System.Drawing.Point(126, 26)
        Me.LabelKan33.Size = New System.Drawing.Size(58, 12)
        '
        'LabelKan32
        '
        Me.LabelKan32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan32.ForeColor = System.Drawing.Color.Silver
        Me.LabelKan32.Location = New System.Drawing.Point(66, 26)
        Me.LabelKan32.Size = New System.Drawing.Size(58, 12)
        '
        'LabelKan31
        '
        Me.LabelKan31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan31.ForeColor = System.Drawing.Color.Silver
        Me.LabelKan31.Location = New System.Drawing.Point(6, 26)
        Me.LabelKan31.Size = New System.Drawing.Size(58, 12)
        '
        'TextBoxKan9
        '
        Me.TextBoxKan9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan9.Location = New System.Drawing.Point(168, 142)
        Me.TextBoxKan9.MaxLength = 8
        Me.TextBoxKan9.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxKan9.Text = ""
        '
        'LabelKan13
        '
        Me.LabelKan13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelKan13.Location = New System.Drawing.Point(162, 166)
        Me.LabelKan13.Size = New System.Drawing.Size(76, 14)
        Me.LabelKan13.Text = "㌧米(2000lb)"
        '
        'TextBoxKan8
        '
        Me.TextBoxKan8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan8.Location = New System.Drawing.Point(90, 142)
        Me.TextBoxKan8.MaxLength = 8
        Me.TextBoxKan8.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxKan8.Text = ""
        '
        'LabelKan12
        '
        Me.LabelKan12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelKan12.Location = New System.Drawing.Point(84, 166)
        Me.LabelKan12.Size = New System.Drawing.Size(76, 14)
        Me.LabelKan12.Text = "㌧英(2400lb)"
        '
        'TextBoxKan7
        '
        Me.TextBoxKan7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan7.Location = New System.Drawing.Point(12, 142)
        Me.TextBoxKan7.MaxLength = 8
        Me.TextBoxKan7.Size = New System.Drawing.Size(62, 22)
        Me.TextBoxKan7.Text = ""
        '
        'LabelKan11
        '
        Me.LabelKan11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelKan11.Location = New System.Drawing.Point(2, 166)
        Me.LabelKan11.Size = New System.Drawing.Size(80, 14)
        Me.LabelKan11.Text = "㌧㍍(1000kg)"
        '
        'TextBoxKan6
        '
        Me.TextBoxKan6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan6.Location = New System.Drawing.Point(180, 114)
        Me.TextBoxKan6.MaxLength = 4
        Me.TextBoxKan6.Size = New System.Drawing.Size(36, 22)
        Me.TextBoxKan6.Text = ""
        '
        'TextBoxKan5
        '
        Me.TextBoxKan5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan5.Location = New System.Drawing.Point(96, 114)
        Me.TextBoxKan5.MaxLength = 8
        Me.TextBoxKan5.Size = New System.Drawing.Size(60, 22)
        Me.TextBoxKan5.Text = ""
        '
        'LabelKan10
        '
        Me.LabelKan10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan10.Location = New System.Drawing.Point(218, 118)
        Me.LabelKan10.Size = New System.Drawing.Size(20, 18)
        Me.LabelKan10.Text = "oz"
        '
        'LabelKan9
        '
        Me.LabelKan9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan9.Location = New System.Drawing.Point(158, 118)
        Me.LabelKan9.Size = New System.Drawing.Size(18, 18)
        Me.LabelKan9.Text = "lb"
        '
        'LabelKan8
        '
        Me.LabelKan8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelKan8.Location = New System.Drawing.Point(8, 120)
        Me.LabelKan8.Size = New System.Drawing.Size(86, 14)
        Me.LabelKan8.Text = "ポンド・オンス→"
        '
        'TextBoxKan4
        '
        Me.TextBoxKan4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan4.Location = New System.Drawing.Point(146, 86)
        Me.TextBoxKan4.MaxLength = 3
        Me.TextBoxKan4.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxKan4.Text = ""
        '
        'TextBoxKan3
        '
        Me.TextBoxKan3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan3.Location = New System.Drawing.Point(48, 86)
        Me.TextBoxKan3.MaxLength = 9
        Me.TextBoxKan3.Size = New System.Drawing.Size(72, 22)
        Me.TextBoxKan3.Text = ""
        '
        'LabelKan7
        '
        Me.LabelKan7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan7.Location = New System.Drawing.Point(178, 90)
        Me.LabelKan7.Size = New System.Drawing.Size(20, 18)
        Me.LabelKan7.Text = "匁"
        '
        'LabelKan6
        '
        Me.LabelKan6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan6.Location = New System.Drawing.Point(122, 90)
        Me.LabelKan6.Size = New System.Drawing.Size(20, 18)
        Me.LabelKan6.Text = "貫"
        '
        'LabelKan5
        '
        Me.LabelKan5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan5.Location = New System.Drawing.Point(8, 90)
        Me.LabelKan5.Size = New System.Drawing.Size(38, 18)
        Me.LabelKan5.Text = "貫→"
        '
        'TextBoxKan2
        '
        Me.TextBoxKan2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan2.Location = New System.Drawing.Point(146, 58)
        Me.TextBoxKan2.MaxLength = 3
        Me.TextBoxKan2.Size = New System.Drawing.Size(30, 22)
        Me.TextBoxKan2.Text = ""
        '
        'TextBoxKan1
        '
        Me.TextBoxKan1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxKan1.Location = New System.Drawing.Point(48, 58)
        Me.TextBoxKan1.MaxLength = 9
        Me.TextBoxKan1.Size = New System.Drawing.Size(72, 22)
        Me.TextBoxKan1.Text = ""
        '
        'ButtonKanKan
        '
        Me.ButtonKanKan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonKanKan.Location = New System.Drawing.Point(186, 22)
        Me.ButtonKanKan.Size = New System.Drawing.Size(46, 34)
        Me.ButtonKanKan.Text = "換算"
        '
        'LabelKan30
        '
        Me.LabelKan30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelKan30.Location = New System.Drawing.Point(28, 4)
        Me.LabelKan30.Size = New System.Drawing.Size(210, 12)
        Me.LabelKan30.Text = "体重のため作成　トンとの単位幅に注意"
        '
        'LabelKan4
        '
        Me.LabelKan4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan4.Location = New System.Drawing.Point(178, 62)
        Me.LabelKan4.Size = New System.Drawing.Size(18, 18)
        Me.LabelKan4.Text = "ｇ"
        '
        'LabelKan3
        '
        Me.LabelKan3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan3.Location = New System.Drawing.Point(122, 62)
        Me.LabelKan3.Size = New System.Drawing.Size(20, 18)
        Me.LabelKan3.Text = "㎏"
        '
        'LabelKan2
        '
        Me.LabelKan2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelKan2.Location = New System.Drawing.Point(8, 62)
        Me.LabelKan2.Size = New System.Drawing.Size(38, 18)
        Me.LabelKan2.Text = "㎏→"
        '
        'LabelKan1
        '
        Me.LabelKan1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelKan1.ForeColor = System.Drawing.Color.DarkOrange
        Me.LabelKan1.Location = New System.Drawing.Point(4, 4)
        Me.LabelKan1.Size = New System.Drawing.Size(22, 20)
        Me.LabelKan1.Text = "貫"
        '
        'TabPageMasu
        '
        Me.TabPageMasu.Controls.Add(Me.ListBoxMasu)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu13)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu14)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu8)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu9)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu15)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu11)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu7)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu36)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu35)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu34)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu33)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu32)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu31)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu6)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu10)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu7)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu9)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu4)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu5)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu12)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu8)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu3)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu2)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu6)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu5)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu4)
        Me.TabPageMasu.Controls.Add(Me.TextBoxMasu1)
        Me.TabPageMasu.Controls.Add(Me.ButtonMasuKan)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu30)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu3)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu2)
        Me.TabPageMasu.Controls.Add(Me.LabelMasu1)
        Me.TabPageMasu.Location = New System.Drawing.Point(4, 4)
        Me.TabPageMasu.Size = New System.Drawing.Size(240, 245)
        Me.TabPageMasu.Text = "升"
        '
        'ListBoxMasu
        '
        Me.ListBoxMasu.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ListBoxMasu.Items.Add("尺貫法の容積について")
        Me.ListBoxMasu.Items.Add("単位の基　1升＝2,401/1,331㍑")
        Me.ListBoxMasu.Items.Add("石（こく）・・・1石＝10斗≒180.39㍑")
        Me.ListBoxMasu.Items.Add("斗（と）・・・1斗＝10升≒18.039㍑")
        Me.ListBoxMasu.Items.Add("升（しょう）・・・1升＝10合≒1.8039㍑")
        Me.ListBoxMasu.Items.Add("合（ごう）・・・1合＝10勺≒180.39mｌ")
        Me.ListBoxMasu.Items.Add("勺（しゃく）・・・1勺≒18.039ml")
        Me.ListBoxMasu.Items.Add("")
        Me.ListBoxMasu.Items.Add("ｌ（㍑を使用）（リットル）・・・1㍑＝1,000ml")
        Me.ListBoxMasu.Items.Add("ml（ミリリットル）")
        Me.ListBoxMasu.Items.Add("")
        Me.ListBoxMasu.Items.Add("クォート")
        Me.ListBoxMasu.Items.Add("英 1=1.1365㍑")
        Me.ListBoxMasu.Items.Add("米 1=0.946㍑")
        Me.ListBoxMasu.Items.Add("")
        Me.ListBoxMasu.Items.Add("ガロン")
        Me.ListBoxMasu.Items.Add("英 1=4.546㍑")
        Me.ListBoxMasu.Items.Add("米 1=3.785㍑")
        Me.ListBoxMasu.Items.Add("")
        Me.ListBoxMasu.Items.Add("バレル")
        Me.ListBoxMasu.Items.Add("英 1=164㍑")
        Me.ListBoxMasu.Items.Add("米 1=159㍑（国際単位）")
        Me.ListBoxMasu.Location = New System.Drawing.Point(2, 192)
        Me.ListBoxMasu.Size = New System.Drawing.Size(236, 50)
        '
        'LabelMasu13
        '
        Me.LabelMasu13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu13.Location = New System.Drawing.Point(2, 115)
        Me.LabelMasu13.Size = New System.Drawing.Size(58, 18)
        Me.LabelMasu13.Text = "クォート→"
        '
        'LabelMasu14
        '
        Me.LabelMasu14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu14.Location = New System.Drawing.Point(130, 117)
        Me.LabelMasu14.Size = New System.Drawing.Size(18, 16)
        Me.LabelMasu14.Text = "英"
        '
        'TextBoxMasu8
        '
        Me.TextBoxMasu8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu8.Location = New System.Drawing.Point(60, 111)
        Me.TextBoxMasu8.MaxLength = 7
        Me.TextBoxMasu8.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxMasu8.Text = ""
        '
        'TextBoxMasu9
        '
        Me.TextBoxMasu9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu9.Location = New System.Drawing.Point(152, 111)
        Me.TextBoxMasu9.MaxLength = 7
        Me.TextBoxMasu9.Size = New System.Drawing.Size(66, 22)
        Me.TextBoxMasu9.Text = ""
        '
        'LabelMasu15
        '
        Me.LabelMasu15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu15.Location = New System.Drawing.Point(220, 117)
        Me.LabelMasu15.Size = New System.Drawing.Size(18, 16)
        Me.LabelMasu15.Text = "米"
        '
        'LabelMasu11
        '
        Me.LabelMasu11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu11.Location = New System.Drawing.Point(2, 144)
        Me.LabelMasu11.Size = New System.Drawing.Size(56, 18)
        Me.LabelMasu11.Text = "ガロン→"
        '
        'LabelMasu7
        '
        Me.LabelMasu7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu7.Location = New System.Drawing.Point(130, 146)
        Me.LabelMasu7.Size = New System.Drawing.Size(18, 16)
        Me.LabelMasu7.Text = "英"
        '
        'LabelMasu36
        '
        Me.LabelMasu36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu36.ForeColor = System.Drawing.Color.Silver
        Me.LabelMasu36.Location = New System.Drawing.Point(126, 40)
        Me.LabelMasu36.Size = New System.Drawing.Size(58, 12)
        '
        'LabelMasu35
        '
        Me.LabelMasu35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu35.ForeColor = System.Drawing.Color.Silver
        Me.LabelMasu35.Location = New System.Drawing.Point(66, 40)
        Me.LabelMasu35.Size = New System.Drawing.Size(58, 12)
        '
        'LabelMasu34
        '
        Me.LabelMasu34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu34.ForeColor = System.Drawing.Color.Silver
        Me.LabelMasu34.Location = New System.Drawing.Point(6, 40)
        Me.LabelMasu34.Size = New System.Drawing.Size(58, 12)
        '
        'LabelMasu33
        '
        Me.LabelMasu33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu33.ForeColor = System.Drawing.Color.Silver
        Me.LabelMasu33.Location = New System.Drawing.Point(126, 26)
        Me.LabelMasu33.Size = New System.Drawing.Size(58, 12)
        '
        'LabelMasu32
        '
        Me.LabelMasu32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu32.ForeColor = System.Drawing.Color.Silver
        Me.LabelMasu32.Location = New System.Drawing.Point(66, 26)
        Me.LabelMasu32.Size = New System.Drawing.Size(58, 12)
        '
        'LabelMasu31
        '
        Me.LabelMasu31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu31.ForeColor = System.Drawing.Color.Silver
        Me.LabelMasu31.Location = New System.Drawing.Point(6, 26)
        Me.LabelMasu31.Size = New System.Drawing.Size(58, 12)
        '
        'TextBoxMasu6
        '
        Me.TextBoxMasu6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu6.Location = New System.Drawing.Point(60, 168)
        Me.TextBoxMasu6.MaxLength = 7
        Me.TextBoxMasu6.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxMasu6.Text = ""
        '
        'LabelMasu10
        '
        Me.LabelMasu10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu10.Location = New System.Drawing.Point(220, 174)
        Me.LabelMasu10.Size = New System.Drawing.Size(18, 14)
        Me.LabelMasu10.Text = "米"
        '
        'TextBoxMasu7
        '
        Me.TextBoxMasu7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu7.Location = New System.Drawing.Point(152, 168)
        Me.TextBoxMasu7.MaxLength = 7
        Me.TextBoxMasu7.Size = New System.Drawing.Size(66, 22)
        Me.TextBoxMasu7.Text = ""
        '
        'LabelMasu9
        '
        Me.LabelMasu9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu9.Location = New System.Drawing.Point(130, 174)
        Me.LabelMasu9.Size = New System.Drawing.Size(18, 16)
        Me.LabelMasu9.Text = "英"
        '
        'TextBoxMasu4
        '
        Me.TextBoxMasu4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu4.Location = New System.Drawing.Point(60, 140)
        Me.TextBoxMasu4.MaxLength = 7
        Me.TextBoxMasu4.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxMasu4.Text = ""
        '
        'TextBoxMasu5
        '
        Me.TextBoxMasu5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu5.Location = New System.Drawing.Point(152, 140)
        Me.TextBoxMasu5.MaxLength = 7
        Me.TextBoxMasu5.Size = New System.Drawing.Size(66, 22)
        Me.TextBoxMasu5.Text = ""
        '
        'LabelMasu12
        '
        Me.LabelMasu12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu12.Location = New System.Drawing.Point(2, 172)
        Me.LabelMasu12.Size = New System.Drawing.Size(58, 16)
        Me.LabelMasu12.Text = "バレル→"
        '
        'LabelMasu8
        '
        Me.LabelMasu8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu8.Location = New System.Drawing.Point(220, 146)
        Me.LabelMasu8.Size = New System.Drawing.Size(18, 16)
        Me.LabelMasu8.Text = "米"
        '
        'TextBoxMasu3
        '
        Me.TextBoxMasu3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu3.Location = New System.Drawing.Point(156, 82)
        Me.TextBoxMasu3.MaxLength = 1
        Me.TextBoxMasu3.Size = New System.Drawing.Size(16, 22)
        Me.TextBoxMasu3.Text = ""
        '
        'TextBoxMasu2
        '
        Me.TextBoxMasu2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu2.Location = New System.Drawing.Point(60, 82)
        Me.TextBoxMasu2.MaxLength = 5
        Me.TextBoxMasu2.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxMasu2.Text = ""
        '
        'LabelMasu6
        '
        Me.LabelMasu6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu6.Location = New System.Drawing.Point(174, 86)
        Me.LabelMasu6.Size = New System.Drawing.Size(20, 18)
        Me.LabelMasu6.Text = "合"
        '
        'LabelMasu5
        '
        Me.LabelMasu5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu5.Location = New System.Drawing.Point(130, 86)
        Me.LabelMasu5.Size = New System.Drawing.Size(22, 18)
        Me.LabelMasu5.Text = "升"
        '
        'LabelMasu4
        '
        Me.LabelMasu4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu4.Location = New System.Drawing.Point(20, 86)
        Me.LabelMasu4.Size = New System.Drawing.Size(38, 18)
        Me.LabelMasu4.Text = "升→"
        '
        'TextBoxMasu1
        '
        Me.TextBoxMasu1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxMasu1.Location = New System.Drawing.Point(60, 54)
        Me.TextBoxMasu1.MaxLength = 7
        Me.TextBoxMasu1.Size = New System.Drawing.Size(68, 22)
        Me.TextBoxMasu1.Text = ""
        '
        'ButtonMasuKan
        '
        Me.ButtonMasuKan.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.ButtonMasuKan.Location = New System.Drawing.Point(186, 22)
        Me.ButtonMasuKan.Size = New System.Drawing.Size(46, 34)
        Me.ButtonMasuKan.Text = "換算"
        '
        'LabelMasu30
        '
        Me.LabelMasu30.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.LabelMasu30.Location = New System.Drawing.Point(27, 4)
        Me.LabelMasu30.Size = New System.Drawing.Size(210, 12)
        Me.LabelMasu30.Text = "升・合のため作成"
        '
        'LabelMasu3
        '
        Me.LabelMasu3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu3.Location = New System.Drawing.Point(130, 58)
        Me.LabelMasu3.Size = New System.Drawing.Size(18, 18)
        Me.LabelMasu3.Text = "ｌ"
        '
        'LabelMasu2
        '
        Me.LabelMasu2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelMasu2.Location = New System.Drawing.Point(20, 58)
        Me.LabelMasu2.Size = New System.Drawing.Size(38, 18)
        Me.LabelMasu2.Text = "㍑→"
        '
        'LabelMasu1
        '
        Me.LabelMasu1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold)
        Me.LabelMasu1.ForeColor = System.Drawing.Color.Goldenrod
        Me.LabelMasu1.Location = New System.Drawing.Point(3, 4)
        Me.LabelMasu1.Size = New System.Drawing.Size(22, 20)
        Me.LabelMasu1.Text = "升"
        '
        'TabPageTubo
        '
        Me.TabPageTubo.Controls.Add(Me.ListBoxTubo)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo36)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo35)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo34)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo33)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo32)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo31)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo12)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo11)
        Me.TabPageTubo.Controls.Add(Me.TextBoxTubo6)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo10)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo9)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo7)
        Me.TabPageTubo.Controls.Add(Me.TextBoxTubo3)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo6)
        Me.TabPageTubo.Controls.Add(Me.TextBoxTubo4)
        Me.TabPageTubo.Controls.Add(Me.TextBoxTubo5)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo8)
        Me.TabPageTubo.Controls.Add(Me.TextBoxTubo2)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo5)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo4)
        Me.TabPageTubo.Controls.Add(Me.TextBoxTubo1)
        Me.TabPageTubo.Controls.Add(Me.ButtonTuboKan)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo30)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo3)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo2)
        Me.TabPageTubo.Controls.Add(Me.LabelTubo1)
        Me.TabPageTubo.Location = New System.Drawing.Point(4, 4)
        Me.TabPageTubo.Size = New System.Drawing.Size(240, 245)
        Me.TabPageTubo.Text = "坪"
        '
        'ListBoxTubo
        '
        Me.ListBoxTubo.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular)
        Me.ListBoxTubo.Items.Add("尺貫法の面積について")
        Me.ListBoxTubo.Items.Add("単位の基　1坪＝400/121㎡")
        Me.ListBoxTubo.Items.Add("町（ちょう）・・・1町＝10反≒0.99174ha")
        Me.ListBoxTubo.Items.Add("反（たん）・・・1反＝10畝≒9.9174a")
        Me.ListBoxTubo.Items.Add("畝（せ）・・・1畝＝30歩≒0.99174a")
        Me.ListBoxTubo.Items.Add("歩（ぶ）・・・1歩＝1坪≒3.3058㎡")
        Me.ListBoxTubo.Items.Add("坪（つぼ）・・・1坪＝1歩＝10合≒3.3058㎡")
        Me.ListBoxTubo.Items.Add("合（ごう）・・・1合＝10勺≒0.33058㎡")
        Me.ListBoxTubo.Items.Add("勺（しゃく）・・・1勺≒330.58c㎡")
        Me.ListBoxTubo.Items.Add("")
        Me.ListBoxTubo.Items.Add("ha（ヘクタール）・・・1ha＝100a")
        Me.ListBoxTubo.Items.Add("a（アール）・・・1a＝100㎡")
        Me.ListBoxTubo.Items.Add("㎡（平方メートル）・・・1㎡＝10,000c㎡")
        Me.ListBoxTubo.Items.Add("c㎡（平方センチメートル）")
        Me.ListBoxTubo.Items.Add("")
        Me.ListBoxTubo.Items.Add("エーカー（ac）")
        Me.ListBoxTubo.Items.Add("1ac=4,046.9㎡")
        Me.ListBoxTubo.Location = New System.Drawing.Point(2, 192)
        Me.ListBoxTubo.Size = New System.Drawing.Size(236, 50)
        '
        'LabelTubo36
        '
        Me.LabelTubo36.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo36.ForeColor = System.Drawing.Color.Silver
        Me.LabelTubo36.Location = New System.Drawing.Point(126, 40)
        Me.LabelTubo36.Size = New System.Drawing.Size(58, 12)
        '
        'LabelTubo35
        '
        Me.LabelTubo35.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo35.ForeColor = System.Drawing.Color.Silver
        Me.LabelTubo35.Location = New System.Drawing.Point(66, 40)
        Me.LabelTubo35.Size = New System.Drawing.Size(58, 12)
        '
        'LabelTubo34
        '
        Me.LabelTubo34.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo34.ForeColor = System.Drawing.Color.Silver
        Me.LabelTubo34.Location = New System.Drawing.Point(6, 40)
        Me.LabelTubo34.Size = New System.Drawing.Size(58, 12)
        '
        'LabelTubo33
        '
        Me.LabelTubo33.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo33.ForeColor = System.Drawing.Color.Silver
        Me.LabelTubo33.Location = New System.Drawing.Point(126, 26)
        Me.LabelTubo33.Size = New System.Drawing.Size(58, 12)
        '
        'LabelTubo32
        '
        Me.LabelTubo32.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo32.ForeColor = System.Drawing.Color.Silver
        Me.LabelTubo32.Location = New System.Drawing.Point(66, 26)
        Me.LabelTubo32.Size = New System.Drawing.Size(58, 12)
        '
        'LabelTubo31
        '
        Me.LabelTubo31.Font = New System.Drawing.Font("MS UI Gothic", 8.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo31.ForeColor = System.Drawing.Color.Silver
        Me.LabelTubo31.Location = New System.Drawing.Point(6, 26)
        Me.LabelTubo31.Size = New System.Drawing.Size(58, 12)
        '
        'LabelTubo12
        '
        Me.LabelTubo12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo12.Location = New System.Drawing.Point(28, 116)
        Me.LabelTubo12.Size = New System.Drawing.Size(54, 18)
        Me.LabelTubo12.Text = "町   →"
        '
        'LabelTubo11
        '
        Me.LabelTubo11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo11.Location = New System.Drawing.Point(132, 174)
        Me.LabelTubo11.Size = New System.Drawing.Size(22, 16)
        Me.LabelTubo11.Text = "ac"
        '
        'TextBoxTubo6
        '
        Me.TextBoxTubo6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTubo6.Location = New System.Drawing.Point(84, 168)
        Me.TextBoxTubo6.MaxLength = 5
        Me.TextBoxTubo6.Size = New System.Drawing.Size(46, 22)
        Me.TextBoxTubo6.Text = ""
        '
        'LabelTubo10
        '
        Me.LabelTubo10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo10.Location = New System.Drawing.Point(12, 172)
        Me.LabelTubo10.Size = New System.Drawing.Size(70, 18)
        Me.LabelTubo10.Text = "エーカー→"
        '
        'LabelTubo9
        '
        Me.LabelTubo9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo9.Location = New System.Drawing.Point(132, 146)
        Me.LabelTubo9.Size = New System.Drawing.Size(22, 16)
        Me.LabelTubo9.Text = "ha"
        '
        'LabelTubo7
        '
        Me.LabelTubo7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.LabelTubo7.Location = New System.Drawing.Point(198, 118)
        Me.LabelTubo7.Size = New System.Drawing.Size(20, 16)
        Me.LabelTubo7.Text = "反"
        '
        'TextBoxTubo3
        '
        Me.TextBoxTubo3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular)
        Me.TextBoxTubo3.Location = New System.Drawing.Point(84, 112)
        Me.TextBoxTubo3.MaxLength = 5
        Me.TextBoxTubo3.Size = New System.Drawing.Size(46, 22)

    End Sub

End Class
