' Shows the holidays stored in SyukuJitsu.xml in the application folder as a sorted list without
' duplicates, and lets the user add, edit or delete entries. ListView rebuilds the shared
' pxmlSyukuJitsu object from the file on every refresh, so the list shows what was last saved. Add
' and Edit set the shared selection and mode values before opening the edit dialog, then refresh.
' The comparer class orders ListViewItems by the text of one column.
Option Strict On
Option Explicit On

Imports System.Xml

Public Class frmSyukuJitsu

	Private Sub frmSyukuJitsu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		On Error Resume Next
		Call ListView()
	End Sub

	Private Sub ListView()

		On Error GoTo L1

		Dim strRecord As String
		Dim intNo As Integer
		Dim tmpList As New ArrayList
		Dim fldList As New ArrayList

		Me.lstSykuJitsu.Items.Clear()
		Dim strFileName As String = GetAppPath() & "\SyukuJitsu.xml"
		' Replacing the shared object here drops any in-memory changes that were never written to
		' the file.
		pxmlSyukuJitsu = New clsSyukuJitsu(strFileName)

		For intNo = 0 To pxmlSyukuJitsu.pintCnt - 1

			' The month, day type and day come before the name so that sorting the joined strings
			' orders the holidays by those fields.
			strRecord = pxmlSyukuJitsu.pstrTsuki(intNo) & _
						pxmlSyukuJitsu.pstrHiType(intNo) & _
						pxmlSyukuJitsu.pstrHi(intNo) & _
						pxmlSyukuJitsu.pstrName(intNo)

			tmpList.Add(strRecord)

		Next intNo

		tmpList.Sort()

		For Each strRecord In tmpList

			'候補に含まない場合
			If Not fldList.Contains(Mid(strRecord, 7)) Then
				' Mid from position 7 removes the first six characters, which serve only as the
				' sort key. Entries whose remaining text is the same appear once.
				fldList.Add(Mid(strRecord, 7))
			End If

		Next

		For Each strRecord In fldList

			lstSykuJitsu.Items.Add(strRecord)

		Next

		If Me.lstSykuJitsu.Items.Count > 0 Then
			lstSykuJitsu.SelectedIndex = 0
		End If

' On an error, any items already added stay in the list, and the method returns without raising
' the error.
L0:
		tmpList = Nothing
		strFileName = Nothing

		Exit Sub
L1:
		Resume L0
	End Sub

	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		On Error Resume Next
		Me.Close()

	End Sub

	Private Sub frmSyukuJitsu_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
		On Error Resume Next
		' Rebuilding from the file when the form closes discards changes that a failed save left
		' only in memory.
		pxmlSyukuJitsu = New clsSyukuJitsu(GetAppPath() & "\SyukuJitsu.xml")
	End Sub

	Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
		On Error Resume Next

		Dim childForm As New frmSyukuJitsuEdit
		If Me.lstSykuJitsu.SelectedIndex < 0 Then
			MsgBox("編集する祝日の行を選択してください。", MsgBoxStyle.Information)
			Exit Sub
		End If

		pstrSelectSyukuJitsu = CStr(Me.lstSykuJitsu.Items.Item(Me.lstSykuJitsu.SelectedIndex))
		' Edit uses mode 1 and Add uses mode 2. Both values are set before the dialog opens.
		pintSyukuJitsuEditMode = 1

		childForm.ShowDialog()

		Call ListView()

		childForm.Dispose()
		childForm = Nothing

	End Sub

	Private Sub btnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdd.Click
		On Error Resume Next

		Dim childForm As New frmSyukuJitsuEdit

		pstrSelectSyukuJitsu = ""
		pintSyukuJitsuEditMode = 2

		childForm.ShowDialog()


		Call ListView()

		childForm.Dispose()
		childForm = Nothing
	End Sub

	Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click

		On Error Resume Next

		If Me.lstSykuJitsu.SelectedIndex < 0 Then
			MsgBox("削除する祝日の行を選択してください。", MsgBoxStyle.Information)
			Exit Sub
		End If

		Dim strRecord As String = CStr(Me.lstSykuJitsu.Items.Item(Me.lstSykuJitsu.SelectedIndex))

		If DeleteData(strRecord) = False Then
			MsgBox("削除できませんでした。", MsgBoxStyle.Critical)
			Exit Sub
		End If

		Call ListView()


	End Sub

	Private Function DeleteData(ByVal strSyukiJitsu As String) As Boolean
		On Error GoTo L1

		Dim strName(0) As String
		Dim strNenFrom(0) As String
		Dim strNenTo(0) As String
		Dim strTsuki(0) As String
		Dim strHi(0) As String
		Dim strHiType(0) As String

		Dim intNo As Integer

		Dim intCnt As Integer
		intCnt = 0

		For intNo = 0 To pxmlSyukuJitsu.pintCnt - 1
			' This parses as (name = selection) = False, so a record is copied only when its name
			' differs. Every record with the selected name is dropped.
			If pxmlSyukuJitsu.pstrName(intNo) = strSyukiJitsu = False Then

				' The arrays grow by one for each kept record. For example, with names A, B, A,
				' deleting A leaves one element.
				ReDim Preserve strName(intCnt)
				ReDim Preserve strNenFrom(intCnt)
				ReDim Preserve strNenTo(intCnt)
				ReDim Preserve strTsuki(intCnt)
				ReDim Preserve strHi(intCnt)
				ReDim Preserve strHiType(intCnt)

				strName(intCnt) = pxmlSyukuJitsu.pstrName(intNo)
				strNenFrom(intCnt) = pxmlSyukuJitsu.pstrNenFrom(intNo)
				strNenTo(intCnt) = pxmlSyukuJitsu.pstrNenTo(intNo)
				strTsuki(intCnt) = pxmlSyukuJitsu.pstrTsuki(intNo)
				strHi(intCnt) = pxmlSyukuJitsu.pstrHi(intNo)
				strHiType(intCnt) = pxmlSyukuJitsu.pstrHiType(intNo)

				intCnt = intCnt + 1
			End If

		Next intNo
		' 件数
		pxmlSyukuJitsu.pintCnt = intCnt
		' 祝日配列
		pxmlSyukuJitsu.pstrName = strName
		pxmlSyukuJitsu.pstrNenFrom = strNenFrom
		pxmlSyukuJitsu.pstrNenTo = strNenTo
		pxmlSyukuJitsu.pstrTsuki = strTsuki
		pxmlSyukuJitsu.pstrHi = strHi
		pxmlSyukuJitsu.pstrHiType = strHiType

		'XMLファイル保存
		If pxmlSyukuJitsu.WriteXml() = False Then
			Call pxmlSyukuJitsu.ReadXml()
			GoTo L0
		End If

		' Reached only if WriteXml saved the file. A failed save reads the data back from the file
		' and any error jumps to L1; both return False.
		DeleteData = True

L0:
		Exit Function
L1:
		Resume L0
	End Function 'deleteData

End Class

Friend Class ListViewItemComparer
	Implements IComparer

	Private col As Integer

	Public Sub New()
		col = 0
	End Sub

	Public Sub New(ByVal column As Integer)
		col = column
	End Sub

	Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
		' With the parameterless constructor, col is 0, and SubItems(0) holds the item's own text.
		Return [String].Compare(CType(x, ListViewItem).SubItems(col).Text, CType(y, ListViewItem).SubItems(col).Text)
	End Function

End Class
