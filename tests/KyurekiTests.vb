''' <summary>
''' Calls the lunar-calendar functions directly, without any form. Kyureki returns True or False for
''' whether the text is a date, and hands back the lunar date and the rokki through its second and
''' third arguments. Kanshi likewise hands back an index in the 60-day cycle through its second
''' argument, and KanshiName turns an index into its two-character name.
''' </summary>
Public Class KyurekiTests

    Private Function KyurekiOf(ByVal strSeireki As String) As String
        Dim strKyureki As String = ""
        Dim strRokki As String = ""
        ' Joins the lunar date and rokki with a space, so one string assertion checks both
        ' results.
        Assert.True(Kyureki(strSeireki, strKyureki, strRokki))
        Return strKyureki & " " & strRokki
    End Function

    <Fact>
    Public Sub Kyureki_OrdinaryLeapAndNewYearMonths()
        ' 通常の月
        Assert.Equal("2024/01/01 先勝", KyurekiOf("2024/02/10"))
        Assert.Equal("2024/08/15 仏滅", KyurekiOf("2024/09/17"))
        ' 閏月は前の月と同じ番号
        Assert.Equal("2023/02/01 友引", KyurekiOf("2023/02/20"))
        Assert.Equal("2023/02/01 友引", KyurekiOf("2023/03/22"))
        Assert.Equal("2025/06/01 赤口", KyurekiOf("2025/07/25"))
        ' 西暦の年明けはまだ前年の11月
        Assert.Equal("2023/11/20 赤口", KyurekiOf("2024/01/01"))
    End Sub

    <Fact>
    Public Sub Kyureki_And_Kanshi_RefuseTextThatIsNoDate()
        ' 30 February and text that is not a date both make the functions return False, rather
        ' than throw.
        Assert.False(Kyureki("2024/02/30", "", ""))
        Assert.False(Kyureki("abc", "", ""))
        Assert.False(Kanshi("2024/13/01", 0))
    End Sub

    <Fact>
    Public Sub Kanshi_CountsTheSixtyDayCycle()
        Dim intKanshi As Integer
        Assert.True(Kanshi("1949/10/01", intKanshi))
        ' Index 0 falls on 1949/10/01; 2000/01/01 is 54 and 2024/02/10 is 40, all within 0 to 59.
        Assert.Equal(0, intKanshi)
        Assert.True(Kanshi("2000/01/01", intKanshi))
        Assert.Equal(54, intKanshi)
        Assert.True(Kanshi("2024/02/10", intKanshi))
        Assert.Equal(40, intKanshi)

        Assert.Equal("甲子", KanshiName(0))
        Assert.Equal("戊午", KanshiName(54))
        Assert.Equal("甲辰", KanshiName(40))
        ' 60 gives the same name as 0, so indexes wrap around the cycle.
        Assert.Equal("甲子", KanshiName(60))
    End Sub

End Class
