' Edits the date rules of one holiday, picked before this form opens, and writes them back to the
' shared pxmlSyukuJitsu record arrays and their file. On load, each record with the selected name
' becomes a list row. The row's text is a 14-character key: start year, end year, month, day and
' day type. Display columns follow, and an "add new line" placeholder row closes the list.
' Selecting a row unpacks its key into the edit boxes; the list-update button packs the boxes back
' into a key, and the up/down buttons reorder rows by swapping the order column and sorting again.
' Nothing reaches the file until the update or delete button calls UpdateData, which rebuilds the
' arrays and writes them; cancel just closes.
Option Explicit On 

''' <summary>
''' Each list item holds the packed key in its Text (sub-item 0), the year, month and day display
''' texts in sub-items 1 to 3, and a 1-based order number in sub-item 4 that decides the row order.
''' </summary>
Public Class frmSyukuJitsuEdit
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナによって生成されたコード "

    Public Sub New()
        MyBase.New()

        InitializeComponent()

    End Sub

#End Region
    ''' <summary>
    ''' Holiday name at load time. ChkSyukuJitsuName uses it to allow an unchanged name, and
    ''' UpdateData uses it to find the records to replace, so renaming only changes txtName.
    ''' </summary>
    Private strBeforeName As String

    '一覧に表示する行
    Const MSG_NEWLINE As String = "新しい行の追加..."

    ''' <summary>
    ''' Load only calls InitDisp; with Resume Next, any error that escapes it is ignored and the
    ''' form still opens.
    ''' </summary>
    Private Sub frmSyukuJitsuEdit_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        Call InitDisp()

    End Sub

    Private Sub optHi_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles optHi.CheckedChanged
        On Error Resume Next

        ' Day number and day type are mutually exclusive inputs; GetDataText later reads
        ' optHi.Checked to decide which one goes into the key.
        If optHi.Checked = True Then
            '「日指定」チェック時
            txtHi.Enabled = True
            cmbHiType.Enabled = False
        Else
            '「その他」チェック時
            txtHi.Enabled = False
            cmbHiType.Enabled = True
        End If
    End Sub

    Private Sub txtNenFrom_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNenFrom.KeyPress
        On Error Resume Next

        Dim intKey As Integer

        intKey = Asc(e.KeyChar)

        ' 入力されたキーが数字以外なら処理を行わない
        If KeyDownCtl(KEYCTL_NUM, intKey) = 0 Then
            ' When KeyDownCtl returns 0 for this key code, setting Handled discards the character
            ' so it never reaches the box.
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' The text at focus entry is kept in Tag so LostFocus can restore it when the new text is
    ''' rejected.
    ''' </summary>
    Private Sub txtNenFrom_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNenFrom.Enter
        On Error Resume Next

        ' 編集開始時の表示
        txtNenFrom.Tag = txtNenFrom.Text

    End Sub

    Private Sub txtNenFrom_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNenFrom.LostFocus
        On Error Resume Next

        ' A numeric year is padded to four digits to fit the 4-character year slot of the key,
        ' e.g. 98 becomes "0098"; a blank box stays blank and GetDataText turns it into the "0000"
        ' sentinel.
        Dim intWork As Integer

        ' 空白なら処理を行わない
        If txtNenFrom.Text = "" Then
            Exit Sub
        End If

        ' 数字でないなら編集前の値に戻す
        If IsNumeric(txtNenFrom.Text) = False Then
            ' A pasted or otherwise non-numeric text is undone by restoring the value saved in Tag
            ' on Enter.
            txtNenFrom.Text = CStr(txtNenFrom.Tag)
            Exit Sub
        End If

        ' 数字に変換（文字列→数字）
        intWork = CInt(txtNenFrom.Text)
        ' 表示フォーマット（数字→文字列）
        txtNenFrom.Text = intWork.ToString("0000")


    End Sub

    ''' <summary>
    ''' Same key filter as txtNenFrom_KeyPress.
    ''' </summary>
    Private Sub txtNenTo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtNenTo.KeyPress
        On Error Resume Next

        Dim intKey As Integer

        intKey = Asc(e.KeyChar)

        ' 入力されたキーが数字以外なら処理を行わない
        If KeyDownCtl(KEYCTL_NUM, intKey) = 0 Then
            e.Handled = True
        End If


    End Sub

    Private Sub txtNenTo_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNenTo.Enter
        On Error Resume Next

        ' 編集開始時の表示
        txtNenTo.Tag = txtNenTo.Text

    End Sub

    Private Sub txtNenTo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNenTo.LostFocus
        On Error Resume Next

        ' Same checks as txtNenFrom_LostFocus; a blank end year is left blank here and becomes the
        ' "9999" sentinel in GetDataText.
        Dim intWork As Integer

        ' 空白なら処理を行わない
        If txtNenTo.Text = "" Then
            Exit Sub
        End If

        ' 数字でないなら編集前の値に戻す
        If IsNumeric(txtNenTo.Text) = False Then
            txtNenTo.Text = CStr(txtNenTo.Tag)
            Exit Sub
        End If

        ' 数字に変換（文字列→数字）
        intWork = CInt(txtNenTo.Text)
        ' 表示フォーマット（数字→文字列）
        txtNenTo.Text = intWork.ToString("0000")

    End Sub

    Private Sub txtHi_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtHi.KeyPress
        On Error Resume Next

        Dim intKey As Integer

        intKey = Asc(e.KeyChar)

        ' 入力されたキーが数字以外なら処理を行わない
        If KeyDownCtl(KEYCTL_NUM, intKey) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtHi_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHi.Enter
        On Error Resume Next

        ' 編集開始時の表示
        txtHi.Tag = txtHi.Text

    End Sub

    Private Sub txtHi_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHi.LostFocus
        On Error Resume Next

        Dim intWork As Integer

        ' 空白なら処理を行わない
        If txtHi.Text = "" Then
            Exit Sub
        End If

        ' 数字でないなら編集前の値に戻す
        If IsNumeric(txtHi.Text) = False Then
            txtHi.Text = CStr(txtHi.Tag)
            Exit Sub
        End If

        ' 数字に変換（文字列→数字）
        intWork = CInt(txtHi.Text)
        ' Only 1 to 31 is kept, and it is shown without padding, e.g. "07" becomes "7"; anything
        ' else brings a message and the Tag value back.
        If intWork > 0 And intWork < 32 Then
            txtHi.Text = intWork.ToString("0")
        Else
            MsgBox("1以上31以下の数値を入力して下さい。", MsgBoxStyle.Information)
            txtHi.Text = CStr(txtHi.Tag)
        End If

    End Sub

    Private Sub txtTsuki_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTsuki.KeyPress
        On Error Resume Next

        Dim intKey As Integer

        intKey = Asc(e.KeyChar)

        ' 入力されたキーが数字以外なら処理を行わない
        If KeyDownCtl(KEYCTL_NUM, intKey) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub txtTsuki_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuki.Enter
        On Error Resume Next

        ' 編集開始時の表示
        txtTsuki.Tag = txtTsuki.Text
    End Sub

    Private Sub txtTsuki_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTsuki.LostFocus
        On Error Resume Next

        Dim intWork As Integer

        ' 空白なら処理を行わない
        If txtTsuki.Text = "" Then
            Exit Sub
        End If

        ' 数字でないなら編集前の値に戻す
        If IsNumeric(txtTsuki.Text) = False Then
            txtTsuki.Text = CStr(txtTsuki.Tag)
            Exit Sub
        End If

        ' 数字に変換（文字列→数字）
        intWork = CInt(txtTsuki.Text)
        ' Only 1 to 12 is kept, shown without padding, e.g. "09" becomes "9"; anything else brings
        ' a message and the Tag value back.
        If intWork > 0 And intWork < 13 Then
            txtTsuki.Text = intWork.ToString("0")
        Else
            MsgBox("1以上12以下の数値を入力して下さい。", MsgBoxStyle.Information)
            txtTsuki.Text = CStr(txtTsuki.Tag)
        End If

    End Sub

    ''' <summary>
    ''' Writes the edit boxes into the selected list row only; the file is untouched until
    ''' btnUpdate. A row must be selected, since SelectedItems(0) is used directly.
    ''' </summary>
    Private Sub btnUpdateList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdateList.Click
        On Error Resume Next

        Dim strData As String

        Dim strNenFrom As String
        Dim strNenTo As String
        Dim strTsuki As String
        Dim strHi As String
        Dim strHiType As String


        ' 月は日付なので入力されているのが前提
        If IsNumeric(txtTsuki.Text) = False Then
            MsgBox("月を入力して下さい。", MsgBoxStyle.Information)
            txtTsuki.Focus()
            Exit Sub
        End If

        ' 日
        If optHi.Checked = True Then
            ' 日指定
            If IsNumeric(txtHi.Text) = False Then
                MsgBox("日を入力して下さい。", MsgBoxStyle.Information)
                txtHi.Focus()
                Exit Sub
            End If
        Else
            ' 指定なし
            If cmbHiType.SelectedIndex = -1 Then
                MsgBox("日を入力して下さい。", MsgBoxStyle.Information)
                cmbHiType.Focus()
                Exit Sub
            End If
        End If

        ' ｿｰﾄ用データの作成
        Call GetDataText(strNenFrom, strNenTo, strTsuki, strHi, strHiType)

        ' Concatenating the parts yields the 14-character key, e.g. blank years, month "05", day
        ' "03" and type "00" give "00009999050300".
        strData = strNenFrom
        strData &= strNenTo
        strData &= strTsuki
        strData &= strHi
        strData &= strHiType

        ' The key goes into the item Text and the display columns are rebuilt from the same parts,
        ' so the key and the visible text always agree.
        With lstSyukuJitsu.SelectedItems(0)
            ' 表示文字列の作成
            .Text = strData
            ' 年
            .SubItems(1).Text = GetNenString(strNenFrom, strNenTo)
            ' 月
            .SubItems(2).Text = GetTsukiString(strTsuki)
            ' 日
            .SubItems(3).Text = GetHiString(strHi, strHiType)

            ' The delete button is hidden only while the placeholder row is selected (see
            ' ViewSelectLine), so this means the placeholder just became a real row. A new
            ' placeholder is appended; the edited row keeps its old order number, e.g. rows 1 to 3
            ' plus the placeholder 4 become rows 1 to 4 plus a new placeholder 5.
            If btnDeleteList.Visible = False Then
                '「新しい行の追加...」行の追加
                Call AddNewLine()
            End If

            ' 表示の並び替え
            lstSyukuJitsu.ListViewItemSorter = New ListViewItemComparer(4)
            ' The comparer is built with 4, the index of the order-number sub-item.
            lstSyukuJitsu.Sort()

            ' 選択されている行を表示
            Call ViewSelectLine()

            ' 登録した後は登録行を選択状態にしておく
            ' ※追加時は再度「新しい行の追加」を選択状態にしておく
            ' ※選択した行が消えてても大丈夫
            lstSyukuJitsu.Select()

        End With

    End Sub

    Private Sub btnDeleteList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDeleteList.Click
        On Error Resume Next

        ' The delete button is visible only for real rows, so the selected row here is never the
        ' placeholder.
        Dim intIndex As Integer
        Dim intNo As Integer

        ' 削除の確認
        If MsgBox("選択行を削除します。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then
            Exit Sub
        End If

        ' まず選択されている行のINDEXを取得
        intIndex = lstSyukuJitsu.SelectedItems(0).Index

        ' 削除する前に次に選択する行のINDEXを取得
        ' このINDEXは最終行（新しい行の追加...）にはならない
        If intIndex > 0 Then
            ' 最終行ではないので１つ前の行を選択
            intIndex -= 1
        End If

        ' After removal, the row before the deleted one is selected, or the new first row when the
        ' top row was deleted.
        With lstSyukuJitsu.SelectedItems(0)

            ' 削除の実行
            .Remove()
            ' ソート用のキーを１から振り直す
            For intNo = 0 To lstSyukuJitsu.Items.Count - 1
                ' Order numbers are rewritten as 1..Count, the placeholder included, so each
                ' number again equals index + 1, which btnUp and btnDown rely on. E.g. deleting
                ' the second of rows 1, 2, 3, placeholder 4 leaves 1, 2 and placeholder 3.
                lstSyukuJitsu.Items(intNo).SubItems(4).Text = CStr(intNo + 1)
            Next intNo
            ' 再設定した行を選択
            lstSyukuJitsu.Items(intIndex).Selected = True

            ' 削除・STOP・編集後はコントロールを上に持っていく
            lstSyukuJitsu.Select()
        End With

    End Sub

    ''' <summary>
    ''' Every selection change reloads the edit area from the selected row.
    ''' </summary>
    Private Sub lstSyukuJitsu_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSyukuJitsu.SelectedIndexChanged
        On Error Resume Next

        ' 選択されている行を表示
        ViewSelectLine()

    End Sub

    ''' <summary>
    ''' Switches the buttons between add and update mode and loads or clears the edit boxes for the
    ''' selected row.
    ''' </summary>
    Private Sub ViewSelectLine()

        ' 選択されている行を表示
        On Error Resume Next

        Dim strData As String

        ' The placeholder is recognised by the MSG_NEWLINE text in its year column, the same
        ' marker UpdateData skips when saving.
        With lstSyukuJitsu.SelectedItems(0)
            '「新しい行の追加...」行の場合はボタン表示の変更
            If .SubItems(1).Text = MSG_NEWLINE Then
                btnUpdateList.Text = "追加"
                btnDeleteList.Visible = False
            Else
                btnUpdateList.Text = "更新"
                btnDeleteList.Visible = True
            End If

            ' 表示データのセット
            strData = .SubItems(0).Text
            ' The placeholder's key "00009999000000" is not empty, so it also goes through
            ' SetDataText and shows as blank boxes with the edit group enabled; ClearEditText runs
            ' only for an empty key.
            If strData > "" Then
                Call SetDataText(strData)
            Else
                ' クリア
                Call ClearEditText()
            End If
        End With

    End Sub



