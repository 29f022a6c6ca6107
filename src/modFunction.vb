''' <summary>
''' Holds process-wide state for editing holiday master data, the labels for holiday and rest-day
''' types, a helper that returns the executable's folder, and a key filter for text inputs. The
''' public fields live at module level, so every form shares one copy. A key handler calls
''' KeyDownCtl with a KEYCTL_ mode code and the typed character code; it returns that code to accept
''' the key, or 0 to reject it.
''' </summary>
Module modFunction
    '************************************************************************
    'マスターデータ編集中
    Public pintSyukuJitsuEditMode As Integer

    Public pstrSelectSyukuJitsu As String

    ''' <summary>
    ''' This starts as Nothing, so it must be assigned before any of its members are used.
    ''' </summary>
    Public pxmlSyukuJitsu As clsSyukuJitsu

    '************************************************************************
    '祝日・休日タイプ
    Public Const HI_TYPE11 As String = "第１日曜日"
    ''' <summary>
    ''' The name suffix pairs the week number (1–4) with the weekday (1 Sunday through 7 Saturday).
    ''' For example, HI_TYPE32 is the third Monday.
    ''' </summary>
    Public Const HI_TYPE21 As String = "第２日曜日"
    Public Const HI_TYPE31 As String = "第３日曜日"
    Public Const HI_TYPE41 As String = "第４日曜日"

    Public Const HI_TYPE12 As String = "第１月曜日"
    Public Const HI_TYPE22 As String = "第２月曜日"
    Public Const HI_TYPE32 As String = "第３月曜日"
    Public Const HI_TYPE42 As String = "第４月曜日"

    Public Const HI_TYPE13 As String = "第１火曜日"
    Public Const HI_TYPE23 As String = "第２火曜日"
    Public Const HI_TYPE33 As String = "第３火曜日"
    Public Const HI_TYPE43 As String = "第４火曜日"

    Public Const HI_TYPE14 As String = "第１水曜日"
    Public Const HI_TYPE24 As String = "第２水曜日"
    Public Const HI_TYPE34 As String = "第３水曜日"
    Public Const HI_TYPE44 As String = "第４水曜日"

    Public Const HI_TYPE15 As String = "第１木曜日"
    Public Const HI_TYPE25 As String = "第２木曜日"
    Public Const HI_TYPE35 As String = "第３木曜日"
    Public Const HI_TYPE45 As String = "第４木曜日"

    Public Const HI_TYPE16 As String = "第１金曜日"
    Public Const HI_TYPE26 As String = "第２金曜日"
    Public Const HI_TYPE36 As String = "第３金曜日"
    Public Const HI_TYPE46 As String = "第４金曜日"

    Public Const HI_TYPE17 As String = "第１土曜日"
    Public Const HI_TYPE27 As String = "第２土曜日"
    Public Const HI_TYPE37 As String = "第３土曜日"
    Public Const HI_TYPE47 As String = "第４土曜日"

    Public Const HI_TYPE51 As String = "春分(計算)"
    Public Const HI_TYPE52 As String = "秋分(計算)"


    '************************************************************************
    'アプリケーションパスを返す
    Public Function GetAppPath() As String
        ' Location is the full path of the loaded assembly file, and GetDirectoryName removes the
        ' file name, leaving the folder with no trailing separator.
        GetAppPath = System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function

    '************************************************************************
    'Ｅｎｔｅｒキーで次項目にフォーカスを移す。
    Public Const KEYCTL_NUM As Integer = 0        '画面テキストの内容が数字の場合に制限
    ''' <summary>
    ''' These codes are only selectors for KeyDownCtl's Select Case. Any other value falls through,
    ''' and the key is accepted.
    ''' </summary>
    Public Const KEYCTL_NUM_P As Integer = 1      '＋数字
    Public Const KEYCTL_NUM_M As Integer = 2      '－数字
    Public Const KEYCTL_NUM_PM As Integer = 3     '±数字
    Public Const KEYCTL_DATE As Integer = 10      '日付を入力する場合に制限
    Public Const KEYCTL_TEL As Integer = 11       '電話番号を入力する場合に制限
    Public Const KEYCTL_ANK As Integer = 12       '半角英数を入力する場合に制限
    Public Const KEYCTL_NEN As Integer = 13       '年を入力する場合に制限
    Public Const KEYCTL_TIME As Integer = 14      '時刻を入力する場合に制限
    Public Const KEYCTL_NUM012 As Integer = 15    '数字(0,1,2)の場合に制限

    ''' <summary>
    ''' Each mask is a separate bit (1, 2, 4), so modifiers can be combined and tested with And.
    ''' </summary>
    Private Const vbShiftMask = 1       'Shiftキーのビットマスク定数
    Private Const vbCtrlMask = 2        'Ctrlキーのビットマスク定数
    Private Const vbAltMask = 4         'Altキーのビットマスク定数

    ''' <summary>
    ''' Both parameters are untyped, so comparisons are late-bound. Keys.D0 to D9 are 48 to 57 and
    ''' Keys.Back is 8, the same as the character codes for '0'–'9' and backspace.
    ''' </summary>
    Public Function KeyDownCtl(ByVal keyctl, ByVal KeyAscii) As Object

        On Error GoTo L1

        ' Because the result defaults to the input, unknown modes and error exits accept the key.
        KeyDownCtl = KeyAscii
        Select Case keyctl
            Case KEYCTL_NUM     '数値0以外の場合に制限を行う
                Select Case KeyAscii
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select
            ' For example, 51 ('3') falls outside 48–50, so the result becomes 0.
            Case KEYCTL_NUM012     '数値0以外の場合に制限を行う
                Select Case KeyAscii
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D2, System.Windows.Forms.Keys.Back
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_NUM_P '数値0以外の場合に制限を行う
                Select Case KeyAscii
                    ' 46 is the period.
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back, 46
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_NUM_M '数値0以外の場合に制限を行う
                Select Case KeyAscii
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back, 45
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_NUM_PM '数値0以外の場合に制限を行う
                Select Case KeyAscii
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back, 45, 46
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_DATE '年号を入れる場合に制限を行う
                Select Case KeyAscii
                    ' Besides digits, 47 is '/', and the other codes are h, s, t and m in lower
                    ' and upper case.
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back, 47, 104, 72, 115, 83, 116, 84, 109, 77
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_TEL '電話番号の場合に制限を行う
                Select Case KeyAscii
                    ' 45, 40 and 41 allow '-', '(' and ')'.
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back, 45, 40, 41
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_ANK  '半角英数
                Select Case KeyAscii
                    ' Unlike the other modes, this one accepts everything except Return (13) and
                    ' codes of 128 and above.
                    Case System.Windows.Forms.Keys.Return
                        KeyDownCtl = 0      'falseと置き換える
                    Case Is >= 128
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_NEN    '年号を入れる場合に制限を行う
                Select Case KeyAscii
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back, 104, 72, 115, 83, 116, 84, 109, 77
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

            Case KEYCTL_TIME
                Select Case KeyAscii
                    ' 58 is the colon.
                    Case System.Windows.Forms.Keys.D0 To System.Windows.Forms.Keys.D9, System.Windows.Forms.Keys.Back, 58
                    Case Else
                        KeyDownCtl = 0      'falseと置き換える
                End Select

        End Select
L0:
        Exit Function

L1:
        ' Resume clears the error before the function exits, so the caller gets a normal return
        ' and no exception.
        Resume L0
    End Function

End Module
