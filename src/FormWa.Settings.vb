' Keeps the form's settings and era table in two CSV files beside the running module and applies
' them to the controls. At load, VALRARELYomikomi reads nine settings values into SyoSet and ten
' text box values, then sets the matching radio buttons and calls FontSet and ColorSet;
' VALRARELWarekiYomikomi fills the Wareki grid, the Wazi group index and ListBoxWa. The GotFocus
' handlers turn a radio button's caption into a SyoSet value and re-apply fonts or colours at
' once. VALRARELHozon and VALRARELWarekiHozon write the same layouts back, so the field order in
' each reader and writer pair must stay in step.
Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

#Region "FormWa_KeyDown(KeyDownで発生)"

    '****************************************
    '    Summary : フォームで矢印キー,入力確定キーが押されたとき発生
    '         
    '    Return : None         
    '    Argument :  None
    '****************************************

    Private Sub FormWa_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Arrow keys step through the tabs and stop at the first and last tab rather than
        ' wrapping; Enter flips InputPanel.Enabled on each press.
        Select Case e.KeyCode
            Case Keys.Left, Keys.Up
                If TabControlWa.SelectedIndex > 0 Then TabControlWa.SelectedIndex -= 1
            Case Keys.Right, Keys.Down
                If TabControlWa.SelectedIndex < TabControlWa.TabCount - 1 Then TabControlWa.SelectedIndex += 1
            Case Keys.Enter
                InputPanel.Enabled = Not (InputPanel.Enabled)
        End Select
    End Sub
#End Region

#Region "FormWa_Load(Loadで発生)"

    '****************************************
    '    Summary : アプリケーション開始時に発生
    '         
    '    Return : None         
    '    Argument :  None
    '****************************************

    Private Sub FormWa_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Dim DirectrPath As String

        ' The folder of the first module of the executing assembly, so both CSV files are looked
        ' for beside the program and not in the current directory.
        DirectrPath = System.IO.Path.GetDirectoryName( _
                        Reflection.Assembly.GetExecutingAssembly.GetModules()(0).FullyQualifiedName)
        FullFileName(0) = System.IO.Path.Combine(DirectrPath, "VALRAREL4.csv")
        FullFileName(1) = System.IO.Path.Combine(DirectrPath, "VALRAREL4Wareki.csv")

        ' Settings are read before the era table. VALRARELYomikomi also selects the starting tab
        ' from SyoSet(0) and sets fonts and colours.
        VALRARELYomikomi()
        VALRARELWarekiYomikomi()

        ' UpDoFg and the timer are only set after both files have been read, so anything the timer
        ' does sees loaded data.
        UpDoFg = 1
        Timer.Enabled = True

    End Sub
#End Region

#Region "FormWa_Closing(Closingで発生)"

    '****************************************
    '    Summary : アプリケーション終了時に発生、終了時の入力設定(SyoSet(3))にする
    '         
    '    Return : None         
    '    Argument :  None
    '****************************************

    Private Sub FormWa_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        ' On close the values SyoSet(3) and SyoSet(8), as loaded or last chosen by radio button,
        ' are passed to SipSelector.
        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(3), SyoSet(8))
    End Sub
#End Region