#Region " 初期表示 "
    ''' <summary>
    ''' Fills the name box, the list and the day-type combo from the shared records. Any error jumps
    ''' to Err_Handle, which skips the remaining steps.
    ''' </summary>
    Private Sub InitDisp()
        On Error GoTo Err_Handle
        '初期表示処理 Start

        Dim strjData As String
        Dim intChr As Integer
        Dim intIndex As Integer

        ' 選択された祝日名の表示
        txtName.Text = pstrSelectSyukuJitsu
        ' 名称を一時記録（更新時に使用）
        strBeforeName = pstrSelectSyukuJitsu

        '初期表示
        ' まず編集用のテキストボックスをクリアする
        Call ClearEditText()

        ' 一覧のクリア
        lstSyukuJitsu.Items.Clear()

        Dim itmX As ListViewItem

        intIndex = 0
        ' The records are parallel arrays indexed 0 to pintCnt - 1; only entries whose name equals
        ' the selected name are listed, in stored order.
        For intChr = 0 To pxmlSyukuJitsu.pintCnt - 1
            If pxmlSyukuJitsu.pstrName(intChr) = pstrSelectSyukuJitsu Then
                strjData = pxmlSyukuJitsu.pstrNenFrom(intChr)
                strjData &= pxmlSyukuJitsu.pstrNenTo(intChr)
                strjData &= pxmlSyukuJitsu.pstrTsuki(intChr)
                strjData &= pxmlSyukuJitsu.pstrHi(intChr)
                strjData &= pxmlSyukuJitsu.pstrHiType(intChr)
                ' KEYの追加
                itmX = lstSyukuJitsu.Items.Add(strjData)

                '＜ 年 ＞
                itmX.SubItems.Add(GetNenString(pxmlSyukuJitsu.pstrNenFrom(intChr), pxmlSyukuJitsu.pstrNenTo(intChr)))

                '＜ 月 ＞
                itmX.SubItems.Add(GetTsukiString(pxmlSyukuJitsu.pstrTsuki(intChr)))

                '＜ 日 ＞
                itmX.SubItems.Add(GetHiString(pxmlSyukuJitsu.pstrHi(intChr), pxmlSyukuJitsu.pstrHiType(intChr)))

                ' ソート用の項目を追加（１始まり）
                intIndex += 1
                ' Order numbers start at 1 and follow the stored order, so the first sort keeps
                ' the file's order.
                itmX.SubItems.Add(CStr(intIndex))

            End If
        Next intChr

        '「新しい行の追加...」行の追加
        Call AddNewLine()

        ' 一番上の行を選択
        lstSyukuJitsu.Items(0).Selected = True

        ' 表示の並び替え
        lstSyukuJitsu.ListViewItemSorter = New ListViewItemComparer(4)
        ' Item 0 always exists because the placeholder was just added, even when the holiday has
        ' no records.
        lstSyukuJitsu.Sort()

        ' 日の指定なしの書き方
        cmbHiType.Items.Clear()
        ' These 30 texts (four ordinals for each of seven weekdays, plus two computed equinoxes)
        ' must match GetHiTypeNo and GetHiString exactly. SetDataText finds entries by string
        ' equality, and GetDataText converts cmbHiType.Text through GetHiTypeNo.
        cmbHiType.Items.Add("第１日曜日")
        cmbHiType.Items.Add("第２日曜日")
        cmbHiType.Items.Add("第３日曜日")
        cmbHiType.Items.Add("第４日曜日")
        cmbHiType.Items.Add("第１月曜日")
        cmbHiType.Items.Add("第２月曜日")
        cmbHiType.Items.Add("第３月曜日")
        cmbHiType.Items.Add("第４月曜日")
        cmbHiType.Items.Add("第１火曜日")
        cmbHiType.Items.Add("第２火曜日")
        cmbHiType.Items.Add("第３火曜日")
        cmbHiType.Items.Add("第４火曜日")
        cmbHiType.Items.Add("第１水曜日")
        cmbHiType.Items.Add("第２水曜日")
        cmbHiType.Items.Add("第３水曜日")
        cmbHiType.Items.Add("第４水曜日")
        cmbHiType.Items.Add("第１木曜日")
        cmbHiType.Items.Add("第２木曜日")
        cmbHiType.Items.Add("第３木曜日")
        cmbHiType.Items.Add("第４木曜日")
        cmbHiType.Items.Add("第１金曜日")
        cmbHiType.Items.Add("第２金曜日")
        cmbHiType.Items.Add("第３金曜日")
        cmbHiType.Items.Add("第４金曜日")
        cmbHiType.Items.Add("第１土曜日")
        cmbHiType.Items.Add("第２土曜日")
        cmbHiType.Items.Add("第３土曜日")
        cmbHiType.Items.Add("第４土曜日")
        cmbHiType.Items.Add("春分(計算)")
        cmbHiType.Items.Add("秋分(計算)")

        ' Leaves no day type selected until a row supplies one.
        cmbHiType.SelectedIndex = -1

