' Converts one entered value into several related units in six groups, and also runs a
' date-and-time display. KekkaHyouji divides the value by a fixed divisor for each target unit. It
' writes the raw quotient to a label and a formatted value, or a whole-plus-remainder split, to
' text boxes; the index decides which group's controls are filled. While the timer runs,
' Timer_Tick refreshes the date and time boxes and scrolls two list boxes to the current month and
' hour, and ButtonTokiOnOff_Click starts and stops that timer. The two save handlers ask for
' confirmation before calling their save routines.
Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' index picks the group of controls; a value outside 1 to 6 matches no Case and changes
    ''' nothing. Each label gets the unrounded quotient, while the text boxes get Format output,
    ''' which rounds to the pattern's decimals.
    ''' </summary>
    Private Sub KekkaHyouji(ByVal doub As Double, ByVal index As Integer)
        ' Syou holds the unrounded quotient, Marume that quotient rounded to the finest shown
        ' place, and Amari the remainder carried into the next smaller box.
        Dim Syou As Double
        Dim Marume As Double
        Dim Amari As Double

        Select Case index

            Case 1

                Syou = doub / 1000
                LabelSya31.Text = Syou

                ' Rounding before the split stops a quotient like 1.99996 from showing as 1 plus
                ' an almost-whole remainder, because it becomes 2.000 and shows 2 and 0. Tracing
                ' 2575: the quotient 2.575 shows 2 in TextBoxSya1, 57 in TextBoxSya2 and 5 in
                ' TextBoxSya8.
                Marume = Math.Round(Syou, 3)
                TextBoxSya1.Text = Format(Int(Marume), "#,##0")
                Amari = (Marume - Int(Marume)) * 100
                ' Rounding to one place strips floating-point noise from the multiplication, so a
                ' product meant to be 57 that comes out as 56.99999 still truncates to 57.
                Amari = Math.Round(Amari, 1)
                TextBoxSya2.Text = Int(Amari)
                Amari = (Amari - Int(Amari)) * 10
                Amari = Math.Round(Amari, 0)
                TextBoxSya8.Text = Amari

                Syou = doub / 303.0303
                LabelSya32.Text = Syou

                ' Same split at two places: a quotient of 3.47 shows 3, 4 and 7 in TextBoxSya3,
                ' TextBoxSya4 and TextBoxSya5. The last step is not rounded, so the no-decimal
                ' Format pattern does that rounding.
                Marume = Math.Round(Syou, 2)
                TextBoxSya3.Text = Format(Int(Marume), "#,##0")
                Amari = (Marume - Int(Marume)) * 10
                Amari = Math.Round(Amari, 1)
                TextBoxSya4.Text = Int(Amari)
                Amari = (Amari - Int(Amari)) * 10

                TextBoxSya5.Text = Format(Amari, "#,##0")

                Syou = doub / 304.8
                LabelSya33.Text = Syou

                Marume = Math.Round(Syou, 3)
                TextBoxSya6.Text = Format(Int(Marume), "#,##0")
                ' The fraction is scaled by 12 and shown to one decimal, so a quotient of 2.5
                ' shows 2 and 6.
                Amari = Marume - Int(Marume)
                Amari = Amari * 12
                TextBoxSya7.Text = Format(Amari, "#,##0.#")
                'ヤード
                Syou = doub / 914.4
                LabelSya34.Text = Syou
                TextBoxSya9.Text = Format(Syou, "#,##0.#")

            Case 2

                Syou = doub / 1000
                LabelKan31.Text = Syou

                Marume = Math.Round(Syou, 3)
                TextBoxKan1.Text = Format(Int(Marume), "#,##0")
                ' The remainder is the fraction times 1000, shown as a whole number, so a quotient
                ' of 2.5 shows 2 and 500.
                Amari = (Marume - Int(Marume)) * 1000
                TextBoxKan2.Text = Format(Amari, "#,##0")

                Syou = doub / 3750
                LabelKan32.Text = Syou

                Marume = Math.Round(Syou, 3)
                TextBoxKan3.Text = Format(Int(Marume), "#,##0")
                Amari = (Marume - Int(Marume)) * 1000
                TextBoxKan4.Text = Format(Amari, "#,##0")

                Syou = doub / 453.6
                LabelKan33.Text = Syou

                Marume = Math.Round(Syou, 3)
                TextBoxKan5.Text = Format(Int(Marume), "#,##0")
                Amari = Marume - Int(Marume)
                ' Same pattern with 16 sub-units: a quotient of 3.25 shows 3 and 4.
                Amari = Amari * 16
                TextBoxKan6.Text = Format(Amari, "#,##0.#")

                Syou = doub / 1000000
                LabelKan34.Text = Syou
                TextBoxKan7.Text = Format(Syou, "#,##0.##")

                Syou = doub / 1016100
                LabelKan35.Text = Syou
                TextBoxKan8.Text = Format(Syou, "#,##0.##")

                Syou = doub / 907200
                LabelKan36.Text = Syou
                TextBoxKan9.Text = Format(Syou, "#,##0.##")

            Case 3

                Syou = doub
                LabelMasu31.Text = Syou
                TextBoxMasu1.Text = Format(Syou, "#,##0.###")

                Syou = doub / 1.8039
                LabelMasu32.Text = Syou

                ' Rounding to one place leaves a single fractional digit, so a quotient of 4.36
                ' becomes 4.4 and shows 4 and 4.
                Marume = Math.Round(Syou, 1)
                TextBoxMasu2.Text = Format(Int(Marume), "#,##0")
                Amari = (Marume - Int(Marume)) * 10
                TextBoxMasu3.Text = Format(Amari, "#,##0")

                Syou = doub / 4.546
                LabelMasu33.Text = Syou
                TextBoxMasu4.Text = Format(Syou, "#,##0.##")
                'ガロン
                Syou = doub / 3.785
                LabelMasu34.Text = Syou
                TextBoxMasu5.Text = Format(Syou, "#,##0.##")

                Syou = doub / 164
                LabelMasu35.Text = Syou
                TextBoxMasu6.Text = Format(Syou, "#,##0.##")

                Syou = doub / 159
                LabelMasu36.Text = Syou
                TextBoxMasu7.Text = Format(Syou, "#,##0.##")

                Syou = doub / 1.1365
                TextBoxMasu8.Text = Format(Syou, "#,##0.##")
                'クオート
                Syou = doub / 0.946
                TextBoxMasu9.Text = Format(Syou, "#,##0.##")


            Case 4

                Syou = doub
                LabelTubo31.Text = Syou
                TextBoxTubo1.Text = Format(Syou, "#,##0.##")

                Syou = doub / 3.3058
                LabelTubo32.Text = Syou
                TextBoxTubo2.Text = Format(Syou, "#,##0.##")

                Syou = doub / 9917.4
                LabelTubo33.Text = Syou
                Marume = Math.Round(Syou, 3)
                TextBoxTubo3.Text = Format(Int(Marume), "#,##0")
                ' The fraction times 10 can keep up to two decimals for the #,##0.## pattern, so a
                ' quotient of 1.25 shows 1 and 2.5.
                Amari = (Marume - Int(Marume)) * 10
                TextBoxTubo4.Text = Format(Amari, "#,##0.##")

                Syou = doub / 10000
                LabelTubo34.Text = Syou
                TextBoxTubo5.Text = Format(Syou, "#,##0.##")

                Syou = doub / 4046.9
                LabelTubo35.Text = Syou
                TextBoxTubo6.Text = Format(Syou, "#,##0.##")

            Case 5

                Syou = doub
                LabelRi31.Text = Syou
                TextBoxRi1.Text = Format(Syou, "#,##0.###")

                Syou = doub / 3.9273
                LabelRi32.Text = Syou

                ' This is a three-stage split. The four-place fraction times 36 is rounded to two
                ' places, its whole part goes to TextBoxRi3, and its remaining fraction times 60
                ' goes to TextBoxRi4, so a quotient of 1.5 shows 1, 18 and 0.
                Marume = Math.Round(Syou, 4)
                TextBoxRi2.Text = Format(Int(Marume), "#,##0")
                Amari = (Marume - Int(Marume)) * 36
                Amari = Math.Round(Amari, 2)
                TextBoxRi3.Text = Format(Int(Amari), "#,##0")
                Marume = (Amari - Int(Amari)) * 60
                TextBoxRi4.Text = Format(Marume, "#,##0")

                Syou = doub / 1.852
                LabelRi33.Text = Syou
                TextBoxRi5.Text = Format(Syou, "#,##0.##")

                Syou = doub / 1.6093
                LabelRi34.Text = Syou
                TextBoxRi6.Text = Format(Syou, "#,##0.##")
            Case 6

                Syou = doub
                LabelMai31.Text = Syou
                TextBoxMai1.Text = Format(Syou, "#,##0.##")

                Syou = doub / 1.609
                LabelMai32.Text = Syou
                TextBoxMai2.Text = Format(Syou, "#,##0.##")

                'ノーティカルマイル
                Syou = doub / 1.852
                LabelMai33.Text = Syou
                TextBoxMai3.Text = Format(Syou, "#,##0.##")

        End Select
    End Sub

    ''' <summary>
    ''' The month list index is the month minus one, so January selects item 0. The hour list uses
    ''' the 0 to 23 hour directly, so it needs 24 items. Setting TopIndex scrolls the current entry
    ''' to the top of each list.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer.Tick

        ' MMM has to render as digits here, as the 月 suffix assumes, because the Tick also passes
        ' it through CInt to get the month list index.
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
        ' The button caption names the next action: 停止 while the timer runs and 開始 while it is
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
        ' Saving runs only on Yes; any other answer returns without calling the save routine.
        If MsgBox("VALRAREL4Wareki.csvを保存します", MsgBoxStyle.YesNo, "和暦の保存") = MsgBoxResult.Yes Then
            VALRARELWarekiHozon()
        End If
    End Sub

    ''' <summary>
    ''' Both buttons share one prompt and one VALRARELHozon call, so either button saves settings ① and
    ''' ②.
    ''' </summary>
    Private Sub ButtonSetHoz12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSetHoz1.Click, ButtonSetHoz2.Click
        If MsgBox("設定①②を保存します", MsgBoxStyle.YesNo, "和暦・尺貫") = MsgBoxResult.Yes Then
            VALRARELHozon()
        End If
    End Sub

End Class
