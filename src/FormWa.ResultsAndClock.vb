Partial Public Class FormWa
    Inherits System.Windows.Forms.Form
#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Fills the boxes of one category chosen by index 1 to 6. Any other index changes nothing.
    ''' Each label gets the full unrounded quotient, and the text boxes get rounded or split parts.
    ''' Int floors, so a negative quotient such as -1.25 shows -2 in the whole box and a positive
    ''' remainder in the next.
    ''' </summary>
    Private Sub KekkaHyouji(ByVal doub As Double, ByVal index As Integer)
        ' The first holds the unrounded quotient, the second that quotient rounded to the finest
        ' shown place, and the third the remainder carried into the next smaller box.
        Dim wk20080623 As Double
        Dim wk20080626 As Double
        Dim wk20080627 As Double

        Select Case index

            Case 1

                wk20080623 = doub / 1000
                LabelSya31.Text = wk20080623

                ' Rounding to the finest shown place before Int stops binary error from truncating
                ' a digit. For example, 1234 gives 1.234, so 1, then 23.4 gives 23, then 4, where
                ' an unrounded 3.9999 would show 3.
                wk20080626 = Math.Round(wk20080623, 3)
                TextBoxSya1.Text = Format(Int(wk20080626), "#,##0")
                wk20080627 = (wk20080626 - Int(wk20080626)) * 100
                wk20080627 = Math.Round(wk20080627, 1)
                TextBoxSya2.Text = Int(wk20080627)
                wk20080627 = (wk20080627 - Int(wk20080627)) * 10
                wk20080627 = Math.Round(wk20080627, 0)
                TextBoxSya8.Text = wk20080627

                wk20080623 = doub / 303.0303
                LabelSya32.Text = wk20080623

                wk20080626 = Math.Round(wk20080623, 2)
                TextBoxSya3.Text = Format(Int(wk20080626), "#,##0")
                wk20080627 = (wk20080626 - Int(wk20080626)) * 10
                wk20080627 = Math.Round(wk20080627, 1)
                TextBoxSya4.Text = Int(wk20080627)
                ' After the rounding above, this last digit is close to a whole number. Format
                ' rounds away the binary error here instead of Int truncating it.
                wk20080627 = (wk20080627 - Int(wk20080627)) * 10

                TextBoxSya5.Text = Format(wk20080627, "#,##0")

                wk20080623 = doub / 304.8
                LabelSya33.Text = wk20080623

                wk20080626 = Math.Round(wk20080623, 3)
                TextBoxSya6.Text = Format(Int(wk20080626), "#,##0")
                ' The fraction times 12 goes to the next box. For example, 457.2 gives 1.5, so 1
                ' and 6.
                wk20080627 = wk20080626 - Int(wk20080626)
                wk20080627 = wk20080627 * 12
                TextBoxSya7.Text = Format(wk20080627, "#,##0.#")
                'ヤード
                wk20080623 = doub / 914.4
                LabelSya34.Text = wk20080623
                TextBoxSya9.Text = Format(wk20080623, "#,##0.#")

            Case 2

                wk20080623 = doub / 1000
                LabelKan31.Text = wk20080623

                wk20080626 = Math.Round(wk20080623, 3)
                TextBoxKan1.Text = Format(Int(wk20080626), "#,##0")
                ' The remainder is scaled by 1000 and shown without Int. For example, 1234 gives
                ' 1.234, so 1 and 234.
                wk20080627 = (wk20080626 - Int(wk20080626)) * 1000
                TextBoxKan2.Text = Format(wk20080627, "#,##0")

                wk20080623 = doub / 3750
                LabelKan32.Text = wk20080623

                wk20080626 = Math.Round(wk20080623, 3)
                TextBoxKan3.Text = Format(Int(wk20080626), "#,##0")
                wk20080627 = (wk20080626 - Int(wk20080626)) * 1000
                TextBoxKan4.Text = Format(wk20080627, "#,##0")

                wk20080623 = doub / 453.6
                LabelKan33.Text = wk20080623

                wk20080626 = Math.Round(wk20080623, 3)
                TextBoxKan5.Text = Format(Int(wk20080626), "#,##0")
                ' This is the same split with 16 parts. For example, 680.4 gives 1.5, so 1 and 8.
                wk20080627 = wk20080626 - Int(wk20080626)
                wk20080627 = wk20080627 * 16
                TextBoxKan6.Text = Format(wk20080627, "#,##0.#")

                wk20080623 = doub / 1000000
                LabelKan34.Text = wk20080623
                TextBoxKan7.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 1016100
                LabelKan35.Text = wk20080623
                TextBoxKan8.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 907200
                LabelKan36.Text = wk20080623
                TextBoxKan9.Text = Format(wk20080623, "#,##0.##")

            Case 3

                wk20080623 = doub
                LabelMasu31.Text = wk20080623
                TextBoxMasu1.Text = Format(wk20080623, "#,##0.###")

                wk20080623 = doub / 1.8039
                LabelMasu32.Text = wk20080623

                ' Because of the rounding to one place, the second box always holds a single
                ' tenths digit from 0 to 9.
                wk20080626 = Math.Round(wk20080623, 1)
                TextBoxMasu2.Text = Format(Int(wk20080626), "#,##0")
                wk20080627 = (wk20080626 - Int(wk20080626)) * 10
                TextBoxMasu3.Text = Format(wk20080627, "#,##0")

                wk20080623 = doub / 4.546
                LabelMasu33.Text = wk20080623
                TextBoxMasu4.Text = Format(wk20080623, "#,##0.##")
                'ガロン
                wk20080623 = doub / 3.785
                LabelMasu34.Text = wk20080623
                TextBoxMasu5.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 164
                LabelMasu35.Text = wk20080623
                TextBoxMasu6.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 159
                LabelMasu36.Text = wk20080623
                TextBoxMasu7.Text = Format(wk20080623, "#,##0.##")

                ' These two conversions have text boxes only, so no label keeps their unrounded
                ' value.
                wk20080623 = doub / 1.1365
                TextBoxMasu8.Text = Format(wk20080623, "#,##0.##")
                'クオート
                wk20080623 = doub / 0.946
                TextBoxMasu9.Text = Format(wk20080623, "#,##0.##")


            Case 4

                wk20080623 = doub
                LabelTubo31.Text = wk20080623
                TextBoxTubo1.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 3.3058
                LabelTubo32.Text = wk20080623
                TextBoxTubo2.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 9917.4
                LabelTubo33.Text = wk20080623
                wk20080626 = Math.Round(wk20080623, 3)
                TextBoxTubo3.Text = Format(Int(wk20080626), "#,##0")
                ' The fraction times 10 keeps up to two decimals here. For example, a remainder of
                ' 0.234 shows as 2.34.
                wk20080627 = (wk20080626 - Int(wk20080626)) * 10
                TextBoxTubo4.Text = Format(wk20080627, "#,##0.##")

                wk20080623 = doub / 10000
                LabelTubo34.Text = wk20080623
                TextBoxTubo5.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 4046.9
                LabelTubo35.Text = wk20080623
                TextBoxTubo6.Text = Format(wk20080623, "#,##0.##")

            Case 5

                wk20080623 = doub
                LabelRi31.Text = wk20080623
                TextBoxRi1.Text = Format(wk20080623, "#,##0.###")

                wk20080623 = doub / 3.9273
                LabelRi32.Text = wk20080623

                wk20080626 = Math.Round(wk20080623, 4)
                TextBoxRi2.Text = Format(Int(wk20080626), "#,##0")
                ' This gives the whole quotient, then the fraction times 36, then that fraction
                ' times 60. For example, 5.89095 gives 1.5, so 1, 18 and 0. The Round to 2 places
                ' before Int serves the same purpose as in the other splits.
                wk20080627 = (wk20080626 - Int(wk20080626)) * 36
                wk20080627 = Math.Round(wk20080627, 2)
                TextBoxRi3.Text = Format(Int(wk20080627), "#,##0")
                wk20080626 = (wk20080627 - Int(wk20080627)) * 60
                TextBoxRi4.Text = Format(wk20080626, "#,##0")

                wk20080623 = doub / 1.852
                LabelRi33.Text = wk20080623
                TextBoxRi5.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 1.6093
                LabelRi34.Text = wk20080623
                TextBoxRi6.Text = Format(wk20080623, "#,##0.##")
            Case 6

                wk20080623 = doub
                LabelMai31.Text = wk20080623
                TextBoxMai1.Text = Format(wk20080623, "#,##0.##")

                wk20080623 = doub / 1.609
                LabelMai32.Text = wk20080623
                TextBoxMai2.Text = Format(wk20080623, "#,##0.##")

                'ノーティカルマイル
                wk20080623 = doub / 1.852
                LabelMai33.Text = wk20080623
                TextBoxMai3.Text = Format(wk20080623, "#,##0.##")

        End Select
    End Sub

    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick

        TextBoxToki1.Text = Format(Now, "yyyy年 MMM月 d日 (ddd)")
        TextBoxToki2.Text = Format(Now, "tt h (H)時 m分 s秒")

        ' 月
        ListBoxToki1.TopIndex = CInt(Format(Now, "MMM")) - 1
        ListBoxToki1.SelectedIndex = CInt(Format(Now, "MMM")) - 1

        ' 時
        ListBoxToki2.TopIndex = CInt(Format(Now, "HH"))
        ListBoxToki2.SelectedIndex = CInt(Format(Now, "HH"))
    End Sub

    Private Sub ButtonTokiOnOff_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonTokiOnOff.Click
        ' The caption names what the next click does: 停止 (stop) while running and 開始 (start) while
        ' stopped.
        If Timer.Enabled = False Then
            Timer.Enabled = True
            ButtonTokiOnOff.Text = "停止"
        Else
            Timer.Enabled = False
            ButtonTokiOnOff.Text = "開始"

        End If

    End Sub

    Private Sub ButtonWarekiHoz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonWarekiHoz.Click
        Dim wk20071212 As MsgBoxResult

        wk20071212 = MsgBox("VALRAREL4Wareki.csvを保存します", MsgBoxStyle.YesNo, "和暦の保存")
        ' Any answer but Yes leaves the file unsaved.
        If wk20071212 = MsgBoxResult.Yes Then
            VALRARELWarekiHozon()
        End If
    End Sub

    ''' <summary>
    ''' Both buttons share one prompt and one VALRARELHozon call, so either button saves settings ① and
    ''' ②.
    ''' </summary>
    Private Sub ButtonSetHoz12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetHoz1.Click, ButtonSetHoz2.Click
        Dim wk20071212 As MsgBoxResult

        wk20071212 = MsgBox("設定①②を保存します", MsgBoxStyle.YesNo, "和暦・尺貫")
        If wk20071212 = MsgBoxResult.Yes Then
            VALRARELHozon()
        End If
    End Sub

End Class