Exit_Handle:
        itmX = Nothing
        Exit Sub
Err_Handle:
        ' On error, control returns to Exit_Handle, which releases itmX and leaves quietly.
        Resume Exit_Handle
    End Sub

#End Region

    ''' <summary>
    ''' Appends the "new line" row that is always last in the list; selecting it turns the update
    ''' button into an add button.
    ''' </summary>
    Private Sub AddNewLine()
        On Error GoTo Err_Handle

        Dim intIndex As Integer
        Dim itmX As New ListViewItem

        ' Count is read before the add, so the number equals the new row's 1-based position, e.g.
        ' 3 existing rows give 4.
        intIndex = lstSyukuJitsu.Items.Count + 1

        Dim strjData As String
        ' All parts are sentinels or zeros: open start and end years, and month, day and type
        ' "00".
        strjData = "0000"
        strjData &= "9999"
        strjData &= "00"
        strjData &= "00"
        strjData &= "00"

        itmX.Text = strjData
        ' 年
        itmX.SubItems.Add(MSG_NEWLINE)
        ' 月
        itmX.SubItems.Add("")
        ' 日
        itmX.SubItems.Add("")
        ' ソート用の項目を追加（１始まり）
        itmX.SubItems.Add(CStr(intIndex))

        lstSyukuJitsu.Items.Add(itmX)