#Region "VALRARELYomikomi(アプリケーション開始時)"

    '****************************************
    '    Summary : アプリケーション開始時(VALRAREL4.csvから)和暦・尺貫の読み込み
    '         
    '    Return : None         
    '    Argument : None    
    '****************************************

    Private Sub VALRARELYomikomi()

        ' Any statement that throws is skipped and the next one runs. With a missing file or a
        ' short line, the SyoSet entries and controls that could not be read keep their earlier
        ' values.
        On Error Resume Next

        Dim CsvRp As System.IO.StreamReader
        Dim Csv() As String

        Dim SyoSetRd(1) As String
        Dim SyoSet1() As String
        CsvRp = New System.IO.StreamReader(FullFileName(0))

        'SyoSetRd(0)にWSK4.csvの1行目、SyoSetRd(1)>>2行目と読む
        SyoSetRd(0) = CsvRp.ReadLine
        SyoSetRd(1) = CsvRp.ReadLine

        CsvRp.Close()

        SyoSet1 = Split(SyoSetRd(0), ",")
        'SyoSet(8)にWSK4.csv1行目の各項目を抽出
        SyoSet(0) = SyoSet1(0)
        ' SyoSet(0) is the tab to show at start and is also kept in TabConWaSelInd.
        TabControlWa.SelectedIndex = SyoSet(0)
        TabConWaSelInd = SyoSet(0)
        SyoSet(1) = SyoSet1(1)
        SyoSet(2) = SyoSet1(2)
        SyoSet(3) = SyoSet1(3)
        SyoSet(4) = SyoSet1(4)
        SyoSet(5) = SyoSet1(5)
        SyoSet(6) = SyoSet1(6)
        SyoSet(7) = SyoSet1(7)
        SyoSet(8) = SyoSet1(8)

        'ラジオボタンの設定
        Select Case SyoSet(0)
            Case 1
                RadioButtonSyoki2.Checked = True
            Case 2
                RadioButtonSyoki3.Checked = True
            Case 3
                RadioButtonSyoki4.Checked = True
            Case 4
                RadioButtonSyoki5.Checked = True
            Case 5
                RadioButtonSyoki6.Checked = True
            Case 6
                RadioButtonSyoki7.Checked = True
            Case 7
                RadioButtonSyoki8.Checked = True
            Case Else
                RadioButtonSyoki1.Checked = True

        End Select
        ' Each Select below maps a stored number back to the button whose caption produced it in
        ' the GotFocus handlers. A value without its own Case, such as 0, checks the group's first
        ' button.
        Select Case SyoSet(1)
            Case 3
                RadioButtonSyoki12.Checked = True
            Case 6
                RadioButtonSyoki13.Checked = True
            Case Else
                RadioButtonSyoki11.Checked = True
        End Select
        Select Case SyoSet(2)
            Case 1
                RadioButtonSyoki22.Checked = True
            Case 2
                RadioButtonSyoki23.Checked = True
            Case 4
                RadioButtonSyoki24.Checked = True
            Case 5
                RadioButtonSyoki25.Checked = True
            Case 7
                RadioButtonSyoki26.Checked = True
            Case 8
                RadioButtonSyoki27.Checked = True
            Case Else
                RadioButtonSyoki21.Checked = True
        End Select
        Select Case SyoSet(3)
            Case 1
                RadioButtonSyoki32.Checked = True
            Case 2
                RadioButtonSyoki33.Checked = True
            Case 3
                RadioButtonSyoki34.Checked = True
            Case 4
                RadioButtonSyoki35.Checked = True
            Case 5
                RadioButtonSyoki36.Checked = True
            Case 6
                RadioButtonSyoki37.Checked = True
            Case 7
                RadioButtonSyoki38.Checked = True
            Case 8
                RadioButtonSyoki39.Checked = True
            Case Else
                RadioButtonSyoki31.Checked = True
        End Select
        ' Only 9 and 10 have their own button here, so 8 and any other value check
        ' RadioButtonSyoki2_11.
        Select Case SyoSet(4)
            Case 9
                RadioButtonSyoki2_12.Checked = True
            Case 10
                RadioButtonSyoki2_13.Checked = True
            Case Else
                RadioButtonSyoki2_11.Checked = True
        End Select
        Select Case SyoSet(5)
            Case 9
                RadioButtonSyoki2_22.Checked = True
            Case 10
                RadioButtonSyoki2_23.Checked = True
            Case 11
                RadioButtonSyoki2_24.Checked = True
            Case Else
                RadioButtonSyoki2_21.Checked = True
        End Select

        'ラベル・文字の大きさ設定
        Call FontSet()

        Select Case SyoSet(6)
            Case 1
                RBSet2_32.Checked = True
            Case 2
                RBSet2_33.Checked = True
            Case Else
                RBSet2_31.Checked = True
        End Select
        Select Case SyoSet(7)
            Case 1
                RBSet2_42.Checked = True
            Case 2
                RBSet2_43.Checked = True
            Case Else
                RBSet2_41.Checked = True
        End Select
        ' Any non-zero SyoSet(8) checks RadioButtonSyoki52.
        If SyoSet(8) = 0 Then
            RadioButtonSyoki51.Checked = True
        Else
            RadioButtonSyoki52.Checked = True
        End If
        'ラベル色設定
        Call ColorSet()

        ' The second line fills the ten text boxes in the same order VALRARELHozon writes them.
        Csv = Split(SyoSetRd(1), ",")
        'Textboxに各項目を表示
        TextBoxWa1.Text = Csv(0)
        TextBoxSya1.Text = Csv(1)
        TextBoxSya2.Text = Csv(2)
        TextBoxSya8.Text = Csv(3)
        TextBoxKan1.Text = Csv(4)
        TextBoxKan2.Text = Csv(5)
        TextBoxMasu2.Text = Csv(6)
        TextBoxTubo1.Text = Csv(7)
        TextBoxRi1.Text = Csv(8)
        TextBoxMai1.Text = Csv(9)

    End Sub
