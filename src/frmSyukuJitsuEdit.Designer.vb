Partial Class frmSyukuJitsuEdit
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents lstSyukuJitsu As System.Windows.Forms.ListView
    Friend WithEvents btnUp As System.Windows.Forms.Button
    Friend WithEvents btnDown As System.Windows.Forms.Button
    Friend WithEvents txtNenTo As System.Windows.Forms.TextBox
    Friend WithEvents txtNenFrom As System.Windows.Forms.TextBox
    Friend WithEvents optHiType As System.Windows.Forms.RadioButton
    Friend WithEvents cmbHiType As System.Windows.Forms.ComboBox
    Friend WithEvents txtHi As System.Windows.Forms.TextBox
    Friend WithEvents txtTsuki As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents optHi As System.Windows.Forms.RadioButton
    Friend WithEvents Tsuki As System.Windows.Forms.ColumnHeader
    Friend WithEvents Hi As System.Windows.Forms.ColumnHeader
    Friend WithEvents RecData As System.Windows.Forms.ColumnHeader
    Friend WithEvents Nen As System.Windows.Forms.ColumnHeader
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents grpEdit As System.Windows.Forms.GroupBox
    Friend WithEvents btnUpdateList As System.Windows.Forms.Button
    Friend WithEvents btnDeleteList As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents btnUpdate As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lstSyukuJitsu = New System.Windows.Forms.ListView
        Me.RecData = New System.Windows.Forms.ColumnHeader
        Me.Nen = New System.Windows.Forms.ColumnHeader
        Me.Tsuki = New System.Windows.Forms.ColumnHeader
        Me.Hi = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.btnUp = New System.Windows.Forms.Button
        Me.btnDown = New System.Windows.Forms.Button
        Me.btnDelete = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpEdit = New System.Windows.Forms.GroupBox
        Me.btnDeleteList = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtNenTo = New System.Windows.Forms.TextBox
        Me.txtNenFrom = New System.Windows.Forms.TextBox
        Me.optHiType = New System.Windows.Forms.RadioButton
        Me.cmbHiType = New System.Windows.Forms.ComboBox
        Me.txtHi = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtTsuki = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.optHi = New System.Windows.Forms.RadioButton
        Me.btnUpdateList = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.btnUpdate = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.grpEdit.SuspendLayout()
        Me.SuspendLayout()
        '
        'lstSyukuJitsu
        '
        Me.lstSyukuJitsu.AutoArrange = False
        Me.lstSyukuJitsu.BackColor = System.Drawing.Color.White
        Me.lstSyukuJitsu.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.RecData, Me.Nen, Me.Tsuki, Me.Hi, Me.ColumnHeader1})
        Me.lstSyukuJitsu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lstSyukuJitsu.FullRowSelect = True
        Me.lstSyukuJitsu.GridLines = True
        Me.lstSyukuJitsu.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.None
        Me.lstSyukuJitsu.HideSelection = False
        Me.lstSyukuJitsu.LabelWrap = False
        Me.lstSyukuJitsu.Location = New System.Drawing.Point(14, 76)
        Me.lstSyukuJitsu.MultiSelect = False
        Me.lstSyukuJitsu.Name = "lstSyukuJitsu"
        Me.lstSyukuJitsu.Size = New System.Drawing.Size(320, 69)
        Me.lstSyukuJitsu.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.lstSyukuJitsu.TabIndex = 6
        Me.lstSyukuJitsu.View = System.Windows.Forms.View.Details
        '
        'RecData
        '
        Me.RecData.Text = ""
        Me.RecData.Width = 0
        '
        'Nen
        '
        Me.Nen.Text = "年"
        Me.Nen.Width = 156
        '
        'Tsuki
        '
        Me.Tsuki.Text = "月"
        Me.Tsuki.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Tsuki.Width = 50
        '
        'Hi
        '
        Me.Hi.Text = "日"
        Me.Hi.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Hi.Width = 90
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "SortNo"
        Me.ColumnHeader1.Width = 0
        '
        'btnUp
        '
        Me.btnUp.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUp.Location = New System.Drawing.Point(343, 92)
        Me.btnUp.Name = "btnUp"
        Me.btnUp.Size = New System.Drawing.Size(40, 25)
        Me.btnUp.TabIndex = 7
        Me.btnUp.Text = "上へ"
        '
        'btnDown
        '
        Me.btnDown.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDown.Location = New System.Drawing.Point(343, 120)
        Me.btnDown.Name = "btnDown"
        Me.btnDown.Size = New System.Drawing.Size(40, 25)
        Me.btnDown.TabIndex = 8
        Me.btnDown.Text = "下へ"
        '
        'btnDelete
        '
        Me.btnDelete.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDelete.Location = New System.Drawing.Point(343, 199)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(96, 30)
        Me.btnDelete.TabIndex = 11
        Me.btnDelete.Text = "削除"
        '
        'btnCancel
        '
        Me.btnCancel.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(343, 270)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(96, 30)
        Me.btnCancel.TabIndex = 12
        Me.btnCancel.Text = "ｷｬﾝｾﾙ"
        '
        'grpEdit
        '
        Me.grpEdit.Controls.Add(Me.btnDeleteList)
        Me.grpEdit.Controls.Add(Me.Label6)
        Me.grpEdit.Controls.Add(Me.Label5)
        Me.grpEdit.Controls.Add(Me.Label4)
        Me.grpEdit.Controls.Add(Me.Label1)
        Me.grpEdit.Controls.Add(Me.txtNenTo)
        Me.grpEdit.Controls.Add(Me.txtNenFrom)
        Me.grpEdit.Controls.Add(Me.optHiType)
        Me.grpEdit.Controls.Add(Me.cmbHiType)
        Me.grpEdit.Controls.Add(Me.txtHi)
        Me.grpEdit.Controls.Add(Me.Label3)
        Me.grpEdit.Controls.Add(Me.txtTsuki)
        Me.grpEdit.Controls.Add(Me.Label2)
        Me.grpEdit.Controls.Add(Me.optHi)
        Me.grpEdit.Controls.Add(Me.btnUpdateList)
        Me.grpEdit.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpEdit.Location = New System.Drawing.Point(14, 157)
        Me.grpEdit.Name = "grpEdit"
        Me.grpEdit.Size = New System.Drawing.Size(322, 143)
        Me.grpEdit.TabIndex = 9
        Me.grpEdit.TabStop = False
        '
        'btnDeleteList
        '
        Me.btnDeleteList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnDeleteList.Location = New System.Drawing.Point(248, 70)
        Me.btnDeleteList.Name = "btnDeleteList"
        Me.btnDeleteList.Size = New System.Drawing.Size(60, 25)
        Me.btnDeleteList.TabIndex = 14
        Me.btnDeleteList.Text = "削除"
        '
        'Label6
        '
        Me.Label6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(160, 78)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 22)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "日"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(80, 50)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(18, 22)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "月"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(96, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(18, 22)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "～"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(40, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "年"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtNenTo
        '
        Me.txtNenTo.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNenTo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNenTo.Location = New System.Drawing.Point(114, 22)
        Me.txtNenTo.MaxLength = 4
        Me.txtNenTo.Name = "txtNenTo"
        Me.txtNenTo.Size = New System.Drawing.Size(42, 22)
        Me.txtNenTo.TabIndex = 3
        Me.txtNenTo.Text = "1234"
        '
        'txtNenFrom
        '
        Me.txtNenFrom.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtNenFrom.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtNenFrom.Location = New System.Drawing.Point(54, 22)
        Me.txtNenFrom.MaxLength = 4
        Me.txtNenFrom.Name = "txtNenFrom"
        Me.txtNenFrom.Size = New System.Drawing.Size(42, 22)
        Me.txtNenFrom.TabIndex = 1
        Me.txtNenFrom.Text = "1234"
        '
        'optHiType
        '
        Me.optHiType.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.optHiType.Location = New System.Drawing.Point(64, 103)
        Me.optHiType.Name = "optHiType"
        Me.optHiType.Size = New System.Drawing.Size(70, 22)
        Me.optHiType.TabIndex = 12
        Me.optHiType.Text = "その他"
        '
        'cmbHiType
        '
        Me.cmbHiType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbHiType.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbHiType.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.cmbHiType.Location = New System.Drawing.Point(134, 103)
        Me.cmbHiType.Name = "cmbHiType"
        Me.cmbHiType.Size = New System.Drawing.Size(100, 23)
        Me.cmbHiType.TabIndex = 13
        '
        'txtHi
        '
        Me.txtHi.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHi.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtHi.Location = New System.Drawing.Point(134, 78)
        Me.txtHi.MaxLength = 2
        Me.txtHi.Name = "txtHi"
        Me.txtHi.Size = New System.Drawing.Size(26, 22)
        Me.txtHi.TabIndex = 10
        Me.txtHi.Text = "12"
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(14, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 22)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "日"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTsuki
        '
        Me.txtTsuki.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTsuki.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTsuki.Location = New System.Drawing.Point(54, 50)
        Me.txtTsuki.MaxLength = 2
        Me.txtTsuki.Name = "txtTsuki"
        Me.txtTsuki.Size = New System.Drawing.Size(26, 22)
        Me.txtTsuki.TabIndex = 5
        Me.txtTsuki.Text = "12"
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 22)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'optHi
        '
        Me.optHi.Location = New System.Drawing.Point(64, 78)
        Me.optHi.Name = "optHi"
        Me.optHi.Size = New System.Drawing.Size(70, 22)
        Me.optHi.TabIndex = 9
        Me.optHi.Text = "日指定"
        '
        'btnUpdateList
        '
        Me.btnUpdateList.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUpdateList.Location = New System.Drawing.Point(248, 102)
        Me.btnUpdateList.Name = "btnUpdateList"
        Me.btnUpdateList.Size = New System.Drawing.Size(60, 25)
        Me.btnUpdateList.TabIndex = 0
        Me.btnUpdateList.Text = "更新"
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(14, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 22)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "名称"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtName
        '
        Me.txtName.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtName.Location = New System.Drawing.Point(68, 22)
        Me.txtName.MaxLength = 10
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(165, 22)
        Me.txtName.TabIndex = 1
        Me.txtName.Text = "個個個個個個個個個個"
        '
        'btnUpdate
        '
        Me.btnUpdate.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnUpdate.Location = New System.Drawing.Point(343, 164)
        Me.btnUpdate.Name = "btnUpdate"
        Me.btnUpdate.Size = New System.Drawing.Size(96, 30)
        Me.btnUpdate.TabIndex = 10
        Me.btnUpdate.Text = "登録"
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(14, 60)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 19)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "年"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(172, 60)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(50, 19)
        Me.Label9.TabIndex = 3
        Me.Label9.Text = "月"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(222, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(89, 19)
        Me.Label10.TabIndex = 4
        Me.Label10.Text = "日"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(311, 60)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(23, 19)
        Me.Label11.TabIndex = 5
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmSyukuJitsuEdit
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(454, 317)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnUpdate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtName)
        Me.Controls.Add(Me.grpEdit)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.btnDown)
        Me.Controls.Add(Me.btnUp)
        Me.Controls.Add(Me.lstSyukuJitsu)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSyukuJitsuEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "frmSyukuJitsuEdit"
        Me.grpEdit.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