Exit_Handle:
        itmX = Nothing
        Exit Sub
Err_Handle:
        Resume Exit_Handle
    End Sub

    ''' <summary>
    ''' Resets to day mode with every box empty and disables the edit group, so nothing can be
    ''' edited until a row with a key is loaded.
    ''' </summary>
    Private Sub ClearEditText()

        ' 空白の選択
        ' 「日指定」をONにして日のテキストボックスを入力可能にする

        On Error Resume Next

        optHi.Checked = True
        cmbHiType.Enabled = False

        ' クリア
        txtNenFrom.Text = ""
        txtNenTo.Text = ""

        ' クリア
        txtTsuki.Text = ""

        ' クリア
        txtHi.Text = ""

        grpEdit.Enabled = False

    End Sub

    ''' <summary>
    ''' Unpacks a 14-character key into the edit boxes and enables the edit group; returns True when
    ''' no error occurred.
    ''' </summary>
    Private Function SetDataText(ByVal strData As String) As Boolean
        On Error GoTo Err_Handle

        Dim intChr As Integer
        Dim intData As Integer
        Dim strjData As String
        SetDataText = False
        Dim strHi As String
        Dim strHiType As String

        ' データ形式：年From(4桁) 年To(4桁) 月(2桁) 日(2桁) 日種別(2桁)
        Dim strNenFrom As String
        Dim strNenTo As String
        Dim strTsuki As String

        ' Mid is 1-based: positions 1-4 start year, 5-8 end year, 9-10 month, 11-12 day, 13-14 day
        ' type.
        strNenFrom = Mid(strData, 1, 4)
        strNenTo = Mid(strData, 5, 4)
        strTsuki = Mid(strData, 9, 2)
        strHi = Mid(strData, 11, 2)
        strHiType = Mid(strData, 13, 2)

        ' テキストにセット
        If strNenFrom = "0000" Then
            txtNenFrom.Text = ""
        Else
            txtNenFrom.Text = strNenFrom
        End If

        ' The sentinels "0000" and "9999" mean an open start or end and are shown as blank boxes.
        If strNenTo = "9999" Then
            txtNenTo.Text = ""
        Else
            txtNenTo.Text = strNenTo
        End If

        If strTsuki = "00" Then
            txtTsuki.Text = ""
        Else
            intData = CInt(strTsuki)
            txtTsuki.Text = intData.ToString
        End If

        ' Type 0 means a fixed day number. E.g. key "20009999090032" shows start 2000, a blank end
        ' and month 9; type 32 gives "第３月曜日", which is selected at combo index 6.
        intData = CInt(strHiType)
        If intData = 0 Then
            ' 日指定

            optHi.Checked = True
            If strHi = "00" Then
                txtHi.Text = ""
            Else
                intData = CInt(strHi)
                txtHi.Text = intData.ToString
            End If

            ' 日の指定なしのクリア
            cmbHiType.SelectedIndex = -1
        Else
            ' 日の指定なし

            optHiType.Checked = True
            ' 日の指定クリア
            txtHi.Text = ""

            ' 日の指定なしのセット
            strjData = GetHiString(strHi, strHiType)

            ' 項目の中から該当する項目を選択する
            For intChr = 0 To cmbHiType.Items.Count - 1
                ' Matching is by the text GetHiString returns, so a type code unknown to it leaves
                ' the combo without a selection.
                If cmbHiType.Items(intChr) = strjData Then
                    cmbHiType.SelectedIndex = intChr
                End If
            Next intChr

        End If

        ' Reached only when no error occurred; on error the group stays as it was.
        grpEdit.Enabled = True

        SetDataText = True
