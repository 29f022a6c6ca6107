<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSyukuJitsu
    Inherits System.Windows.Forms.Form

    'Form はコンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents lstSykuJitsu As System.Windows.Forms.ListBox
	Friend WithEvents btnEdit As System.Windows.Forms.Button
	Friend WithEvents btnDelete As System.Windows.Forms.Button
	Friend WithEvents btnAdd As System.Windows.Forms.Button
	Friend WithEvents btnClose As System.Windows.Forms.Button
	
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.lstSykuJitsu = New System.Windows.Forms.ListBox
		Me.Label1 = New System.Windows.Forms.Label
		Me.btnEdit = New System.Windows.Forms.Button
		Me.btnDelete = New System.Windows.Forms.Button
		Me.btnAdd = New System.Windows.Forms.Button
		Me.btnClose = New System.Windows.Forms.Button
		Me.SuspendLayout()
		'
		'lstSykuJitsu
		'
		Me.lstSykuJitsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.lstSykuJitsu.ItemHeight = 15
		Me.lstSykuJitsu.Location = New System.Drawing.Point(20, 42)
		Me.lstSykuJitsu.Name = "lstSykuJitsu"
		Me.lstSykuJitsu.Size = New System.Drawing.Size(158, 184)
		Me.lstSykuJitsu.TabIndex = 1
		'
		'Label1
		'
		Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.Label1.Location = New System.Drawing.Point(20, 18)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(90, 22)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "[祝日一覧]"
		Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'btnEdit
		'
		Me.btnEdit.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnEdit.Location = New System.Drawing.Point(188, 46)
		Me.btnEdit.Name = "btnEdit"
		Me.btnEdit.Size = New System.Drawing.Size(60, 25)
		Me.btnEdit.TabIndex = 2
		Me.btnEdit.Text = "編集"
		'
		'btnDelete
		'
		Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnDelete.Location = New System.Drawing.Point(188, 110)
		Me.btnDelete.Name = "btnDelete"
		Me.btnDelete.Size = New System.Drawing.Size(60, 25)
		Me.btnDelete.TabIndex = 4
		Me.btnDelete.Text = "削除"
		'
		'btnAdd
		'
		Me.btnAdd.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnAdd.Location = New System.Drawing.Point(188, 78)
		Me.btnAdd.Name = "btnAdd"
		Me.btnAdd.Size = New System.Drawing.Size(60, 25)
		Me.btnAdd.TabIndex = 3
		Me.btnAdd.Text = "追加"
		'
		'btnClose
		'
		Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.btnClose.Location = New System.Drawing.Point(192, 192)
		Me.btnClose.Name = "btnClose"
		Me.btnClose.Size = New System.Drawing.Size(96, 30)
		Me.btnClose.TabIndex = 5
		Me.btnClose.Text = "閉じる"
		'
		'frmSyukuJitsu
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
		Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
		Me.ClientSize = New System.Drawing.Size(310, 243)
		Me.Controls.Add(Me.btnClose)
		Me.Controls.Add(Me.btnAdd)
		Me.Controls.Add(Me.btnDelete)
		Me.Controls.Add(Me.btnEdit)
		Me.Controls.Add(Me.Label1)
		Me.Controls.Add(Me.lstSykuJitsu)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSyukuJitsu"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "祝日設定"
		Me.ResumeLayout(False)

	End Sub

End Class
