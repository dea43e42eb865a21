' Converts between Western years and Japanese era years using the shared Wareki and Wazi tables,
' and converts length, weight, volume, area and distance inputs into one base value per category,
' which is passed to KekkaHyouji with a category number. UpDoFg, set outside these handlers, picks
' which input row a conversion button reads. Focusing the mnemonic text box sets it to 0, so a
' later era click only refreshes the labels. Parse failures are caught and shown in a message box,
' and no result is displayed.
Option Strict Off
Option Explicit On 

Partial Public Class FormWa
	Inherits System.Windows.Forms.Form


    Private Sub ButtonWaKan_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles ButtonWaKan.Click
        InputPanel.Enabled = False
        Dim Wadsei As Integer
        Dim NanNen As String
        Dim Kintei As Integer
        Dim Nanbo As Boolean
        Dim Msgf As MsgBoxResult

        ' Nanbo records that the overlap prompt has already been shown, so a later matching row is
        ' accepted without asking again.
        Nanbo = False

        Try
            Select Case UpDoFg
                Case 1
                    Kintei = 1
                    ' Scans era rows 1 to 249 for the first row whose start year is at or below
                    ' the entered year and whose end year is above it.
                    Do
                        '0;時代 1;元号 2;読み 3;西暦開始 4;西暦終了 5;和暦開始 6;和暦終了 7;覚え方
                        '　西暦が和暦開始より大　かつ　西暦が和暦終了より小
                        If Int(CDbl(Wareki(3, Kintei))) <= Int(CDbl(TextBoxWa1.Text)) And Int(CDbl(TextBoxWa1.Text)) < Int(CDbl(Wareki(4, Kintei))) Then
                            '南北朝時代
                            If 1329 <= Int(CDbl(TextBoxWa1.Text)) And Int(CDbl(TextBoxWa1.Text)) < 1392 And Nanbo = False Then
                                ' Years 1329 to 1391 can match more than one row. The first match
                                ' asks the user. Answering No goes on with the scan, and the next
                                ' match is taken without a prompt because Nanbo is now True.
                                Nanbo = True
                                Msgf = MsgBox(Wareki(0, Kintei) + "時代   " + Wareki(1, Kintei) + " " + Wareki(2, Kintei), MsgBoxStyle.YesNo, "鎌倉時代終盤～南北朝時代")
                                If Msgf = MsgBoxResult.Yes Then
                                    ListBoxWa.TopIndex = Kintei - 1
                                    ListBoxWa.SelectedIndex = Kintei - 1
                                    ' Era year is the Western year minus the era's start year plus
                                    ' 1. For example, 2000 in an era starting in 1989 gives 12.
                                    TextBoxWa2.Text = CDbl(TextBoxWa1.Text) - CDbl(Wareki(3, Kintei)) + 1
                                    Exit Do
                                End If
                            Else
                                ListBoxWa.TopIndex = Kintei - 1
                                ListBoxWa.SelectedIndex = Kintei - 1
                                TextBoxWa2.Text = CDbl(TextBoxWa1.Text) - CDbl(Wareki(3, Kintei)) + 1
                                Exit Do
                            End If
                        ElseIf TextBoxWa1.Text = Wareki(4, 249) Then '平成２８年６月１３日現在
                            ' The strict less-than test misses a year equal to row 249's end year,
                            ' so this string match selects row 249 (list index 248) for that year.
                            ListBoxWa.TopIndex = 248
                            ListBoxWa.SelectedIndex = 248
                            TextBoxWa2.Text = CDbl(TextBoxWa1.Text) - CDbl(Wareki(3, 249)) + 1
                            Exit Do
                        End If
                        Kintei = Kintei + 1
                    Loop Until 249 < Kintei
                    ' Kintei passes 249 only when no row matched, so the handler exits without
                    ' refreshing the labels.
                    If 249 < Kintei Then
                        Msgf = MsgBox("該当する年号はありません", MsgBoxStyle.OKOnly, "年号")
                        Exit Sub
                    End If
                Case 2
                    '年号の特定
                    Kintei = CDbl(Wareki(4, ListBoxWa.SelectedIndex + 1)) - CDbl(Wareki(3, ListBoxWa.SelectedIndex + 1))
                    ' Valid era years run from 1 to Kintei+1. For example, start 1989 and end 2019
                    ' allow 1 to 31. An out-of-range year only shows a message, and the labels
                    ' below still refresh.
                    If Int(CDbl(TextBoxWa2.Text)) < 1 Or Kintei + 1 < Int(CDbl(TextBoxWa2.Text)) Then

                        Msgf = MsgBox(Wareki(1, ListBoxWa.SelectedIndex + 1) + "は 1～" + CStr(Kintei + 1) + " 年までです", MsgBoxStyle.OKOnly, Wareki(1, ListBoxWa.SelectedIndex + 1))
                    Else
                        ' This is the inverse of the first case. For example, start 1989 and era
                        ' year 12 give 1989 + 12 - 1 = 2000.
                        TextBoxWa1.Text = Int(CDbl(Wareki(3, ListBoxWa.SelectedIndex + 1))) + CDbl(TextBoxWa2.Text) - 1
                    End If
            End Select
            '干支の表示
            Kintei = 0
            ' Finds the Wazi row whose period name matches the selected era's period (column 0).
            Do
                Kintei = Kintei + 1
                If Wareki(0, ListBoxWa.SelectedIndex + 1) = Wazi(0, Kintei) Then
                    If Wareki(0, ListBoxWa.SelectedIndex + 1) <> "南朝" Then
                        ' The period runs from this Wazi row's start to the next row's start. Both
                        ' ends are built as "#...#" strings for NanNenTuki.
                        NanNen = NanNenTuki("#" + Wazi(2, Kintei) + "/" + Wazi(1, Kintei) + "#", "#" + Wazi(2, Kintei + 1) + "/" + Wazi(1, Kintei + 1) + "#")
                        ' Periods starting before 1868 show their span. Later ones show age and
                        ' zodiac sign instead.
                        If CDbl(Wazi(1, Kintei)) < 1868 Then
                            LabelWa6.Text = Wazi(0, Kintei) + "時代 " + Wazi(1, Kintei) + "/" + Wazi(2, Kintei) + "～" + Wazi(1, Kintei + 1) + "/" + Wazi(2, Kintei + 1) + " (" + NanNen + ")"
                        Else
                            ' The zodiac index is the year Mod 12, moved into 4 to 15, then raised
                            ' by 3, which gives items 7 to 18 of ListBoxToki3. For example, 2000
                            ' gives 8 and then 11, and 1995 gives 3, 15 and then 18.
                            Wadsei = CShort(TextBoxWa1.Text) Mod 12
                            If Wadsei < 4 Then Wadsei = Wadsei + 12
                            Wadsei = Wadsei + 3

                            ' Age is row 249's end year minus the entered year, which is the age
                            ' once this year's birthday has passed.
                            LabelWa6.Text = "誕生日で 満 " + CStr(CDbl(Wareki(4, 249)) - CDbl(TextBoxWa1.Text)) + "歳 / 干支は " + CStr(ListBoxToki3.Items(Wadsei))
                        End If
                    Else
                        ' For the southern court, the end year is fixed at 1392 instead of being
                        ' taken from the next Wazi row.
                        NanNen = NanNenTuki("#" + Wazi(2, Kintei) + "/" + Wazi(1, Kintei) + "#", "#" + Wazi(2, Kintei + 1) + "/1392#")
                        LabelWa6.Text = Wazi(0, Kintei) + "時代 " + Wazi(1, Kintei) + "/" + Wazi(2, Kintei) + "～1392/" + Wazi(2, Kintei + 1) + " (" + NanNen + ")"
                    End If
                    Exit Do
                End If
            Loop

            ' The end of the era span uses column 5 of the following row (SelectedIndex+2), so a
            ' row after the selected one must exist.
            NanNen = NanNenTuki("#" + Wareki(5, ListBoxWa.SelectedIndex + 1) + "/" + Wareki(3, ListBoxWa.SelectedIndex + 1) + "#", "#" + Wareki(5, ListBoxWa.SelectedIndex + 2) + "/" + Wareki(4, ListBoxWa.SelectedIndex + 1) + "#")
            ' The year count is end minus start plus 1, the same maximum that the era-to-Western
            ' check allows.
            LabelWa7.Text = Wareki(1, ListBoxWa.SelectedIndex + 1) + " " + CStr(CDbl(Wareki(4, ListBoxWa.SelectedIndex + 1)) - CDbl(Wareki(3, ListBoxWa.SelectedIndex + 1)) + 1) + "年まで " + Wareki(3, ListBoxWa.SelectedIndex + 1) + "/" + Wareki(5, ListBoxWa.SelectedIndex + 1) + "～" + Wareki(4, ListBoxWa.SelectedIndex + 1) + "/" + Wareki(5, ListBoxWa.SelectedIndex + 2) + " (" + NanNen + ")"

            LabelWa7.BackColor = System.Drawing.Color.Linen
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub

    Private Sub TBWareki_In(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxWa3.GotFocus
        Dim IMEObj As New PPCImeSetup
        ' DisplyFg picks one of two layouts. These positions differ from the ones TBWareki_Out
        ' restores, so the box moves while it is being edited.
        If DisplyFg = True Then
            TextBoxWa3.Location = New System.Drawing.Point(2, 138)
        Else
            TextBoxWa3.Location = New System.Drawing.Point(240, 6)
        End If
        ' Sets up the soft input panel from two SyoSet entries before enabling it.
        IMEObj.SipSelector(SyoSet(2), SyoSet(8))
        InputPanel.Enabled = True
        ' UpDoFg = 0 matches no Case in ButtonWaKan_Click, so the next click there only redraws
        ' the labels for the current selection.
        UpDoFg = 0
    End Sub
    Private Sub TBWareki_Out(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabPageWa.Click '27.3.21 追加FocusnExcitの代用

        If DisplyFg = True Then
            TextBoxWa3.Location = New System.Drawing.Point(2, 188)
        Else
            TextBoxWa3.Location = New System.Drawing.Point(240, 68)
        End If
        InputPanel.Enabled = False
        ' Moves focus to the form so the text box is no longer being edited.
        MyBase.Focus()
        '変更があった時覚え方を書き換える
        If TextBoxWa3.Text <> Wareki(7, ListBoxWa.SelectedIndex + 1) Then
            Wareki(7, ListBoxWa.SelectedIndex + 1) = TextBoxWa3.Text
            ButtonWarekiHoz.Visible = True
        End If
    End Sub
    '車 変換
    Private Sub ButtonSyaKan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSyaKan.Click
        InputPanel.Enabled = False
        Dim Sinsu As Double
        Dim Kagen As Double
        Sinsu = 0
        Try
            Select Case UpDoFg
                Case 1
                    ' SuuHen combines the three boxes into the base value directly, so no further
                    ' scaling follows.
                    Sinsu = SuuHen(TextBoxSya1.Text, TextBoxSya2.Text, TextBoxSya8.Text, 1, 2, 1)
                Case 2
                    Kagen = SuuHen(TextBoxSya3.Text, TextBoxSya4.Text, TextBoxSya5.Text, 1, 1, 1)
                    ' The two-box reading from SuuHen is scaled by 3.030303 into the base unit.
                    Sinsu = Kagen * 3.030303
                Case 3
                    ' The "0" prefix lets a blank box parse as 0. For example, 5 ft 6 in gives
                    ' 1.524 + 0.1524 = 1.6764 m, which becomes 1676.4.
                    Sinsu = CDbl("0" + TextBoxSya6.Text) * 0.3048 + CDbl("0" + TextBoxSya7.Text) * 0.0254
                    Sinsu = Sinsu * 1000
                Case 4
                    Sinsu = CDbl(TextBoxSya9.Text) * 0.9144
                    Sinsu = Sinsu * 1000
            End Select
            ' Category 1 tells KekkaHyouji which unit set to fill from Sinsu.
            KekkaHyouji(Sinsu, 1)
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub
    Private Sub ButtonSyaIn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSyaIn.Click
        Dim Kyori As String
        Dim Getu As Integer

        Try
            ' Total inches is feet*12 + inches, stored in a String through implicit conversion so
            ' its length can be checked.
            Kyori = CDbl(TextBoxSya6.Text) * 12 + CDbl(TextBoxSya7.Text)
            Getu = 3
            ' Allows 3 characters, or 4 when a decimal point is present. For example, 10 ft 5 in
            ' gives "125" and fits, while 100 ft gives "1200" and is rejected with both boxes
            ' unchanged.
            If InStr(1, Kyori, ".") > 0 Then Getu = Getu + 1
            If Getu < Len(Kyori) Then
                MsgBox(Kyori + "　ｉｎ（インチ）", , "表示可能な桁数オーバー")
                Exit Sub
            End If
            ' The inches box takes the whole length and feet is reset to "0", so the pair still
            ' means the same length.
            TextBoxSya7.Text = Kyori
            TextBoxSya6.Text = "0"
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub
    'ｋｇ変換
    Private Sub ButtonKanKan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonKanKan.Click
        InputPanel.Enabled = False
        Dim Kinzy As Double
        Dim Kagen As Double
        Kinzy = 0
        Try
            Select Case UpDoFg
                Case 1
                    ' An empty third argument makes SuuHen combine only the first two boxes.
                    Kinzy = SuuHen(TextBoxKan1.Text, TextBoxKan2.Text, "", 1, 3, 0)

                Case 2
                    Kagen = SuuHen(TextBoxKan3.Text, TextBoxKan4.Text, "", 1, 3, 0)
                    ' Each unit of the SuuHen result is 3.75 base units.
                    Kinzy = Kagen * 3.75
                Case 3
                    ' For example, 2 lb 3 oz gives 0.9072 + 0.08505 = 0.99225 kg, which becomes
                    ' 992.25. Blank boxes count as 0.
                    Kinzy = CDbl("0" + TextBoxKan5.Text) * 0.4536 + CDbl("0" + TextBoxKan6.Text) * 0.02835
                    Kinzy = Kinzy * 1000
                Case 4
                    Kinzy = CDbl(TextBoxKan7.Text) * 1000000
                Case 5
                    Kinzy = CDbl(TextBoxKan8.Text) * 1016100
                Case 6
                    Kinzy = CDbl(TextBoxKan9.Text) * 907200
            End Select
            ' Category 2 selects the weight result set in KekkaHyouji.
            KekkaHyouji(Kinzy, 2)
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub
    'ml 変換
    Private Sub ButtonMasuKan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMasuKan.Click
        InputPanel.Enabled = False
        Dim Massu As Double
        Dim Kagen As Double
        Massu = 0
        Try
            Select Case UpDoFg
                Case 1
                    ' Case 1 is already in the base unit, and every other case scales its box by a
                    ' fixed factor into it.
                    Massu = CDbl(TextBoxMasu1.Text)
                Case 2
                    Kagen = SuuHen(TextBoxMasu2.Text, TextBoxMasu3.Text, "", 1, 1, 0)
                    Massu = Kagen * 0.18039
                Case 3
                    Massu = CDbl(TextBoxMasu4.Text) * 4.546
                Case 4
                    Massu = CDbl(TextBoxMasu5.Text) * 3.785
                Case 5
                    Massu = CDbl(TextBoxMasu6.Text) * 164
                Case 6
                    Massu = CDbl(TextBoxMasu7.Text) * 159
                Case 7
                    Massu = CDbl(TextBoxMasu8.Text) * 1.1365
                Case 8
                    Massu = CDbl(TextBoxMasu9.Text) * 0.946
            End Select
            ' Category 3 selects the volume result set in KekkaHyouji.
            KekkaHyouji(Massu, 3)

        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub
    '坪 ｍ2 変換
    Private Sub ButtonTuboKan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTuboKan.Click
        InputPanel.Enabled = False
        Dim Heimen As Double
        Dim Kagen As Double
        Heimen = 0
        Try
            Select Case UpDoFg
                Case 1
                    ' Case 1 is already in the base unit, and the other cases scale their input
                    ' into it.
                    Heimen = CDbl(TextBoxTubo1.Text)
                Case 2
                    Heimen = CDbl(TextBoxTubo2.Text) * 3.3058
                Case 3
                    Kagen = SuuHen(TextBoxTubo3.Text, TextBoxTubo4.Text, "", 1, 1, 0)
                    Heimen = Kagen * 991.74
                Case 4
                    Heimen = CDbl(TextBoxTubo5.Text) * 10000
                Case 5
                    Heimen = CDbl(TextBoxTubo6.Text) * 4046.9
            End Select
            ' Category 4 selects the area result set in KekkaHyouji.
            KekkaHyouji(Heimen, 4)
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub
    'マイル　キロ m 変換
    Private Sub ButtonRiKan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonRiKan.Click
        InputPanel.Enabled = False
        Dim Kyori As Double
        Kyori = 0
        Try
            Select Case UpDoFg
                Case 1
                    Kyori = CDbl(TextBoxRi1.Text)
                Case 2
                    ' The three boxes are weighted and summed, and blanks count as 0. For example,
                    ' 1, 0 and 0 give 3.9273.
                    Kyori = CDbl("0" + TextBoxRi2.Text) * 3.9273
                    Kyori = Kyori + CDbl("0" + TextBoxRi3.Text) * 0.10909
                    Kyori = Kyori + CDbl("0" + TextBoxRi4.Text) * 0.0018182
                Case 3
                    Kyori = CDbl(TextBoxRi5.Text) * 1.852
                Case 4
                    Kyori = CDbl(TextBoxRi6.Text) * 1.6093
            End Select
            ' Category 5 selects the distance result set in KekkaHyouji.
            KekkaHyouji(Kyori, 5)
        Catch exc As Exception
            MsgBox(exc.Message)

        End Try
    End Sub

    'キロ変換
    Private Sub ButtonMaiKan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonMaiKan.Click
        InputPanel.Enabled = False
        Dim Kyori As Double
        Kyori = 0
        Try
            Select Case UpDoFg
                Case 1
                    ' Case 1 is already the base value. Cases 2 and 3 multiply by 1.609 and 1.852.
                    Kyori = CDbl(TextBoxMai1.Text)
                Case 2
                    Kyori = CDbl(TextBoxMai2.Text) * 1.609
                Case 3
                    Kyori = CDbl(TextBoxMai3.Text) * 1.852
            End Select
            ' Category 6 selects this page's result set in KekkaHyouji.
            KekkaHyouji(Kyori, 6)
        Catch exc As Exception
            MsgBox(exc.Message)
        End Try
    End Sub

End Class
