' Builds a six-week month calendar on the form. InitForm loads the holiday rules into
' pxmlSyukuJitsu and fills the year and month lists; btnCalc_Click checks the choice and calls
' MakeCalendar. MakeCalendar clears all 42 day cells, then for each day finds that cell's labels
' through GetLabelControlNo and fills them with the day number, the GetKyurekiString text, the
' KanshiName text, the rokki text and any holiday name from GetSyukuJitsuString. Each routine
' traps its own errors, so a failure shows up only as a False or empty result, never as an
' exception to the caller.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InitForm has its own error handler; this guard only keeps the Load event itself from
        ' raising.
        On Error Resume Next

        ' フォーム処理初期化
        InitForm()

    End Sub

    Private Sub InitForm()
        ' An error in any step jumps straight to ErrFinally and skips every later step, so a
        ' failure before the lists are filled leaves the year and month combo boxes empty with no
        ' message.
        On Error GoTo ErrHandler

        Dim strXmlPath As String

        ' 祝日情報読込
        strXmlPath = GetAppPath() & "\SyukuJitsu.xml"
        ' GetSyukuJitsuString reads this object for every day drawn; if it is never created, that
        ' function's handler returns an empty holiday name for each day.
        pxmlSyukuJitsu = New clsSyukuJitsu(strXmlPath)

        ' リンクラベル設定
        Me.lnkUrl.LinkArea = New System.Windows.Forms.LinkArea(0, 11)
        ' The link area set above makes the first 11 characters of the label the only link,
        ' Links(0); the string stored here is what lnkUrl_LinkClicked later passes to
        ' Process.Start.
        Me.lnkUrl.Links(0).LinkData = "http://blog.example/"

        ' 年数コンボボックス一覧追加
        Dim intNen As Integer
        Me.cmbYear.Items.Clear()
        ' Offers 1900 through 2249 inclusive, 350 Integer items; MakeCalendar later converts the
        ' selected Text back to a number.
        For intNen = 1900 To 2249
            Me.cmbYear.Items.Add(intNen)
        Next

        ' 月コンボボックス一覧追加
        Dim intTsuki As Integer
        Me.cmbMonth.Items.Clear()
        For intTsuki = 1 To 12
            Me.cmbMonth.Items.Add(intTsuki)
        Next

ErrFinally:
        Exit Sub

ErrHandler:
        Resume ErrFinally

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        On Error Resume Next

        Me.Close()

    End Sub

    Private Sub btnCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCalc.Click
        On Error GoTo ErrHandler

        ' Both checks catch only empty text; non-numeric text gets past here, fails inside
        ' MakeCalendar's conversion, and produces the failure message below.
        If Me.cmbYear.Text = "" Then
            Me.cmbYear.Focus()
            MsgBox("年を入力して下さい。", MsgBoxStyle.Information, Me.Text)
        ElseIf Me.cmbMonth.Text = "" Then
            Me.cmbMonth.Focus()
            MsgBox("月を入力して下さい。", MsgBoxStyle.Information, Me.Text)
        Else
            ' The form is disabled and shows a wait cursor while the calendar is drawn; ErrFinally
            ' restores both on every path, including after an error.
            Me.Enabled = False
            Me.Cursor = Cursors.WaitCursor

            If MakeCalendar(Me.cmbYear.Text, Me.cmbMonth.Text) = False Then
                MsgBox("カレンダーの表示に失敗しました。", MsgBoxStyle.Critical, Me.Text)
            End If
        End If

ErrFinally:
        Me.Enabled = True
        Me.Cursor = Cursors.Default
        Exit Sub