Exit_Handle:
        Exit Function
Err_Handle:
        Resume Exit_Handle
    End Function

    ''' <summary>
    ''' Builds the five key parts from the edit boxes through the ByRef arguments. btnUpdateList
    ''' checks the month and day before calling, because CInt fails on blank text.
    ''' </summary>
    Private Function GetDataText(ByRef strNenFrom As String, ByRef strNenTo As String, ByRef strTsuki As String, ByRef strHi As String, ByRef strHiType As String) As Boolean
        On Error GoTo Err_Handle
        GetDataText = False
        Dim intData As Integer

        ' =========================
        ' 変数へのセット
        ' =========================

        strNenFrom = txtNenFrom.Text
        ' Blank years become the open-range sentinels that SetDataText and GetNenString turn back
        ' into blanks.
        If strNenFrom = "" Then strNenFrom = "0000"
        strNenTo = txtNenTo.Text
        If strNenTo = "" Then strNenTo = "9999"
        strTsuki = txtTsuki.Text
        ' Month and day are padded to two digits to fill their key slots, e.g. "5" becomes "05".
        intData = CInt(strTsuki)
        strTsuki = intData.ToString("00")
        '＜ 日 ＞
        If optHi.Checked Then
            ' 日指定
            strHi = txtHi.Text
            intData = CInt(strHi)
            strHi = intData.ToString("00")
            strHiType = "00"
        Else
            ' 日指定なし
            strHi = "00"
            ' In type mode the day slot is "00" and the type comes from the combo text.
            strHiType = GetHiTypeNo(cmbHiType.Text)
        End If

        GetDataText = True
Exit_Handle:
        Exit Function
