Imports System.Drawing
Imports System.IO

''' <summary>
''' Drives FormWa through the Ui helpers across the converter pages, the clock, the settings pages,
''' menus, window layout and keys. Most tests start a fresh form in a Using block, pick a page by
''' TabControlWa index, fill or type input, click a button or menu, and check the resulting text,
''' positions or state. Dialogs are answered through Ui.Answering, which also fails a test when a
''' different number of dialogs appears. The settings test deletes the saved file afterwards, so
''' later starts read no saved choices.
''' </summary>
Public Class UnitTests
    <Fact>
    Sub ShakuPageConvertsLengths()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 1
            f.TextBoxSya2.Text = "23"
            f.TextBoxSya8.Text = "4"
            ' Convert focuses TextBoxSya1 before clicking, and the expected values show that the
            ' focused box is the source: 1, with 23 and 4 already set, fills the other boxes.
            Convert(f.TextBoxSya1, "1", f.ButtonSyaKan)
            Assert.Equal({"4", "0", "7", "4", "0.6", "1.3"}, {f.TextBoxSya3.Text, f.TextBoxSya4.Text, f.TextBoxSya5.Text, f.TextBoxSya6.Text, f.TextBoxSya7.Text, f.TextBoxSya9.Text})
            ' The 0 and 7 left from the first result are cleared before converting back from
            ' TextBoxSya3, where 10 is expected to give 3, 3 and 0.
            f.TextBoxSya4.Text = ""
            f.TextBoxSya5.Text = ""
            Convert(f.TextBoxSya3, "10", f.ButtonSyaKan)
            Assert.Equal({"3", "3", "0"}, {f.TextBoxSya1.Text, f.TextBoxSya2.Text, f.TextBoxSya8.Text})
            f.TextBoxSya9.Text = ""
            ' An empty source box raises exactly one dialog, answered OK, and leaves the earlier
            ' result in place, as the unchanged 3 shows.
            Ui.Answering(Sub() Convert(f.TextBoxSya9, "", f.ButtonSyaKan), "OK")
            Assert.Equal("3", f.TextBoxSya1.Text)
        End Using
    End Sub

    <Fact>
    Sub InchButtonAddsFeetToInchesUpToThreeDigits()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 1
            f.TextBoxSya6.Text = "5"
            f.TextBoxSya7.Text = "6"
            f.ButtonSyaIn.PerformClick()
            ' Feet fold into inches: 5 × 12 + 6 = 66, and the feet box is reset to 0.
            Assert.Equal({"0", "66"}, {f.TextBoxSya6.Text, f.TextBoxSya7.Text})
            f.TextBoxSya6.Text = "100"
            f.TextBoxSya7.Text = "0"
            ' 100 feet is 1200 inches, four digits, so one warning names the total and the feet
            ' box keeps 100.
            Dim seen = Ui.Answering(Sub() f.ButtonSyaIn.PerformClick(), "OK")
            Assert.Equal("表示可能な桁数オーバー|1200　ｉｎ（インチ）", seen(0))
            Assert.Equal("100", f.TextBoxSya6.Text)
        End Using
    End Sub

    <Fact>
    Sub KanPageConvertsWeights()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 2
            Convert(f.TextBoxKan3, "1", f.ButtonKanKan)
            Assert.Equal({"3", "750", "8", "4.3"}, {f.TextBoxKan1.Text, f.TextBoxKan2.Text, f.TextBoxKan5.Text, f.TextBoxKan6.Text})
        End Using
    End Sub

    <Fact>
    Sub MasuPageConvertsVolumes()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 3
            Convert(f.TextBoxMasu2, "1", f.ButtonMasuKan)
            Assert.Equal({"1.804", "0.4", "0.48"}, {f.TextBoxMasu1.Text, f.TextBoxMasu4.Text, f.TextBoxMasu5.Text})
        End Using
    End Sub

    <Fact>
    Sub TuboPageConvertsAreas()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 4
            Convert(f.TextBoxTubo5, "1", f.ButtonTuboKan)
            Assert.Equal({"10,000", "3,024.99", "1", "0.08", "2.47"}, {f.TextBoxTubo1.Text, f.TextBoxTubo2.Text, f.TextBoxTubo3.Text, f.TextBoxTubo4.Text, f.TextBoxTubo6.Text})
            Assert.True(f.ListBoxTubo.Items.Contains("㎡（平方メートル）・・・1㎡＝10,000c㎡"))
        End Using
    End Sub

    <Fact>
    Sub RiPageSplitsKilometresIntoRiChoKen()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 5
            Convert(f.TextBoxRi1, "5.89095", f.ButtonRiKan)
            Assert.Equal({"1", "18", "0", "3.18", "3.66"}, {f.TextBoxRi2.Text, f.TextBoxRi3.Text, f.TextBoxRi4.Text, f.TextBoxRi5.Text, f.TextBoxRi6.Text})
        End Using
    End Sub

    <Fact>
    Sub MilePageConvertsDistances()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 6
            Convert(f.TextBoxMai2, "1", f.ButtonMaiKan)
            Assert.Equal({"1.61", "0.87"}, {f.TextBoxMai1.Text, f.TextBoxMai3.Text})
        End Using
    End Sub

    <Fact>
    Sub SuuHenPadsEachPartToItsDigits()
        ' The expected values read as the parts joined after padding: 12, then 3 as 03, then the
        ' empty part as 0, gives 12030; 1234 with width 2 is kept whole, and widths of 0 add
        ' nothing.
        Assert.Equal(12030.0, SuuHen("12", "3", "", 3, 2, 1))
        Assert.Equal(1234.0, SuuHen("1234", "", "", 2, 0, 0))
    End Sub

    <Fact>
    Sub ClockFollowsNowAndStopsAndStarts()
        Using f = Ui.Start()
            Dim until = Now.AddSeconds(3)
            ' The form's timer fills TextBoxToki1 on its own, so messages are pumped for up to
            ' three seconds until it has written once.
            Do While f.TextBoxToki1.Text = "" AndAlso Now < until
                Application.DoEvents()
            Loop
            f.TabControlWa.SelectedIndex = 7
            Assert.StartsWith(Now.Year & "年 " & Now.Month & "月", f.TextBoxToki1.Text)
            ' The month list starts with January at index 0, and the hour list has one row per
            ' hour from 0.
            Assert.Equal(Now.Month - 1, f.ListBoxToki1.SelectedIndex)
            Assert.Equal(Now.Hour, f.ListBoxToki2.SelectedIndex)
            ' One button stops and starts f.Timer, its caption naming the next action: 開始 while
            ' stopped, 停止 while running.
            f.ButtonTokiOnOff.PerformClick()
            Assert.Equal("開始", f.ButtonTokiOnOff.Text)
            Assert.False(f.Timer.Enabled)
            f.ButtonTokiOnOff.PerformClick()
            Assert.Equal("停止", f.ButtonTokiOnOff.Text)
            Assert.True(f.Timer.Enabled)
        End Using
    End Sub

    ''' <summary>
    ''' Declared against Coredll.dll as on the device, so the test reads back the input method and
    ''' mode the form applies when it closes.
    ''' </summary>
    Private Declare Function SipGetCurrentIM Lib "Coredll.dll" (ByRef tCLSID As Guid) As Boolean
    Private Declare Function ImmGetContext Lib "Coredll.dll" (ByVal hWnd As IntPtr) As IntPtr

    <Fact>
    Sub SettingsAreSavedAppliedOnExitAndRestoredAtStart()
        Dim file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VALRAREL4.csv")
        Try
            Using f = Ui.Start()
                f.TabControlWa.SelectedIndex = 8
                ' Focusing a radio button selects it as keyboard navigation does;
                ' RadioButtonSyoki22 comes before RadioButtonSyoki21, and only the later one is
                ' expected checked after restart.
                For Each choice In {f.RadioButtonSyoki7, f.RadioButtonSyoki22, f.RadioButtonSyoki21, f.RadioButtonSyoki36}
                    choice.Focus()
                Next
                f.TabControlWa.SelectedIndex = 9
                f.RadioButtonSyoki2_13.Focus()
                f.RBSet2_32.Focus()
                ' These page 9 choices take effect at once, before any save.
                Assert.Equal(10, f.LabelWa6.Font.Size)
                Assert.Equal(Color.Red, f.LabelWa10.ForeColor)
                f.TextBoxSya1.Text = "7"
                ' Saving asks once; Yes writes the choices together with the 7 in TextBoxSya1,
                ' which the restarted form shows again.
                Ui.Answering(Sub() f.ButtonSetHoz2.PerformClick(), "Yes")
                f.Close()
            End Using
            Dim im As Guid
            SipGetCurrentIM(im)
            Assert.Equal(New Guid("bde4f120-5fcb-11d3-bf7d-00c04f395b9e"), im)
            ' ローマ無変 is kana without conversion (native, full-width), read from the stand-in's context.
            Assert.Equal(9, Runtime.InteropServices.Marshal.ReadInt32(ImmGetContext(IntPtr.Zero)))
            Using f = Ui.Start()
                ' The restarted form opens on page 6 from the saved choices, although it closed on
                ' page 9.
                Assert.Equal(6, f.TabControlWa.SelectedIndex)
                Assert.True(f.RadioButtonSyoki7.Checked AndAlso f.RadioButtonSyoki21.Checked AndAlso f.RadioButtonSyoki36.Checked)
                Assert.Equal(10, f.LabelWa6.Font.Size)
                Assert.Equal(Color.Red, f.LabelWa10.ForeColor)
                Assert.Equal("7", f.TextBoxSya1.Text)
            End Using
        Finally
            System.IO.File.Delete(file)
        End Try
    End Sub

    <Fact>
    Sub ListMenuEnlargesThePageListAndRestoresIt()
        Using f = Ui.Start()
            f.TabControlWa.SelectedIndex = 1
            f.MIList.PerformClick()
            Assert.Equal(New Point(2, 4), f.ListBoxSya.Location)
            f.MIList.PerformClick()
            Assert.Equal(New Point(2, 182), f.ListBoxSya.Location)
            f.TabControlWa.SelectedIndex = 8
            ' Page 8 has no explanation, so the same menu shows one message instead of moving the
            ' list.
            Dim seen = Ui.Answering(Sub() f.MIList.PerformClick(), "OK")
            Assert.Equal("説明|このページでは説明はありません", seen(0))
        End Using
    End Sub

    <Fact>
    Sub WiderWindowSwitchesToLandscapeAndBack()
        Using f = Ui.Start()
            ' A window wider than tall switches to the landscape layout and moves ListBoxSya; a
            ' taller window restores (2, 182).
            f.Size = New Size(400, 250)
            Assert.Equal(New Size(328, 188), f.ClientSize)
            Assert.Equal(New Point(166, 88), f.ListBoxSya.Location)
            f.Size = New Size(260, 400)
            Assert.Equal(New Size(248, 270), f.ClientSize)
            Assert.Equal(New Point(2, 182), f.ListBoxSya.Location)
        End Using
    End Sub

    <Fact>
    Sub MenusMoveToPagesAndExitAsksFirst()
        Using f = Ui.Start()
            f.MenuItemMai.PerformClick()
            Assert.Equal(6, f.TabControlWa.SelectedIndex)
            f.MITyo.PerformClick()
            Assert.Equal(11, f.TabControlWa.SelectedIndex)
            Assert.StartsWith("バージョン情報|和暦・尺貫 v4.5.1 cf1", Ui.Answering(Sub() f.MIVer.PerformClick(), "OK")(0))
            ' Exit asks first: No keeps the form open, Yes closes and disposes it, so End Using
            ' then disposes an already disposed form.
            Ui.Answering(Sub() f.MIEnd.PerformClick(), "No")
            Assert.True(f.Visible)
            Ui.Answering(Sub() f.MIEnd.PerformClick(), "Yes")
            Assert.True(f.IsDisposed)
        End Using
    End Sub

    <Fact>
    Sub ArrowKeysStepThroughPagesAndEnterTogglesTheInputPanel()
        Using f = Ui.Start()
            ' OnKeyDown is protected, so reflection calls it on the form as a key press would
            ' reach it.
            Dim press = Sub(key As Keys) GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f, {New KeyEventArgs(key)})
            ' Up on the first page stays at 0 rather than wrapping to the last page.
            press(Keys.Up)
            Assert.Equal(0, f.TabControlWa.SelectedIndex)
            press(Keys.Down)
            Assert.Equal(1, f.TabControlWa.SelectedIndex)
            press(Keys.Up)
            Assert.Equal(0, f.TabControlWa.SelectedIndex)
            Dim enabled = f.InputPanel.Enabled
            ' Enter flips the panel from whatever state it had, so the check compares with the
            ' value read just before.
            press(Keys.Enter)
            Assert.Equal(Not enabled, f.InputPanel.Enabled)
        End Using
    End Sub
End Class