#End Region

#Region "VALRARELHozon"

    '****************************************
    '    Summary : (VALRAREL4.csvに)和暦・尺貫入力,設定項目の保存
    '         
    '    Return : None         
    '    Argument : None    
    '****************************************

    Private Sub VALRARELHozon()

        Dim CsvWP As System.IO.StreamWriter

        Try
            ' False overwrites the whole file each time. Unicode encoding is used for the Japanese
            ' text.
            CsvWP = New System.IO.StreamWriter(FullFileName(0), False, System.Text.Encoding.Unicode)

            ' Field order here has to match the split in VALRARELYomikomi.
            CsvWP.WriteLine(SyoSet(0) & "," & SyoSet(1) & "," & SyoSet(2) & "," & SyoSet(3) & "," _
                & SyoSet(4) & "," & SyoSet(5) & "," & SyoSet(6) & "," & SyoSet(7) & "," & SyoSet(8))

            ' The second line holds the same ten text boxes, in the order VALRARELYomikomi reads
            ' them back.
            CsvWP.WriteLine(TextBoxWa1.Text & "," & TextBoxSya1.Text & "," & TextBoxSya2.Text & "," _
                & TextBoxSya8.Text & "," & TextBoxKan1.Text & "," & TextBoxKan2.Text & "," _
                & TextBoxMasu2.Text & "," & TextBoxTubo1.Text & "," & TextBoxRi1.Text & "," _
                & TextBoxMai1.Text)

            CsvWP.Close()

        Catch ex As Exception
            ' Any failure while opening or writing only shows this message; SyoSet and the
            ' controls are not changed.
            MsgBox("和暦・尺貫の保存(VALRAREL4.csv)に失敗しました", MsgBoxStyle.OKOnly, "和暦・尺貫")
        End Try
    End Sub
#End Region

