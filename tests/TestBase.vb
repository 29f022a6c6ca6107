Imports System.Reflection

''' <summary>
''' テストの土台：祝日ファイルを退避して戻し、開いたモーダル画面（フォーム・メッセージボックス）を
''' 登録順に操作する。操作の登録がない画面は閉じて記録するので、テストが止まることはない。
''' </summary>
Public MustInherit Class TestBase
    Implements IDisposable

    ''' <summary>
    ''' Every test reads and rewrites this one rules file, which sits in the application folder.
    ''' </summary>
    Protected ReadOnly strXmlPath As String = System.IO.Path.Combine(GetAppPath(), "SyukuJitsu.xml")
    Protected ReadOnly lstMessages As New List(Of String)

    ''' <summary>
    ''' Read in the constructor and written back in Dispose, so each test starts from the same rules
    ''' whatever the previous test saved.
    ''' </summary>
    Private ReadOnly bytXml() As Byte
    ''' <summary>
    ''' Handlers are consumed in the order the modal forms appear, one per form.
    ''' </summary>
    Private ReadOnly qHandlers As New Queue(Of Action(Of Form))
    ''' <summary>
    ''' Forms already handed to a handler, so a later tick never picks the same form again while it
    ''' is still open.
    ''' </summary>
    Private ReadOnly hsDone As New HashSet(Of Form)
    Private tmrWatch As Timer

    Protected Sub New()
        bytXml = System.IO.File.ReadAllBytes(strXmlPath)
        StartWatch()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        tmrWatch.Dispose()
        ' The list is copied first because disposing a form changes Application.OpenForms during
        ' the loop.
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            frm.Dispose()
        Next
        System.IO.File.WriteAllBytes(strXmlPath, bytXml)
    End Sub

    ' 次に開くモーダル画面を操作する
    Protected Sub OnDialog(ByVal hdlAction As Action(Of Form))
        qHandlers.Enqueue(hdlAction)
    End Sub

    ' 次に開くメッセージボックスの文言を記録し、指定のボタンで閉じる
    Protected Sub OnMessage(Optional ByVal resAnswer As DialogResult = DialogResult.OK)
        OnDialog(Sub(frm)
                     ' The message box's text is read from its private msgbox_text field via
                     ' reflection; setting DialogResult then ends its modal loop with the chosen
                     ' answer.
                     lstMessages.Add(CStr(frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)))
                     frm.DialogResult = resAnswer
                 End Sub)
    End Sub

    ' メイン画面を開く（プログラムの起動と同じ）
    Protected Function ShowMain() As Form1
        Dim frmMain As New Form1
        frmMain.Show()
        Return frmMain
    End Function

    ' 年月を選んでカレンダー表示を押す
    Protected Sub DrawMonth(ByVal frmMain As Form1, ByVal intNen As Integer, ByVal intTsuki As Integer)
        frmMain.cmbYear.SelectedItem = intNen
        frmMain.cmbMonth.SelectedItem = intTsuki
        frmMain.btnCalc.PerformClick()
    End Sub

    ' 日のマスのラベル（lblSeireki05 など）
    Protected Function Cell(ByVal frmMain As Form1, ByVal strKind As String, ByVal intNo As Integer) As Label
        ' Numbers are padded to two digits, so kind "lblSeireki" with 5 finds "lblSeireki05"; Find
        ' searches nested containers.
        Return CType(frmMain.Controls.Find(strKind & intNo.ToString("00"), True)(0), Label)
    End Function

    Private Sub StartWatch()
        ' A Windows Forms timer ticks on the UI thread, so it keeps firing inside the modal loops
        ' that block the tests.
        tmrWatch = New Timer With {.Interval = 50}
        AddHandler tmrWatch.Tick, AddressOf Watch_Tick
        tmrWatch.Start()
    End Sub

    Private Sub Watch_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Dim frmTop As Form = Nothing

        For Each frm As Form In Application.OpenForms
            ' The last matching form in OpenForms wins, so the most recently opened dialog is
            ' handled first.
            If frm.Modal AndAlso frm.Visible AndAlso Not hsDone.Contains(frm) Then frmTop = frm
        Next
        If frmTop Is Nothing Then Exit Sub

        ' 操作中に開く画面は新しいタイマーで待つ
        tmrWatch.Dispose()
        StartWatch()
        ' The form is marked before its handler runs, because the handler may block in a nested
        ' dialog while this form stays visible.
        hsDone.Add(frmTop)
        ' An unexpected dialog is recorded and closed rather than left waiting, and the extra
        ' entry in lstMessages then fails the message assertions.
        If qHandlers.Count = 0 Then
            lstMessages.Add("予期しない画面: " & frmTop.Text)
            frmTop.Close()
        Else
            qHandlers.Dequeue()(frmTop)
        End If
    End Sub

End Class