Err_Handle:
        Resume Exit_Handle
    End Function

    ''' <summary>
    ''' Maps a combo text to its two-digit type code. In the table the first digit is the week
    ''' number and the second the weekday, counting Sunday as 1; the two equinox entries use 51 and
    ''' 52.
    ''' </summary>
    Private Function GetHiTypeNo(ByVal strString As String) As String
        On Error Resume Next

        ' 日の指定なしの名称から種別番号を取得
        GetHiTypeNo = ""

        ' E.g. "第２月曜日" gives "22". This table must stay the inverse of GetHiString.
        Select Case strString
            Case "第１日曜日"
                GetHiTypeNo = "11"
            Case "第２日曜日"
                GetHiTypeNo = "21"
            Case "第３日曜日"
                GetHiTypeNo = "31"
            Case "第４日曜日"
                GetHiTypeNo = "41"

            Case "第１月曜日"
                GetHiTypeNo = "12"
            Case "第２月曜日"
                GetHiTypeNo = "22"
            Case "第３月曜日"
                GetHiTypeNo = "32"
            Case "第４月曜日"
                GetHiTypeNo = "42"

            Case "第１火曜日"
                GetHiTypeNo = "13"
            Case "第２火曜日"
                GetHiTypeNo = "23"
            Case "第３火曜日"
                GetHiTypeNo = "33"
            Case "第４火曜日"
                GetHiTypeNo = "43"

            Case "第１水曜日"
                GetHiTypeNo = "14"
            Case "第２水曜日"
                GetHiTypeNo = "24"
            Case "第３水曜日"
                GetHiTypeNo = "34"
            Case "第４水曜日"
                GetHiTypeNo = "44"

            Case "第１木曜日"
                GetHiTypeNo = "15"
            Case "第２木曜日"
                GetHiTypeNo = "25"
            Case "第３木曜日"
                GetHiTypeNo = "35"
            Case "第４木曜日"
                GetHiTypeNo = "45"

            Case "第１金曜日"
                GetHiTypeNo = "16"
            Case "第２金曜日"
                GetHiTypeNo = "26"
            Case "第３金曜日"
                GetHiTypeNo = "36"
            Case "第４金曜日"
                GetHiTypeNo = "46"

            Case "第１土曜日"
                GetHiTypeNo = "17"
            Case "第２土曜日"
                GetHiTypeNo = "27"
            Case "第３土曜日"
                GetHiTypeNo = "37"
            Case "第４土曜日"
                GetHiTypeNo = "47"

            Case "春分(計算)"
                GetHiTypeNo = "51"
            Case "秋分(計算)"
                GetHiTypeNo = "52"

            Case Else
                ' Any other text gives "00", the code for a fixed day number.
                GetHiTypeNo = "00"
        End Select

    End Function

    ''' <summary>
    ''' Turns the two key years into the year column text.
    ''' </summary>
    Private Function GetNenString(ByVal strFrom As String, ByVal strTo As String) As String
        On Error GoTo Err_Handle
        '--------------------------
        ' 年の表示をセットする
        '--------------------------

        GetNenString = ""
        ' Both sentinels give an empty column; the sentinel checks come before the equality test.
        ' E.g. "0000","2010" gives "2010年まで", "2000","2000" gives "2000年", and "2000","2010" gives
        ' "2000年から2010年まで".
        If strFrom = "0000" And strTo = "9999" Then
        ElseIf strFrom = "0000" Then
            GetNenString = strTo & "年まで"
        ElseIf strTo = "9999" Then
            GetNenString = strFrom & "年から"
        ElseIf strFrom = strTo Then
            GetNenString = strFrom & "年"
        Else
            GetNenString = strFrom & "年から" & strTo & "年まで"
        End If
Exit_Handle:
        Exit Function