#Region "VALRARELWarekiYomikomi(アプリケーション開始時)"

    '****************************************
    '    Summary : アプリケーション開始時(VALRAREL4Wareki.csvから)和暦の読み込み
    '         
    '    Return : None         
    '    Argument : None    
    '****************************************

    Private Sub VALRARELWarekiYomikomi()

        ' Statements that throw are skipped, so a missing or short file leaves ListBoxWa and the
        ' arrays partly filled rather than stopping the load.
        On Error Resume Next

        Dim CsvWP As System.IO.StreamReader
        Dim Kugiri1 As Integer
        Dim Csv1 As String
        Dim Csv() As String

        CsvWP = New System.IO.StreamReader(FullFileName(1))

        Kugiri1 = 1
        ' The first line is a header. When its field 2 is not empty, fields 1 and 2 joined by a
        ' space become LabelWa10's text, as written by VALRARELWarekiHozon.
        Csv1 = CsvWP.ReadLine
        Csv = Split(Csv1, ",")
        If Csv(2) <> "" Then
            LabelWa10.Text = Csv(1) & " " & Csv(2)
        End If

        ' Wazi(0, 0) starts empty so the first data row differs from it and opens group 1, unless
        ' that row's field 0 is itself empty.
        Wazi(0, 0) = ""
        '行数
        Dim LineCnt As Integer = 1
        Csv1 = CsvWP.ReadLine
        '１行ずつ処理
        ListBoxWa.Items.Clear()

        Do
            Dim HairetuCnt As Integer = 0
            Dim Row1() As String
            ' 引用符を取り除き、タブをカンマに置き換える 
            Csv1 = Csv1.Replace(ControlChars.Quote, "")
            Csv1 = Csv1.Replace(vbTab, ",")

            ' カンマで分割して配列に格納する 
            Row1 = Split(Csv1, ",")
            ' Field 5 becomes a slash date, for example n月m日 becomes n/m.
            Row1(5) = Row1(5).Replace("月", "/")
            Row1(5) = Row1(5).Replace("日", "")
            ' Half-width and full-width underscores in field 7 become line breaks.
            ' VALRARELWarekiHozon turns them back into underscores on save.
            Row1(7) = Row1(7).Replace("_", vbCrLf)
            Row1(7) = Row1(7).Replace("＿", vbCrLf)
            ' Each field goes into Wareki(field number, row).
            For Each Field As String In Row1

                Wareki(HairetuCnt, LineCnt) = Field
                HairetuCnt += 1

            Next

            ' A new Wazi entry starts only when field 0 differs from the last recorded group. Each
            ' entry keeps that first row's fields 0, 3 and 5. For rows whose field 0 is A, A, B,
            ' entries 1 and 2 get A from row 1 and B from row 3, and Kugiri1 ends at 3.
            If (Wazi(0, Kugiri1 - 1) <> Wareki(0, LineCnt)) Then
                Wazi(0, Kugiri1) = Wareki(0, LineCnt)
                Wazi(1, Kugiri1) = Wareki(3, LineCnt)
                Wazi(2, Kugiri1) = Wareki(5, LineCnt)
                Kugiri1 += 1
            End If

            ' The list shows fields 1 and 2 for each row, so list position n minus 1 matches
            ' Wareki row n.
            ListBoxWa.Items.Add(Wareki(1, LineCnt) & " " & Wareki(2, LineCnt))

            LineCnt += 1
            Csv1 = CsvWP.ReadLine

        Loop Until Csv1 Is Nothing Or LineCnt > 260
        CsvWP.Close()

        ' LineCnt is now one past the last row. The last row's field 4 becomes the current year,
        ' and field 5 of the row after it becomes today's month/day. The same pair fills Wazi slot
        ' Kugiri1, one past the last group.
        Wareki(4, LineCnt - 1) = Year(Today())
        Wareki(5, LineCnt) = Month(Today()) & "/" & Microsoft.VisualBasic.Day(Today())
        Wazi(1, Kugiri1) = Wareki(4, LineCnt - 1)
        Wazi(2, Kugiri1) = Wareki(5, LineCnt)
        ListBoxWa.TopIndex = 0
        ListBoxWa.SelectedIndex = 0

    End Sub
#End Region

#Region "VALRARELWarekiHozon(和暦保存ボタンクリックで)"

    '****************************************
    '    Summary : 和暦保存ボタンクリックで(VALRAREL4Wareki.csvに)和暦データの保存
    '         
    '    Return : None         
    '    Argument : None    
    '****************************************

    Private Sub VALRARELWarekiHozon()

        ' Apart from the open check just below, errors are skipped, so a failing row write does
        ' not stop the loop or the label update.
        On Error Resume Next

        Dim CsvWP As System.IO.StreamWriter
        Dim LineCnt As Integer = 1
        Dim CsvWarekiTmp As String

        CsvWP = New System.IO.StreamWriter(FullFileName(1), False, System.Text.Encoding.Unicode)
        ' A file that cannot be opened for writing ends the save before the header is written.
        If Err.Number <> 0 Then
            MsgBox("和暦の保存(VALRAREL4Wareki.csv)に失敗しました", MsgBoxStyle.OKOnly, "和暦の保存")
            Exit Sub
        End If
        ' The header line is "和暦データ", "和暦データを更新" and the time of this save. On the next
        ' load, fields 1 and 2 of this line become the label text.
        CsvWP.WriteLine("和暦データ" & "," & "和暦データを更新" & "," & Now)

        Do
            ' CR becomes an underscore and LF is dropped, so each CrLf made at load is written
            ' back as one underscore and the row stays on one line.
            CsvWarekiTmp = Wareki(7, LineCnt).Replace(vbCr, "_")
            CsvWarekiTmp = CsvWarekiTmp.Replace(vbLf, "")
            CsvWP.WriteLine(Wareki(0, LineCnt) & "," & Wareki(1, LineCnt) & "," _
                & Wareki(2, LineCnt) & "," & Wareki(3, LineCnt) & "," & Wareki(4, LineCnt) & "," _
                & Wareki(5, LineCnt) & "," & Wareki(6, LineCnt) & "," & CsvWarekiTmp)

            LineCnt += 1
        Loop Until Wareki(0, LineCnt) Is Nothing Or LineCnt > 260

        CsvWP.Close()

        ' The label shows the same text as the header's fields 1 and 2.
        LabelWa10.Text = "和暦データを更新 " & Now
        ' The save button is hidden after a save.
        ButtonWarekiHoz.Visible = False

    End Sub
