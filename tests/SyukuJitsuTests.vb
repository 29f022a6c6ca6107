''' <summary>
''' Drives the holiday list dialog and its edit dialog from the main form, then checks the screens,
''' the calendar and the rules file on disk. Every dialog is modal, so each test nests handlers:
''' InSyukuJitsu queues one for the list before opening it, and EditHoliday or OnDialog queue one
''' for the edit form before the button that opens it. The queue order therefore matches the order
''' in which the dialogs appear. Handlers run inside the modal loops, so anything read from a form
''' is copied into an outer local and asserted after the dialogs close. FileRules reopens the file
''' with clsSyukuJitsu to see exactly what was saved.
''' </summary>
Public Class SyukuJitsuTests
    Inherits TestBase

    ' 祝日設定を開き、一覧画面で hdlList を行ってから閉じるで閉じる
    Private Sub InSyukuJitsu(ByVal frmMain As Form1, ByVal hdlList As Action(Of frmSyukuJitsu))
        ' The list handler runs first and closes the list last, so every edit dialog queued inside
        ' it has been handled before the list goes away.
        OnDialog(Sub(frm)
                     hdlList(CType(frm, frmSyukuJitsu))
                     CType(frm, frmSyukuJitsu).btnClose.PerformClick()
                 End Sub)
        ' PerformClick does not return until btnClose ends the list's modal loop.
        frmMain.btnSyukuJitsu.PerformClick()
    End Sub

    ' 一覧で祝日を選んで編集画面を開き、hdlEdit を行う
    Private Sub EditHoliday(ByVal frmList As frmSyukuJitsu, ByVal strName As String, ByVal hdlEdit As Action(Of frmSyukuJitsuEdit))
        ' Selecting by text works because the list items are the holiday names as strings.
        frmList.lstSykuJitsu.SelectedItem = strName
        OnDialog(Sub(frm) hdlEdit(CType(frm, frmSyukuJitsuEdit)))
        frmList.btnEdit.PerformClick()
    End Sub

    ' 編集画面で行を選ぶ
    Private Sub SelectRow(ByVal frmEdit As frmSyukuJitsuEdit, ByVal intRow As Integer)
        ' Setting Selected adds to any earlier selection, so it is cleared first to leave exactly
        ' one row selected.
        frmEdit.lstSyukuJitsu.SelectedItems.Clear()
        frmEdit.lstSyukuJitsu.Items(intRow).Selected = True
    End Sub

    Private Function Names(ByVal frmList As frmSyukuJitsu) As List(Of String)
        Return frmList.lstSykuJitsu.Items.Cast(Of String)().ToList()
    End Function

    ' ファイルの祝日の規則（名前 年From-年To 月/日 日タイプ）
    Private Function FileRules() As List(Of String)
        Dim xmlData As New clsSyukuJitsu(strXmlPath)
        ' Each rule becomes one comparable string, such as "テストの日 0000-9999 03/03 00", kept in
        ' file order.
        Return Enumerable.Range(0, xmlData.pintCnt).Select(Function(i) xmlData.pstrName(i) & " " & _
            xmlData.pstrNenFrom(i) & "-" & xmlData.pstrNenTo(i) & " " & xmlData.pstrTsuki(i) & "/" & _
            xmlData.pstrHi(i) & " " & xmlData.pstrHiType(i)).ToList()
    End Function

    <Fact>
    Public Sub List_ShowsEachHolidayOnce_And_CalendarKeepsRulesAfterClose()
        Dim frmMain As Form1 = ShowMain()
        Dim lstNames As List(Of String) = Nothing

        ' The names are read while the list is still open, because the form is gone once the
        ' handler returns.
        InSyukuJitsu(frmMain, Sub(frmList) lstNames = Names(frmList))

        ' The list holds each name from the file once: 24 rules give 17 names, since some holidays
        ' have several rules.
        Assert.Equal(New clsSyukuJitsu(strXmlPath).pstrName.Distinct().OrderBy(Function(s) s), lstNames.OrderBy(Function(s) s))
        Assert.Equal(17, lstNames.Count)
        Assert.Equal("元日", lstNames(0))
        ' 閉じた後も祝日が出る
        DrawMonth(frmMain, 2024, 2)
        ' 11 February 2024 is cell 5 + 10 = 15; a name here shows the rules are still loaded after
        ' the dialog closes.
        Assert.Equal("建国記念の日", Cell(frmMain, "lblGyoji", 15).Text)
        Assert.Empty(lstMessages)
    End Sub

    <Fact>
    Public Sub Add_SavesNewHolidayWithItsRules_AndRefusesEmptyOrUsedName()
        Dim frmMain As Form1 = ShowMain()
        Dim lstNames As List(Of String) = Nothing

        InSyukuJitsu(frmMain, Sub(frmList)
                                  OnDialog(Sub(frm)
                                               Dim frmEdit As frmSyukuJitsuEdit = CType(frm, frmSyukuJitsuEdit)
                                               ' 3月3日
                                               SelectRow(frmEdit, 0)
                                               frmEdit.txtTsuki.Text = "3"
                                               frmEdit.txtHi.Text = "3"
                                               frmEdit.btnUpdateList.PerformClick()
                                               ' 2024年からの4月第2日曜日
                                               SelectRow(frmEdit, 1)
                                               frmEdit.txtNenFrom.Text = "2024"
                                               frmEdit.txtTsuki.Text = "4"
                                               frmEdit.optHiType.Checked = True
                                               frmEdit.cmbHiType.SelectedItem = HI_TYPE21
                                               frmEdit.btnUpdateList.PerformClick()

                                               ' A blank name and then an existing name are each
                                               ' refused with a message; only the third update,
                                               ' with a new name, saves.
                                               OnMessage()
                                               frmEdit.btnUpdate.PerformClick()
                                               frmEdit.txtName.Text = "元日"
                                               OnMessage()
                                               frmEdit.btnUpdate.PerformClick()
                                               frmEdit.txtName.Text = "テストの日"
                                               frmEdit.btnUpdate.PerformClick()
                                           End Sub)
                                  frmList.btnAdd.PerformClick()
                                  lstNames = Names(frmList)
                              End Sub)
        GC.Collect()
        GC.WaitForPendingFinalizers()

        Assert.Equal({"名称を入力して下さい。", "同じ名称で登録されています。名称を再入力して下さい。"}, lstMessages)
        Assert.Contains("テストの日", lstNames)
        ' The new rules follow the original 24 in row order. Unset years become 0000-9999, and a
        ' row with a weekday rule stores day 00 with type 21, while a plain date stores type 00.
        Assert.Equal({"テストの日 0000-9999 03/03 00", "テストの日 2024-9999 04/00 21"}, FileRules().Skip(24))
        ' 2024年3月1日は金曜日、4月1日は月曜日
        DrawMonth(frmMain, 2024, 3)
        ' 1 March 2024 is in cell 6, so the 3rd is cell 8; April begins in cell 2, so its second
        ' Sunday, the 14th, is cell 15.
        Assert.Equal("テストの日", Cell(frmMain, "lblGyoji", 8).Text)
        DrawMonth(frmMain, 2024, 4)
        Assert.Equal("テストの日", Cell(frmMain, "lblGyoji", 15).Text)
        DrawMonth(frmMain, 2023, 4)
        ' In 2023 cell 15 is 9 April, that year's second Sunday, yet it stays blank because the
        ' rule starts in 2024.
        Assert.Equal("", Cell(frmMain, "lblGyoji", 15).Text)
    End Sub

    <Fact>
    Public Sub Edit_ChangesRemovesMovesRulesAndRenames()
        Dim frmMain As Form1 = ShowMain()
        Dim lstRows As List(Of String) = Nothing
        Dim lstNames As List(Of String) = Nothing

        InSyukuJitsu(frmMain, Sub(frmList)
                                  EditHoliday(frmList, "天皇誕生日", Sub(frmEdit)
                                                                       ' Rows are captured before any change; each row text
                                                                       ' joins from-year, to-year, month, day and type, for
                                                                       ' example 1949 1988 04 29 00.
                                                                       lstRows = frmEdit.lstSyukuJitsu.Items.Cast(Of ListViewItem)().Select(Function(itm) itm.Text).ToList()
                                                                       ' 変更
                                                                       SelectRow(frmEdit, 0)
                                                                       ' The first row is shortened to end in 1987; the
                                                                       ' 1989 row is then deleted after a Yes; the 2020
                                                                       ' row, now row 1, moves up; and the holiday is
                                                                       ' renamed and saved.
                                                                       frmEdit.txtNenTo.Text = "1987"
                                                                       frmEdit.btnUpdateList.PerformClick()
                                                                       ' 削除
                                                                       SelectRow(frmEdit, 1)
                                                                       OnMessage(DialogResult.Yes)
                                                                       frmEdit.btnDeleteList.PerformClick()
                                                                       ' 上へ
                                                                       SelectRow(frmEdit, 1)
                                                                       frmEdit.btnUp.PerformClick()
                                                                       frmEdit.txtName.Text = "天皇の誕生日"
                                                                       frmEdit.btnUpdate.PerformClick()
                                                                   End Sub)
                                  lstNames = Names(frmList)
                              End Sub)

        ' The fourth row, 0000-9999 with month and day 00, is shown on the edit form but never
        ' written: 24 rules minus the deleted one leaves 23.
        Assert.Equal({"19491988042900", "19892018122300", "20209999022300", "00009999000000"}, lstRows)
        Assert.Equal({"選択行を削除します。よろしいですか？"}, lstMessages)
        Assert.DoesNotContain("天皇誕生日", lstNames)
        Assert.Contains("天皇の誕生日", lstNames)
        ' The two remaining rules are written in their edited screen order, the 2020 rule first.
        Assert.Equal({"天皇の誕生日 2020-9999 02/23 00", "天皇の誕生日 1949-1987 04/29 00"}, FileRules().Skip(21))
        Assert.Equal(23, FileRules().Count)
    End Sub

    <Fact>
    Public Sub Edit_DeleteRemovesHoliday_CancelLeavesFile()
        Dim frmMain As Form1 = ShowMain()
        Dim lstNames As List(Of String) = Nothing
        ' The raw bytes are compared, so Cancel must leave the file byte for byte unchanged even
        ' after the name and a row were edited.
        Dim bytBefore() As Byte = System.IO.File.ReadAllBytes(strXmlPath)
        Dim bytAfterCancel() As Byte = Nothing

        InSyukuJitsu(frmMain, Sub(frmList)
                                  EditHoliday(frmList, "元日", Sub(frmEdit)
                                                                 frmEdit.txtName.Text = "元旦"
                                                                 SelectRow(frmEdit, 0)
                                                                 frmEdit.txtHi.Text = "2"
                                                                 frmEdit.btnUpdateList.PerformClick()
                                                                 frmEdit.btnCancel.PerformClick()
                                                             End Sub)
                                  bytAfterCancel = System.IO.File.ReadAllBytes(strXmlPath)
                                  ' Deleting from the edit form asks for confirmation, and Yes
                                  ' removes the holiday's only rule: 24 becomes 23.
                                  EditHoliday(frmList, "山の日", Sub(frmEdit)
                                                                  OnMessage(DialogResult.Yes)
                                                                  frmEdit.btnDelete.PerformClick()
                                                              End Sub)
                                  lstNames = Names(frmList)
                              End Sub)

        Assert.Equal(bytBefore, bytAfterCancel)
        Assert.Equal({"この祝日データを削除します。よろしいですか？"}, lstMessages)
        Assert.DoesNotContain("山の日", lstNames)
        Assert.Contains("元日", lstNames)
        Assert.DoesNotContain(FileRules(), Function(s) s.StartsWith("山の日"))
        Assert.Equal(23, FileRules().Count)
    End Sub

    <Fact>
    Public Sub DeleteInList_RemovesSelectedHoliday_AndAsksForSelection()
        Dim frmMain As Form1 = ShowMain()
        Dim lstNames As List(Of String) = Nothing

        InSyukuJitsu(frmMain, Sub(frmList)
                                  ' With nothing selected, both Delete and Edit show a message
                                  ' instead of acting.
                                  frmList.lstSykuJitsu.SelectedIndex = -1
                                  OnMessage()
                                  frmList.btnDelete.PerformClick()
                                  OnMessage()
                                  frmList.btnEdit.PerformClick()
                                  frmList.lstSykuJitsu.SelectedItem = "海の日"
                                  ' Deleting a selected name from the list raises no message,
                                  ' since only two were queued, and removes both of that holiday's
                                  ' rules: 24 becomes 22 and 17 names become 16.
                                  frmList.btnDelete.PerformClick()
                                  lstNames = Names(frmList)
                              End Sub)

        Assert.Equal({"削除する祝日の行を選択してください。", "編集する祝日の行を選択してください。"}, lstMessages)
        Assert.DoesNotContain("海の日", lstNames)
        Assert.Equal(16, lstNames.Count)
        Assert.DoesNotContain(FileRules(), Function(s) s.StartsWith("海の日"))
        Assert.Equal(22, FileRules().Count)
    End Sub

    ' 編集画面の行（表示順）とソート用のキー
    Private Function RowsAndKeys(ByVal frmEdit As frmSyukuJitsuEdit) As List(Of String)
        ' The fifth column (SubItems index 4) holds the sort key that the Up and Down buttons must
        ' renumber.
        Return frmEdit.lstSyukuJitsu.Items.Cast(Of ListViewItem)().Select(Function(itm) itm.Text & " " & itm.SubItems(4).Text).ToList()
    End Function

    <Fact>
    Public Sub Edit_UpAndDown_KeepSortKeysInScreenOrder()
        Dim frmMain As Form1 = ShowMain()
        Dim lstAfterUp As List(Of String) = Nothing
        Dim lstAfterDown As List(Of String) = Nothing

        InSyukuJitsu(frmMain, Sub(frmList)
                                  EditHoliday(frmList, "天皇誕生日", Sub(frmEdit)
                                                                       ' Moving row 2 up swaps it with row 1, and moving
                                                                       ' row 0 down swaps it with row 1; in both cases the
                                                                       ' keys stay 1 to 4 from top to bottom.
                                                                       SelectRow(frmEdit, 2)
                                                                       frmEdit.btnUp.PerformClick()
                                                                       lstAfterUp = RowsAndKeys(frmEdit)
                                                                       SelectRow(frmEdit, 0)
                                                                       frmEdit.btnDown.PerformClick()
                                                                       lstAfterDown = RowsAndKeys(frmEdit)
                                                                       frmEdit.btnCancel.PerformClick()
                                                                   End Sub)
                              End Sub)

        Assert.Equal({"19491988042900 1", "20209999022300 2", "19892018122300 3", "00009999000000 4"}, lstAfterUp)
        Assert.Equal({"20209999022300 1", "19491988042900 2", "19892018122300 3", "00009999000000 4"}, lstAfterDown)
    End Sub

    <Fact>
    Public Sub Save_WhenFileCannotBeWritten_SaysSo()
        Dim frmMain As Form1 = ShowMain()
        Dim lstNames As List(Of String) = Nothing
        Dim lstBefore As List(Of String) = FileRules()

        InSyukuJitsu(frmMain, Sub(frmList)
                                  ' 保存先をフォルダにして書けなくする
                                  System.IO.File.Move(strXmlPath, strXmlPath & ".bak")
                                  System.IO.Directory.CreateDirectory(strXmlPath)
                                  frmList.lstSykuJitsu.SelectedItem = "海の日"
                                  OnMessage()
                                  ' A failed delete shows its own message and leaves the name in
                                  ' the list.
                                  frmList.btnDelete.PerformClick()
                                  lstNames = Names(frmList)
                                  EditHoliday(frmList, "元日", Sub(frmEdit)
                                                                 frmEdit.txtName.Text = "元旦"
                                                                 OnMessage()
                                                                 ' A failed update reports the failure, and Cancel
                                                                 ' then closes the edit form so the list handler can
                                                                 ' continue.
                                                                 frmEdit.btnUpdate.PerformClick()
                                                                 frmEdit.btnCancel.PerformClick()
                                                             End Sub)
                                  System.IO.Directory.Delete(strXmlPath)
                                  System.IO.File.Move(strXmlPath & ".bak", strXmlPath)
                              End Sub)

        Assert.Equal({"削除できませんでした。", "祝日設定ファイルの更新に失敗しました。"}, lstMessages)
        Assert.Contains("海の日", lstNames)
        ' Neither failed save may change the rules on disk.
        Assert.Equal(lstBefore, FileRules())
    End Sub

End Class