Err_Handle:
        Resume Exit_Handle
    End Function

    ''' <summary>
    ''' E.g. "09" gives "9月". A value CInt cannot convert leaves the result unset.
    ''' </summary>
    Private Function GetTsukiString(ByVal strTsuki As String) As String
        On Error GoTo Err_Handle
        '--------------------------
        ' 月の表示をセットする
        '--------------------------
        Dim intData As Integer

        intData = CInt(strTsuki)
        GetTsukiString = intData.ToString("0") & "月"
Exit_Handle:
        Exit Function
Err_Handle:
        Resume Exit_Handle
    End Function

    ''' <summary>
    ''' Turns the day and type parts into the day column text, the same text used to pick the combo
    ''' entry in SetDataText.
    ''' </summary>
    Private Function GetHiString(ByVal strHi As String, ByVal strHiType As String) As String
        On Error GoTo Err_Handle

        '--------------------------
        ' 日の表示をセットする
        '--------------------------
        Dim intData As Integer

        GetHiString = ""
        ' Type "00" shows the day number, e.g. "05" gives "5日".
        If strHiType = "00" Then
            intData = CInt(strHi)
            GetHiString = intData.ToString("0") & "日"
        Else
            Select Case strHiType
                Case "11"
                    GetHiString = "第１日曜日"
                Case "21"
                    GetHiString = "第２日曜日"
                Case "31"
                    GetHiString = "第３日曜日"
                Case "41"
                    GetHiString = "第４日曜日"

                Case "12"
                    GetHiString = "第１月曜日"
                Case "22"
                    GetHiString = "第２月曜日"
                Case "32"
                    GetHiString = "第３月曜日"
                Case "42"
                    GetHiString = "第４月曜日"

                Case "13"
                    GetHiString = "第１火曜日"
                Case "23"
                    GetHiString = "第２火曜日"
                Case "33"
                    GetHiString = "第３火曜日"
                Case "43"
                    GetHiString = "第４火曜日"

                Case "14"
                    GetHiString = "第１水曜日"
                Case "24"
                    GetHiString = "第２水曜日"
                Case "34"
                    GetHiString = "第３水曜日"
                Case "44"
                    GetHiString = "第４水曜日"

                Case "15"
                    GetHiString = "第１木曜日"
                Case "25"
                    GetHiString = "第２木曜日"
                Case "35"
                    GetHiString = "第３木曜日"
                Case "45"
                    GetHiString = "第４木曜日"

                Case "16"
                    GetHiString = "第１金曜日"
                Case "26"
                    GetHiString = "第２金曜日"
                Case "36"
                    GetHiString = "第３金曜日"
                Case "46"
                    GetHiString = "第４金曜日"

                Case "17"
                    GetHiString = "第１土曜日"
                Case "27"
                    GetHiString = "第２土曜日"
                Case "37"
                    GetHiString = "第３土曜日"
                Case "47"
                    GetHiString = "第４土曜日"

                Case "51"
                    GetHiString = "春分(計算)"
                Case "52"
                    GetHiString = "秋分(計算)"

                ' An unknown type code gives an empty day column.
                Case Else
                    GetHiString = ""
            End Select
        End If
Exit_Handle:
        Exit Function
Err_Handle:
        Resume Exit_Handle
    End Function

    ''' <summary>
    ''' Moves the selected row up one place by swapping order numbers with the row above, then
    ''' sorting again.
    ''' </summary>
    Private Sub btnUp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUp.Click
        On Error GoTo Err_Handle

        Dim intIndex As Integer

        If lstSyukuJitsu.SelectedItems.Count = 0 Then
            ' 行を選択する
            MsgBox("行を選択して下さい。", MsgBoxStyle.Information)
        Else
            intIndex = lstSyukuJitsu.SelectedItems(0).Index

            ' 一番上でなければ入れ替え
            If intIndex <> 0 Then
                ' 表示データの入れ替え
                ' ソート用のキーを入れ替える
                lstSyukuJitsu.Items(intIndex - 1).SubItems(4).Text = CStr(intIndex + 1)
                ' Order numbers equal index + 1, so the row above (number intIndex) gets intIndex
                ' + 1 and this row gets intIndex. E.g. at index 2, row 1 becomes "3" and row 2
                ' becomes "2".
                lstSyukuJitsu.Items(intIndex).SubItems(4).Text = CStr(intIndex)

                '表示の並び替え
                lstSyukuJitsu.ListViewItemSorter = New ListViewItemComparer(4)
                lstSyukuJitsu.Sort()
            End If
        End If

' Both the normal and the error path end here, giving focus back to the list.
Exit_Handle:
        ' 更新・STOP後はコントロールを上に持っていく
        On Error Resume Next
        lstSyukuJitsu.Select()
        Exit Sub
Err_Handle:
        Resume Exit_Handle
    End Sub

    ''' <summary>
    ''' Moves the selected row down one place by swapping order numbers with the row below, then
    ''' sorting again.
    ''' </summary>
    Private Sub btnDown_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDown.Click
        On Error GoTo Err_Handle

        Dim intIndex As Integer

        If lstSyukuJitsu.SelectedItems.Count = 0 Then
            ' 行を選択する
            MsgBox("行を選択して下さい。", MsgBoxStyle.Information)
            Exit Sub
        End If

        intIndex = lstSyukuJitsu.SelectedItems(0).Index

        If intIndex = lstSyukuJitsu.Items.Count Then
            ' 一番下であれば処理を行わない
            Exit Sub
        End If

        ' 表示データの入れ替え
        ' ソート用のキーを入れ替える
        lstSyukuJitsu.Items(intIndex + 1).SubItems(4).Text = CStr(intIndex + 1)
        ' E.g. at index 1, row 2 (number 3) gets "2" and row 1 gets "3". Any error in the swap
        ' goes to Err_Handle and ends at Exit_Handle without changing the order.
        lstSyukuJitsu.Items(intIndex).SubItems(4).Text = CStr(intIndex + 2)

        '表示の並び替え
        lstSyukuJitsu.ListViewItemSorter = New ListViewItemComparer(4)
        lstSyukuJitsu.Sort()

Exit_Handle:
        ' 更新・STOP後はコントロールを上に持っていく
        On Error Resume Next
        lstSyukuJitsu.Select()
        Exit Sub
Err_Handle:
        Resume Exit_Handle
    End Sub

    ''' <summary>
    ''' Saves all list rows under the current name and closes. On any failure a message is shown and
    ''' the form stays open with its edits.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnUpdate.Click

        On Error Resume Next

        ' 名称が無ければえらー
        If txtName.Text = "" Then
            MsgBox("名称を入力して下さい。", MsgBoxStyle.Information)
            txtName.Focus()
            Exit Sub
        End If

        ' チェック
        If ChkSyukuJitsuName(txtName.Text) = False Then
            MsgBox("同じ名称で登録されています。名称を再入力して下さい。", MsgBoxStyle.Information)
            txtName.Focus()
            Exit Sub
        End If

        ' False means no deletion: the holiday's list rows are written back.
        If UpdateData(False) = False Then
            MsgBox("祝日設定ファイルの更新に失敗しました。", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' 画面を閉じる
        Me.Close()

    End Sub

    ''' <summary>
    ''' True when the name can be used: it is the name the holiday was loaded with, or no record
    ''' carries it yet.
    ''' </summary>
    Private Function ChkSyukuJitsuName(ByVal strName As String) As Boolean
        On Error GoTo Err_Handle
        '--------------------------
        ' 名称の重複チェック
        '--------------------------
        ChkSyukuJitsuName = False
        Dim intChr As Integer

        ' 名称が同じであればOK
        '2002.11.21 変更（更新時にもチェックが入っていた）
        If strName = strBeforeName Then
            ' Keeping the original name must pass, because this holiday's own records still hold
            ' that name.
            ChkSyukuJitsuName = True
            Exit Function
        End If

        '変更しようとしてる名称が既存の祝日であればNG
        For intChr = 0 To pxmlSyukuJitsu.pintCnt - 1
            ' Any match, e.g. renaming to another holiday's name, ends with False.
            If pxmlSyukuJitsu.pstrName(intChr) = strName Then Exit Function
        Next intChr
        ChkSyukuJitsuName = True
Exit_Handle:
        Exit Function
Err_Handle:
        Resume Exit_Handle
    End Function

    ''' <summary>
    ''' Rebuilds the shared arrays without any record named strBeforeName. Unless bolDelete is True,
    ''' it then appends every list row except the placeholder under txtName, in displayed order.
    ''' E.g. holidays A (2 rows) and B (1 row), with B renamed C and given 3 rows, give A, A, C, C,
    ''' C and a count of 5.
    ''' </summary>
    Private Function UpdateData(ByVal bolDelete As Boolean) As Boolean
        On Error GoTo Err_Handle
        '--------------------------
        ' データファイルの更新
        '--------------------------

        Dim intIndex As Integer
        Dim intCnt As Integer
        Dim strData As String
        Dim strName() As String
        Dim strNenFrom() As String
        Dim strNenTo() As String
        Dim strTsuki() As String
        Dim strHi() As String
        Dim strHiType() As String

        UpdateData = False

        ' The arrays start with one element so ReDim Preserve can grow them; intCnt, not the array
        ' length, is the real count.
        ReDim strName(0)
        ReDim strNenFrom(0)
        ReDim strNenTo(0)
        ReDim strTsuki(0)
        ReDim strHi(0)
        ReDim strHiType(0)

        intCnt = 0
        For intIndex = 0 To pxmlSyukuJitsu.pintCnt - 1
            ' All records of the edited holiday are dropped here and added back from the list, so
            ' deleting, reordering and renaming all need only this one rewrite.
            If pxmlSyukuJitsu.pstrName(intIndex) <> strBeforeName Then
                ' 更新名称と異なる名称はデータの残し
                ReDim Preserve strName(intCnt)
                ReDim Preserve strNenFrom(intCnt)
                ReDim Preserve strNenTo(intCnt)
                ReDim Preserve strTsuki(intCnt)
                ReDim Preserve strHi(intCnt)
                ReDim Preserve strHiType(intCnt)

                strName(intCnt) = pxmlSyukuJitsu.pstrName(intIndex)
                strNenFrom(intCnt) = pxmlSyukuJitsu.pstrNenFrom(intIndex)
                strNenTo(intCnt) = pxmlSyukuJitsu.pstrNenTo(intIndex)
                strTsuki(intCnt) = pxmlSyukuJitsu.pstrTsuki(intIndex)
                strHi(intCnt) = pxmlSyukuJitsu.pstrHi(intIndex)
                strHiType(intCnt) = pxmlSyukuJitsu.pstrHiType(intIndex)

                intCnt += 1
            End If
        Next intIndex

        ' With bolDelete True nothing is added back, which is how btnDelete removes the holiday.
        If bolDelete = False Then
            For intIndex = 0 To lstSyukuJitsu.Items.Count - 1
                ' 「新しい行の追加」は追加しない
                If lstSyukuJitsu.Items(intIndex).SubItems(1).Text <> MSG_NEWLINE Then
                    ' 表示の文字列
                    strData = lstSyukuJitsu.Items(intIndex).SubItems(0).Text

                    ' 結果データバッファの追加
                    ReDim Preserve strName(intCnt)
                    ReDim Preserve strNenFrom(intCnt)
                    ReDim Preserve strNenTo(intCnt)
                    ReDim Preserve strTsuki(intCnt)
                    ReDim Preserve strHi(intCnt)
                    ReDim Preserve strHiType(intCnt)

                    ' The key is sliced at the same positions as in SetDataText.
                    strName(intCnt) = txtName.Text
                    strNenFrom(intCnt) = Mid(strData, 1, 4)
                    strNenTo(intCnt) = Mid(strData, 5, 4)
                    strTsuki(intCnt) = Mid(strData, 9, 2)
                    strHi(intCnt) = Mid(strData, 11, 2)
                    strHiType(intCnt) = Mid(strData, 13, 2)
                    intCnt += 1
                End If
            Next intIndex
        End If

        ' The shared arrays are replaced before WriteXml runs, because it writes them out. If the
        ' write fails they are read back from the file and UpdateData returns False.
        pxmlSyukuJitsu.pintCnt = intCnt
        pxmlSyukuJitsu.pstrName = strName
        pxmlSyukuJitsu.pstrNenFrom = strNenFrom
        pxmlSyukuJitsu.pstrNenTo = strNenTo
        pxmlSyukuJitsu.pstrTsuki = strTsuki
        pxmlSyukuJitsu.pstrHi = strHi
        pxmlSyukuJitsu.pstrHiType = strHiType

        If pxmlSyukuJitsu.WriteXml() = False Then
            Call pxmlSyukuJitsu.ReadXml()
            GoTo Exit_Handle
        End If

        ' 戻り値のセット
        UpdateData = True
Exit_Handle:
        Exit Function
Err_Handle:
        Resume Exit_Handle
    End Function

    ''' <summary>
    ''' Removes every record of this holiday after a confirmation whose default is No, then closes.
    ''' </summary>
    Private Sub btnDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        On Error Resume Next

        ' 確認
        If MsgBox("この祝日データを削除します。よろしいですか？", MsgBoxStyle.YesNo + MsgBoxStyle.Question + MsgBoxStyle.DefaultButton2) = MsgBoxResult.No Then
            Exit Sub
        End If


        ' True asks UpdateData to drop the holiday's records without adding the list rows back.
        If UpdateData(True) = False Then
            MsgBox("祝日設定ファイルの更新に失敗しました。", MsgBoxStyle.Critical)
            Exit Sub
        End If

        ' 画面を閉じる
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes without calling UpdateData, so list edits made since load never reach the file.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        On Error Resume Next
        Me.Close()
    End Sub
End Class