#End Region

#Region "14radiobuttonSyoki(GotFocusで発生)"

    '****************************************
    '    Summary : 初期設定ラジオボタンがフォーカスを受けたとき
    '         
    '    Return : None         
    '    Argument : ByVal sender As System.Object, ByVal e As System.EventArgs    
    '****************************************

    Private Sub RadioButtonSyoki_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSyoki1.GotFocus, RadioButtonSyoki2.GotFocus, RadioButtonSyoki3.GotFocus, RadioButtonSyoki5.GotFocus, RadioButtonSyoki6.GotFocus, RadioButtonSyoki7.GotFocus, RadioButtonSyoki8.GotFocus, RadioButtonSyoki23.GotFocus, RadioButtonSyoki22.GotFocus, RadioButtonSyoki11.GotFocus, RadioButtonSyoki13.GotFocus, RadioButtonSyoki12.GotFocus, RadioButtonSyoki21.GotFocus, RadioButtonSyoki34.GotFocus, RadioButtonSyoki37.GotFocus, RadioButtonSyoki39.GotFocus, RadioButtonSyoki38.GotFocus, RadioButtonSyoki36.GotFocus, RadioButtonSyoki35.GotFocus, RadioButtonSyoki31.GotFocus, RadioButtonSyoki33.GotFocus, RadioButtonSyoki32.GotFocus, RadioButtonSyoki27.GotFocus, RadioButtonSyoki26.GotFocus, RadioButtonSyoki25.GotFocus, RadioButtonSyoki24.GotFocus, RadioButtonSyoki4.GotFocus, RadioButtonSyoki51.GotFocus, RadioButtonSyoki52.GotFocus
        ' The setting is chosen by the button's caption, so a changed caption no longer updates
        ' SyoSet. The numbers must match the Selects in VALRARELYomikomi; for example "かな記号" gives
        ' SyoSet(1) = 3, which checks RadioButtonSyoki12 on the next load.
        Dim Syoki As String = CType(sender, System.Windows.Forms.RadioButton).Text
        Select Case Syoki
            Case "和暦"
                ' SyoSet(0) is also the tab index used at start, so these values run from 0 upward
                ' in tab order.
                SyoSet(0) = 0
            Case "尺"
                SyoSet(0) = 1
            Case "貫"
                SyoSet(0) = 2
            Case "升"
                SyoSet(0) = 3
            Case "坪"
                SyoSet(0) = 4
            Case "里"
                SyoSet(0) = 5
            Case "マイル"
                SyoSet(0) = 6
            Case "時刻"
                SyoSet(0) = 7
            Case "保存"
                SyoSet(0) = 8

            Case "数なし"
                SyoSet(1) = 0
            Case "かな記号"
                SyoSet(1) = 3
            Case "ローマ字記号"
                SyoSet(1) = 6

            Case "漢なし"
                SyoSet(2) = 0
            Case "かな変換"
                SyoSet(2) = 1
            Case "かな無変換"
                SyoSet(2) = 2
            Case "ローマ字変換"
                SyoSet(2) = 4
            Case "ローマ字無変換"
                SyoSet(2) = 5
            Case "手書き検索"
                SyoSet(2) = 7
            Case "手書き入力"
                SyoSet(2) = 8

            ' SyoSet(3) and SyoSet(8) are the two values passed to SipSelector when the form
            ' closes.
            Case "終なし"
                SyoSet(3) = 0
            Case "かな変"
                SyoSet(3) = 1
            Case "かな無変"
                SyoSet(3) = 2
            Case "かな記"
                SyoSet(3) = 3
            Case "ローマ変"
                SyoSet(3) = 4
            Case "ローマ無変"
                SyoSet(3) = 5
            Case "ローマ記"
                SyoSet(3) = 6
            Case "手書検索"
                SyoSet(3) = 7
            Case "手書入力"
                SyoSet(3) = 8
            Case "古"
                SyoSet(8) = 0
            Case "新"
                SyoSet(8) = 1
        End Select
    End Sub
