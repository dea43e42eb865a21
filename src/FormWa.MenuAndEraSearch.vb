' Turns menu picks, button presses and focus changes on FormWa into tab switches, control
' resizing, era-table searches and updates to the soft input panel. MenuItem_Click chooses its
' action by comparing the clicked item's caption text with fixed captions. The GotFocus handlers
' set up the soft input panel and record a group number in the shared field UpDoFg. The kana
' buttons and the free-text search both go through ButtonWareki, which scans rows 1 to 249 of the
' Wareki array. Setting ListBoxWa.SelectedIndex there raises ListBoxWa_SelectedIndexChanged, which
' fills the detail labels and writes any edited note text back into Wareki. NanNenTuki turns two
' month/day date strings into a "years/months" span.
Imports VALRAREL.PPCImeSetup
Imports System.Math
Partial Public Class FormWa
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' One handler serves every menu item listed and branches on the caption, not on the sender's
    ''' identity, so renaming a caption in the designer silently drops that item out of every case.
    ''' </summary>
    Private Sub MenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuItemWa.Click, MIList.Click, MIEnd.Click, MIVer.Click, MIWaWaYom.Click, MIWaWaHoz.Click, MISou.Click, MITyo.Click, MenuItemSya.Click, MenuItemKan.Click, MenuItemMasu.Click, MenuItemTubo.Click, MenuItemRi.Click, MenuItemMai.Click, MenuItemToki.Click, MenuItemSet1.Click, MenuItemSet2.Click
        Dim AgeMen As String '上位メニュー
        Dim MenuItemI As MenuItem '上位メニュー取得用
        Dim Response As MsgBoxResult

        MenuItemI = CType(sender, MenuItem)
        AgeMen = MenuItemI.Text
        Select Case AgeMen
            Case "和暦"
                ' Each caption maps to a fixed tab index, so the order 0 to 11 here must match the
                ' page order in TabControlWa.
                TabControlWa.SelectedIndex = 0
            Case "尺"
                TabControlWa.SelectedIndex = 1
            Case "貫"
                TabControlWa.SelectedIndex = 2
            Case "升"
                TabControlWa.SelectedIndex = 3
            Case "坪"
                TabControlWa.SelectedIndex = 4
            Case "里"
                TabControlWa.SelectedIndex = 5
            Case "マイル"
                TabControlWa.SelectedIndex = 6
            Case "時刻"
                TabControlWa.SelectedIndex = 7
            Case "設定①"
                TabControlWa.SelectedIndex = 8
            Case "設定②"
                TabControlWa.SelectedIndex = 9
            Case "操作と注意事項"
                TabControlWa.SelectedIndex = 10
            Case "著作権"
                TabControlWa.SelectedIndex = 11

            ' Each case resizes the list or text box on the current tab, and a second click undoes
            ' the first; DisplyFg picks which of two sets of coordinates is used.
            Case "リスト"
                If DisplyFg = True Then
                    Select Case TabControlWa.SelectedIndex
                        Case 0
                            ' The current Y position tells which state the box is in: at Y 188 it
                            ' is moved up to 140 and made 104 high, otherwise it goes back to 188
                            ' and 56 high, so its bottom edge stays at 244 both ways.
                            If 140 < TextBoxWa3.Location.Y Then '140=Y
                                TextBoxWa3.Location = New Point(2, 140)
                                TextBoxWa3.Size = New System.Drawing.Size(236, 104)
                            Else
                                TextBoxWa3.Location = New Point(2, 188)
                                TextBoxWa3.Size = New System.Drawing.Size(236, 56)
                            End If
                        Case 1
                            ' Same two-state toggle: at Y 182 the list grows to fill 4..240, and
                            ' at Y 4 it shrinks back to 182 with height 58, again ending at 240.
                            If 4 < ListBoxSya.Location.Y Then
                                ListBoxSya.Location = New Point(2, 4)
                                ListBoxSya.Size = New System.Drawing.Size(236, 236)
                            Else
                                ListBoxSya.Location = New Point(2, 182)
                                ListBoxSya.Size = New System.Drawing.Size(236, 58)
                            End If
                        Case 2
                            If 4 < ListBoxKan.Location.Y Then
                                ListBoxKan.Location = New Point(2, 4)
                                ListBoxKan.Size = New System.Drawing.Size(236, 236)
                            Else
                                ListBoxKan.Location = New Point(2, 182)
                                ListBoxKan.Size = New System.Drawing.Size(236, 58)
                            End If
                        Case 3
                            If 4 < ListBoxMasu.Location.Y Then
                                ListBoxMasu.Location = New Point(2, 4)
                                ListBoxMasu.Size = New System.Drawing.Size(236, 236)
                            Else
                                ' The heights differ from tab to tab, so the shrunk and grown
                                ' bottoms are not always equal (192+50 is 242, while 4+236 is
                                ' 240).
                                ListBoxMasu.Location = New Point(2, 192)
                                ListBoxMasu.Size = New System.Drawing.Size(236, 50)
                            End If
                        Case 4
                            If 4 < ListBoxTubo.Location.Y Then
                                ListBoxTubo.Location = New Point(2, 4)
                                ListBoxTubo.Size = New System.Drawing.Size(236, 236)
                            Else
                                ListBoxTubo.Location = New Point(2, 196)
                                ListBoxTubo.Size = New System.Drawing.Size(236, 44)
                            End If
                        Case 5
                            If 4 < ListBoxRi.Location.Y Then
                                ListBoxRi.Location = New Point(2, 4)
                                ListBoxRi.Size = New System.Drawing.Size(236, 236)
                            Else
                                ListBoxRi.Location = New Point(2, 182)
                                ListBoxRi.Size = New System.Drawing.Size(236, 58)
                            End If
                        Case 6
                            If 4 < ListBoxMai.Location.Y Then
                                ListBoxMai.Location = New Point(2, 4)
                                ListBoxMai.Size = New System.Drawing.Size(236, 236)
                            Else
                                ListBoxMai.Location = New Point(2, 182)
                                ListBoxMai.Size = New System.Drawing.Size(236, 58)
                            End If
                        Case 7
                            If 4 < ListBoxToki3.Location.Y Then
                                ListBoxToki3.Location = New Point(2, 4)
                                ListBoxToki3.Size = New System.Drawing.Size(236, 236)
                            Else
                                ListBoxToki3.Location = New Point(2, 194)
                                ListBoxToki3.Size = New System.Drawing.Size(236, 44)
                            End If
                        ' Tabs 8 to 11 have no list to resize, so only a notice is shown.
                        Case Else
                            Response = MsgBox("このページでは説明はありません", MsgBoxStyle.OKOnly, "説明")
                    End Select

                Else
                    'リストを表示した後の大きさの移動（アクティベーション）を行う
                    Select Case TabControlWa.SelectedIndex
                        Case 0

                            ' This branch tests X instead of Y: the compact box sits at X 240, so
                            ' X above 4 means it is compact and it is widened to 316 at (2,118);
                            ' otherwise it returns to the narrow spot at (240,68).
                            If 4 < TextBoxWa3.Location.X Then
                                TextBoxWa3.Location = New Point(2, 118)
                                TextBoxWa3.Size = New System.Drawing.Size(316, 44)
                            Else
                                TextBoxWa3.Location = New Point(240, 68)
                                TextBoxWa3.Size = New System.Drawing.Size(78, 92)
                            End If
                        Case 1
                            ' The grown position has Y 2, so 4 < Y is true only while the list is
                            ' compact; e.g. at (166,88) with height 74 it becomes (2,2) with
                            ' height 160, keeping its bottom at 162.
                            If 4 < ListBoxSya.Location.Y Then
                                ListBoxSya.Location = New Point(2, 2)
                                ListBoxSya.Size = New System.Drawing.Size(316, 160)
                            Else
                                ListBoxSya.Location = New Point(166, 88)
                                ListBoxSya.Size = New System.Drawing.Size(152, 74)
                            End If
                        Case 2
                            If 4 < ListBoxKan.Location.Y Then
                                ListBoxKan.Location = New Point(2, 2)
                                ListBoxKan.Size = New System.Drawing.Size(316, 160)
                            Else
                                ListBoxKan.Location = New Point(166, 100)
                                ListBoxKan.Size = New System.Drawing.Size(152, 62)
                            End If
                        Case 3
                            If 4 < ListBoxMasu.Location.Y Then
                                ListBoxMasu.Location = New Point(2, 2)
                                ListBoxMasu.Size = New System.Drawing.Size(316, 160)
                            Else
                                ListBoxMasu.Location = New Point(136, 122)
                                ListBoxMasu.Size = New System.Drawing.Size(182, 38)
                            End If
                        Case 4
                            If 4 < ListBoxTubo.Location.Y Then
                                ListBoxTubo.Location = New Point(2, 2)
                                ListBoxTubo.Size = New System.Drawing.Size(316, 160)
                            Else
                                ListBoxTubo.Location = New Point(180, 76)
                                ListBoxTubo.Size = New System.Drawing.Size(138, 86)
                            End If
                        Case 5
                            If 4 < ListBoxRi.Location.Y Then
                                ListBoxRi.Location = New Point(2, 2)
                                ListBoxRi.Size = New System.Drawing.Size(316, 160)
                            Else
                                ListBoxRi.Location = New Point(180, 74)
                                ListBoxRi.Size = New System.Drawing.Size(138, 86)
                            End If
                        Case 6
                            If 4 < ListBoxMai.Location.Y Then
                                ListBoxMai.Location = New Point(2, 2)
                                ListBoxMai.Size = New System.Drawing.Size(316, 160)
                            Else
                                ListBoxMai.Location = New Point(212, 62)
                                ListBoxMai.Size = New System.Drawing.Size(104, 98)
                            End If
                        Case 7
                            If 4 < ListBoxToki3.Location.Y Then
                                ListBoxToki3.Location = New Point(2, 2)
                                ListBoxToki3.Size = New System.Drawing.Size(316, 160)
                            Else
                                ListBoxToki3.Location = New Point(198, 50)
                                ListBoxToki3.Size = New System.Drawing.Size(120, 110)
                            End If
                        Case Else
                            Response = MsgBox("このページでは説明はありません", MsgBoxStyle.OKOnly, "説明")
                    End Select
                End If

            Case "和暦の読込(VALRAREL4Wareki.csv)"
                ' The load runs only on Yes.
                Response = MsgBox("VALRAREL4Wareki.csvを読込みます", MsgBoxStyle.YesNo, "和暦の読込")
                If Response = MsgBoxResult.Yes Then
                    VALRARELWarekiYomikomi()  '和暦読込
                End If

            ' Saving follows the same Yes-only confirmation as loading.
            Case "和暦の保存(VALRAREL4Wareki.csv)"
                Response = MsgBox("VALRAREL4Wareki.csvを保存します", MsgBoxStyle.YesNo, "和暦の保存")
                If Response = MsgBoxResult.Yes Then
                    VALRARELWarekiHozon()  '和暦保存
                End If

            ' Close runs only after a Yes; No leaves the form open.
            Case "終了"
                Response = MsgBox("和暦・尺貫を終了します", MsgBoxStyle.YesNo, "和暦・尺貫")
                If Response = MsgBoxResult.Yes Then
                    Close()
                End If

            ' Only shows a fixed information box; no state changes.
            Case "バージョン情報"
                Response = MsgBox("和暦・尺貫 v4.5.1 cf1" & vbCrLf &
                                    "作成 2012年04月30日" & vbCrLf &
                                    ".NET Compact Framework 1.0版", MsgBoxStyle.OKOnly, "バージョン情報")
        End Select
    End Sub

    ''' <summary>
    ''' All text boxes in this group share one handler that sets up the soft input panel and then
    ''' records group 1 in UpDoFg.
    ''' </summary>
    Private Sub UpDoFg1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSya1.GotFocus, TextBoxTubo1.GotFocus, TextBoxMasu1.GotFocus, TextBoxWa1.GotFocus, TextBoxMai1.GotFocus, TextBoxRi1.GotFocus, TextBoxKan1.GotFocus, TextBoxSya2.GotFocus, TextBoxKan2.GotFocus, TextBoxSya8.GotFocus
        Dim IMEObj As New PPCImeSetup
        ' SipSelector gets SyoSet(1) and SyoSet(8) here, and the search path in ButtonA_Click
        ' passes SyoSet(2) instead.
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 1

    End Sub
    ''' <summary>
    ''' Same panel setup as UpDoFg1; the only difference is the group number 2 stored in UpDoFg.
    ''' </summary>
    Private Sub UpDoFg2(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TextBoxRi4.GotFocus, TextBoxMasu2.GotFocus, TextBoxMasu3.GotFocus, TextBoxWa2.GotFocus, TextBoxSya3.GotFocus, TextBoxTubo2.GotFocus, TextBoxMai2.GotFocus, TextBoxRi2.GotFocus, TextBoxRi3.GotFocus, TextBoxKan3.GotFocus, TextBoxKan4.GotFocus, TextBoxSya4.GotFocus, TextBoxSya5.GotFocus

        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 2
    End Sub
    ''' <summary>
    ''' Shares group number 2 with the text boxes above but turns the input panel off instead of
    ''' configuring it.
    ''' </summary>
    Private Sub UpDoFg2ListBoxWa(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ListBoxWa.GotFocus
        'Listwaのgotfocusでは文字入力させない
        InputPanel.Enabled = False
        UpDoFg = 2
    End Sub
    ''' <summary>
    ''' UpDoFg3 to UpDoFg8 repeat the same panel setup, and each one differs only in the number
    ''' written to UpDoFg (3 through 8) for its listed text boxes.
    ''' </summary>
    Private Sub UpDoFg3(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSya6.GotFocus, TextBoxSya7.GotFocus, TextBoxTubo4.GotFocus, TextBoxTubo3.GotFocus, TextBoxRi5.GotFocus, TextBoxMasu4.GotFocus, TextBoxMai3.GotFocus, TextBoxKan5.GotFocus, TextBoxKan6.GotFocus
        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 3
    End Sub
    Private Sub UpDoFg4(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTubo5.GotFocus, TextBoxSya9.GotFocus, TextBoxRi6.GotFocus, TextBoxMasu5.GotFocus, TextBoxKan7.GotFocus
        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 4
    End Sub
    Private Sub UpDoFg5(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxTubo6.GotFocus, TextBoxMasu6.GotFocus, TextBoxKan8.GotFocus
        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 5
    End Sub
    Private Sub UpDoFg6(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMasu7.GotFocus, TextBoxKan9.GotFocus
        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 6
    End Sub
    Private Sub UpDoFg7(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMasu8.GotFocus
        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 7
    End Sub
    Private Sub UpDoFg8(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxMasu9.GotFocus
        Dim IMEObj As New PPCImeSetup
        IMEObj.SipSelector(SyoSet(1), SyoSet(8))
        InputPanel.Enabled = True
        UpDoFg = 8
    End Sub

    ''' <summary>
    ''' Clicking an empty area of a tab page hides the soft input panel.
    ''' </summary>
    Private Sub TabPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _
        TabPageSya.Click, TabPageMasu.Click, TabPageKan.Click, TabPageToki.Click, _
        TabPageTubo.Click, TabPageSet1.Click, TabPageSet2.Click, TabPageRi.Click, _
        TabPageMai.Click
        InputPanel.Enabled = False
        ' Giving focus to the form takes it away from any text box, so a GotFocus handler will
        ' fire again when the user next taps a field.
        Me.Focus()
    End Sub

    ''' <summary>
    ''' The button caption picks the kana row to search, or it opens the free-text search.
    ''' </summary>
    Private Sub ButtonA_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles _
                ButtonMa.Click, ButtonHa.Click, ButtonSa.Click, ButtonKen.Click, _
                ButtonA.Click, ButtonKa.Click, ButtonTa.Click, ButtonNaYaRaWa.Click

        ' The panel is turned off first, so each kana button leaves it hidden, and the search case
        ' turns it back on only while its input box is open.
        InputPanel.Enabled = False
        Dim IMEObj As PPCImeSetup
        Select Case CType(eventSender, System.Windows.Forms.Button).Text
            Case "あ"
                ButtonWareki(1)
            Case "か"
                ButtonWareki(2)
            Case "さ"
                ButtonWareki(3)
            Case "た"
                ButtonWareki(4)
            Case "は"
                ' No button here uses index 5; the "他" button passes 8, whose string covers the な,
                ' や, ら and わ rows together.
                ButtonWareki(6)
            Case "ま"
                ButtonWareki(7)
            Case "他"
                ButtonWareki(8)
            Case "検索"
                IMEObj = New PPCImeSetup
                ' The search uses SyoSet(2) rather than SyoSet(1), so the panel can be set up
                ' differently for free text.
                IMEObj.SipSelector(SyoSet(2), SyoSet(8))
                InputPanel.Enabled = True
                ' KenStr holds the last search text and fills the input box as its default, so the
                ' previous query can be repeated with one tap.
                Dim KenSin As String = InputBox("入力欄をクリックして文字列を入力", "和暦（検索）", KenStr, -1, -1)
                InputPanel.Enabled = False
                ' An empty or cancelled input returns "", so no search runs and KenStr keeps its
                ' old value.
                If Not KenSin = "" Then
                    KenStr = KenSin
                    ButtonWareki(11, KenSin)
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Turns an index into a search string: 1 to 8 map to kana rows, 11 uses kstr. It then walks
    ''' the era table and offers each match in a Yes/No/Cancel box. It sets UpDoFg to 2 on entry,
    ''' the same value as ListBoxWa's focus handler.
    ''' </summary>
    Private Sub ButtonWareki(ByRef index As Short, Optional ByVal kstr As String = "")
        UpDoFg = 2
        Dim moji As String '検索文字
        Select Case index
            Case 1
                moji = "あいうえお"
            Case 2
                moji = "かきくけこがぎぐげご"
            Case 3
                moji = "さしすせそざじずぜぞ"
            Case 4
                moji = "たちつてとだぢづでど"
            Case 6
                moji = "はひふへほばびぶべぼ"
            Case 7
                moji = "まみむめも"
            Case 8
                moji = "なにぬねのやゆよらりるれろわをん"
            ' Index 11 is the free-text search, and kstr is only read in this case.
            Case 11
                moji = kstr
            Case Else
                moji = ""
        End Select

        Dim I As Short '和暦行
        Dim Response As MsgBoxResult '応答
        ' Rows run from 1 to 249. For a kana row, a row matches when the first character of column
        ' 2 is any character in moji; for example, index 2 matches a column 2 that starts with
        ' "げ". Index 11 skips that first-character test, and a match needs moji to appear as a
        ' substring of column 0, 1, 2, 6 or 7.
        For I = 1 To 249
            '条件に合っている場合
            If ((11 <> index) And (0 < InStr(moji, Mid(Wareki(2, I), 1, 1))) _
            Or 0 < InStr(Wareki(0, I), moji) Or 0 < InStr(Wareki(1, I), moji) _
            Or 0 < InStr(Wareki(2, I), moji) Or 0 < InStr(Wareki(6, I), moji) _
            Or 0 < InStr(Wareki(7, I), moji)) Then
                ' A kana search shows only columns 0, 1 and 2, while a text search also shows the
                ' range in columns 3 and 4 and the texts in columns 6 and 7.
                If index <> 11 Then
                    Response = MsgBox(Wareki(0, I) & "時代" & vbCrLf _
                                & Wareki(1, I) & " " & Wareki(2, I), MsgBoxStyle.YesNoCancel, "年号  " & moji & " の検索")
                Else
                    Response = MsgBox(Wareki(0, I) & "時代" & vbCrLf _
                                & Wareki(1, I) & " " & Wareki(2, I) & " " _
                                & Wareki(3, I) & "～" & Wareki(4, I) & vbCrLf _
                                & Wareki(6, I) & vbCrLf & Wareki(7, I), MsgBoxStyle.YesNoCancel, moji & " の検索")
                End If

                ' Yes jumps to the row and stops, No goes on to the next match, and Cancel stops
                ' without moving.
                Select Case Response
                    Case MsgBoxResult.Yes
                        ' Table rows start at 1 but list items start at 0, so row 1 is item 0.
                        ' Setting SelectedIndex raises ListBoxWa_SelectedIndexChanged, which
                        ' updates the labels.
                        ListBoxWa.TopIndex = I - 1
                        ListBoxWa.SelectedIndex = I - 1
                        Exit For
                    Case MsgBoxResult.No
                    Case MsgBoxResult.Cancel
                        Exit For
                End Select
            End If
        Next
        ' After a full pass the For counter ends at 250, while Exit For on Yes or Cancel leaves it
        ' at 249 or less, so the finished message appears only when the scan ran to the end.
        If 250 <= I Then
            Response = MsgBox(moji & " の検索が終了しました", MsgBoxStyle.OKOnly, "検索")
        End If
    End Sub

    Private Sub ListBoxWa_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBoxWa.SelectedIndexChanged
        ' The list index plus 1 gives the Wareki row, the same offset ButtonWareki undoes.
        LabelWa6.Text = Wareki(0, ListBoxWa.SelectedIndex + 1) & " 時代"
        ' The year count is end minus start plus 1 (columns 4 and 3), so a start of 10 and an end
        ' of 12 gives 3. The start month/day comes from this row's column 5, and the end month/day
        ' from the next row's column 5.
        LabelWa7.Text = Wareki(1, ListBoxWa.SelectedIndex + 1) & " " &
               CType(Wareki(4, ListBoxWa.SelectedIndex + 1), Double) - CType(Wareki(3, ListBoxWa.SelectedIndex + 1), Double) + 1 & "年まで " &
               Wareki(3, ListBoxWa.SelectedIndex + 1) & "/" & Wareki(5, ListBoxWa.SelectedIndex + 1) & "～" &
               Wareki(4, ListBoxWa.SelectedIndex + 1) & "/" & Wareki(5, ListBoxWa.SelectedIndex + 2)
        LabelWa8.Text = Wareki(6, ListBoxWa.SelectedIndex + 1)
        ' WarHozInd still points at the row shown before this change, so any edit in TextBoxWa3 is
        ' saved back to that row's column 7 first, and the save button appears to flag unsaved
        ' changes.
        If TextBoxWa3.Text <> Wareki(7, WarHozInd) Then
            Wareki(7, WarHozInd) = TextBoxWa3.Text
            ButtonWarekiHoz.Visible = True
        End If
        ' WarHozInd moves to the new row only after the old row's note is saved, so the next
        ' selection change compares against the right row.
        WarHozInd = ListBoxWa.SelectedIndex + 1

        ' Loading the new row's note last keeps the comparison above working on the user's edit
        ' rather than on the new text.
        TextBoxWa3.Text = Wareki(7, ListBoxWa.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' Gives the span between two date strings as "years/months". It first rewrites day parts that
    ''' CDate cannot take, then counts whole months and splits them into years and months.
    ''' </summary>
    Public Function NanNenTuki(ByVal strs As String, ByVal stre As String) As String
        ' February 30 is never a real date and February 29 exists only in leap years, so both
        ' become 2/28 to let CDate parse them.
        strs = Replace(strs, "2/29", "2/28")
        stre = Replace(stre, "2/29", "2/28")
        strs = Replace(strs, "2/30", "2/28")
        stre = Replace(stre, "2/30", "2/28")
        ' An unknown day written as "?" in April is set to 15 so the string can still be parsed.
        strs = Replace(strs, "4/?", "4/15")
        stre = Replace(stre, "4/?", "4/15")

        ' DateInterval.Month counts month boundaries crossed, ignoring the day of the month.
        Dim m As Integer = CInt(DateDiff(DateInterval.Month, CDate(strs), CDate(stre)))

        ' Integer division and Mod both round toward zero, so 14 months gives "1/2" and -14 gives
        ' "-1/-2".
        Dim y As Integer = m \ 12
        m = m Mod 12
        Return y & "/" & m
    End Function
End Class
