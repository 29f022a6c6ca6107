Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart4()
        '
        'Day17
        '
        Day17.Size = New System.Drawing.Size(104, 64)
        Day17.TabIndex = 40
        '
        'lblGyoji17
        '
        lblGyoji17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji17.Location = New System.Drawing.Point(0, 48)
        lblGyoji17.Name = "lblGyoji17"
        lblGyoji17.Size = New System.Drawing.Size(104, 16)
        lblGyoji17.TabIndex = 23
        lblGyoji17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki17
        '
        lblRokki17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki17.Location = New System.Drawing.Point(66, 32)
        lblRokki17.Name = "lblRokki17"
        lblRokki17.Size = New System.Drawing.Size(38, 16)
        lblRokki17.TabIndex = 22
        lblRokki17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki17
        '
        lblKyureki17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki17.Location = New System.Drawing.Point(0, 32)
        lblKyureki17.Name = "lblKyureki17"
        lblKyureki17.Size = New System.Drawing.Size(66, 16)
        lblKyureki17.TabIndex = 21
        lblKyureki17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei17
        '
        lblKyusei17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei17.Location = New System.Drawing.Point(66, 16)
        lblKyusei17.Name = "lblKyusei17"
        lblKyusei17.Size = New System.Drawing.Size(38, 16)
        lblKyusei17.TabIndex = 20
        lblKyusei17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi17
        '
        lblKanshi17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi17.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi17.Location = New System.Drawing.Point(66, 0)
        lblKanshi17.Name = "lblKanshi17"
        lblKanshi17.Size = New System.Drawing.Size(38, 16)
        lblKanshi17.TabIndex = 19
        lblKanshi17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki17
        '
        lblSeireki17.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki17.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki17.Location = New System.Drawing.Point(0, 0)
        lblSeireki17.Name = "lblSeireki17"
        lblSeireki17.Size = New System.Drawing.Size(66, 32)
        lblSeireki17.TabIndex = 18
        lblSeireki17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day16
        '
        Day16.Controls.Add(lblGyoji16)
        Day16.Controls.Add(lblRokki16)
        Day16.Controls.Add(lblKyureki16)
        Day16.Controls.Add(lblKyusei16)
        Day16.Controls.Add(lblKanshi16)
        Day16.Controls.Add(lblSeireki16)
        Day16.Location = New System.Drawing.Point(266, 188)
        Day16.Name = "Day16"
        Day16.Size = New System.Drawing.Size(104, 64)
        Day16.TabIndex = 39
        '
        'lblGyoji16
        '
        lblGyoji16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji16.Location = New System.Drawing.Point(0, 48)
        lblGyoji16.Name = "lblGyoji16"
        lblGyoji16.Size = New System.Drawing.Size(104, 16)
        lblGyoji16.TabIndex = 23
        lblGyoji16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki16
        '
        lblRokki16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki16.Location = New System.Drawing.Point(66, 32)
        lblRokki16.Name = "lblRokki16"
        lblRokki16.Size = New System.Drawing.Size(38, 16)
        lblRokki16.TabIndex = 22
        lblRokki16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki16
        '
        lblKyureki16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki16.Location = New System.Drawing.Point(0, 32)
        lblKyureki16.Name = "lblKyureki16"
        lblKyureki16.Size = New System.Drawing.Size(66, 16)
        lblKyureki16.TabIndex = 21
        lblKyureki16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei16
        '
        lblKyusei16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei16.Location = New System.Drawing.Point(66, 16)
        lblKyusei16.Name = "lblKyusei16"
        lblKyusei16.Size = New System.Drawing.Size(38, 16)
        lblKyusei16.TabIndex = 20
        lblKyusei16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi16
        '
        lblKanshi16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi16.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi16.Location = New System.Drawing.Point(66, 0)
        lblKanshi16.Name = "lblKanshi16"
        lblKanshi16.Size = New System.Drawing.Size(38, 16)
        lblKanshi16.TabIndex = 19
        lblKanshi16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki16
        '
        lblSeireki16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki16.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki16.Location = New System.Drawing.Point(0, 0)
        lblSeireki16.Name = "lblSeireki16"
        lblSeireki16.Size = New System.Drawing.Size(66, 32)
        lblSeireki16.TabIndex = 18
        lblSeireki16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day15
        '
        Day15.Controls.Add(lblGyoji15)
        Day15.Controls.Add(lblRokki15)
        Day15.Controls.Add(lblKyureki15)
        Day15.Controls.Add(lblKyusei15)
        Day15.Controls.Add(lblKanshi15)
        Day15.Controls.Add(lblSeireki15)
        Day15.Location = New System.Drawing.Point(160, 188)
        Day15.Name = "Day15"
        Day15.Size = New System.Drawing.Size(104, 64)
        Day15.TabIndex = 38
        '
        'lblGyoji15
        '
        lblGyoji15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji15.Location = New System.Drawing.Point(0, 48)
        lblGyoji15.Name = "lblGyoji15"
        lblGyoji15.Size = New System.Drawing.Size(104, 16)
        lblGyoji15.TabIndex = 23
        lblGyoji15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki15
        '
        lblRokki15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki15.Location = New System.Drawing.Point(66, 32)
        lblRokki15.Name = "lblRokki15"
        lblRokki15.Size = New System.Drawing.Size(38, 16)
        lblRokki15.TabIndex = 22
        lblRokki15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki15
        '
        lblKyureki15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki15.Location = New System.Drawing.Point(0, 32)
        lblKyureki15.Name = "lblKyureki15"
        lblKyureki15.Size = New System.Drawing.Size(66, 16)
        lblKyureki15.TabIndex = 21
        lblKyureki15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei15
        '
        lblKyusei15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei15.Location = New System.Drawing.Point(66, 16)
        lblKyusei15.Name = "lblKyusei15"
        lblKyusei15.Size = New System.Drawing.Size(38, 16)
        lblKyusei15.TabIndex = 20
        lblKyusei15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi15
        '
        lblKanshi15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi15.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi15.Location = New System.Drawing.Point(66, 0)
        lblKanshi15.Name = "lblKanshi15"
        lblKanshi15.Size = New System.Drawing.Size(38, 16)
        lblKanshi15.TabIndex = 19
        lblKanshi15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki15
        '
        lblSeireki15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki15.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki15.ForeColor = System.Drawing.Color.Red
        lblSeireki15.Location = New System.Drawing.Point(0, 0)
        lblSeireki15.Name = "lblSeireki15"
        lblSeireki15.Size = New System.Drawing.Size(66, 32)
        lblSeireki15.TabIndex = 18
        lblSeireki15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day42
        '
        Day42.Controls.Add(lblGyoji42)
        Day42.Controls.Add(lblRokki42)
        Day42.Controls.Add(lblKyureki42)
        Day42.Controls.Add(lblKyusei42)
        Day42.Controls.Add(lblKanshi42)
        Day42.Controls.Add(lblSeireki42)
        Day42.Location = New System.Drawing.Point(796, 389)
        Day42.Name = "Day42"
        Day42.Size = New System.Drawing.Size(104, 64)
        Day42.TabIndex = 65
        '
        'lblGyoji42
        '
        lblGyoji42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji42.Location = New System.Drawing.Point(0, 48)
        lblGyoji42.Name = "lblGyoji42"
        lblGyoji42.Size = New System.Drawing.Size(104, 16)
        lblGyoji42.TabIndex = 23
        lblGyoji42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki42
        '
        lblRokki42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki42.Location = New System.Drawing.Point(66, 32)
        lblRokki42.Name = "lblRokki42"
        lblRokki42.Size = New System.Drawing.Size(38, 16)
        lblRokki42.TabIndex = 22
        lblRokki42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki42
        '
        lblKyureki42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki42.Location = New System.Drawing.Point(0, 32)
        lblKyureki42.Name = "lblKyureki42"
        lblKyureki42.Size = New System.Drawing.Size(66, 16)
        lblKyureki42.TabIndex = 21
        lblKyureki42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei42
        '
        lblKyusei42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei42.Location = New System.Drawing.Point(66, 16)
        lblKyusei42.Name = "lblKyusei42"
        lblKyusei42.Size = New System.Drawing.Size(38, 16)
        lblKyusei42.TabIndex = 20
        lblKyusei42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi42
        '
        lblKanshi42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi42.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi42.Location = New System.Drawing.Point(66, 0)
        lblKanshi42.Name = "lblKanshi42"
        lblKanshi42.Size = New System.Drawing.Size(38, 16)
        lblKanshi42.TabIndex = 19
        lblKanshi42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki42
        '
        lblSeireki42.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki42.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki42.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        lblSeireki42.Location = New System.Drawing.Point(0, 0)
        lblSeireki42.Name = "lblSeireki42"
        lblSeireki42.Size = New System.Drawing.Size(66, 32)
        lblSeireki42.TabIndex = 18
        lblSeireki42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day41
        '
        Day41.Controls.Add(lblGyoji41)
        Day41.Controls.Add(lblRokki41)
        Day41.Controls.Add(lblKyureki41)
        Day41.Controls.Add(lblKyusei41)
        Day41.Controls.Add(lblKanshi41)
        Day41.Controls.Add(lblSeireki41)
        Day41.Location = New System.Drawing.Point(690, 389)
        Day41.Name = "Day41"
        Day41.Size = New System.Drawing.Size(104, 64)
        Day41.TabIndex = 64
        '
        'lblGyoji41
        '
        lblGyoji41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji41.Location = New System.Drawing.Point(0, 48)
        lblGyoji41.Name = "lblGyoji41"
        lblGyoji41.Size = New System.Drawing.Size(104, 16)
        lblGyoji41.TabIndex = 23
        lblGyoji41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki41
        '
        lblRokki41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki41.Location = New System.Drawing.Point(66, 32)
        lblRokki41.Name = "lblRokki41"
        lblRokki41.Size = New System.Drawing.Size(38, 16)
        lblRokki41.TabIndex = 22
        lblRokki41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki41
        '
        lblKyureki41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki41.Location = New System.Drawing.Point(0, 32)
        lblKyureki41.Name = "lblKyureki41"
        lblKyureki41.Size = New System.Drawing.Size(66, 16)
        lblKyureki41.TabIndex = 21
        lblKyureki41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei41
        '
        lblKyusei41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei41.Location = New System.Drawing.Point(66, 16)
        lblKyusei41.Name = "lblKyusei41"
        lblKyusei41.Size = New System.Drawing.Size(38, 16)
        lblKyusei41.TabIndex = 20
        lblKyusei41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi41
        '
        lblKanshi41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi41.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi41.Location = New System.Drawing.Point(66, 0)
        lblKanshi41.Name = "lblKanshi41"
        lblKanshi41.Size = New System.Drawing.Size(38, 16)
        lblKanshi41.TabIndex = 19
        lblKanshi41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki41
        '
        lblSeireki41.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki41.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki41.Location = New System.Drawing.Point(0, 0)
        lblSeireki41.Name = "lblSeireki41"
        lblSeireki41.Size = New System.Drawing.Size(66, 32)
        lblSeireki41.TabIndex = 18
        lblSeireki41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day40
        '
        Day40.Controls.Add(lblGyoji40)
        Day40.Controls.Add(lblRokki40)
        Day40.Controls.Add(lblKyureki40)
        Day40.Controls.Add(lblKyusei40)
        Day40.Controls.Add(lblKanshi40)
        Day40.Controls.Add(lblSeireki40)
        Day40.Location = New System.Drawing.Point(584, 389)
        Day40.Name = "Day40"
        Day40.Size = New System.Drawing.Size(104, 64)
        Day40.TabIndex = 63
        '
        'lblGyoji40
        '
        lblGyoji40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji40.Location = New System.Drawing.Point(0, 48)
        lblGyoji40.Name = "lblGyoji40"
        lblGyoji40.Size = New System.Drawing.Size(104, 16)
        lblGyoji40.TabIndex = 23
        lblGyoji40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki40
        '
        lblRokki40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki40.Location = New System.Drawing.Point(66, 32)
        lblRokki40.Name = "lblRokki40"
        lblRokki40.Size = New System.Drawing.Size(38, 16)
        lblRokki40.TabIndex = 22
        lblRokki40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki40
        '
        lblKyureki40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki40.Location = New System.Drawing.Point(0, 32)
        lblKyureki40.Name = "lblKyureki40"
        lblKyureki40.Size = New System.Drawing.Size(66, 16)
        lblKyureki40.TabIndex = 21
        lblKyureki40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei40
        '
        lblKyusei40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei40.Location = New System.Drawing.Point(66, 16)
        lblKyusei40.Name = "lblKyusei40"
        lblKyusei40.Size = New System.Drawing.Size(38, 16)
        lblKyusei40.TabIndex = 20
        lblKyusei40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi40
        '
        lblKanshi40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi40.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi40.Location = New System.Drawing.Point(66, 0)
        lblKanshi40.Name = "lblKanshi40"
        lblKanshi40.Size = New System.Drawing.Size(38, 16)
        lblKanshi40.TabIndex = 19
        lblKanshi40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki40
        '
        lblSeireki40.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki40.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki40.Location = New System.Drawing.Point(0, 0)
        lblSeireki40.Name = "lblSeireki40"
        lblSeireki40.Size = New System.Drawing.Size(66, 32)
        lblSeireki40.TabIndex = 18
        lblSeireki40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day39
        '
        Day39.Controls.Add(lblGyoji39)
        Day39.Controls.Add(lblRokki39)
        Day39.Controls.Add(lblKyureki39)
        Day39.Controls.Add(lblKyusei39)
        Day39.Controls.Add(lblKanshi39)
        Day39.Controls.Add(lblSeireki39)
        Day39.Location = New System.Drawing.Point(478, 389)
        Day39.Name = "Day39"
        Day39.Size = New System.Drawing.Size(104, 64)
        Day39.TabIndex = 62
        '
        'lblGyoji39
        '
        lblGyoji39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji39.Location = New System.Drawing.Point(0, 48)
        lblGyoji39.Name = "lblGyoji39"
        lblGyoji39.Size = New System.Drawing.Size(104, 16)
        lblGyoji39.TabIndex = 23
        lblGyoji39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki39
        '
        lblRokki39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki39.Location = New System.Drawing.Point(66, 32)
        lblRokki39.Name = "lblRokki39"
        lblRokki39.Size = New System.Drawing.Size(38, 16)
        lblRokki39.TabIndex = 22
        lblRokki39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki39
        '
        lblKyureki39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki39.Location = New System.Drawing.Point(0, 32)
        lblKyureki39.Name = "lblKyureki39"
        lblKyureki39.Size = New System.Drawing.Size(66, 16)
        lblKyureki39.TabIndex = 21
        lblKyureki39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei39
        '
        lblKyusei39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei39.Location = New System.Drawing.Point(66, 16)
        lblKyusei39.Name = "lblKyusei39"
        lblKyusei39.Size = New System.Drawing.Size(38, 16)
        lblKyusei39.TabIndex = 20
        lblKyusei39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi39
        '
        lblKanshi39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi39.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi39.Location = New System.Drawing.Point(66, 0)
        lblKanshi39.Name = "lblKanshi39"
        lblKanshi39.Size = New System.Drawing.Size(38, 16)
        lblKanshi39.TabIndex = 19
        lblKanshi39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki39
        '
        lblSeireki39.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki39.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki39.Location = New System.Drawing.Point(0, 0)
        lblSeireki39.Name = "lblSeireki39"
        lblSeireki39.Size = New System.Drawing.Size(66, 32)
        lblSeireki39.TabIndex = 18
        lblSeireki39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day38
        '
        Day38.Controls.Add(lblGyoji38)
        Day38.Controls.Add(lblRokki38)
        Day38.Controls.Add(lblKyureki38)
        Day38.Controls.Add(lblKyusei38)
        Day38.Controls.Add(lblKanshi38)
        Day38.Controls.Add(lblSeireki38)
        Day38.Location = New System.Drawing.Point(372, 389)
        Day38.Name = "Day38"
        Day38.Size = New System.Drawing.Size(104, 64)
        Day38.TabIndex = 61
        '
        'lblGyoji38
        '
        lblGyoji38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji38.Location = New System.Drawing.Point(0, 48)
        lblGyoji38.Name = "lblGyoji38"
        lblGyoji38.Size = New System.Drawing.Size(104, 16)
        lblGyoji38.TabIndex = 23
        lblGyoji38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki38
        '
        lblRokki38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki38.Location = New System.Drawing.Point(66, 32)
        lblRokki38.Name = "lblRokki38"
        lblRokki38.Size = New System.Drawing.Size(38, 16)
        lblRokki38.TabIndex = 22
        lblRokki38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki38
        '
        lblKyureki38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki38.Location = New System.Drawing.Point(0, 32)
        lblKyureki38.Name = "lblKyureki38"
        lblKyureki38.Size = New System.Drawing.Size(66, 16)
        lblKyureki38.TabIndex = 21
        lblKyureki38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei38
        '
        lblKyusei38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei38.Location = New System.Drawing.Point(66, 16)
        lblKyusei38.Name = "lblKyusei38"
        lblKyusei38.Size = New System.Drawing.Size(38, 16)
        lblKyusei38.TabIndex = 20
        lblKyusei38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi38
        '
        lblKanshi38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi38.Location = New System.Drawing.Point(66, 0)
        lblKanshi38.Name = "lblKanshi38"
        lblKanshi38.Size = New System.Drawing.Size(38, 16)
        lblKanshi38.TabIndex = 19
        lblKanshi38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki38
        '
        lblSeireki38.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki38.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki38.Location = New System.Drawing.Point(0, 0)
        lblSeireki38.Name = "lblSeireki38"
        lblSeireki38.Size = New System.Drawing.Size(66, 32)
        lblSeireki38.TabIndex = 18
        lblSeireki38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day37
        '
        Day37.Controls.Add(lblGyoji37)
        Day37.Controls.Add(lblRokki37)
        Day37.Controls.Add(lblKyureki37)
        Day37.Controls.Add(lblKyusei37)
        Day37.Controls.Add(lblKanshi37)
        Day37.Controls.Add(lblSeireki37)
        Day37.Location = New System.Drawing.Point(266, 389)
        Day37.Name = "Day37"
        Day37.Size = New System.Drawing.Size(104, 64)
        Day37.TabIndex = 60
        '
        'lblGyoji37
        '
        lblGyoji37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji37.Location = New System.Drawing.Point(0, 48)
        lblGyoji37.Name = "lblGyoji37"
        lblGyoji37.Size = New System.Drawing.Size(104, 16)
        lblGyoji37.TabIndex = 23
        lblGyoji37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki37
        '
        lblRokki37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki37.Location = New System.Drawing.Point(66, 32)
        lblRokki37.Name = "lblRokki37"
        lblRokki37.Size = New System.Drawing.Size(38, 16)
        lblRokki37.TabIndex = 22
        lblRokki37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki37
        '
        lblKyureki37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki37.Location = New System.Drawing.Point(0, 32)
        lblKyureki37.Name = "lblKyureki37"
        lblKyureki37.Size = New System.Drawing.Size(66, 16)
        lblKyureki37.TabIndex = 21
        lblKyureki37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei37
        '
        lblKyusei37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei37.Location = New System.Drawing.Point(66, 16)
        lblKyusei37.Name = "lblKyusei37"
        lblKyusei37.Size = New System.Drawing.Size(38, 16)
        lblKyusei37.TabIndex = 20
        lblKyusei37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi37
        '
        lblKanshi37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi37.Location = New System.Drawing.Point(66, 0)
        lblKanshi37.Name = "lblKanshi37"
        lblKanshi37.Size = New System.Drawing.Size(38, 16)
        lblKanshi37.TabIndex = 19
        lblKanshi37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki37
        '
        lblSeireki37.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki37.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki37.Location = New System.Drawing.Point(0, 0)
        lblSeireki37.Name = "lblSeireki37"
        lblSeireki37.Size = New System.Drawing.Size(66, 32)
        lblSeireki37.TabIndex = 18
        lblSeireki37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day36
        '
        Day36.Controls.Add(lblGyoji36)
        Day36.Controls.Add(lblRokki36)
        Day36.Controls.Add(lblKyureki36)
        Day36.Controls.Add(lblKyusei36)
        Day36.Controls.Add(lblKanshi36)
        Day36.Controls.Add(lblSeireki36)
        Day36.Location = New System.Drawing.Point(160, 389)
        Day36.Name = "Day36"
        Day36.Size = New System.Drawing.Size(104, 64)
        Day36.TabIndex = 59
        '
        'lblGyoji36
        '
        lblGyoji36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji36.Location = New System.Drawing.Point(0, 48)
        lblGyoji36.Name = "lblGyoji36"
        lblGyoji36.Size = New System.Drawing.Size(104, 16)
        lblGyoji36.TabIndex = 23
        lblGyoji36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki36
        '
        lblRokki36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki36.Location = New System.Drawing.Point(66, 32)
        lblRokki36.Name = "lblRokki36"
        lblRokki36.Size = New System.Drawing.Size(38, 16)
        lblRokki36.TabIndex = 22
        lblRokki36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki36
        '
        lblKyureki36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyureki36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyureki36.Location = New System.Drawing.Point(0, 32)
        lblKyureki36.Name = "lblKyureki36"
        lblKyureki36.Size = New System.Drawing.Size(66, 16)
        lblKyureki36.TabIndex = 21
        lblKyureki36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei36
        '
        lblKyusei36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKyusei36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKyusei36.Location = New System.Drawing.Point(66, 16)
        lblKyusei36.Name = "lblKyusei36"
        lblKyusei36.Size = New System.Drawing.Size(38, 16)
        lblKyusei36.TabIndex = 20
        lblKyusei36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi36
        '
        lblKanshi36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblKanshi36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblKanshi36.Location = New System.Drawing.Point(66, 0)
        lblKanshi36.Name = "lblKanshi36"
        lblKanshi36.Size = New System.Drawing.Size(38, 16)
        lblKanshi36.TabIndex = 19
        lblKanshi36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki36
        '
        lblSeireki36.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblSeireki36.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSeireki36.ForeColor = System.Drawing.Color.Red
        lblSeireki36.Location = New System.Drawing.Point(0, 0)
        lblSeireki36.Name = "lblSeireki36"
        lblSeireki36.Size = New System.Drawing.Size(66, 32)
        lblSeireki36.TabIndex = 18
        lblSeireki36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day35
        '
        Day35.Controls.Add(lblGyoji35)
        Day35.Controls.Add(lblRokki35)
        Day35.Controls.Add(lblKyureki35)
        Day35.Controls.Add(lblKyusei35)
        Day35.Controls.Add(lblKanshi35)
        Day35.Controls.Add(lblSeireki35)
        Day35.Location = New System.Drawing.Point(796, 322)
        Day35.Name = "Day35"
        Day35.Size = New System.Drawing.Size(104, 64)
        Day35.TabIndex = 58
        '
        'lblGyoji35
        '
        lblGyoji35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblGyoji35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblGyoji35.Location = New System.Drawing.Point(0, 48)
        lblGyoji35.Name = "lblGyoji35"
        lblGyoji35.Size = New System.Drawing.Size(104, 16)
        lblGyoji35.TabIndex = 23
        lblGyoji35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki35
        '
        lblRokki35.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        lblRokki35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblRokki35.Location = New System.Drawing.Point(66, 32)
        lblRokki35.Name = "lblRokki35"
    End Sub

#End Region

End Class