#End Region

#Region "2RadiobuttonS2(GotFocusで発生)"

    '****************************************
    '    Summary : ラベル行間隔ラジオボタンがフォーカスを受けたとき
    '         
    '    Return : None         
    '    Argument : ByVal sender As System.Object, ByVal e As System.EventArgs    
    '****************************************

    Private Sub RadioButtonSyoki2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonSyoki2_21.GotFocus, RadioButtonSyoki2_23.GotFocus, RadioButtonSyoki2_22.GotFocus, RadioButtonSyoki2_13.GotFocus, RadioButtonSyoki2_12.GotFocus, RadioButtonSyoki2_11.GotFocus, RadioButtonSyoki2_24.GotFocus
        ' The caption with a trailing period sets SyoSet(4) and the one without sets SyoSet(5);
        ' for example "9pt." gives SyoSet(4) = 9 and "9pt" gives SyoSet(5) = 9.
        Dim Syoki As String = CType(sender, System.Windows.Forms.RadioButton).Text
        Select Case Syoki

            Case "8pt."
                SyoSet(4) = 8
            Case "9pt."
                SyoSet(4) = 9
            Case "10pt."
                SyoSet(4) = 10

            Case "8pt"
                SyoSet(5) = 8
            Case "9pt"
                SyoSet(5) = 9
            Case "10pt"
                SyoSet(5) = 10
            Case "11pt"
                SyoSet(5) = 11

        End Select
        ' The new size is applied at once, not only on the next start.
        Call FontSet()
    End Sub
#End Region

#Region "FontSet(RadioButtonSyoki2_GotFocus, VALRARELYomikomi)"

    '****************************************
    '    Summary : ラベル,リストボックス,テキストボックスのフォントの大きさを設定する
    '         
    '    Return : None         
    '    Argument : None    
    '****************************************

    Private Sub FontSet()
        ' A new Font is built for each control on every call. SyoSet(4) sizes the three labels.
        LabelWa6.Font = New Font("MS UI Gothic", SyoSet(4), FontStyle.Regular)
        LabelWa7.Font = New Font("MS UI Gothic", SyoSet(4), FontStyle.Regular)
        LabelWa8.Font = New Font("MS UI Gothic", SyoSet(4), FontStyle.Regular)
        ' SyoSet(5) sizes every list box and text box here.
        ListBoxWa.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        TextBoxWa3.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxSya.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxKan.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxMasu.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxTubo.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxRi.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxMai.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxToki1.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxToki2.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        ListBoxToki3.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        TextBoxSou.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)
        TextBoxTyo.Font = New Font("MS UI Gothic", SyoSet(5), FontStyle.Regular)

    End Sub
#End Region