ErrHandler:
        Resume ErrFinally

    End Sub

    Private Function MakeCalendar(ByVal strNen As String, ByVal strTsuki As String) As Boolean
        On Error GoTo ErrHandler

        Dim dtmStart As Date
        Dim dayWeek As DayOfWeek
        Dim intDay As Integer
        Dim intCntMax As Integer
        Dim intNen As Integer
        Dim intTsuki As Integer
        Dim intKanshi As Integer
        Dim intHiOffset As Integer
        Dim intNo As Integer
        Dim strDate As String
        Dim objSeireki As Label
        Dim objKanshi As Label
        Dim objKyusei As Label
        Dim objRokki As Label
        Dim objKyureki As Label
        Dim objGyoji As Label
        Dim strKyurekiTsuki As String
        Dim strKyurekiRokki As String

        ' Stays False until the last step, so any early Exit Function or trapped error reports
        ' failure to btnCalc_Click.
        MakeCalendar = False

        ' The strings are assigned to Integer variables, so text that cannot be converted raises
        ' here and the handler returns False.
        intNen = strNen
        intTsuki = strTsuki

        ' The month is re-padded so each date built below has the fixed form year/MM/DD, e.g.
        ' month 3 and day 5 give "2024/03/05"; GetSyukuJitsuString slices that text by position.
        strTsuki = intTsuki.ToString("00")

        ' An empty previous lunar month makes GetKyurekiString show its full text for the first
        ' day drawn, since no extracted month can equal "".
        strKyurekiTsuki = ""

        ' １日の曜日調査
        dtmStart = New Date(intNen, intTsuki, 1)
        dayWeek = dtmStart.DayOfWeek

        strDate = strNen & "/" & strTsuki & "/01"
        ' Kanshi is looked up only for the 1st; the day loop passes intKanshi to KanshiName and
        ' adds one per day.
        If Kanshi(strDate, intKanshi) = False Then
            Exit Function
        End If

        ' intHiOffset is the cell that holds day 1, with cells counted from 1 and Sunday in the
        ' first column; a month starting on Wednesday gives 3 + 1 = 4, so day 10 lands in cell 4 +
        ' 10 - 1 = 13.
        Select Case dayWeek
            Case DayOfWeek.Sunday
                intHiOffset = 1
            Case DayOfWeek.Monday
                intHiOffset = 1 + 1
            Case DayOfWeek.Tuesday
                intHiOffset = 2 + 1
            Case DayOfWeek.Wednesday
                intHiOffset = 3 + 1
            Case DayOfWeek.Thursday
                intHiOffset = 4 + 1
            Case DayOfWeek.Friday
                intHiOffset = 5 + 1
            Case DayOfWeek.Saturday
                intHiOffset = 6 + 1
            Case Else
                Exit Function
        End Select

        ' 月の件数
        intCntMax = Date.DaysInMonth(intNen, intTsuki)

        ' 前回表示の消去
        For intNo = 1 To 42
            ' All 42 cells (six rows of seven) are cleared, not just this month's, so days left
            ' over from a longer or differently aligned previous month disappear; a cell without
            ' its full label set aborts with False.
            If GetLabelControlNo(intNo, _
                    objSeireki, _
                    objKanshi, _
                    objKyusei, _
                    objRokki, _
                    objKyureki, _
                    objGyoji) = False Then
                Exit Function
            End If

            objSeireki.Text = ""
            objKyureki.Text = ""
            objKanshi.Text = ""
            objRokki.Text = ""
            objGyoji.Text = ""

            ' 曜日の列の色に戻す
            Select Case intNo Mod 7
                ' Cells 1, 8, 15 and so on leave remainder 1 and form the Sunday column; cells 7,
                ' 14 and so on leave 0 and form the Saturday column. Resetting the colour here
                ' also removes holiday colouring from the previous month.
                Case 1
                    objSeireki.ForeColor = Me.lblSun.ForeColor
                Case 0
                    objSeireki.ForeColor = Me.lblSat.ForeColor
                Case Else
                    objSeireki.ForeColor = System.Drawing.SystemColors.ControlText
            End Select
        Next

        ' ラベル表示
        For intDay = 1 To intCntMax

            ' The highest cell reached is 7 + 31 - 1 = 37, for a 31-day month starting on
            ' Saturday, so the 42 cells cleared above always suffice.
            If GetLabelControlNo(intHiOffset + intDay - 1, _
                    objSeireki, _
                    objKanshi, _
                    objKyusei, _
                    objRokki, _
                    objKyureki, _
                    objGyoji) = False Then
                ' Stopping here leaves the days already filled in place while the function still
                ' reports failure.
                Exit Function
            End If

            '日にち
            objSeireki.Text = intDay

            ' 西暦日付
            strDate = strNen & "/" & strTsuki & "/" & intDay.ToString("00")

            '旧暦
            objKyureki.Text = GetKyurekiString(strDate, strKyurekiTsuki, strKyurekiRokki)

            '観支
            objKanshi.Text = KanshiName(intKanshi)
            ' The value just shown is advanced so the next day gets the following KanshiName;
            ' GetKyurekiString above shares strKyurekiTsuki across days and returns the rokki text
            ' through strKyurekiRokki.
            intKanshi = intKanshi + 1

            '六輝
            objRokki.Text = strKyurekiRokki

            '暦
            objGyoji.Text = GetSyukuJitsuString(strDate)

            '祝日色
            If objGyoji.Text.Equals("") = False Then
                ' A non-empty holiday name recolours the day number with the Sunday colour,
                ' whichever column the day falls in.
                objSeireki.ForeColor = Me.lblSun.ForeColor
            End If

        Next

        ' Reached only when every day of the month has been placed.
        MakeCalendar = True

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    ''' <summary>
    ''' Locates one cell's six labels: first the container among the form's controls named Day plus
    ''' the two-digit number, then its child labels with the same suffix, e.g. cell 7 gives Day07
    ''' holding lblSeireki07, lblKanshi07 and so on. The ByRef arguments carry the labels back to
    ''' MakeCalendar.
    ''' </summary>
    Private Function GetLabelControlNo(ByVal intNo As Integer, _
                        ByRef objSeireki As Label, _
                        ByRef objKanshi As Label, _
                        ByRef objKyusei As Label, _
                        ByRef objRokki As Label, _
                        ByRef objKyureki As Label, _
                        ByRef objGyoji As Label) As Boolean
        On Error GoTo ErrHandler

        Dim bolKanshi As Boolean
        Dim bolKyureki As Boolean
        Dim bolKyusei As Boolean
        Dim bolRokki As Boolean
        Dim bolSeireki As Boolean
        Dim bolGyoji As Boolean

        GetLabelControlNo = False

        Dim strNo As String
        ' Because of this padding, controls must be named with two digits, e.g. Day07 and
        ' lblGyoji07, not Day7.
        strNo = intNo.ToString("00")

        Dim ctrControl As Control

        ' Only the form's direct children are searched, so a Day container placed inside another
        ' container is not found.
        For Each ctrControl In Me.Controls

            ' 日付
            If ctrControl.Name = "Day" & strNo Then

                Dim ctrLabel As Label

                For Each ctrLabel In ctrControl.Controls

                    ' コントロール名
                    Select Case ctrLabel.Name
                        Case "lblSeireki" & strNo
                            objSeireki = ctrLabel
                            bolSeireki = True
                        Case "lblKanshi" & strNo
                            objKanshi = ctrLabel
                            bolKanshi = True
                        Case "lblKyusei" & strNo
                            objKyusei = ctrLabel
                            bolKyusei = True
                        Case "lblRokki" & strNo
                            objRokki = ctrLabel
                            bolRokki = True
                        Case "lblKyureki" & strNo
                            objKyureki = ctrLabel
                            bolKyureki = True
                        Case "lblGyoji" & strNo
                            objGyoji = ctrLabel
                            bolGyoji = True
                    End Select

                Next

            End If

        Next


        ' True only when all six labels were found; a single missing one makes MakeCalendar stop.
        If bolSeireki = True And _
                bolKanshi = True And _
                bolKyusei = True And _
                bolRokki = True And _
                bolKyureki = True And _
                bolGyoji = True Then
            GetLabelControlNo = True
        End If

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    ''' <summary>
    ''' Returns the lunar text for one Gregorian date and passes the rokki text out through
    ''' strRokki. strBefKyurekiTsuki holds the lunar month shown last and is updated here, so the
    ''' caller must keep the same variable across consecutive days.
    ''' </summary>
    Private Function GetKyurekiString(ByVal strSeireki As String, _
            ByRef strBefKyurekiTsuki As String, _
            ByRef strRokki As String) As String
        On Error GoTo ErrHandler

        Dim strKyureki As String
        Dim strKyurekiTsuki As String

        GetKyurekiString = ""

        ' Kyureki fills the full lunar text and the rokki text; the first five characters are
        ' dropped, keeping the month-and-day part.
        If Kyureki(strSeireki, strKyureki, strRokki) = True Then
            ' 旧暦月日抽出
            strKyurekiTsuki = Mid(strKyureki, 6)
        End If

        ' If the extracted text is "03/15" and the previous month is "03", only "15", from the
        ' fourth character on, is returned; otherwise "03/15" is returned and "03" is stored for
        ' the next day.
        If Mid(strKyurekiTsuki, 1, 2) = strBefKyurekiTsuki Then
            ' ２回目以降の同じ旧暦月は日のみ
            strKyurekiTsuki = Mid(strKyurekiTsuki, 4)
        Else
            strBefKyurekiTsuki = Mid(strKyurekiTsuki, 1, 2)
        End If

        GetKyurekiString = strKyurekiTsuki

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    ''' <summary>
    ''' Returns the holiday name for a date in year/MM/DD form, or an empty string when no rule
    ''' applies or the text cannot be parsed. Each rule in pxmlSyukuJitsu is tested for year range
    ''' and month, then matched as a fixed day, an equinox formula or an nth-weekday pattern.
    ''' </summary>
    Private Function GetSyukuJitsuString(ByVal strDate As String) As String
        On Error GoTo ErrHandler

        Dim dtmStart As Date
        Dim dayWeek As Integer
        Dim i As Integer
        Dim strTemp As String
        Dim intNenFrom As Integer
        Dim intNenTo As Integer
        Dim intNen As Integer
        Dim intTsuki As Integer
        Dim intHi As Integer
        Dim intNanMe As Integer

        GetSyukuJitsuString = ""

        ' 年が数値かチェック
        strTemp = Mid(strDate, 1, 4)
        ' The fields are read by fixed position (characters 1-4, 6-7 and 9-10), so the date needs
        ' a four-digit year and two-digit month and day, as MakeCalendar builds it.
        If IsNumeric(strTemp) = False Then
            Exit Function
        End If
        intNen = strTemp

        ' 月が数値かチェック
        strTemp = Mid(strDate, 6, 2)
        If IsNumeric(strTemp) = False Then
            Exit Function
        End If
        intTsuki = strTemp

        ' 日が数値かチェック
        strTemp = Mid(strDate, 9, 2)
        If IsNumeric(strTemp) = False Then
            Exit Function
        End If
        intHi = strTemp

        ' 日付から曜日取得
        dtmStart = New Date(intNen, intTsuki, intHi)
        ' Sunday is 1 through Saturday 7, the same numbering as the second digit of the weekday
        ' HiType codes below.
        Select Case dtmStart.DayOfWeek
            Case DayOfWeek.Sunday
                dayWeek = 1
            Case DayOfWeek.Monday
                dayWeek = 2
            Case DayOfWeek.Tuesday
                dayWeek = 3
            Case DayOfWeek.Wednesday
                dayWeek = 4
            Case DayOfWeek.Thursday
                dayWeek = 5
            Case DayOfWeek.Friday
                dayWeek = 6
            Case DayOfWeek.Saturday
                dayWeek = 7
        End Select

        ' 祝日判定
        intNanMe = Fix((intHi - 1) / 7) + 1

        ' intNanMe, computed just above, is the occurrence of the date's weekday within the month:
        ' days 1-7 give 1, 8-14 give 2, and day 15 gives Fix(14/7) + 1 = 3. The loop does not stop
        ' at a match, so when several rules hit one date the last in file order wins; with pintCnt
        ' 0 no rule is tested.
        For i = 0 To pxmlSyukuJitsu.pintCnt - 1

            ' 年範囲チェック
            intNenFrom = pxmlSyukuJitsu.pstrNenFrom(i)
            intNenTo = pxmlSyukuJitsu.pstrNenTo(i)
            ' The year bounds are strings padded by clsSyukuJitsu; a missing start is stored as
            ' 0000 and a missing end as 9999, so open-ended ranges take in every year.
            If intNenFrom <= intNen And intNenTo >= intNen Then

                ' 月チェック
                Dim intMonth As Integer
                intMonth = pxmlSyukuJitsu.pstrTsuki(i)

                If intTsuki = intMonth Then

                    Dim intHiNanMe As Integer
                    Dim intHiYoubi As Integer
                    Dim intHiHi As Integer

                    ' With these -1 defaults a fixed-day rule can never pass the weekday test, a
                    ' weekday rule can never pass the fixed-day test, and a code not listed below
                    ' matches nothing.
                    intHiYoubi = -1
                    intHiNanMe = -1
                    intHiHi = -1

                    ' Code 00 is a fixed day from pstrHi, and 51 and 52 compute a day by formula.
                    ' Codes 11-47 give the week number (first digit, 1-4) and the weekday (second
                    ' digit, 1 = Sunday), so no code covers a fifth occurrence.
                    Select Case pxmlSyukuJitsu.pstrHiType(i)

                        ' A rule whose day was missing or non-numeric is stored as 00, which
                        ' equals no real day, so that rule never fires.
                        Case "00"
                            ' 特定の日
                            intHiHi = pxmlSyukuJitsu.pstrHi(i)

                        ' For 2024, Int(20.8431 + 0.242194 × 44) = Int(31.4996) = 31, minus Int(44
                        ' / 4) = 11, gives the 20th.
                        Case "51"
                            ' 春分の日
                            ' 国立天文台の公式サイト公表より
                            intHiHi = Int(20.8431 + 0.242194 * _
                                    (intNen - 1980)) - Int((intNen - 1980) / 4)

                        ' For 2024, Int(23.2488 + 0.242194 × 44) = Int(33.9053) = 33, minus 11,
                        ' gives the 22nd.
                        Case "52"
                            ' 秋分の日
                            ' 国立天文台の公式サイト公表より
                            intHiHi = Int(23.2488 + 0.242194 * _
                                    (intNen - 1980)) - Int((intNen - 1980) / 4)

                        Case "11"
                            ' 第1日曜
                            intHiYoubi = 1
                            intHiNanMe = 1

                        Case "21"
                            ' 第2日曜
                            intHiYoubi = 1
                            intHiNanMe = 2

                        Case "31"
                            ' 第3日曜
                            intHiYoubi = 1
                            intHiNanMe = 3

                        Case "41"
                            ' 第4日曜
                            intHiYoubi = 1
                            intHiNanMe = 4

                        Case "12"
                            ' 第1月曜
                            intHiYoubi = 2
                            intHiNanMe = 1

                        Case "22"
                            ' 第2月曜
                            intHiYoubi = 2
                            intHiNanMe = 2

                        Case "32"
                            ' 第3月曜
                            intHiYoubi = 2
                            intHiNanMe = 3

                        Case "42"
                            ' 第4月曜
                            intHiYoubi = 2
                            intHiNanMe = 4

                        Case "13"
                            ' 第1火曜
                            intHiYoubi = 3
                            intHiNanMe = 1

                        Case "23"
                            ' 第2火曜
                            intHiYoubi = 3
                            intHiNanMe = 2

                        Case "33"
                            ' 第3火曜
                            intHiYoubi = 3
                            intHiNanMe = 3

                        Case "43"
                            ' 第4火曜
                            intHiYoubi = 3
                            intHiNanMe = 4

                        Case "14"
                            ' 第1水曜
                            intHiYoubi = 4
                            intHiNanMe = 1

                        Case "24"
                            ' 第2水曜
                            intHiYoubi = 4
                            intHiNanMe = 2

                        Case "34"
                            ' 第3水曜
                            intHiYoubi = 4
                            intHiNanMe = 3

                        Case "44"
                            ' 第4水曜
                            intHiYoubi = 4
                            intHiNanMe = 4

                        Case "15"
                            ' 第1木曜
                            intHiYoubi = 5
                            intHiNanMe = 1

                        Case "25"
                            ' 第2木曜
                            intHiYoubi = 5
                            intHiNanMe = 2

                        Case "35"
                            ' 第3木曜
                            intHiYoubi = 5
                            intHiNanMe = 3

                        Case "45"
                            ' 第4木曜
                            intHiYoubi = 5
                            intHiNanMe = 4

                        Case "16"
                            ' 第1金曜
                            intHiYoubi = 6
                            intHiNanMe = 1

                        Case "26"
                            ' 第2金曜
                            intHiYoubi = 6
                            intHiNanMe = 2

                        Case "36"
                            ' 第3金曜
                            intHiYoubi = 6
                            intHiNanMe = 3

                        Case "46"
                            ' 第4金曜
                            intHiYoubi = 6
                            intHiNanMe = 4

                        Case "17"
                            ' 第1土曜
                            intHiYoubi = 7
                            intHiNanMe = 1

                        Case "27"
                            ' 第2土曜
                            intHiYoubi = 7
                            intHiNanMe = 2

                        Case "37"
                            ' 第3土曜
                            intHiYoubi = 7
                            intHiNanMe = 3

                        Case "47"
                            ' 第4土曜
                            intHiYoubi = 7
                            intHiNanMe = 4

                    End Select

                    If dayWeek = intHiYoubi And intNanMe = intHiNanMe Then
                        ' 第?週の曜日
                        GetSyukuJitsuString = pxmlSyukuJitsu.pstrName(i)

                    ElseIf intHi = intHiHi Then
                        ' 特定の日
                        GetSyukuJitsuString = pxmlSyukuJitsu.pstrName(i)

                    End If

                End If

            End If

        Next

ErrFinally:
        Exit Function

ErrHandler:
        Resume ErrFinally

    End Function

    ''' <summary>
    ''' Marks the clicked link as visited, then hands its LinkData string to Process.Start; any
    ''' error from either step is ignored.
    ''' </summary>
    Private Sub lnkUrl_LinkClicked(ByVal sender As Object, _
            ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkUrl.LinkClicked
        On Error Resume Next

        Me.lnkUrl.Links(Me.lnkUrl.Links.IndexOf(e.Link)).Visited = True

        Dim strUrl As String = CStr(e.Link.LinkData)
        System.Diagnostics.Process.Start(strUrl)

    End Sub


    ''' <summary>
    ''' The dialog is modal, so this form waits until it closes; it is disposed straight after.
    ''' </summary>
    Private Sub btnSyukuJitsu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyukuJitsu.Click
        On Error Resume Next

        ' 祝日情報設定画面表示
        Dim frmDlg As New frmSyukuJitsu()

        frmDlg.ShowDialog()

        frmDlg.Dispose()
        frmDlg = Nothing

    End Sub

End Class
