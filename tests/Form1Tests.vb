''' <summary>
''' Drives the main calendar form through its controls the way a user would, then reads individual
''' day labels to check the result. Each test opens the form with ShowMain, picks a year and month
''' with DrawMonth, and locates labels with Cell by kind and cell number. Cells run from 1 to 42 in
''' Sunday-first weeks, so the weekday of the 1st decides which cell holds day 1. Any message box a
''' click raises must be queued with OnMessage before that click, and its text lands in lstMessages
''' for the assertions.
''' </summary>
Public Class Form1Tests
    Inherits TestBase

    <Fact>
    Public Sub Start_FillsYearAndMonthListsAndLoadsRules()
        Dim frmMain As Form1 = ShowMain()

        ' 1900 through 2249 inclusive gives 2249 − 1900 + 1 = 350 entries, in ascending order.
        Assert.Equal(350, frmMain.cmbYear.Items.Count)
        Assert.Equal(1900, frmMain.cmbYear.Items(0))
        Assert.Equal(2249, frmMain.cmbYear.Items(349))
        Assert.Equal(Enumerable.Range(1, 12), frmMain.cmbMonth.Items.Cast(Of Integer)())
        ' The form loads the rules file into pxmlSyukuJitsu while it opens, so the rule count and
        ' the first name are already checkable here.
        Assert.Equal(24, pxmlSyukuJitsu.pintCnt)
        Assert.Equal("元日", pxmlSyukuJitsu.pstrName(0))
    End Sub

    <Fact>
    Public Sub Calendar_FillsEachDayWithKyurekiKanshiAndRokki()
        Dim frmMain As Form1 = ShowMain()

        DrawMonth(frmMain, 2024, 2)

        ' 2024年2月1日は木曜日：5番目のマスから29日まで
        Assert.Equal("", Cell(frmMain, "lblSeireki", 4).Text)
        ' Thursday is the fifth column, so day 1 is cell 5 and day 29 is cell 5 + 28 = 33; every
        ' cell after the last day must stay blank.
        Assert.Equal("1", Cell(frmMain, "lblSeireki", 5).Text)
        Assert.Equal("29", Cell(frmMain, "lblSeireki", 33).Text)
        Assert.Equal("", Cell(frmMain, "lblSeireki", 34).Text)
        ' 最初のマスと旧暦の月の変わり目は月/日、それ以外は日のみ
        Assert.Equal("12/22", Cell(frmMain, "lblKyureki", 5).Text)
        ' Cell 14 is 10 February, the first day of a lunar month, so month/day is shown again;
        ' cell 15, the next day, shows the day alone.
        Assert.Equal("01/01", Cell(frmMain, "lblKyureki", 14).Text)
        Assert.Equal("先勝", Cell(frmMain, "lblRokki", 14).Text)
        Assert.Equal("甲辰", Cell(frmMain, "lblKanshi", 14).Text)
        Assert.Equal("02", Cell(frmMain, "lblKyureki", 15).Text)
        Assert.Equal("友引", Cell(frmMain, "lblRokki", 15).Text)
        Assert.Equal("乙巳", Cell(frmMain, "lblKanshi", 15).Text)
    End Sub

    <Fact>
    Public Sub Calendar_ShowsHolidaysByEachRuleType()
        Dim frmMain As Form1 = ShowMain()

        ' 2024年1月：1日は月曜日（2番目のマス）
        DrawMonth(frmMain, 2024, 1)
        Assert.Equal("元日", Cell(frmMain, "lblGyoji", 2).Text)
        ' A holiday's date is coloured like the Sunday header label, even on a weekday.
        Assert.Equal(frmMain.lblSun.ForeColor, Cell(frmMain, "lblSeireki", 2).ForeColor)
        ' 第2月曜日（8日）、15日固定の規則は1999年まで
        Assert.Equal("成人の日", Cell(frmMain, "lblGyoji", 9).Text)
        ' 15 January 2024 is cell 2 + 14 = 16; it gets neither a name nor the holiday colour.
        Assert.Equal("", Cell(frmMain, "lblGyoji", 16).Text)
        Assert.NotEqual(frmMain.lblSun.ForeColor, Cell(frmMain, "lblSeireki", 16).ForeColor)

        ' 1999年1月：1日は金曜日、15日は20番目のマス
        DrawMonth(frmMain, 1999, 1)
        ' 1 January 1999 is in cell 6, so the 15th is cell 6 + 14 = 20.
        Assert.Equal("成人の日", Cell(frmMain, "lblGyoji", 20).Text)

        ' 春分・秋分は計算式（2024年は3月20日・9月22日）
        DrawMonth(frmMain, 2024, 3)
        ' 1 March 2024 is a Friday (cell 6), so the 20th is cell 25; 1 September is a Sunday (cell
        ' 1), so the 22nd is cell 22 and the third Monday, the 16th, is cell 16.
        Assert.Equal("春分の日", Cell(frmMain, "lblGyoji", 25).Text)
        DrawMonth(frmMain, 2024, 9)
        Assert.Equal("秋分の日", Cell(frmMain, "lblGyoji", 22).Text)
        Assert.Equal("敬老の日", Cell(frmMain, "lblGyoji", 16).Text)

        ' 2019年2月23日は天皇誕生日の規則の年範囲外
        DrawMonth(frmMain, 2019, 2)
        ' 1 February 2019 is a Friday (cell 6), so the 11th is cell 16 and the 23rd is cell 28.
        Assert.Equal("建国記念の日", Cell(frmMain, "lblGyoji", 16).Text)
        Assert.Equal("", Cell(frmMain, "lblGyoji", 28).Text)
    End Sub

    <Fact>
    Public Sub Calendar_AfterAnotherMonth_ClearsEarlierCellsAndHolidayColour()
        Dim frmMain As Form1 = ShowMain()

        ' 2024年1月（31日は32番目のマス、元日・成人の日は2・9番目）の次に4月（30日まで）
        DrawMonth(frmMain, 2024, 1)
        ' April 2024 starts Monday and ends in cell 31, so cell 32 only goes blank if a redraw
        ' clears all cells, not just those of the new month.
        DrawMonth(frmMain, 2024, 4)
        For Each strKind As String In {"lblSeireki", "lblKyureki", "lblKanshi", "lblRokki", "lblGyoji"}
            Assert.Equal("", Cell(frmMain, strKind, 32).Text)
        Next
        ' Cells 2 and 9 were holidays in January but are ordinary days in April; cell 8 is Sunday
        ' 7 April and keeps the Sunday colour.
        Assert.NotEqual(frmMain.lblSun.ForeColor, Cell(frmMain, "lblSeireki", 2).ForeColor)
        Assert.NotEqual(frmMain.lblSun.ForeColor, Cell(frmMain, "lblSeireki", 9).ForeColor)
        Assert.Equal(frmMain.lblSun.ForeColor, Cell(frmMain, "lblSeireki", 8).ForeColor)

        ' 2024年2月1日は5番目のマス
        DrawMonth(frmMain, 2024, 2)
        ' February starts in cell 5, so cells 2 to 4, filled by the earlier months, must be
        ' emptied.
        For intNo As Integer = 2 To 4
            For Each strKind As String In {"lblSeireki", "lblKyureki", "lblKanshi", "lblRokki", "lblGyoji"}
                Assert.Equal("", Cell(frmMain, strKind, intNo).Text)
            Next
        Next
        Assert.Equal("01/01", Cell(frmMain, "lblKyureki", 14).Text)
    End Sub

    <Fact>
    Public Sub Calendar_WithoutYearOrMonth_GivesMessageAndDrawsNothing()
        Dim frmMain As Form1 = ShowMain()

        ' Each click raises exactly one message, so a handler is queued before each click.
        OnMessage()
        frmMain.btnCalc.PerformClick()
        frmMain.cmbYear.SelectedItem = 2024
        OnMessage()
        frmMain.btnCalc.PerformClick()

        Assert.Equal({"年を入力して下さい。", "月を入力して下さい。"}, lstMessages)
        ' No cell of the 42-cell grid may be filled when input is missing.
        For intNo As Integer = 1 To 42
            Assert.Equal("", Cell(frmMain, "lblSeireki", intNo).Text)
        Next
    End Sub

    <Fact>
    Public Sub LinkClick_And_Close()
        Dim frmMain As Form1 = ShowMain()

        ' リンクのクリック：アドレスをシェルに渡し、訪問済みにする
        Assert.Equal("http://blog.example/", frmMain.lnkUrl.Links(0).LinkData)
        ' OnLinkClicked is protected, so it is called through reflection to simulate a click
        ' without mouse input.
        frmMain.lnkUrl.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
            .Invoke(frmMain.lnkUrl, {New LinkLabelLinkClickedEventArgs(frmMain.lnkUrl.Links(0))})
        Assert.True(frmMain.lnkUrl.Links(0).Visited)

        ' The close button must dispose the form, not merely hide it.
        frmMain.btnClose.PerformClick()
        Assert.True(frmMain.IsDisposed)
    End Sub

End Class