#Region "Set2RadioButtonColor_GotFocus(GotFocus, ColorSet)"

    '****************************************
    '    Summary : ラベル色設定ラジオボタンがフォーカスを受けたとき
    '         
    '    Return : None         
    '    Argument : ByVal sender As System.Object, ByVal e As System.EventArgs
    '****************************************

    Private Sub RBSet2_Color_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RBSet2_41.GotFocus, RBSet2_43.GotFocus, RBSet2_42.GotFocus, RBSet2_31.GotFocus, RBSet2_33.GotFocus, RBSet2_32.GotFocus
        ' Captions "31" to "33" set SyoSet(6) and "41" to "43" set SyoSet(7), each to 0, 1 or 2 in
        ' order; ColorSet then applies the colour at once.
        Dim Syoki As String = CType(sender, System.Windows.Forms.RadioButton).Text
        Select Case Syoki

            Case "31"
                SyoSet(6) = 0
            Case "32"
                SyoSet(6) = 1
            Case "33"
                SyoSet(6) = 2
            Case "41"
                SyoSet(7) = 0
            Case "42"
                SyoSet(7) = 1
            Case "43"
                SyoSet(7) = 2

        End Select
        Call ColorSet()
    End Sub
#End Region

#Region "ColorSet(RBSet2_Color_GotFocus, VALRARELYomikomi)"

    '****************************************
    '    Summary :  ラベルの色を設定する
    '         
    '    Return : None         
    '    Argument : None    
    '****************************************

    Private Sub ColorSet()
        Dim StrAC As Color

        ' 1 gives red, 2 black, and 0 or any other value light coral. These colours go to the
        ' label of each tab group that ends in 30 and to the two LabelSyoki labels.
        Select Case SyoSet(6)
            Case 1
                StrAC = System.Drawing.Color.Red
            Case 2
                StrAC = System.Drawing.Color.Black
            Case Else
                StrAC = System.Drawing.Color.LightCoral
        End Select
        LabelWa10.ForeColor = StrAC
        LabelSya30.ForeColor = StrAC
        LabelKan30.ForeColor = StrAC
        LabelMasu30.ForeColor = StrAC
        LabelTubo30.ForeColor = StrAC
        LabelRi30.ForeColor = StrAC
        LabelMai30.ForeColor = StrAC
        LabelToki30.ForeColor = StrAC
        LabelSyoki2.ForeColor = StrAC
        LabelSyoki2_2.ForeColor = StrAC

        ' The second set of labels, numbered 31 to 36 per tab, gets gray for 1, black for 2 and
        ' silver otherwise.
        Select Case SyoSet(7)
            Case 1
                StrAC = System.Drawing.Color.Gray
            Case 2
                StrAC = System.Drawing.Color.Black
            Case Else
                StrAC = System.Drawing.Color.Silver
        End Select
        LabelSya31.ForeColor = StrAC
        LabelSya32.ForeColor = StrAC
        LabelSya33.ForeColor = StrAC
        LabelSya34.ForeColor = StrAC
        LabelSya35.ForeColor = StrAC
        LabelSya36.ForeColor = StrAC
        LabelKan31.ForeColor = StrAC
        LabelKan32.ForeColor = StrAC
        LabelKan33.ForeColor = StrAC
        LabelKan34.ForeColor = StrAC
        LabelKan35.ForeColor = StrAC
        LabelKan36.ForeColor = StrAC
        LabelMasu31.ForeColor = StrAC
        LabelMasu32.ForeColor = StrAC
        LabelMasu33.ForeColor = StrAC
        LabelMasu34.ForeColor = StrAC
        LabelMasu35.ForeColor = StrAC
        LabelMasu36.ForeColor = StrAC
        LabelTubo31.ForeColor = StrAC
        LabelTubo32.ForeColor = StrAC
        LabelTubo33.ForeColor = StrAC
        LabelTubo34.ForeColor = StrAC
        LabelTubo35.ForeColor = StrAC
        LabelTubo36.ForeColor = StrAC
        LabelRi31.ForeColor = StrAC
        LabelRi32.ForeColor = StrAC
        LabelRi33.ForeColor = StrAC
        LabelRi34.ForeColor = StrAC
        LabelRi35.ForeColor = StrAC
        LabelRi36.ForeColor = StrAC
        LabelMai31.ForeColor = StrAC
        LabelMai32.ForeColor = StrAC
        LabelMai33.ForeColor = StrAC
        LabelMai34.ForeColor = StrAC
        LabelMai35.ForeColor = StrAC
        LabelMai36.ForeColor = StrAC
    End Sub
#End Region

End Class
