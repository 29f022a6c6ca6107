Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        '
        'lblSeireki28
        '
        lblSeireki28.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        lblSeireki28.Location = New System.Drawing.Point(0, 0)
        lblSeireki28.Name = "lblSeireki28"
        lblSeireki28.Size = New System.Drawing.Size(66, 32)
        lblSeireki28.TabIndex = 18
        lblSeireki28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day27
        '
        Day27.Controls.Add(lblGyoji27)
        Day27.Controls.Add(lblRokki27)
        Day27.Controls.Add(lblKyureki27)
        Day27.Controls.Add(lblKyusei27)
        Day27.Controls.Add(lblKanshi27)
        Day27.Controls.Add(lblSeireki27)
        Day27.Location = New System.Drawing.Point(690, 255)
        Day27.Name = "Day27"
        Day27.Size = New System.Drawing.Size(104, 64)
        Day27.TabIndex = 50
        '
        'lblGyoji27
        '
        lblGyoji27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji27.Location = New System.Drawing.Point(0, 48)
        lblGyoji27.Name = "lblGyoji27"
        lblGyoji27.Size = New System.Drawing.Size(104, 16)
        lblGyoji27.TabIndex = 23
        lblGyoji27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki27
        '
        lblRokki27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki27.Location = New System.Drawing.Point(66, 32)
        lblRokki27.Name = "lblRokki27"
        lblRokki27.Size = New System.Drawing.Size(38, 16)
        lblRokki27.TabIndex = 22
        lblRokki27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki27
        '
        lblKyureki27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki27.Location = New System.Drawing.Point(0, 32)
        lblKyureki27.Name = "lblKyureki27"
        lblKyureki27.Size = New System.Drawing.Size(66, 16)
        lblKyureki27.TabIndex = 21
        lblKyureki27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei27
        '
        lblKyusei27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei27.Location = New System.Drawing.Point(66, 16)
        lblKyusei27.Name = "lblKyusei27"
        lblKyusei27.Size = New System.Drawing.Size(38, 16)
        lblKyusei27.TabIndex = 20
        lblKyusei27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi27
        '
        lblKanshi27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi27.Location = New System.Drawing.Point(66, 0)
        lblKanshi27.Name = "lblKanshi27"
        lblKanshi27.Size = New System.Drawing.Size(38, 16)
        lblKanshi27.TabIndex = 19
        lblKanshi27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki27
        '
        lblSeireki27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki27.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki27.Location = New System.Drawing.Point(0, 0)
        lblSeireki27.Name = "lblSeireki27"
        lblSeireki27.Size = New System.Drawing.Size(66, 32)
        lblSeireki27.TabIndex = 18
        lblSeireki27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day26
        '
        Day26.Controls.Add(lblGyoji26)
        Day26.Controls.Add(lblRokki26)
        Day26.Controls.Add(lblKyureki26)
        Day26.Controls.Add(lblKyusei26)
        Day26.Controls.Add(lblKanshi26)
        Day26.Controls.Add(lblSeireki26)
        Day26.Location = New System.Drawing.Point(584, 255)
        Day26.Name = "Day26"
        Day26.Size = New System.Drawing.Size(104, 64)
        Day26.TabIndex = 49
        '
        'lblGyoji26
        '
        lblGyoji26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji26.Location = New System.Drawing.Point(0, 48)
        lblGyoji26.Name = "lblGyoji26"
        lblGyoji26.Size = New System.Drawing.Size(104, 16)
        lblGyoji26.TabIndex = 23
        lblGyoji26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki26
        '
        lblRokki26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki26.Location = New System.Drawing.Point(66, 32)
        lblRokki26.Name = "lblRokki26"
        lblRokki26.Size = New System.Drawing.Size(38, 16)
        lblRokki26.TabIndex = 22
        lblRokki26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki26
        '
        lblKyureki26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki26.Location = New System.Drawing.Point(0, 32)
        lblKyureki26.Name = "lblKyureki26"
        lblKyureki26.Size = New System.Drawing.Size(66, 16)
        lblKyureki26.TabIndex = 21
        lblKyureki26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei26
        '
        lblKyusei26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei26.Location = New System.Drawing.Point(66, 16)
        lblKyusei26.Name = "lblKyusei26"
        lblKyusei26.Size = New System.Drawing.Size(38, 16)
        lblKyusei26.TabIndex = 20
        lblKyusei26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi26
        '
        lblKanshi26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi26.Location = New System.Drawing.Point(66, 0)
        lblKanshi26.Name = "lblKanshi26"
        lblKanshi26.Size = New System.Drawing.Size(38, 16)
        lblKanshi26.TabIndex = 19
        lblKanshi26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki26
        '
        lblSeireki26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki26.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki26.Location = New System.Drawing.Point(0, 0)
        lblSeireki26.Name = "lblSeireki26"
        lblSeireki26.Size = New System.Drawing.Size(66, 32)
        lblSeireki26.TabIndex = 18
        lblSeireki26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day25
        '
        Day25.Controls.Add(lblGyoji25)
        Day25.Controls.Add(lblRokki25)
        Day25.Controls.Add(lblKyureki25)
        Day25.Controls.Add(lblKyusei25)
        Day25.Controls.Add(lblKanshi25)
        Day25.Controls.Add(lblSeireki25)
        Day25.Location = New System.Drawing.Point(478, 255)
        Day25.Name = "Day25"
        Day25.Size = New System.Drawing.Size(104, 64)
        Day25.TabIndex = 48
        '
        'lblGyoji25
        '
        lblGyoji25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji25.Location = New System.Drawing.Point(0, 48)
        lblGyoji25.Name = "lblGyoji25"
        lblGyoji25.Size = New System.Drawing.Size(104, 16)
        lblGyoji25.TabIndex = 23
        lblGyoji25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki25
        '
        lblRokki25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki25.Location = New System.Drawing.Point(66, 32)
        lblRokki25.Name = "lblRokki25"
        lblRokki25.Size = New System.Drawing.Size(38, 16)
        lblRokki25.TabIndex = 22
        lblRokki25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki25
        '
        lblKyureki25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki25.Location = New System.Drawing.Point(0, 32)
        lblKyureki25.Name = "lblKyureki25"
        lblKyureki25.Size = New System.Drawing.Size(66, 16)
        lblKyureki25.TabIndex = 21
        lblKyureki25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei25
        '
        lblKyusei25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei25.Location = New System.Drawing.Point(66, 16)
        lblKyusei25.Name = "lblKyusei25"
        lblKyusei25.Size = New System.Drawing.Size(38, 16)
        lblKyusei25.TabIndex = 20
        lblKyusei25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi25
        '
        lblKanshi25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi25.Location = New System.Drawing.Point(66, 0)
        lblKanshi25.Name = "lblKanshi25"
        lblKanshi25.Size = New System.Drawing.Size(38, 16)
        lblKanshi25.TabIndex = 19
        lblKanshi25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki25
        '
        lblSeireki25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki25.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki25.Location = New System.Drawing.Point(0, 0)
        lblSeireki25.Name = "lblSeireki25"
        lblSeireki25.Size = New System.Drawing.Size(66, 32)
        lblSeireki25.TabIndex = 18
        lblSeireki25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day24
        '
        Day24.Controls.Add(lblGyoji24)
        Day24.Controls.Add(lblRokki24)
        Day24.Controls.Add(lblKyureki24)
        Day24.Controls.Add(lblKyusei24)
        Day24.Controls.Add(lblKanshi24)
        Day24.Controls.Add(lblSeireki24)
        Day24.Location = New System.Drawing.Point(372, 255)
        Day24.Name = "Day24"
        Day24.Size = New System.Drawing.Size(104, 64)
        Day24.TabIndex = 47
        '
        'lblGyoji24
        '
        lblGyoji24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji24.Location = New System.Drawing.Point(0, 48)
        lblGyoji24.Name = "lblGyoji24"
        lblGyoji24.Size = New System.Drawing.Size(104, 16)
        lblGyoji24.TabIndex = 23
        lblGyoji24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki24
        '
        lblRokki24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki24.Location = New System.Drawing.Point(66, 32)
        lblRokki24.Name = "lblRokki24"
        lblRokki24.Size = New System.Drawing.Size(38, 16)
        lblRokki24.TabIndex = 22
        lblRokki24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki24
        '
        lblKyureki24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki24.Location = New System.Drawing.Point(0, 32)
        lblKyureki24.Name = "lblKyureki24"
        lblKyureki24.Size = New System.Drawing.Size(66, 16)
        lblKyureki24.TabIndex = 21
        lblKyureki24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei24
        '
        lblKyusei24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei24.Location = New System.Drawing.Point(66, 16)
        lblKyusei24.Name = "lblKyusei24"
        lblKyusei24.Size = New System.Drawing.Size(38, 16)
        lblKyusei24.TabIndex = 20
        lblKyusei24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi24
        '
        lblKanshi24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi24.Location = New System.Drawing.Point(66, 0)
        lblKanshi24.Name = "lblKanshi24"
        lblKanshi24.Size = New System.Drawing.Size(38, 16)
        lblKanshi24.TabIndex = 19
        lblKanshi24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki24
        '
        lblSeireki24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki24.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki24.Location = New System.Drawing.Point(0, 0)
        lblSeireki24.Name = "lblSeireki24"
        lblSeireki24.Size = New System.Drawing.Size(66, 32)
        lblSeireki24.TabIndex = 18
        lblSeireki24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day23
        '
        Day23.Controls.Add(lblGyoji23)
        Day23.Controls.Add(lblRokki23)
        Day23.Controls.Add(lblKyureki23)
        Day23.Controls.Add(lblKyusei23)
        Day23.Controls.Add(lblKanshi23)
        Day23.Controls.Add(lblSeireki23)
        Day23.Location = New System.Drawing.Point(266, 255)
        Day23.Name = "Day23"
        Day23.Size = New System.Drawing.Size(104, 64)
        Day23.TabIndex = 46
        '
        'lblGyoji23
        '
        lblGyoji23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji23.Location = New System.Drawing.Point(0, 48)
        lblGyoji23.Name = "lblGyoji23"
        lblGyoji23.Size = New System.Drawing.Size(104, 16)
        lblGyoji23.TabIndex = 23
        lblGyoji23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki23
        '
        lblRokki23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki23.Location = New System.Drawing.Point(66, 32)
        lblRokki23.Name = "lblRokki23"
        lblRokki23.Size = New System.Drawing.Size(38, 16)
        lblRokki23.TabIndex = 22
        lblRokki23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki23
        '
        lblKyureki23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki23.Location = New System.Drawing.Point(0, 32)
        lblKyureki23.Name = "lblKyureki23"
        lblKyureki23.Size = New System.Drawing.Size(66, 16)
        lblKyureki23.TabIndex = 21
        lblKyureki23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei23
        '
        lblKyusei23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei23.Location = New System.Drawing.Point(66, 16)
        lblKyusei23.Name = "lblKyusei23"
        lblKyusei23.Size = New System.Drawing.Size(38, 16)
        lblKyusei23.TabIndex = 20
        lblKyusei23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi23
        '
        lblKanshi23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi23.Location = New System.Drawing.Point(66, 0)
        lblKanshi23.Name = "lblKanshi23"
        lblKanshi23.Size = New System.Drawing.Size(38, 16)
        lblKanshi23.TabIndex = 19
        lblKanshi23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki23
        '
        lblSeireki23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki23.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki23.Location = New System.Drawing.Point(0, 0)
        lblSeireki23.Name = "lblSeireki23"
        lblSeireki23.Size = New System.Drawing.Size(66, 32)
        lblSeireki23.TabIndex = 18
        lblSeireki23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day22
        '
        Day22.Controls.Add(lblGyoji22)
        Day22.Controls.Add(lblRokki22)
        Day22.Controls.Add(lblKyureki22)
        Day22.Controls.Add(lblKyusei22)
        Day22.Controls.Add(lblKanshi22)
        Day22.Controls.Add(lblSeireki22)
        Day22.Location = New System.Drawing.Point(160, 255)
        Day22.Name = "Day22"
        Day22.Size = New System.Drawing.Size(104, 64)
        Day22.TabIndex = 45
        '
        'lblGyoji22
        '
        lblGyoji22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji22.Location = New System.Drawing.Point(0, 48)
        lblGyoji22.Name = "lblGyoji22"
        lblGyoji22.Size = New System.Drawing.Size(104, 16)
        lblGyoji22.TabIndex = 23
        lblGyoji22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki22
        '
        lblRokki22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki22.Location = New System.Drawing.Point(66, 32)
        lblRokki22.Name = "lblRokki22"
        lblRokki22.Size = New System.Drawing.Size(38, 16)
        lblRokki22.TabIndex = 22
        lblRokki22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki22
        '
        lblKyureki22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki22.Location = New System.Drawing.Point(0, 32)
        lblKyureki22.Name = "lblKyureki22"
        lblKyureki22.Size = New System.Drawing.Size(66, 16)
        lblKyureki22.TabIndex = 21
        lblKyureki22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei22
        '
        lblKyusei22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei22.Location = New System.Drawing.Point(66, 16)
        lblKyusei22.Name = "lblKyusei22"
        lblKyusei22.Size = New System.Drawing.Size(38, 16)
        lblKyusei22.TabIndex = 20
        lblKyusei22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi22
        '
        lblKanshi22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi22.Location = New System.Drawing.Point(66, 0)
        lblKanshi22.Name = "lblKanshi22"
        lblKanshi22.Size = New System.Drawing.Size(38, 16)
        lblKanshi22.TabIndex = 19
        lblKanshi22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki22
        '
        lblSeireki22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki22.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki22.ForeColor = System.Drawing.Color.Red
        lblSeireki22.Location = New System.Drawing.Point(0, 0)
        lblSeireki22.Name = "lblSeireki22"
        lblSeireki22.Size = New System.Drawing.Size(66, 32)
        lblSeireki22.TabIndex = 18
        lblSeireki22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day21
        '
        Day21.Controls.Add(lblGyoji21)
        Day21.Controls.Add(lblRokki21)
        Day21.Controls.Add(lblKyureki21)
        Day21.Controls.Add(lblKyusei21)
        Day21.Controls.Add(lblKanshi21)
        Day21.Controls.Add(lblSeireki21)
        Day21.Location = New System.Drawing.Point(796, 188)
        Day21.Name = "Day21"
        Day21.Size = New System.Drawing.Size(104, 64)
        Day21.TabIndex = 44
        '
        'lblGyoji21
        '
        lblGyoji21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji21.Location = New System.Drawing.Point(0, 48)
        lblGyoji21.Name = "lblGyoji21"
        lblGyoji21.Size = New System.Drawing.Size(104, 16)
        lblGyoji21.TabIndex = 23
        lblGyoji21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki21
        '
        lblRokki21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki21.Location = New System.Drawing.Point(66, 32)
        lblRokki21.Name = "lblRokki21"
        lblRokki21.Size = New System.Drawing.Size(38, 16)
        lblRokki21.TabIndex = 22
        lblRokki21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki21
        '
        lblKyureki21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki21.Location = New System.Drawing.Point(0, 32)
        lblKyureki21.Name = "lblKyureki21"
        lblKyureki21.Size = New System.Drawing.Size(66, 16)
        lblKyureki21.TabIndex = 21
        lblKyureki21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei21
        '
        lblKyusei21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei21.Location = New System.Drawing.Point(66, 16)
        lblKyusei21.Name = "lblKyusei21"
        lblKyusei21.Size = New System.Drawing.Size(38, 16)
        lblKyusei21.TabIndex = 20
        lblKyusei21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi21
        '
        lblKanshi21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi21.Location = New System.Drawing.Point(66, 0)
        lblKanshi21.Name = "lblKanshi21"
        lblKanshi21.Size = New System.Drawing.Size(38, 16)
        lblKanshi21.TabIndex = 19
        lblKanshi21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki21
        '
        lblSeireki21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki21.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        lblSeireki21.Location = New System.Drawing.Point(0, 0)
        lblSeireki21.Name = "lblSeireki21"
        lblSeireki21.Size = New System.Drawing.Size(66, 32)
        lblSeireki21.TabIndex = 18
        lblSeireki21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day20
        '
        Day20.Controls.Add(lblGyoji20)
        Day20.Controls.Add(lblRokki20)
        Day20.Controls.Add(lblKyureki20)
        Day20.Controls.Add(lblKyusei20)
        Day20.Controls.Add(lblKanshi20)
        Day20.Controls.Add(lblSeireki20)
        Day20.Location = New System.Drawing.Point(690, 188)
        Day20.Name = "Day20"
        Day20.Size = New System.Drawing.Size(104, 64)
        Day20.TabIndex = 43
        '
        'lblGyoji20
        '
        lblGyoji20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji20.Location = New System.Drawing.Point(0, 48)
        lblGyoji20.Name = "lblGyoji20"
        lblGyoji20.Size = New System.Drawing.Size(104, 16)
        lblGyoji20.TabIndex = 23
        lblGyoji20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki20
        '
        lblRokki20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki20.Location = New System.Drawing.Point(66, 32)
        lblRokki20.Name = "lblRokki20"
        lblRokki20.Size = New System.Drawing.Size(38, 16)
        lblRokki20.TabIndex = 22
        lblRokki20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki20
        '
        lblKyureki20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki20.Location = New System.Drawing.Point(0, 32)
        lblKyureki20.Name = "lblKyureki20"
        lblKyureki20.Size = New System.Drawing.Size(66, 16)
        lblKyureki20.TabIndex = 21
        lblKyureki20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei20
        '
        lblKyusei20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei20.Location = New System.Drawing.Point(66, 16)
        lblKyusei20.Name = "lblKyusei20"
        lblKyusei20.Size = New System.Drawing.Size(38, 16)
        lblKyusei20.TabIndex = 20
        lblKyusei20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi20
        '
        lblKanshi20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi20.Location = New System.Drawing.Point(66, 0)
        lblKanshi20.Name = "lblKanshi20"
        lblKanshi20.Size = New System.Drawing.Size(38, 16)
        lblKanshi20.TabIndex = 19
        lblKanshi20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki20
        '
        lblSeireki20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki20.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki20.Location = New System.Drawing.Point(0, 0)
        lblSeireki20.Name = "lblSeireki20"
        lblSeireki20.Size = New System.Drawing.Size(66, 32)
        lblSeireki20.TabIndex = 18
        lblSeireki20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day19
        '
        Day19.Controls.Add(lblGyoji19)
        Day19.Controls.Add(lblRokki19)
        Day19.Controls.Add(lblKyureki19)
        Day19.Controls.Add(lblKyusei19)
        Day19.Controls.Add(lblKanshi19)
        Day19.Controls.Add(lblSeireki19)
        Day19.Location = New System.Drawing.Point(584, 188)
        Day19.Name = "Day19"
        Day19.Size = New System.Drawing.Size(104, 64)
        Day19.TabIndex = 42
        '
        'lblGyoji19
        '
        lblGyoji19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji19.Location = New System.Drawing.Point(0, 48)
        lblGyoji19.Name = "lblGyoji19"
        lblGyoji19.Size = New System.Drawing.Size(104, 16)
        lblGyoji19.TabIndex = 23
        lblGyoji19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki19
        '
        lblRokki19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki19.Location = New System.Drawing.Point(66, 32)
        lblRokki19.Name = "lblRokki19"
        lblRokki19.Size = New System.Drawing.Size(38, 16)
        lblRokki19.TabIndex = 22
        lblRokki19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki19
        '
        lblKyureki19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki19.Location = New System.Drawing.Point(0, 32)
        lblKyureki19.Name = "lblKyureki19"
        lblKyureki19.Size = New System.Drawing.Size(66, 16)
        lblKyureki19.TabIndex = 21
        lblKyureki19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei19
        '
        lblKyusei19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei19.Location = New System.Drawing.Point(66, 16)
        lblKyusei19.Name = "lblKyusei19"
        lblKyusei19.Size = New System.Drawing.Size(38, 16)
        lblKyusei19.TabIndex = 20
        lblKyusei19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi19
        '
        lblKanshi19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi19.Location = New System.Drawing.Point(66, 0)
        lblKanshi19.Name = "lblKanshi19"
        lblKanshi19.Size = New System.Drawing.Size(38, 16)
        lblKanshi19.TabIndex = 19
        lblKanshi19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki19
        '
        lblSeireki19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki19.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki19.Location = New System.Drawing.Point(0, 0)
        lblSeireki19.Name = "lblSeireki19"
        lblSeireki19.Size = New System.Drawing.Size(66, 32)
        lblSeireki19.TabIndex = 18
        lblSeireki19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day18
        '
        Day18.Controls.Add(lblGyoji18)
        Day18.Controls.Add(lblRokki18)
        Day18.Controls.Add(lblKyureki18)
        Day18.Controls.Add(lblKyusei18)
        Day18.Controls.Add(lblKanshi18)
        Day18.Controls.Add(lblSeireki18)
        Day18.Location = New System.Drawing.Point(478, 188)
        Day18.Name = "Day18"
        Day18.Size = New System.Drawing.Size(104, 64)
        Day18.TabIndex = 41
        '
        'lblGyoji18
        '
        lblGyoji18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblGyoji18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji18.Location = New System.Drawing.Point(0, 48)
        lblGyoji18.Name = "lblGyoji18"
        lblGyoji18.Size = New System.Drawing.Size(104, 16)
        lblGyoji18.TabIndex = 23
        lblGyoji18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki18
        '
        lblRokki18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblRokki18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki18.Location = New System.Drawing.Point(66, 32)
        lblRokki18.Name = "lblRokki18"
        lblRokki18.Size = New System.Drawing.Size(38, 16)
        lblRokki18.TabIndex = 22
        lblRokki18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki18
        '
        lblKyureki18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyureki18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki18.Location = New System.Drawing.Point(0, 32)
        lblKyureki18.Name = "lblKyureki18"
        lblKyureki18.Size = New System.Drawing.Size(66, 16)
        lblKyureki18.TabIndex = 21
        lblKyureki18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei18
        '
        lblKyusei18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKyusei18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei18.Location = New System.Drawing.Point(66, 16)
        lblKyusei18.Name = "lblKyusei18"
        lblKyusei18.Size = New System.Drawing.Size(38, 16)
        lblKyusei18.TabIndex = 20
        lblKyusei18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi18
        '
        lblKanshi18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblKanshi18.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi18.Location = New System.Drawing.Point(66, 0)
        lblKanshi18.Name = "lblKanshi18"
        lblKanshi18.Size = New System.Drawing.Size(38, 16)
        lblKanshi18.TabIndex = 19
        lblKanshi18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki18
        '
        lblSeireki18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        lblSeireki18.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki18.Location = New System.Drawing.Point(0, 0)
        lblSeireki18.Name = "lblSeireki18"
        lblSeireki18.Size = New System.Drawing.Size(66, 32)
        lblSeireki18.TabIndex = 18
        lblSeireki18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day17
        '
        Day17.Controls.Add(lblGyoji17)
        Day17.Controls.Add(lblRokki17)
        Day17.Controls.Add(lblKyureki17)
        Day17.Controls.Add(lblKyusei17)
        Day17.Controls.Add(lblKanshi17)
        Day17.Controls.Add(lblSeireki17)
        Day17.Location = New System.Drawing.Point(372, 188)
        Day17.Name = "Day17"
    End Sub

#End Region

End Class
