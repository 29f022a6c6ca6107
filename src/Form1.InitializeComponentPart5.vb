Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナによって作成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
        '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
        'Windows フォーム デザイナを使用して変更できます。  
        'コード エディタを使って変更しないでください。
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))

        Me.lblRokki35.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki35.TabIndex = 22
        Me.lblRokki35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki35.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki35.Name = "lblKyureki35"
        Me.lblKyureki35.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki35.TabIndex = 21
        Me.lblKyureki35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei35.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei35.Name = "lblKyusei35"
        Me.lblKyusei35.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei35.TabIndex = 20
        Me.lblKyusei35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi35.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi35.Name = "lblKanshi35"
        Me.lblKanshi35.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi35.TabIndex = 19
        Me.lblKanshi35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki35.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSeireki35.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki35.Name = "lblSeireki35"
        Me.lblSeireki35.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki35.TabIndex = 18
        Me.lblSeireki35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day34.Controls.Add(Me.lblGyoji34)
        Me.Day34.Controls.Add(Me.lblRokki34)
        Me.Day34.Controls.Add(Me.lblKyureki34)
        Me.Day34.Controls.Add(Me.lblKyusei34)
        Me.Day34.Controls.Add(Me.lblKanshi34)
        Me.Day34.Controls.Add(Me.lblSeireki34)
        Me.Day34.Location = New System.Drawing.Point(690, 322)
        Me.Day34.Name = "Day34"
        Me.Day34.Size = New System.Drawing.Size(104, 64)
        Me.Day34.TabIndex = 57
        Me.lblGyoji34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji34.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji34.Name = "lblGyoji34"
        Me.lblGyoji34.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji34.TabIndex = 23
        Me.lblGyoji34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki34.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki34.Name = "lblRokki34"
        Me.lblRokki34.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki34.TabIndex = 22
        Me.lblRokki34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki34.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki34.Name = "lblKyureki34"
        Me.lblKyureki34.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki34.TabIndex = 21
        Me.lblKyureki34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei34.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei34.Name = "lblKyusei34"
        Me.lblKyusei34.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei34.TabIndex = 20
        Me.lblKyusei34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi34.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi34.Name = "lblKanshi34"
        Me.lblKanshi34.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi34.TabIndex = 19
        Me.lblKanshi34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki34.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki34.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki34.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki34.Name = "lblSeireki34"
        Me.lblSeireki34.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki34.TabIndex = 18
        Me.lblSeireki34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day33.Controls.Add(Me.lblGyoji33)
        Me.Day33.Controls.Add(Me.lblRokki33)
        Me.Day33.Controls.Add(Me.lblKyureki33)
        Me.Day33.Controls.Add(Me.lblKyusei33)
        Me.Day33.Controls.Add(Me.lblKanshi33)
        Me.Day33.Controls.Add(Me.lblSeireki33)
        Me.Day33.Location = New System.Drawing.Point(584, 322)
        Me.Day33.Name = "Day33"
        Me.Day33.Size = New System.Drawing.Size(104, 64)
        Me.Day33.TabIndex = 56
        Me.lblGyoji33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji33.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji33.Name = "lblGyoji33"
        Me.lblGyoji33.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji33.TabIndex = 23
        Me.lblGyoji33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki33.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki33.Name = "lblRokki33"
        Me.lblRokki33.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki33.TabIndex = 22
        Me.lblRokki33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki33.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki33.Name = "lblKyureki33"
        Me.lblKyureki33.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki33.TabIndex = 21
        Me.lblKyureki33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei33.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei33.Name = "lblKyusei33"
        Me.lblKyusei33.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei33.TabIndex = 20
        Me.lblKyusei33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi33.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi33.Name = "lblKanshi33"
        Me.lblKanshi33.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi33.TabIndex = 19
        Me.lblKanshi33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki33.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki33.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki33.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki33.Name = "lblSeireki33"
        Me.lblSeireki33.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki33.TabIndex = 18
        Me.lblSeireki33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day32.Controls.Add(Me.lblGyoji32)
        Me.Day32.Controls.Add(Me.lblRokki32)
        Me.Day32.Controls.Add(Me.lblKyureki32)
        Me.Day32.Controls.Add(Me.lblKyusei32)
        Me.Day32.Controls.Add(Me.lblKanshi32)
        Me.Day32.Controls.Add(Me.lblSeireki32)
        Me.Day32.Location = New System.Drawing.Point(478, 322)
        Me.Day32.Name = "Day32"
        Me.Day32.Size = New System.Drawing.Size(104, 64)
        Me.Day32.TabIndex = 55
        Me.lblGyoji32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji32.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji32.Name = "lblGyoji32"
        Me.lblGyoji32.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji32.TabIndex = 23
        Me.lblGyoji32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki32.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki32.Name = "lblRokki32"
        Me.lblRokki32.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki32.TabIndex = 22
        Me.lblRokki32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki32.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki32.Name = "lblKyureki32"
        Me.lblKyureki32.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki32.TabIndex = 21
        Me.lblKyureki32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei32.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei32.Name = "lblKyusei32"
        Me.lblKyusei32.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei32.TabIndex = 20
        Me.lblKyusei32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi32.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi32.Name = "lblKanshi32"
        Me.lblKanshi32.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi32.TabIndex = 19
        Me.lblKanshi32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki32.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki32.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki32.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki32.Name = "lblSeireki32"
        Me.lblSeireki32.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki32.TabIndex = 18
        Me.lblSeireki32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day31.Controls.Add(Me.lblGyoji31)
        Me.Day31.Controls.Add(Me.lblRokki31)
        Me.Day31.Controls.Add(Me.lblKyureki31)
        Me.Day31.Controls.Add(Me.lblKyusei31)
        Me.Day31.Controls.Add(Me.lblKanshi31)
        Me.Day31.Controls.Add(Me.lblSeireki31)
        Me.Day31.Location = New System.Drawing.Point(372, 322)
        Me.Day31.Name = "Day31"
        Me.Day31.Size = New System.Drawing.Size(104, 64)
        Me.Day31.TabIndex = 54
        Me.lblGyoji31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji31.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji31.Name = "lblGyoji31"
        Me.lblGyoji31.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji31.TabIndex = 23
        Me.lblGyoji31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki31.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki31.Name = "lblRokki31"
        Me.lblRokki31.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki31.TabIndex = 22
        Me.lblRokki31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki31.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki31.Name = "lblKyureki31"
        Me.lblKyureki31.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki31.TabIndex = 21
        Me.lblKyureki31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei31.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei31.Name = "lblKyusei31"
        Me.lblKyusei31.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei31.TabIndex = 20
        Me.lblKyusei31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi31.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi31.Name = "lblKanshi31"
        Me.lblKanshi31.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi31.TabIndex = 19
        Me.lblKanshi31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki31.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki31.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki31.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki31.Name = "lblSeireki31"
        Me.lblSeireki31.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki31.TabIndex = 18
        Me.lblSeireki31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day30.Controls.Add(Me.lblGyoji30)
        Me.Day30.Controls.Add(Me.lblRokki30)
        Me.Day30.Controls.Add(Me.lblKyureki30)
        Me.Day30.Controls.Add(Me.lblKyusei30)
        Me.Day30.Controls.Add(Me.lblKanshi30)
        Me.Day30.Controls.Add(Me.lblSeireki30)
        Me.Day30.Location = New System.Drawing.Point(266, 322)
        Me.Day30.Name = "Day30"
        Me.Day30.Size = New System.Drawing.Size(104, 64)
        Me.Day30.TabIndex = 53
        Me.lblGyoji30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji30.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji30.Name = "lblGyoji30"
        Me.lblGyoji30.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji30.TabIndex = 23
        Me.lblGyoji30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki30.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki30.Name = "lblRokki30"
        Me.lblRokki30.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki30.TabIndex = 22
        Me.lblRokki30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki30.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki30.Name = "lblKyureki30"
        Me.lblKyureki30.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki30.TabIndex = 21
        Me.lblKyureki30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei30.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei30.Name = "lblKyusei30"
        Me.lblKyusei30.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei30.TabIndex = 20
        Me.lblKyusei30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi30.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi30.Name = "lblKanshi30"
        Me.lblKanshi30.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi30.TabIndex = 19
        Me.lblKanshi30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki30.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki30.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki30.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki30.Name = "lblSeireki30"
        Me.lblSeireki30.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki30.TabIndex = 18
        Me.lblSeireki30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day29.Controls.Add(Me.lblGyoji29)
        Me.Day29.Controls.Add(Me.lblRokki29)
        Me.Day29.Controls.Add(Me.lblKyureki29)
        Me.Day29.Controls.Add(Me.lblKyusei29)
        Me.Day29.Controls.Add(Me.lblKanshi29)
        Me.Day29.Controls.Add(Me.lblSeireki29)
        Me.Day29.Location = New System.Drawing.Point(160, 322)
        Me.Day29.Name = "Day29"
        Me.Day29.Size = New System.Drawing.Size(104, 64)
        Me.Day29.TabIndex = 52
        Me.lblGyoji29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji29.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji29.Name = "lblGyoji29"
        Me.lblGyoji29.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji29.TabIndex = 23
        Me.lblGyoji29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki29.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki29.Name = "lblRokki29"
        Me.lblRokki29.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki29.TabIndex = 22
        Me.lblRokki29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki29.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki29.Name = "lblKyureki29"
        Me.lblKyureki29.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki29.TabIndex = 21
        Me.lblKyureki29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei29.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei29.Name = "lblKyusei29"
        Me.lblKyusei29.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei29.TabIndex = 20
        Me.lblKyusei29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi29.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi29.Name = "lblKanshi29"
        Me.lblKanshi29.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi29.TabIndex = 19
        Me.lblKanshi29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki29.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki29.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki29.ForeColor = System.Drawing.Color.Red
        Me.lblSeireki29.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki29.Name = "lblSeireki29"
        Me.lblSeireki29.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki29.TabIndex = 18
        Me.lblSeireki29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.btnSyukuJitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnSyukuJitsu.Location = New System.Drawing.Point(14, 180)
        Me.btnSyukuJitsu.Name = "btnSyukuJitsu"
        Me.btnSyukuJitsu.Size = New System.Drawing.Size(96, 30)
        Me.btnSyukuJitsu.TabIndex = 66
        Me.btnSyukuJitsu.Text = "祝日設定"
        'Form1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 12)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(220, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(924, 477)
        Me.Controls.Add(Me.btnSyukuJitsu)
        Me.Controls.Add(Me.Day42)
        Me.Controls.Add(Me.Day41)
        Me.Controls.Add(Me.Day40)
        Me.Controls.Add(Me.Day39)
        Me.Controls.Add(Me.Day38)
        Me.Controls.Add(Me.Day37)
        Me.Controls.Add(Me.Day36)
        Me.Controls.Add(Me.Day35)
        Me.Controls.Add(Me.Day34)
        Me.Controls.Add(Me.Day33)
        Me.Controls.Add(Me.Day32)
        Me.Controls.Add(Me.Day31)
        Me.Controls.Add(Me.Day30)
        Me.Controls.Add(Me.Day29)
        Me.Controls.Add(Me.Day28)
        Me.Controls.Add(Me.Day27)
        Me.Controls.Add(Me.Day26)
        Me.Controls.Add(Me.Day25)
        Me.Controls.Add(Me.Day24)
        Me.Controls.Add(Me.Day23)
        Me.Controls.Add(Me.Day22)
        Me.Controls.Add(Me.Day21)
        Me.Controls.Add(Me.Day20)
        Me.Controls.Add(Me.Day19)
        Me.Controls.Add(Me.Day18)
        Me.Controls.Add(Me.Day17)
        Me.Controls.Add(Me.Day16)
        Me.Controls.Add(Me.Day15)
        Me.Controls.Add(Me.Day14)
        Me.Controls.Add(Me.Day13)
        Me.Controls.Add(Me.Day12)
        Me.Controls.Add(Me.Day11)
        Me.Controls.Add(Me.Day10)
        Me.Controls.Add(Me.Day09)
        Me.Controls.Add(Me.Day08)
        Me.Controls.Add(Me.Day07)
        Me.Controls.Add(Me.Day06)
        Me.Controls.Add(Me.Day05)
        Me.Controls.Add(Me.Day04)
        Me.Controls.Add(Me.Day03)
        Me.Controls.Add(Me.Day02)
        Me.Controls.Add(Me.lblSat)
        Me.Controls.Add(Me.lblFri)
        Me.Controls.Add(Me.lblThu)
        Me.Controls.Add(Me.lblWed)
        Me.Controls.Add(Me.lblTue)
        Me.Controls.Add(Me.lblMon)
        Me.Controls.Add(Me.Day01)
        Me.Controls.Add(Me.lblSun)
        Me.Controls.Add(Me.lnkUrl)
        Me.Controls.Add(Me.cmbMonth)
        Me.Controls.Add(Me.cmbYear)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnCalc)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "旧暦カレンダー"
        Me.Day01.ResumeLayout(False)
        Me.Day02.ResumeLayout(False)
        Me.Day04.ResumeLayout(False)
        Me.Day03.ResumeLayout(False)
        Me.Day07.ResumeLayout(False)
        Me.Day06.ResumeLayout(False)
        Me.Day05.ResumeLayout(False)
        Me.Day14.ResumeLayout(False)
        Me.Day13.ResumeLayout(False)
        Me.Day12.ResumeLayout(False)
        Me.Day11.ResumeLayout(False)
        Me.Day10.ResumeLayout(False)
        Me.Day09.ResumeLayout(False)
        Me.Day08.ResumeLayout(False)
        Me.Day28.ResumeLayout(False)
        Me.Day27.ResumeLayout(False)
        Me.Day26.ResumeLayout(False)
        Me.Day25.ResumeLayout(False)
        Me.Day24.ResumeLayout(False)
        Me.Day23.ResumeLayout(False)
        Me.Day22.ResumeLayout(False)
        Me.Day21.ResumeLayout(False)
        Me.Day20.ResumeLayout(False)
        Me.Day19.ResumeLayout(False)
        Me.Day18.ResumeLayout(False)
        Me.Day17.ResumeLayout(False)
        Me.Day16.ResumeLayout(False)
        Me.Day15.ResumeLayout(False)
        Me.Day42.ResumeLayout(False)
        Me.Day41.ResumeLayout(False)
        Me.Day40.ResumeLayout(False)
        Me.Day39.ResumeLayout(False)
        Me.Day38.ResumeLayout(False)
        Me.Day37.ResumeLayout(False)
        Me.Day36.ResumeLayout(False)
        Me.Day35.ResumeLayout(False)
        Me.Day34.ResumeLayout(False)
        Me.Day33.ResumeLayout(False)
        Me.Day32.ResumeLayout(False)
        Me.Day31.ResumeLayout(False)
        Me.Day30.ResumeLayout(False)
        Me.Day29.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
