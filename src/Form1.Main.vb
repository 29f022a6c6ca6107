Partial Public Class Form1

    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナが生成したコード "

    ''' <summary>
    ''' Passing true means Dispose was called in code, so owned components may be released; passing
    ''' false comes from finalization, where other managed objects must not be touched.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' components stays Nothing when the form has no non-visual components, so the check
            ' avoids a null reference.
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        ' Runs whether disposing is true or false, so the base form always frees its window handle
        ' and child controls.
        MyBase.Dispose(disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  コード エディタを使って変更しないでください。

#End Region


    ''' <summary>
    ''' Windows Forms needs a single-threaded apartment for the clipboard, drag and drop and common
    ''' dialogs. Application.Run blocks until this form closes, and the program then ends.
    ''' </summary>
    <STAThread()> Shared Sub Main()
        Application.Run(New Form1)
    End Sub
    ''' <summary>
    ''' InitializeComponent creates every control, so no control may be used before that call.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()

        'InitializeComponent() 呼び出しの後で、初期化を追加します。

    End Sub

    'フォームが Dispose されるときに、コンポーネントの一覧をクリーンアップするために、
    'Dispose をオーバーライドします。

End Class
