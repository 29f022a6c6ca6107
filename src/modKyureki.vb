''' <summary>
''' Converts a Gregorian date to the Japanese lunisolar date, its six-day label and its sixty-day
''' sign, working in day numbers that count Japan Standard Time calendar days on the Julian Day
''' scale. Kyureki finds the new moons that begin the months holding two successive winter
''' solstices. When that span holds thirteen months it picks a leap month, then counts months
''' forward from month 11. New moon days come from GetSakuDay and solar-term days from GetChukiDay,
''' both built on an approximate sun longitude and a rough clock correction, while GetSakuNo
''' searches lunation numbers for the month that holds a given day. Kanshi and KanshiName use only
''' the day number.
''' </summary>
Module modKyureki
    '************************************************************************
    '旧暦・六曜・干支の計算
    '朔（新月）と中気（太陽黄経が30度の倍数になる時刻）を天文計算で求め、
    '日本標準時（UTC+9）の日付で月を区切る。
    '************************************************************************

    Private Const JST_OFFSET As Double = 9.0 / 24.0         ' 日本標準時の時差（日）
    ''' <summary>
    ''' GetSunLongitude measures time from this instant in Julian centuries.
    ''' </summary>
    Private Const JD_J2000 As Double = 2451545.0            ' 2000年1月1日12時（TT）のユリウス日

    ''' <summary>
    ''' Index (month + day) Mod 6 picks the label, so old-calendar 1/1 gives 2 and shows 先勝.
    ''' </summary>
    Private ReadOnly strRokkiName() As String = {"大安", "赤口", "先勝", "友引", "先負", "仏滅"}
    Private ReadOnly strJikkan() As String = {"甲", "乙", "丙", "丁", "戊", "己", "庚", "辛", "壬", "癸"}
    Private ReadOnly strJunishi() As String = {"子", "丑", "寅", "卯", "辰", "巳", "午", "未", "申", "酉", "戌", "亥"}

    '************************************************************************
    '西暦日付（yyyy/MM/dd）から旧暦日付（yyyy/MM/dd）と六曜を返す
    '閏月は前の月と同じ月番号で返す
    Public Function Kyureki(ByVal strSeireki As String, ByRef strKyureki As String, ByRef strRokki As String) As Boolean
        On Error GoTo ErrHandler

        Dim intDay As Integer
        Dim intNen As Integer
        Dim intTsuki As Integer
        Dim intHi As Integer
        Dim intSaku As Integer
        Dim intSakuFrom As Integer
        Dim intSakuTo As Integer
        Dim intUru As Integer
        Dim intSakuNow As Integer

        Kyureki = False

        ' A date not exactly in yyyy/MM/dd form makes ParseExact throw, so Kyureki returns False
        ' and leaves strKyureki untouched.
        intDay = GetDayNo(strSeireki)
        intNen = CInt(Mid(strSeireki, 1, 4))

        ' 冬至を含む月（11月）から翌年の11月までの朔番号
        intSakuFrom = GetSakuNo(GetChukiDay(intNen, 270))
        ' A date before the new moon of this year's solstice month belongs to the cycle that began
        ' at last year's solstice; 2024/03/05, for example, is counted from the 2023 solstice
        ' month.
        If GetSakuDay(intSakuFrom) > intDay Then
            intNen = intNen - 1
            intSakuFrom = GetSakuNo(GetChukiDay(intNen, 270))
        End If
        intSakuTo = GetSakuNo(GetChukiDay(intNen + 1, 270))

        ' 13か月ある年は最初の中気のない月が閏月
        intUru = -1
        ' Twelve lunations separate most solstice months; thirteen means one of them is a leap
        ' month.
        If intSakuTo - intSakuFrom = 13 Then
            For intSaku = intSakuFrom + 1 To intSakuTo - 1
                ' The search starts after the solstice month, which holds the 270-degree term
                ' itself, and stops before the next solstice month.
                If HasChuki(GetSakuDay(intSaku), GetSakuDay(intSaku + 1)) = False Then
                    intUru = intSaku
                    Exit For
                End If
            Next
        End If

        ' 11月から当日を含む月まで月番号を進める（閏月は進めない）
        intSakuNow = GetSakuNo(intDay)
        intTsuki = 11
        For intSaku = intSakuFrom + 1 To intSakuNow
            If intSaku <> intUru Then
                ' Steps 11 to 12 and then 12 to 1, and the year advances only on reaching 1.
                intTsuki = intTsuki Mod 12 + 1
                If intTsuki = 1 Then
                    intNen = intNen + 1
                End If
            End If
        Next

        ' The new moon day itself is day 1.
        intHi = intDay - GetSakuDay(intSakuNow) + 1

        strKyureki = intNen.ToString("0000") & "/" & intTsuki.ToString("00") & "/" & intHi.ToString("00")
        strRokki = strRokkiName((intTsuki + intHi) Mod 6)

        Kyureki = True

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    '************************************************************************
    '西暦日付（yyyy/MM/dd）の日の干支番号（0:甲子～59:癸亥）を返す
    Public Function Kanshi(ByVal strDate As String, ByRef intKanshi As Integer) As Boolean
        On Error GoTo ErrHandler

        ' For 2000/01/01 the day number is 2451545; adding 49 gives 2451594, whose remainder mod
        ' 60 is 54, shown as 戊午.
        Kanshi = False

        ' ユリウス日番号に49を足して60で割った余りが干支番号
        intKanshi = (GetDayNo(strDate) + 49) Mod 60

        Kanshi = True

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    '************************************************************************
    '干支番号から干支名を返す（60以上も十干・十二支の周期で求まる）
    Public Function KanshiName(ByVal intKanshi As Integer) As String
        On Error GoTo ErrHandler

        KanshiName = ""

        ' 60 is a multiple of both 10 and 12, so the unwrapped counter MakeCalendar passes in
        ' still works; 61 gives the same name as 1.
        KanshiName = strJikkan(intKanshi Mod 10) & strJunishi(intKanshi Mod 12)

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    '************************************************************************
    '日付文字列（yyyy/MM/dd）のユリウス日番号（日本の暦日）
    Private Function GetDayNo(ByVal strDate As String) As Integer
        Dim dtmDate As Date

        dtmDate = Date.ParseExact(strDate, "yyyy/MM/dd", System.Globalization.CultureInfo.InvariantCulture)
        ' Counts whole days from 2000/01/01, which maps to 2451545, the Julian Day Number of that
        ' date.
        GetDayNo = (dtmDate - New Date(2000, 1, 1)).Days + 2451545
    End Function

    '************************************************************************
    '世界時のユリウス日を日本の暦日のユリウス日番号にする
    Private Function GetJstDayNo(ByVal dblJd As Double) As Integer
        ' Adding 0.5 moves the day boundary from noon to midnight, and the offset moves it to JST:
        ' 15:00 UT on 1 January 2000 (JD 2451545.125) gives 2451546, 2 January.
        GetJstDayNo = CInt(Math.Floor(dblJd + JST_OFFSET + 0.5))
    End Function

    '************************************************************************
    'ΔT（力学時－世界時、日）の概算
    Private Function GetDeltaT(ByVal dblJd As Double) As Double
        Dim dblU As Double

        dblU = ((dblJd - JD_J2000) / 365.25 + 2000 - 1820) / 100
        ' Quadratic in centuries from 1820, in seconds then converted to days; for 2000, u = 1.8
        ' gives about 83.7 seconds.
        GetDeltaT = (-20 + 32 * dblU * dblU) / 86400
    End Function

    Private Function SinDeg(ByVal dblDeg As Double) As Double
        SinDeg = Math.Sin(dblDeg * Math.PI / 180)
    End Function

    '************************************************************************
    '太陽の視黄経（度、0～360）：世界時のユリウス日から
    Private Function GetSunLongitude(ByVal dblJd As Double) As Double
        Dim dblT As Double
        Dim dblL0 As Double
        Dim dblM As Double
        Dim dblC As Double
        Dim dblLon As Double

        ' Adds the clock correction, so the longitude is computed on dynamical time while the
        ' caller passes universal time.
        dblT = (dblJd + GetDeltaT(dblJd) - JD_J2000) / 36525
        ' 平均黄経・平均近点角
        dblL0 = 280.46646 + 36000.76983 * dblT + 0.0003032 * dblT * dblT
        dblM = 357.52911 + 35999.05029 * dblT - 0.0001537 * dblT * dblT
        ' 中心差
        dblC = (1.914602 - 0.004817 * dblT - 0.000014 * dblT * dblT) * SinDeg(dblM) _
             + (0.019993 - 0.000101 * dblT) * SinDeg(2 * dblM) _
             + 0.000289 * SinDeg(3 * dblM)
        ' 章動・光行差
        dblLon = dblL0 + dblC - 0.00569 - 0.00478 * SinDeg(125.04 - 1934.136 * dblT)

        ' Folds the longitude into 0 to under 360, so a value of 365 comes out as 5.
        GetSunLongitude = dblLon - 360 * Math.Floor(dblLon / 360)
    End Function

    '************************************************************************
    'intNen年の太陽黄経がdblLon度になる日（ユリウス日番号）：冬至なら270
    Private Function GetChukiDay(ByVal intNen As Integer, ByVal dblLon As Double) As Integer
        Dim dblJd As Double
        Dim dblDiff As Double
        Dim intLoop As Integer

        ' 春分（3月20日頃）からの概算日を起点に黄経の差を詰める
        dblJd = (New Date(intNen, 3, 20) - New Date(2000, 1, 1)).Days + 2451544.5 _
              + ((dblLon + 360) Mod 360) * 365.2422 / 360
        ' The start is 0h UT on 20 March plus the share of a tropical year for the target angle;
        ' 270 degrees adds about 274 days, near 18 December. Each of the five passes corrects by
        ' the sun's mean motion.
        For intLoop = 1 To 5
            dblDiff = GetSunLongitude(dblJd) - dblLon
            ' Wraps the difference into -180 to under 180, so 350 becomes -10 and the step takes
            ' the short way round.
            dblDiff = dblDiff - 360 * Math.Floor((dblDiff + 180) / 360)
            dblJd = dblJd - dblDiff * 365.2422 / 360
        Next

        GetChukiDay = GetJstDayNo(dblJd)
    End Function

    '************************************************************************
    'intDayFrom日からintDayTo日の前日までに中気があるか
    Private Function HasChuki(ByVal intDayFrom As Integer, ByVal intDayTo As Integer) As Boolean
        Dim intKouFrom As Integer
        Dim intKouTo As Integer

        ' 各日の0時（日本標準時）の太陽黄経が30度の区切りをまたぐか
        intKouFrom = CInt(Math.Floor(GetSunLongitude(intDayFrom - 0.5 - JST_OFFSET) / 30))
        intKouTo = CInt(Math.Floor(GetSunLongitude(intDayTo - 0.5 - JST_OFFSET) / 30))

        ' Each day number is turned into the JD of its 0h JST before the 30-degree sector is
        ' compared, so a term falling in the half-open span from intDayFrom to intDayTo changes
        ' the sector.
        HasChuki = (intKouFrom <> intKouTo)
    End Function

    '************************************************************************
    '朔番号（2000年1月6日の朔が0）の朔の日（ユリウス日番号）
    Private Function GetSakuDay(ByVal intK As Integer) As Integer
        Dim dblT As Double
        Dim dblJde As Double
        Dim dblE As Double
        Dim dblM As Double
        Dim dblMm As Double
        Dim dblF As Double
        Dim dblO As Double

        dblT = intK / 1236.85
        ' 平均朔
        dblJde = 2451550.09766 + 29.530588861 * intK + 0.00015437 * dblT ^ 2 _
               - 0.00000015 * dblT ^ 3 + 0.00000000073 * dblT ^ 4
        dblE = 1 - 0.002516 * dblT - 0.0000074 * dblT ^ 2
        ' 太陽の平均近点角・月の平均近点角・月の緯度引数・月の昇交点黄経
        dblM = 2.5534 + 29.1053567 * intK - 0.0000014 * dblT ^ 2 - 0.00000011 * dblT ^ 3
        dblMm = 201.5643 + 385.81693528 * intK + 0.0107582 * dblT ^ 2 + 0.00001238 * dblT ^ 3 _
              - 0.000000058 * dblT ^ 4
        dblF = 160.7108 + 390.67050284 * intK - 0.0016118 * dblT ^ 2 - 0.00000227 * dblT ^ 3 _
             + 0.000000011 * dblT ^ 4
        dblO = 124.7746 - 1.56375588 * intK + 0.0020672 * dblT ^ 2 + 0.00000215 * dblT ^ 3

        ' 真の朔への補正（主な周期項）
        dblJde = dblJde - 0.4072 * SinDeg(dblMm) + 0.17241 * dblE * SinDeg(dblM) _
            + 0.01608 * SinDeg(2 * dblMm) + 0.01039 * SinDeg(2 * dblF) _
            + 0.00739 * dblE * SinDeg(dblMm - dblM) - 0.00514 * dblE * SinDeg(dblMm + dblM) _
            + 0.00208 * dblE * dblE * SinDeg(2 * dblM) - 0.00111 * SinDeg(dblMm - 2 * dblF) _
            - 0.00057 * SinDeg(dblMm + 2 * dblF) + 0.00056 * dblE * SinDeg(2 * dblMm + dblM) _
            - 0.00042 * SinDeg(3 * dblMm) + 0.00042 * dblE * SinDeg(dblM + 2 * dblF) _
            + 0.00038 * dblE * SinDeg(dblM - 2 * dblF) - 0.00024 * dblE * SinDeg(2 * dblMm - dblM) _
            - 0.00017 * SinDeg(dblO) - 0.00007 * SinDeg(dblMm + 2 * dblM)

        ' Subtracts the clock correction to turn dynamical time into universal time before
        ' rounding to a JST day.
        GetSakuDay = GetJstDayNo(dblJde - GetDeltaT(dblJde))
    End Function

    '************************************************************************
    'intDay日を含む月の朔番号
    Private Function GetSakuNo(ByVal intDay As Integer) As Integer
        Dim intK As Integer

        ' The mean lunation gives a first guess; the two loops then make it exact, so that
        ' GetSakuDay(intK) is on or before intDay and GetSakuDay(intK + 1) is after it.
        intK = CInt(Math.Floor((intDay - 2451550.1) / 29.530588861))
        Do While GetSakuDay(intK + 1) <= intDay
            intK = intK + 1
        Loop
        Do While GetSakuDay(intK) > intDay
            intK = intK - 1
        Loop

        GetSakuNo = intK
    End Function

End Module
