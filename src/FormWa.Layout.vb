' Switches the whole form between two fixed arrangements whenever it is resized: a tall one when
' the form is narrower than it is high, and a wide one otherwise. The single Resize handler first
' compares the new width with the one stored in Disply. It then records the chosen arrangement in
' DisplyFg and resizes the form, the tab control and its page. Finally it moves and resizes every
' control group to hard-coded pixel positions. Both branches set the same controls in the same
' group order, so a control positioned in only one branch keeps that branch's position after the
' form switches.
Partial Public Class FormWa
    Inherits System.Windows.Forms.Form

#Region " タイトルバー無し "
    ''' <summary>
    ''' Handles the form's own Resize event and rearranges every control for the new shape. The
    ''' sender is cast to FormWa, so the handler assumes this form raises it; a sender of any other
    ''' type throws InvalidCastException. All coordinates are absolute pixels with no scaling, so
    ''' the layouts only fit the two client sizes set below.
    ''' </summary>
    Public Sub TateYoko(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' The empty Then branch makes a resize that keeps the same width do nothing. Orientation
        ' is therefore only re-checked when the width changes: a form 248 wide whose height drops
        ' from 270 to 200 keeps the tall layout even though it is now wider than high.
        If Disply = CType(sender, FormWa).Width Then
        Else
            ' The width is stored before the form is resized below. Assigning ClientSize can raise
            ' Resize again from inside this handler. A nested call that arrives with the stored
            ' width returns at the guard. One that arrives with the newly set width runs once more
            ' and reaches the same branch, because each target size keeps its own orientation (248
            ' < 270 and 328 > 188).
            Disply = CType(sender, FormWa).Width   '再描画無制限対策
            ' Only a form strictly narrower than high gets the tall layout; a square form gets the
            ' wide layout. For example 240 by 320 takes this branch, while 320 by 240 and 300 by
            ' 300 take the Else branch.
            If (Disply < CType(sender, FormWa).Height) Then

                ' True while the tall layout is applied and set back to False by the wide branch,
                ' so it always reflects the branch that ran last.
                DisplyFg = True

                ' The page is 8 pixels narrower and 26 shorter than the tab control. Its 244-pixel
                ' height is the bottom edge that several lists and text boxes of this layout are
                ' sized to reach.
                TabControlWa.Size = New Size(248, 270)
                TabPageWa.Size = New Size(240, 244)

                ' The client area matches the tab control exactly, so the tab control fills the
                ' form with no margin.
                Me.ClientSize = New Size(248, 270)

                'ここから詰める
                ButtonWaKan.Location = New Point(186, 22)

                '歴記入
                ButtonKen.Location = New Point(22, 118)
                ' The eight small buttons form a grid of three 18-pixel columns at x 4, 22 and 40,
                ' with rows at y 82, 100 and 118. ButtonA, ButtonKa and ButtonSa make the top row,
                ' and ButtonNaYaRaWa and ButtonKen fill the first two cells of the bottom row. The
                ' wide layout uses the same columns with every row 20 pixels higher.
                ButtonNaYaRaWa.Location = New Point(4, 118)
                ButtonMa.Location = New Point(40, 100)
                ButtonHa.Location = New Point(22, 100)
                ButtonTa.Location = New Point(4, 100)
                ButtonSa.Location = New Point(40, 82)
                ButtonKa.Location = New Point(22, 82)
                ButtonA.Location = New Point(4, 82)

                ' In this layout the box becomes a full-width strip along the bottom. It runs from
                ' y 188 to 244 (188 + 56), the bottom of the page, with 2-pixel side margins (2 +
                ' 236 = 238 of 240).
                TextBoxWa3.Location = New Point(2, 188)
                TextBoxWa3.Size = New Size(236, 56)

                ' These three labels are stacked 14 pixels apart (145, 159, 173) just above the
                ' text strip; the wide layout stacks them 12 apart at 124, 136 and 148.
                LabelWa8.Location = New Point(2, 173) '○
                LabelWa7.Location = New Point(2, 159) '和暦
                LabelWa6.Location = New Point(2, 145) '和暦

                LabelWa5.Location = New Point(216, 88)   'で
                LabelWa4.Location = New Point(4, 62)
                LabelWa3.Location = New Point(156, 34)
                LabelWa2.Location = New Point(58, 34)
                LabelWa10.Location = New Point(54, 4)

                ' The panel stays at (2, 2) in both layouts, with ButtonWarekiHoz on the same line
                ' at x 54 here and x 52 in the wide layout.
                PanelWa1.Location = New Point(2, 2)
                ButtonWarekiHoz.Location = New Point(54, 2)

                ' TextBoxWa2 sits just right of the list box, which spans x 60 to 208, and
                ' LabelWa5 at (216, 88) is placed under it.
                TextBoxWa2.Location = New Point(210, 62)
                TextBoxWa1.Location = New Point(112, 32)

                ' At 148 by 80 the list box covers y 60 to 140, ending above the stacked labels
                ' that start at 145.
                ListBoxWa.Location = New Point(60, 60)
                ListBoxWa.Size = New Size(148, 80)

                '車記入
                LabelSya1.Location = New Point(4, 4)
                ' Each group restarts near (4, 4) because Location is relative to each control's
                ' parent, not the form. Neither branch sets the size of LabelSya30, LabelRi30 or
                ' LabelMai30, so those three keep whatever size they already have and only move.
                LabelSya30.Location = New Point(28, 4)

                ' Labels 31 to 36 form three columns 60 pixels apart (x 6, 66, 126) on two rows 14
                ' apart, and every later group uses the same grid. The wide layout turns it into
                ' two columns at x 8 and 70 with rows at y 120, 134 and 148.
                LabelSya31.Location = New Point(6, 26)
                LabelSya32.Location = New Point(66, 26)
                LabelSya33.Location = New Point(126, 26)
                LabelSya34.Location = New Point(6, 40)
                LabelSya35.Location = New Point(66, 40)
                LabelSya36.Location = New Point(126, 40)

                ' Each group's button goes to the same point, (186, 22) here and (266, 6) in the
                ' wide layout, so it appears in the same place in every group.
                ButtonSyaKan.Location = New Point(186, 22)

                ' Field rows sit at y 66, 94, 124 and 152. Each text box is placed 4 pixels above
                ' its row's label: 62 against 66, 90 against 94.
                LabelSya2.Location = New Point(12, 66)
                LabelSya3.Location = New Point(120, 66)
                LabelSya4.Location = New Point(166, 66)
                LabelSya12.Location = New Point(206, 66)
                LabelSya5.Location = New Point(12, 94)
                LabelSya6.Location = New Point(120, 94)
                LabelSya7.Location = New Point(164, 94)
                LabelSya8.Location = New Point(206, 94)
                LabelSya9.Location = New Point(12, 124)
                LabelSya10.Location = New Point(146, 124)
                ButtonSyaIn.Location = New Point(206, 120)
                LabelSya13.Location = New Point(12, 152)
                LabelSya14.Location = New Point(146, 152)

                ' This list takes the bottom strip from y 182 to 244 at the full 236-pixel width,
                ' the same strip as the Kan, Ri and Mai lists. The Masu, Tubo and Toki3 lists
                ' start at 192 or 193 instead and are 50 high.
                ListBoxSya.Location = New Point(2, 182)
                ListBoxSya.Size = New Size(236, 62)

                ' Text box numbers do not follow screen order. TextBoxSya8 ends the first row
                ' after TextBoxSya1 and TextBoxSya2, and TextBoxSya9 alone makes the fourth row.
                TextBoxSya1.Location = New Point(50, 62)
                TextBoxSya2.Location = New Point(142, 62)
                TextBoxSya8.Location = New Point(188, 62)
                TextBoxSya3.Location = New Point(50, 90)
                TextBoxSya4.Location = New Point(146, 90)
                TextBoxSya5.Location = New Point(188, 90)
                TextBoxSya6.Location = New Point(76, 120)
                TextBoxSya7.Location = New Point(168, 120)
                TextBoxSya9.Location = New Point(76, 148)

                '漢記入
                LabelKan1.Location = New Point(4, 4)
                LabelKan30.Location = New Point(28, 4)
                ' Only this group and the Masu and Tubo groups resize their 30 label. At 210 by 12
                ' it is a single line across the top; the wide branch turns it into a narrow block
                ' down the left edge.
                LabelKan30.Size = New Size(210, 12)
                LabelKan31.Location = New Point(6, 26)
                LabelKan32.Location = New Point(66, 26)
                LabelKan33.Location = New Point(126, 26)
                LabelKan34.Location = New Point(6, 40)
                LabelKan35.Location = New Point(66, 40)
                LabelKan36.Location = New Point(126, 40)

                ButtonKanKan.Location = New Point(186, 22)

                ' Rows here start 4 pixels higher than in the Sya group (62, 90, 118 or 120).
                ' LabelKan11 to 13 at y 166 sit under the boxes TextBoxKan7 to 9 at 142 rather
                ' than beside them.
                LabelKan2.Location = New Point(8, 62)
                LabelKan3.Location = New Point(122, 62)
                LabelKan4.Location = New Point(178, 62)
                LabelKan5.Location = New Point(8, 90)
                LabelKan6.Location = New Point(122, 90)
                LabelKan7.Location = New Point(178, 90)
                LabelKan8.Location = New Point(8, 120)
                LabelKan9.Location = New Point(158, 118)
                LabelKan10.Location = New Point(218, 118)
                LabelKan11.Location = New Point(2, 166)
                LabelKan12.Location = New Point(84, 166)
                LabelKan13.Location = New Point(162, 166)

                ' Same bottom strip as ListBoxSya: 182 + 62 = 244.
                ListBoxKan.Location = New Point(2, 182)
                ListBoxKan.Size = New Size(236, 62)

                TextBoxKan1.Location = New Point(48, 58)
                TextBoxKan2.Location = New Point(146, 58)
                TextBoxKan3.Location = New Point(48, 86)
                TextBoxKan4.Location = New Point(146, 86)
                TextBoxKan5.Location = New Point(96, 114)
                TextBoxKan6.Location = New Point(180, 114)
                TextBoxKan7.Location = New Point(12, 142)
                TextBoxKan8.Location = New Point(90, 142)
                TextBoxKan9.Location = New Point(168, 142)

                '升記入
                LabelMasu1.Location = New Point(4, 4)
                LabelMasu30.Location = New Point(27, 4)
                LabelMasu30.Size = New Size(210, 12)
                LabelMasu31.Location = New Point(6, 26)
                LabelMasu32.Location = New Point(66, 26)
                LabelMasu33.Location = New Point(126, 26)
                LabelMasu34.Location = New Point(6, 40)
                LabelMasu35.Location = New Point(66, 40)
                LabelMasu36.Location = New Point(126, 40)

                ButtonMasuKan.Location = New Point(186, 22)

                ' Screen rows run 1, then 2 and 3, then 8 and 9 (y 111 to 117), then 4 and 5, then
                ' 6 and 7. In both layouts the 13 to 15 labels and TextBoxMasu8 and 9 form a row
                ' between the second and fourth.
                LabelMasu2.Location = New Point(20, 58)
                LabelMasu3.Location = New Point(130, 58)
                LabelMasu4.Location = New Point(20, 86)
                LabelMasu5.Location = New Point(130, 86)
                LabelMasu6.Location = New Point(174, 86)
                LabelMasu11.Location = New Point(2, 144)
                LabelMasu7.Location = New Point(130, 146)
                LabelMasu8.Location = New Point(220, 146)
                LabelMasu12.Location = New Point(2, 172)
                LabelMasu9.Location = New Point(130, 174)
                LabelMasu10.Location = New Point(220, 174)
                LabelMasu13.Location = New Point(2, 115)
                LabelMasu14.Location = New Point(130, 117)
                LabelMasu15.Location = New Point(220, 117)

                ' Starting at 192, the 50-pixel list ends at 242, two pixels above the page bottom
                ' and below the box row at y 168.
                ListBoxMasu.Location = New Point(2, 192)
                ListBoxMasu.Size = New Size(236, 50)

                TextBoxMasu1.Location = New Point(60, 54)
                TextBoxMasu2.Location = New Point(60, 82)
                TextBoxMasu3.Location = New Point(156, 82)
                TextBoxMasu4.Location = New Point(60, 140)
                TextBoxMasu5.Location = New Point(152, 140)
                TextBoxMasu6.Location = New Point(60, 168)
                TextBoxMasu7.Location = New Point(152, 168)
                TextBoxMasu8.Location = New Point(60, 111)
                TextBoxMasu9.Location = New Point(152, 111)

                '壺記入
                LabelTubo1.Location = New Point(4, 4)
                LabelTubo30.Location = New Point(27, 4)
                LabelTubo30.Size = New Size(210, 12)

                LabelTubo31.Location = New Point(6, 26)
                LabelTubo32.Location = New Point(66, 26)
                LabelTubo33.Location = New Point(126, 26)
                LabelTubo34.Location = New Point(6, 40)
                LabelTubo35.Location = New Point(66, 40)
                LabelTubo36.Location = New Point(126, 40)

                ButtonTuboKan.Location = New Point(186, 22)

                LabelTubo2.Location = New Point(14, 58)
                LabelTubo3.Location = New Point(164, 58)
                LabelTubo4.Location = New Point(28, 86)
                LabelTubo5.Location = New Point(164, 86)
                ' LabelTubo12 shares the third row (y 116) with LabelTubo6 and 7 and with
                ' TextBoxTubo3 and 4 at y 112.
                LabelTubo12.Location = New Point(28, 116)
                LabelTubo6.Location = New Point(132, 116)
                LabelTubo7.Location = New Point(198, 118)
                LabelTubo8.Location = New Point(30, 144)
                LabelTubo9.Location = New Point(132, 146)
                LabelTubo10.Location = New Point(12, 172)
                LabelTubo11.Location = New Point(132, 174)

                ListBoxTubo.Location = New Point(2, 192)
                ListBoxTubo.Size = New Size(236, 50)

                TextBoxTubo1.Location = New Point(84, 54)
                TextBoxTubo2.Location = New Point(84, 82)
                TextBoxTubo3.Location = New Point(84, 112)
                TextBoxTubo4.Location = New Point(158, 112)
                TextBoxTubo5.Location = New Point(84, 140)
                TextBoxTubo6.Location = New Point(84, 168)

                '履記入
                LabelRi1.Location = New Point(4, 4)
                LabelRi30.Location = New Point(27, 4)
                LabelRi31.Location = New Point(6, 26)
                LabelRi32.Location = New Point(66, 26)
                LabelRi33.Location = New Point(126, 26)
                LabelRi34.Location = New Point(6, 40)
                LabelRi35.Location = New Point(66, 40)
                LabelRi36.Location = New Point(126, 40)

                ButtonRiKan.Location = New Point(186, 22)

                ' The Ri group has four field rows at y 66, 96, 126 and 156. The second row holds
                ' four labels and three boxes across the width.
                LabelRi2.Location = New Point(14, 66)
                LabelRi3.Location = New Point(144, 66)
                LabelRi4.Location = New Point(14, 96)
                LabelRi5.Location = New Point(108, 96)
                LabelRi6.Location = New Point(162, 96)
                LabelRi7.Location = New Point(216, 96)
                LabelRi8.Location = New Point(14, 126)
                LabelRi9.Location = New Point(144, 126)
                LabelRi10.Location = New Point(14, 156)
                LabelRi11.Location = New Point(144, 156)

                ListBoxRi.Location = New Point(2, 182)
                ListBoxRi.Size = New Size(236, 62)

                TextBoxRi1.Location = New Point(74, 62)
                TextBoxRi2.Location = New Point(52, 92)
                TextBoxRi3.Location = New Point(130, 92)
                TextBoxRi4.Location = New Point(184, 92)
                TextBoxRi5.Location = New Point(74, 122)
                TextBoxRi6.Location = New Point(74, 152)

                '米記入
                LabelMai1.Location = New Point(4, 4)
                ' LabelMai30 starts at x 54, like LabelWa10 and LabelToki30, further right than
                ' the 27 or 28 used by the Kan, Masu, Tubo and Ri headers.
                LabelMai30.Location = New Point(54, 4)
                LabelMai31.Location = New Point(6, 26)
                LabelMai32.Location = New Point(66, 26)
                LabelMai33.Location = New Point(126, 26)
                LabelMai34.Location = New Point(6, 40)
                LabelMai35.Location = New Point(66, 40)
                LabelMai36.Location = New Point(126, 40)

                ButtonMaiKan.Location = New Point(186, 22)

                LabelMai2.Location = New Point(18, 72)
                LabelMai3.Location = New Point(146, 72)
                LabelMai4.Location = New Point(18, 104)
                LabelMai5.Location = New Point(146, 104)
                LabelMai6.Location = New Point(18, 136)
                LabelMai7.Location = New Point(146, 136)

                ListBoxMai.Location = New Point(2, 182)
                ListBoxMai.Size = New Size(236, 62)

                ' The three boxes are 32 pixels apart (68, 100, 132), each 4 pixels above its
                ' label row.
                TextBoxMai1.Location = New Point(76, 68)
                TextBoxMai2.Location = New Point(76, 100)
                TextBoxMai3.Location = New Point(76, 132)

                '時記入
                LabelToki1.Location = New Point(4, 4)
                LabelToki30.Location = New Point(54, 4)
                ' ButtonTokiOnOff takes the shared button position (186, 22), although this group
                ' has no 31 to 36 label grid.
                ButtonTokiOnOff.Location = New Point(186, 22)

                ' The group stacks box, list, box, list down the left side. TextBoxToki2 and
                ' ListBoxToki2 are widened to 208, so their right edge is at 222.
                TextBoxToki1.Location = New Point(14, 28)
                ListBoxToki1.Location = New Point(14, 52)
                ListBoxToki1.Size = New Size(164, 50)
                TextBoxToki2.Location = New Point(14, 106)
                TextBoxToki2.Size = New Size(208, 22)
                ListBoxToki2.Location = New Point(14, 130)
                ListBoxToki2.Size = New Size(208, 62)
                ' ListBoxToki3 spans y 193 to 243 here; the wide layout turns it into a tall
                ' right-hand column.
                ListBoxToki3.Location = New Point(2, 193)
                ListBoxToki3.Size = New Size(236, 50)

                '初期設定
                LabelSyoki1.Location = New Point(4, 4)
                LabelSyoki2.Location = New Point(64, 4)
                LabelSyoki2.Size = New Size(172, 12)
                LabelSyoki3.Location = New Point(4, 30)
                LabelSyoki4.Location = New Point(4, 90)   'おやすみ
                LabelSyoki5.Location = New Point(56, 90)  '出かける
                LabelSyoki6.Location = New Point(108, 90)

                ' The panels end up in on-screen order 1, 2, 3, 4 from the top (y 46, 106, 128,
                ' 186), even though PanelSyoki4 is assigned before PanelSyoki3. PanelSyoki3 is 56
                ' high and ends at 184, two pixels above PanelSyoki4.
                PanelSyoki1.Location = New Point(4, 46)
                PanelSyoki2.Location = New Point(4, 106)
                PanelSyoki4.Location = New Point(4, 186)
                PanelSyoki3.Location = New Point(4, 128)
                PanelSyoki3.Size = New Size(232, 56)


                ' PanelSyoki8 sits at (162, 86), on the line of the three labels at y 90.
                PanelSyoki8.Location = New Point(162, 86)
                ' Radio buttons 24 to 27 form a 2 by 2 grid (x 4 and 102, y 20 and 38), with
                ' ButtonSetHoz1 beside it at x 156. These are offsets within each control's own
                ' parent.
                RadioButtonSyoki24.Location = New Point(4, 20)
                RadioButtonSyoki25.Location = New Point(102, 20)
                RadioButtonSyoki26.Location = New Point(4, 38)
                RadioButtonSyoki27.Location = New Point(102, 38)
                ButtonSetHoz1.Location = New Point(156, 20)


                '素面
                TextBoxSou.Location = New Point(2, 4)
                ' Both full-page boxes are 236 by 236 at (2, 4), leaving 2 pixels at the sides and
                ' 4 at top and bottom of the 240 by 244 page.
                TextBoxSou.Size = New Size(236, 236)
                '表示項目
                TextBoxTyo.Location = New Point(2, 4)
                TextBoxTyo.Size = New Size(236, 236)
            Else
                ' False marks the wide layout, which is used whenever the width is at least the
                ' height.
                DisplyFg = False

                ' Here ClientSize is set before the tab control, the reverse of the tall branch.
                ' Both branches end with the client area and the tab control at the same size, 328
                ' by 188.
                Me.ClientSize = New Size(328, 188)

                ' The page is 8 narrower and 25 shorter than the control (one pixel less than in
                ' the tall layout), so the controls below end at about x 318 and y 160 to 162.
                TabControlWa.Size = New Size(328, 188)
                TabPageWa.Size = New Size(320, 163)

                ' The shared button position moves to (266, 6), near the top-right corner of the
                ' 320-wide page.
                ButtonWaKan.Location = New Point(266, 6)

                '歴記入
                ButtonKen.Location = New Point(22, 98)
                ButtonNaYaRaWa.Location = New Point(4, 98)
                ButtonMa.Location = New Point(40, 80)
                ButtonHa.Location = New Point(22, 80)
                ButtonTa.Location = New Point(4, 80)
                ButtonSa.Location = New Point(40, 62)
                ButtonKa.Location = New Point(22, 62)
                ButtonA.Location = New Point(4, 62)

                ' TextBoxWa3 becomes a 78 by 92 column on the right, from x 240 to 318 and y 68 to
                ' 160, under TextBoxWa2 at (240, 44).
                TextBoxWa3.Location = New Point(240, 68)
                TextBoxWa3.Size = New Size(78, 92)

                LabelWa8.Location = New Point(2, 148) '○
                LabelWa7.Location = New Point(2, 136) '和暦
                LabelWa6.Location = New Point(2, 124) '和暦

                LabelWa5.Location = New Point(268, 44)   'で
                LabelWa4.Location = New Point(4, 42)
                ' LabelWa2, TextBoxWa1 and LabelWa3 move 16 pixels up and 28 right compared with
                ' the tall layout (58 to 86, 112 to 140, 156 to 184).
                LabelWa3.Location = New Point(184, 18)
                LabelWa2.Location = New Point(86, 18)
                LabelWa10.Location = New Point(52, 2)

                PanelWa1.Location = New Point(2, 2)
                ButtonWarekiHoz.Location = New Point(52, 0)

                TextBoxWa2.Location = New Point(240, 44)
                TextBoxWa1.Location = New Point(140, 16)

                ' Widened to 178, the list box spans x 60 to 238, two pixels short of TextBoxWa2
                ' and TextBoxWa3 at 240.
                ListBoxWa.Location = New Point(60, 40)
                ListBoxWa.Size = New Size(178, 80)

                '車記入
                LabelSya1.Location = New Point(2, 2)
                ' Headers move to (2, 2). Sya, Ri, Mai and Toki keep their 30 label on the header
                ' line at x 26 to 52, while Kan, Masu and Tubo move it down into a left column.
                LabelSya30.Location = New Point(26, 2)

                ' The 31 to 36 grid now fills the lower-left corner as two columns of three,
                ' leaving the lower right for the list box.
                LabelSya31.Location = New Point(8, 120)
                LabelSya32.Location = New Point(8, 134)
                LabelSya33.Location = New Point(8, 148)
                LabelSya34.Location = New Point(70, 120)
                LabelSya35.Location = New Point(70, 134)
                LabelSya36.Location = New Point(70, 148)

                ButtonSyaKan.Location = New Point(266, 6)

                ' Field rows are packed 24 pixels apart here (20, 44, 68), with 22 before the last
                ' row at 90, compared with about 28 in the tall layout.
                LabelSya2.Location = New Point(32, 20)
                LabelSya3.Location = New Point(140, 20)
                LabelSya4.Location = New Point(188, 20)
                LabelSya12.Location = New Point(228, 20)
                LabelSya5.Location = New Point(32, 44)
                LabelSya6.Location = New Point(140, 44)
                LabelSya7.Location = New Point(182, 44)
                LabelSya8.Location = New Point(226, 44)
                LabelSya9.Location = New Point(6, 68)
                LabelSya10.Location = New Point(140, 68)
                ButtonSyaIn.Location = New Point(202, 64)
                LabelSya13.Location = New Point(6, 90)
                LabelSya14.Location = New Point(140, 90)

                ' ListBoxSya covers x 166 to 318 and y 88 to 162, to the right of the label grid.
                ListBoxSya.Location = New Point(166, 88)
                ListBoxSya.Size = New Size(152, 74)

                TextBoxSya1.Location = New Point(70, 16)
                TextBoxSya2.Location = New Point(164, 16)
                TextBoxSya8.Location = New Point(210, 16)
                TextBoxSya3.Location = New Point(70, 40)
                TextBoxSya4.Location = New Point(164, 40)
                TextBoxSya5.Location = New Point(208, 40)
                TextBoxSya6.Location = New Point(70, 64)
                TextBoxSya7.Location = New Point(164, 64)
                TextBoxSya9.Location = New Point(70, 88)

                '漢記入
                LabelKan1.Location = New Point(2, 2)
                ' LabelKan30 becomes a 46 by 50 block at the left under the header, and the fields
                ' shift right to start at x 56.
                LabelKan30.Location = New Point(2, 24)
                LabelKan30.Size = New Size(46, 50)
                LabelKan31.Location = New Point(8, 120)
                LabelKan32.Location = New Point(8, 134)
                LabelKan33.Location = New Point(8, 148)
                LabelKan34.Location = New Point(70, 120)
                LabelKan35.Location = New Point(70, 134)
                LabelKan36.Location = New Point(70, 148)

                ButtonKanKan.Location = New Point(266, 6)

                LabelKan2.Location = New Point(56, 8)
                LabelKan3.Location = New Point(170, 8)
                LabelKan4.Location = New Point(226, 8)
                LabelKan5.Location = New Point(56, 32)
                LabelKan6.Location = New Point(170, 32)
                LabelKan7.Location = New Point(226, 32)
                LabelKan8.Location = New Point(56, 58)
                LabelKan9.Location = New Point(206, 56)
                LabelKan10.Location = New Point(266, 56)
                LabelKan11.Location = New Point(6, 100)
                LabelKan12.Location = New Point(88, 100)
                ' LabelKan13 leaves its row: it moves from the last row at (162, 166) to (234,
                ' 84), above the list box at y 100.
                LabelKan13.Location = New Point(234, 84)

                ListBoxKan.Location = New Point(166, 100)
                ListBoxKan.Size = New Size(152, 62)

                TextBoxKan1.Location = New Point(96, 4)
                TextBoxKan2.Location = New Point(194, 4)
                TextBoxKan3.Location = New Point(96, 28)
                TextBoxKan4.Location = New Point(194, 28)
                TextBoxKan5.Location = New Point(144, 52)
                TextBoxKan6.Location = New Point(228, 52)
                TextBoxKan7.Location = New Point(14, 76)
                TextBoxKan8.Location = New Point(94, 76)
                TextBoxKan9.Location = New Point(170, 76)

                '升記入
                LabelMasu1.Location = New Point(2, 2)
                ' The Masu block is 34 by 70 at (4, 24), reaching y 94, and the fields begin at x
                ' 44.
                LabelMasu30.Location = New Point(4, 24)
                LabelMasu30.Size = New Size(34, 70)
                LabelMasu31.Location = New Point(8, 120)
                LabelMasu32.Location = New Point(8, 134)
                LabelMasu33.Location = New Point(8, 148)
                LabelMasu34.Location = New Point(70, 120)
                LabelMasu35.Location = New Point(70, 134)
                LabelMasu36.Location = New Point(70, 148)

                ButtonMasuKan.Location = New Point(266, 6)

                LabelMasu2.Location = New Point(62, 6)
                LabelMasu3.Location = New Point(172, 6)
                LabelMasu4.Location = New Point(62, 30)
                LabelMasu5.Location = New Point(172, 30)
                LabelMasu6.Location = New Point(216, 30)
                LabelMasu11.Location = New Point(44, 78)
                LabelMasu7.Location = New Point(172, 80)
                LabelMasu8.Location = New Point(262, 80)
                LabelMasu12.Location = New Point(44, 102)
                LabelMasu9.Location = New Point(172, 104)
                LabelMasu10.Location = New Point(262, 104)
                LabelMasu13.Location = New Point(44, 52)
                LabelMasu14.Location = New Point(172, 54)
                LabelMasu15.Location = New Point(262, 56)

                ' This is the shortest list in the wide layout, 182 by 38 from y 122 to 160, below
                ' the five field rows whose last boxes sit at y 98.
                ListBoxMasu.Location = New Point(136, 122)
                ListBoxMasu.Size = New Size(182, 38)

                TextBoxMasu1.Location = New Point(102, 2)
                TextBoxMasu2.Location = New Point(102, 26)
                TextBoxMasu3.Location = New Point(198, 26)
                TextBoxMasu4.Location = New Point(102, 74)
                TextBoxMasu5.Location = New Point(194, 74)
                TextBoxMasu6.Location = New Point(102, 98)
                TextBoxMasu7.Location = New Point(194, 98)
                TextBoxMasu8.Location = New Point(102, 50)
                TextBoxMasu9.Location = New Point(194, 50)

                '壺記入
                LabelTubo1.Location = New Point(2, 2)
                ' Same left block as the Kan and Masu groups, here 40 by 70.
                LabelTubo30.Location = New Point(2, 24)
                LabelTubo30.Size = New Size(40, 70)
                LabelTubo31.Location = New Point(8, 120)
                LabelTubo32.Location = New Point(8, 134)
                LabelTubo33.Location = New Point(8, 148)
                LabelTubo34.Location = New Point(70, 120)
                LabelTubo35.Location = New Point(70, 134)
                LabelTubo36.Location = New Point(70, 148)

                ButtonTuboKan.Location = New Point(266, 6)

                LabelTubo2.Location = New Point(36, 6)
                LabelTubo3.Location = New Point(186, 6)
                LabelTubo4.Location = New Point(50, 30)
                LabelTubo5.Location = New Point(186, 30)
                LabelTubo12.Location = New Point(50, 54)
                LabelTubo6.Location = New Point(154, 54)
                LabelTubo7.Location = New Point(218, 54)
                LabelTubo8.Location = New Point(52, 78)
                LabelTubo9.Location = New Point(154, 78)
                LabelTubo10.Location = New Point(34, 102)
                LabelTubo11.Location = New Point(154, 104)

                ' ListBoxTubo and ListBoxRi use nearly the same right-hand box, 138 by 86 from x
                ' 180 to 318, starting at y 76 and 74.
                ListBoxTubo.Location = New Point(180, 76)
                ListBoxTubo.Size = New Size(138, 86)

                TextBoxTubo1.Location = New Point(106, 2)
                TextBoxTubo2.Location = New Point(106, 26)
                TextBoxTubo3.Location = New Point(106, 50)
                TextBoxTubo4.Location = New Point(180, 50)
                TextBoxTubo5.Location = New Point(106, 74)
                TextBoxTubo6.Location = New Point(106, 98)

                '履記入
                LabelRi1.Location = New Point(2, 2)
                LabelRi30.Location = New Point(52, 2)
                LabelRi31.Location = New Point(8, 120)
                LabelRi32.Location = New Point(8, 134)
                LabelRi33.Location = New Point(8, 148)
                LabelRi34.Location = New Point(70, 120)
                LabelRi35.Location = New Point(70, 134)
                LabelRi36.Location = New Point(70, 148)

                ButtonRiKan.Location = New Point(266, 6)

                LabelRi2.Location = New Point(26, 22)
                LabelRi3.Location = New Point(158, 22)
                LabelRi4.Location = New Point(26, 46)
                LabelRi5.Location = New Point(122, 46)
                LabelRi6.Location = New Point(176, 46)
                LabelRi7.Location = New Point(230, 46)
                LabelRi8.Location = New Point(26, 70)
                LabelRi9.Location = New Point(156, 70)
                LabelRi10.Location = New Point(26, 94)
                LabelRi11.Location = New Point(156, 94)

                ListBoxRi.Location = New Point(180, 74)
                ListBoxRi.Size = New Size(138, 86)

                TextBoxRi1.Location = New Point(88, 18)
                TextBoxRi2.Location = New Point(66, 42)
                TextBoxRi3.Location = New Point(144, 42)
                TextBoxRi4.Location = New Point(198, 42)
                TextBoxRi5.Location = New Point(86, 66)
                TextBoxRi6.Location = New Point(86, 90)

                '米記入
                LabelMai1.Location = New Point(2, 2)
                LabelMai30.Location = New Point(52, 2)
                LabelMai31.Location = New Point(8, 120)
                LabelMai32.Location = New Point(8, 134)
                LabelMai33.Location = New Point(8, 148)
                LabelMai34.Location = New Point(70, 120)
                LabelMai35.Location = New Point(70, 134)
                LabelMai36.Location = New Point(70, 148)

                ButtonMaiKan.Location = New Point(266, 6)

                LabelMai2.Location = New Point(40, 30)
                LabelMai3.Location = New Point(168, 30)
                LabelMai4.Location = New Point(40, 54)
                LabelMai5.Location = New Point(168, 54)
                LabelMai6.Location = New Point(40, 78)
                LabelMai7.Location = New Point(168, 78)

                ' The rice list is a narrow 104 by 98 column from x 212 to 316, to the right of
                ' the three boxes at x 98.
                ListBoxMai.Location = New Point(212, 62)
                ListBoxMai.Size = New Size(104, 98)

                TextBoxMai1.Location = New Point(98, 26)
                TextBoxMai2.Location = New Point(98, 50)
                TextBoxMai3.Location = New Point(98, 74)

                '時記入
                LabelToki1.Location = New Point(2, 2)
                LabelToki30.Location = New Point(44, 4)
                ButtonTokiOnOff.Location = New Point(266, 6)

                TextBoxToki1.Location = New Point(6, 24)
                ' ListBoxToki1 is 38 high here, against 50 in the tall layout.
                ListBoxToki1.Location = New Point(6, 48)
                ListBoxToki1.Size = New Size(164, 38)
                TextBoxToki2.Location = New Point(4, 88)
                TextBoxToki2.Size = New Size(192, 22)
                ListBoxToki2.Location = New Point(4, 112)
                ListBoxToki2.Size = New Size(192, 50)
                ' ListBoxToki3 becomes a 120 by 110 right column, x 198 to 318 and y 50 to 160,
                ' beside TextBoxToki2 and ListBoxToki2, which end at x 196.
                ListBoxToki3.Location = New Point(198, 50)
                ListBoxToki3.Size = New Size(120, 110)

                '初期設定
                LabelSyoki1.Location = New Point(2, 2)
                ' The settings labels move into a left column about 80 wide (LabelSyoki2 becomes
                ' 80 by 24), and PanelSyoki1, 2 and 4 move to x 84 beside it.
                LabelSyoki2.Location = New Point(2, 40)
                LabelSyoki2.Size = New Size(80, 24)
                LabelSyoki3.Location = New Point(2, 24)
                LabelSyoki4.Location = New Point(4, 108)   'おやすみ
                LabelSyoki5.Location = New Point(36, 108)  '出かける
                LabelSyoki6.Location = New Point(4, 124)

                PanelSyoki1.Location = New Point(84, 2)
                PanelSyoki2.Location = New Point(84, 44)
                PanelSyoki4.Location = New Point(84, 106)
                ' PanelSyoki3 spans nearly the full width, 314 by 38 from y 66 to 104, just above
                ' PanelSyoki4 at y 106.
                PanelSyoki3.Location = New Point(2, 66)
                PanelSyoki3.Size = New Size(314, 38)


                ' PanelSyoki8 drops to the bottom-left at (2, 142).
                PanelSyoki8.Location = New Point(2, 142)
                ' The radio buttons change from a 2 by 2 grid to one button at the top right plus
                ' three on a single line at y 20, with ButtonSetHoz1 below them at (2, 40).
                RadioButtonSyoki24.Location = New Point(226, 2)
                RadioButtonSyoki25.Location = New Point(4, 20)
                RadioButtonSyoki26.Location = New Point(136, 20)
                RadioButtonSyoki27.Location = New Point(226, 20)
                ButtonSetHoz1.Location = New Point(2, 40)


                '素面
                TextBoxSou.Location = New Point(2, 2)
                TextBoxSou.Size = New Size(316, 160)
                '表示項目
                TextBoxTyo.Location = New Point(2, 2)
                TextBoxTyo.Size = New Size(316, 160)

            End If
        End If
    End Sub
#End Region

End Class
