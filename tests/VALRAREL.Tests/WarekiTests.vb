Imports System.IO

''' <summary>
''' Exercises the era page of FormWa: conversion between Western and era years, row selection, kana
''' and free-text search through dialogs, memo save and reload, and the era span text. Rows are
''' found with Era, input goes through Ui.Convert, and dialogs are answered through Ui.Answering.
''' The memo test copies the memo file's bytes first and writes them back afterwards, so the file is
''' left as it was.
''' </summary>
Public Class WarekiTests
    ''' <summary>
    ''' Rows read as name, space, reading, and FindString matches the start of an item, so the space
    ''' keeps a name from matching a longer era name that begins with it; -1 means no match.
    ''' </summary>
    Private Shared Function Era(f As FormWa, name As String) As Integer
        Return f.ListBoxWa.FindString(name & " ")
    End Function

    <Fact>
    Sub WesternYearGivesEraYearAgeAndZodiac()
        Using f = Ui.Start()
            Assert.Equal(249, f.ListBoxWa.Items.Count)
            Convert(f.TextBoxWa1, "1989", f.ButtonWaKan)
            Assert.Equal("平成 へいせい", f.ListBoxWa.SelectedItem)
            Assert.Equal("1", f.TextBoxWa2.Text)
            Assert.Contains("干支は 巳", f.LabelWa6.Text)
            Convert(f.TextBoxWa1, "645", f.ButtonWaKan)
            Assert.Equal("大化 たいか", f.ListBoxWa.SelectedItem)
            Assert.Equal("1", f.TextBoxWa2.Text)
        End Using
    End Sub

    <Fact>
    Sub EraYearGivesWesternYear()
        Using f = Ui.Start()
            f.ListBoxWa.SelectedIndex = Era(f, "昭和")
            Convert(f.TextBoxWa2, "64", f.ButtonWaKan)
            Assert.Equal("1989", f.TextBoxWa1.Text)
        End Using
    End Sub

    <Fact>
    Sub SelectingARowShowsPeriodSpanAndEmperor()
        Using f = Ui.Start()
            f.ListBoxWa.SelectedIndex = Era(f, "白雉")
            Assert.Equal("飛鳥 時代", f.LabelWa6.Text)
            Assert.Equal("白雉 5年まで 650/2/15～654/10/10", f.LabelWa7.Text)
            Assert.Equal("孝徳天皇", f.LabelWa8.Text)
        End Using
    End Sub

    <Fact>
    Sub KanaButtonStepsThroughErasOfThatRow()
        Using f = Ui.Start()
            ' The button offers eras whose reading begins in the あいうえお row, one Yes/No dialog
            ' each: No on 延暦 moves on to 延喜, and Yes selects it.
            Dim seen = Ui.Answering(Sub() f.ButtonA.PerformClick(), "No", "Yes")
            Assert.Equal("年号  あいうえお の検索|奈良時代" & vbCrLf & "延暦 えんりゃく", seen(0))
            Assert.Equal("延喜 えんぎ", f.ListBoxWa.SelectedItem)
        End Using
    End Sub

    <Fact>
    Sub FreeTextSearchFindsAMatchOrSaysItIsDone()
        Using f = Ui.Start()
            Ui.Answering(Sub() f.ButtonKen.PerformClick(), "明治天皇", "Yes")
            Assert.Equal("明治 めいじ", f.ListBoxWa.SelectedItem)
            ' A search with no match shows two dialogs: the input box, then a message that the
            ' search has ended.
            Dim seen = Ui.Answering(Sub() f.ButtonKen.PerformClick(), "どこにもない", "OK")
            Assert.Equal("検索|どこにもない の検索が終了しました", seen(1))
        End Using
    End Sub

    <Fact>
    Sub MemoIsSavedAndReadBackOnceEach()
        Dim file = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "VALRAREL4Wareki.csv")
        Dim original = System.IO.File.ReadAllBytes(file)
        Try
            Using f = Ui.Start()
                f.ListBoxWa.SelectedIndex = Era(f, "元禄")
                f.TextBoxWa3.Text = "赤穂事件" & vbCrLf & "忠臣蔵"
                ' Leaving the row after editing its memo is expected to show the save button.
                f.ListBoxWa.SelectedIndex = Era(f, "宝永")
                Assert.True(f.ButtonWarekiHoz.Visible)
                Ui.Answering(Sub() f.MIWaWaHoz.PerformClick(), "Yes")
                ' The memo's line break is written as _ in the CSV row, and reading turns it back
                ' into CR LF.
                Assert.Contains(",東山天皇,赤穂事件_忠臣蔵", System.IO.File.ReadAllText(file))
                f.TextBoxWa3.Text = ""
                Ui.Answering(Sub() f.MIWaWaYom.PerformClick(), "Yes")
                ' Reading replaces the rows rather than appending them, so the count stays 249.
                Assert.Equal(249, f.ListBoxWa.Items.Count)
                f.ListBoxWa.SelectedIndex = Era(f, "元禄")
                Assert.Equal("赤穂事件" & vbCrLf & "忠臣蔵", f.TextBoxWa3.Text)
            End Using
        Finally
            System.IO.File.WriteAllBytes(file, original)
        End Try
    End Sub

    <Fact>
    Sub NorthernAndSouthernCourtsAskWhichEraIsMeant()
        Using f = Ui.Start()
            ' 1340 falls within eras of both courts; the dialog offers the southern 興国 first, and
            ' No keeps the northern 暦応, year 3.
            Dim seen = Ui.Answering(Sub() Convert(f.TextBoxWa1, "1340", f.ButtonWaKan), "No")
            Assert.Equal("鎌倉時代終盤～南北朝時代|南朝時代   興国 こうこく", seen(0))
            Assert.Equal("暦応 りゃくおう", f.ListBoxWa.SelectedItem)
            Assert.Equal("3", f.TextBoxWa2.Text)
        End Using
    End Sub

    <Fact>
    Sub EraYearOutsideTheEraOrYearBeforeAnyEraIsRefused()
        Using f = Ui.Start()
            f.ListBoxWa.SelectedIndex = Era(f, "昭和")
            Convert(f.TextBoxWa2, "64", f.ButtonWaKan)
            ' 65 is past 昭和's last year, so the dialog gives its range 1 to 64; 600 lies before
            ' every era.
            Dim seen = Ui.Answering(Sub() Convert(f.TextBoxWa2, "65", f.ButtonWaKan), "OK")
            Assert.Equal("昭和|昭和は 1～64 年までです", seen(0))
            seen = Ui.Answering(Sub() Convert(f.TextBoxWa1, "600", f.ButtonWaKan), "OK")
            Assert.Equal("年号|該当する年号はありません", seen(0))
        End Using
    End Sub

    <Fact>
    Sub ThisYearIsFoundInTheLastRow()
        Using f = Ui.Start()
            Convert(f.TextBoxWa1, CStr(Today.Year), f.ButtonWaKan)
            ' The current year is expected in the last row, index 248, with era year Today.Year −
            ' 2018, which gives 1 for the year after 2018.
            Assert.Equal(248, f.ListBoxWa.SelectedIndex)
            Assert.Equal(CStr(Today.Year - 2018), f.TextBoxWa2.Text)
        End Using
    End Sub

    <Fact>
    Sub EraSpanReadsLeapDaysAndUnknownDays()
        Using f = Ui.Start()
            ' Dates come as #month/day/year# strings and the result is years/months, 1278-2 to
            ' 1288-4 giving 10/2; 29 and 30 February and an unknown day written ? are all
            ' accepted, the ? giving 3/1.
            Assert.Equal("10/2", f.NanNenTuki("#2/29/1278#", "#4/28/1288#"))
            Assert.Equal("17/6", f.NanNenTuki("#2/30/1504#", "#8/23/1521#"))
            Assert.Equal("3/1", f.NanNenTuki("#4/?/1372#", "#5/27/1375#"))
        End Using
    End Sub
End Class
