Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()

        Me.lblKyusei07.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei07.Name = "lblKyusei07"
        Me.lblKyusei07.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei07.TabIndex = 20
        Me.lblKyusei07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi07.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi07.Name = "lblKanshi07"
        Me.lblKanshi07.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi07.TabIndex = 19
        Me.lblKanshi07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki07.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki07.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSeireki07.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki07.Name = "lblSeireki07"
        Me.lblSeireki07.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki07.TabIndex = 18
        Me.lblSeireki07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day06.Controls.Add(Me.lblGyoji06)
        Me.Day06.Controls.Add(Me.lblRokki06)
        Me.Day06.Controls.Add(Me.lblKyureki06)
        Me.Day06.Controls.Add(Me.lblKyusei06)
        Me.Day06.Controls.Add(Me.lblKanshi06)
        Me.Day06.Controls.Add(Me.lblSeireki06)
        Me.Day06.Location = New System.Drawing.Point(690, 54)
        Me.Day06.Name = "Day06"
        Me.Day06.Size = New System.Drawing.Size(104, 64)
        Me.Day06.TabIndex = 29
        Me.lblGyoji06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji06.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji06.Name = "lblGyoji06"
        Me.lblGyoji06.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji06.TabIndex = 23
        Me.lblGyoji06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki06.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki06.Name = "lblRokki06"
        Me.lblRokki06.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki06.TabIndex = 22
        Me.lblRokki06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki06.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki06.Name = "lblKyureki06"
        Me.lblKyureki06.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki06.TabIndex = 21
        Me.lblKyureki06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei06.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei06.Name = "lblKyusei06"
        Me.lblKyusei06.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei06.TabIndex = 20
        Me.lblKyusei06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi06.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi06.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi06.Name = "lblKanshi06"
        Me.lblKanshi06.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi06.TabIndex = 19
        Me.lblKanshi06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki06.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki06.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki06.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki06.Name = "lblSeireki06"
        Me.lblSeireki06.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki06.TabIndex = 18
        Me.lblSeireki06.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day05.Controls.Add(Me.lblGyoji05)
        Me.Day05.Controls.Add(Me.lblRokki05)
        Me.Day05.Controls.Add(Me.lblKyureki05)
        Me.Day05.Controls.Add(Me.lblKyusei05)
        Me.Day05.Controls.Add(Me.lblKanshi05)
        Me.Day05.Controls.Add(Me.lblSeireki05)
        Me.Day05.Location = New System.Drawing.Point(584, 54)
        Me.Day05.Name = "Day05"
        Me.Day05.Size = New System.Drawing.Size(104, 64)
        Me.Day05.TabIndex = 28
        Me.lblGyoji05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji05.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji05.Name = "lblGyoji05"
        Me.lblGyoji05.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji05.TabIndex = 23
        Me.lblGyoji05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki05.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki05.Name = "lblRokki05"
        Me.lblRokki05.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki05.TabIndex = 22
        Me.lblRokki05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki05.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki05.Name = "lblKyureki05"
        Me.lblKyureki05.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki05.TabIndex = 21
        Me.lblKyureki05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei05.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei05.Name = "lblKyusei05"
        Me.lblKyusei05.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei05.TabIndex = 20
        Me.lblKyusei05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi05.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi05.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi05.Name = "lblKanshi05"
        Me.lblKanshi05.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi05.TabIndex = 19
        Me.lblKanshi05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki05.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki05.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki05.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki05.Name = "lblSeireki05"
        Me.lblSeireki05.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki05.TabIndex = 18
        Me.lblSeireki05.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day14.Controls.Add(Me.lblGyoji14)
        Me.Day14.Controls.Add(Me.lblRokki14)
        Me.Day14.Controls.Add(Me.lblKyureki14)
        Me.Day14.Controls.Add(Me.lblKyusei14)
        Me.Day14.Controls.Add(Me.lblKanshi14)
        Me.Day14.Controls.Add(Me.lblSeireki14)
        Me.Day14.Location = New System.Drawing.Point(796, 121)
        Me.Day14.Name = "Day14"
        Me.Day14.Size = New System.Drawing.Size(104, 64)
        Me.Day14.TabIndex = 37
        Me.lblGyoji14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji14.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji14.Name = "lblGyoji14"
        Me.lblGyoji14.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji14.TabIndex = 23
        Me.lblGyoji14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki14.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki14.Name = "lblRokki14"
        Me.lblRokki14.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki14.TabIndex = 22
        Me.lblRokki14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki14.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki14.Name = "lblKyureki14"
        Me.lblKyureki14.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki14.TabIndex = 21
        Me.lblKyureki14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei14.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei14.Name = "lblKyusei14"
        Me.lblKyusei14.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei14.TabIndex = 20
        Me.lblKyusei14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi14.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi14.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi14.Name = "lblKanshi14"
        Me.lblKanshi14.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi14.TabIndex = 19
        Me.lblKanshi14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki14.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSeireki14.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki14.Name = "lblSeireki14"
        Me.lblSeireki14.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki14.TabIndex = 18
        Me.lblSeireki14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day13.Controls.Add(Me.lblGyoji13)
        Me.Day13.Controls.Add(Me.lblRokki13)
        Me.Day13.Controls.Add(Me.lblKyureki13)
        Me.Day13.Controls.Add(Me.lblKyusei13)
        Me.Day13.Controls.Add(Me.lblKanshi13)
        Me.Day13.Controls.Add(Me.lblSeireki13)
        Me.Day13.Location = New System.Drawing.Point(690, 121)
        Me.Day13.Name = "Day13"
        Me.Day13.Size = New System.Drawing.Size(104, 64)
        Me.Day13.TabIndex = 36
        Me.lblGyoji13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji13.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji13.Name = "lblGyoji13"
        Me.lblGyoji13.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji13.TabIndex = 23
        Me.lblGyoji13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki13.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki13.Name = "lblRokki13"
        Me.lblRokki13.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki13.TabIndex = 22
        Me.lblRokki13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki13.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki13.Name = "lblKyureki13"
        Me.lblKyureki13.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki13.TabIndex = 21
        Me.lblKyureki13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei13.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei13.Name = "lblKyusei13"
        Me.lblKyusei13.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei13.TabIndex = 20
        Me.lblKyusei13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi13.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi13.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi13.Name = "lblKanshi13"
        Me.lblKanshi13.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi13.TabIndex = 19
        Me.lblKanshi13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki13.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki13.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki13.Name = "lblSeireki13"
        Me.lblSeireki13.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki13.TabIndex = 18
        Me.lblSeireki13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day12.Controls.Add(Me.lblGyoji12)
        Me.Day12.Controls.Add(Me.lblRokki12)
        Me.Day12.Controls.Add(Me.lblKyureki12)
        Me.Day12.Controls.Add(Me.lblKyusei12)
        Me.Day12.Controls.Add(Me.lblKanshi12)
        Me.Day12.Controls.Add(Me.lblSeireki12)
        Me.Day12.Location = New System.Drawing.Point(584, 121)
        Me.Day12.Name = "Day12"
        Me.Day12.Size = New System.Drawing.Size(104, 64)
        Me.Day12.TabIndex = 35
        Me.lblGyoji12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji12.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji12.Name = "lblGyoji12"
        Me.lblGyoji12.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji12.TabIndex = 23
        Me.lblGyoji12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki12.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki12.Name = "lblRokki12"
        Me.lblRokki12.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki12.TabIndex = 22
        Me.lblRokki12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki12.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki12.Name = "lblKyureki12"
        Me.lblKyureki12.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki12.TabIndex = 21
        Me.lblKyureki12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei12.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei12.Name = "lblKyusei12"
        Me.lblKyusei12.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei12.TabIndex = 20
        Me.lblKyusei12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi12.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi12.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi12.Name = "lblKanshi12"
        Me.lblKanshi12.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi12.TabIndex = 19
        Me.lblKanshi12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki12.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki12.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki12.Name = "lblSeireki12"
        Me.lblSeireki12.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki12.TabIndex = 18
        Me.lblSeireki12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day11.Controls.Add(Me.lblGyoji11)
        Me.Day11.Controls.Add(Me.lblRokki11)
        Me.Day11.Controls.Add(Me.lblKyureki11)
        Me.Day11.Controls.Add(Me.lblKyusei11)
        Me.Day11.Controls.Add(Me.lblKanshi11)
        Me.Day11.Controls.Add(Me.lblSeireki11)
        Me.Day11.Location = New System.Drawing.Point(478, 121)
        Me.Day11.Name = "Day11"
        Me.Day11.Size = New System.Drawing.Size(104, 64)
        Me.Day11.TabIndex = 34
        Me.lblGyoji11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji11.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji11.Name = "lblGyoji11"
        Me.lblGyoji11.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji11.TabIndex = 23
        Me.lblGyoji11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki11.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki11.Name = "lblRokki11"
        Me.lblRokki11.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki11.TabIndex = 22
        Me.lblRokki11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki11.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki11.Name = "lblKyureki11"
        Me.lblKyureki11.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki11.TabIndex = 21
        Me.lblKyureki11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei11.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei11.Name = "lblKyusei11"
        Me.lblKyusei11.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei11.TabIndex = 20
        Me.lblKyusei11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi11.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi11.Name = "lblKanshi11"
        Me.lblKanshi11.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi11.TabIndex = 19
        Me.lblKanshi11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki11.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki11.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki11.Name = "lblSeireki11"
        Me.lblSeireki11.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki11.TabIndex = 18
        Me.lblSeireki11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day10.Controls.Add(Me.lblGyoji10)
        Me.Day10.Controls.Add(Me.lblRokki10)
        Me.Day10.Controls.Add(Me.lblKyureki10)
        Me.Day10.Controls.Add(Me.lblKyusei10)
        Me.Day10.Controls.Add(Me.lblKanshi10)
        Me.Day10.Controls.Add(Me.lblSeireki10)
        Me.Day10.Location = New System.Drawing.Point(372, 121)
        Me.Day10.Name = "Day10"
        Me.Day10.Size = New System.Drawing.Size(104, 64)
        Me.Day10.TabIndex = 33
        Me.lblGyoji10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji10.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji10.Name = "lblGyoji10"
        Me.lblGyoji10.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji10.TabIndex = 23
        Me.lblGyoji10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki10.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki10.Name = "lblRokki10"
        Me.lblRokki10.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki10.TabIndex = 22
        Me.lblRokki10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki10.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki10.Name = "lblKyureki10"
        Me.lblKyureki10.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki10.TabIndex = 21
        Me.lblKyureki10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei10.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei10.Name = "lblKyusei10"
        Me.lblKyusei10.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei10.TabIndex = 20
        Me.lblKyusei10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi10.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi10.Name = "lblKanshi10"
        Me.lblKanshi10.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi10.TabIndex = 19
        Me.lblKanshi10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki10.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki10.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki10.Name = "lblSeireki10"
        Me.lblSeireki10.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki10.TabIndex = 18
        Me.lblSeireki10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day09.Controls.Add(Me.lblGyoji09)
        Me.Day09.Controls.Add(Me.lblRokki09)
        Me.Day09.Controls.Add(Me.lblKyureki09)
        Me.Day09.Controls.Add(Me.lblKyusei09)
        Me.Day09.Controls.Add(Me.lblKanshi09)
        Me.Day09.Controls.Add(Me.lblSeireki09)
        Me.Day09.Location = New System.Drawing.Point(266, 121)
        Me.Day09.Name = "Day09"
        Me.Day09.Size = New System.Drawing.Size(104, 64)
        Me.Day09.TabIndex = 32
        Me.lblGyoji09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji09.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji09.Name = "lblGyoji09"
        Me.lblGyoji09.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji09.TabIndex = 23
        Me.lblGyoji09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki09.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki09.Name = "lblRokki09"
        Me.lblRokki09.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki09.TabIndex = 22
        Me.lblRokki09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki09.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki09.Name = "lblKyureki09"
        Me.lblKyureki09.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki09.TabIndex = 21
        Me.lblKyureki09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei09.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei09.Name = "lblKyusei09"
        Me.lblKyusei09.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei09.TabIndex = 20
        Me.lblKyusei09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi09.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi09.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi09.Name = "lblKanshi09"
        Me.lblKanshi09.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi09.TabIndex = 19
        Me.lblKanshi09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki09.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki09.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki09.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki09.Name = "lblSeireki09"
        Me.lblSeireki09.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki09.TabIndex = 18
        Me.lblSeireki09.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day08.Controls.Add(Me.lblGyoji08)
        Me.Day08.Controls.Add(Me.lblRokki08)
        Me.Day08.Controls.Add(Me.lblKyureki08)
        Me.Day08.Controls.Add(Me.lblKyusei08)
        Me.Day08.Controls.Add(Me.lblKanshi08)
        Me.Day08.Controls.Add(Me.lblSeireki08)
        Me.Day08.Location = New System.Drawing.Point(160, 121)
        Me.Day08.Name = "Day08"
        Me.Day08.Size = New System.Drawing.Size(104, 64)
        Me.Day08.TabIndex = 31
        Me.lblGyoji08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji08.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji08.Name = "lblGyoji08"
        Me.lblGyoji08.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji08.TabIndex = 23
        Me.lblGyoji08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki08.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki08.Name = "lblRokki08"
        Me.lblRokki08.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki08.TabIndex = 22
        Me.lblRokki08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki08.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki08.Name = "lblKyureki08"
        Me.lblKyureki08.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki08.TabIndex = 21
        Me.lblKyureki08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei08.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei08.Name = "lblKyusei08"
        Me.lblKyusei08.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei08.TabIndex = 20
        Me.lblKyusei08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi08.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi08.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi08.Name = "lblKanshi08"
        Me.lblKanshi08.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi08.TabIndex = 19
        Me.lblKanshi08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki08.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki08.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki08.ForeColor = System.Drawing.Color.Red
        Me.lblSeireki08.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki08.Name = "lblSeireki08"
        Me.lblSeireki08.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki08.TabIndex = 18
        Me.lblSeireki08.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Day28.Controls.Add(Me.lblGyoji28)
        Me.Day28.Controls.Add(Me.lblRokki28)
        Me.Day28.Controls.Add(Me.lblKyureki28)
        Me.Day28.Controls.Add(Me.lblKyusei28)
        Me.Day28.Controls.Add(Me.lblKanshi28)
        Me.Day28.Controls.Add(Me.lblSeireki28)
        Me.Day28.Location = New System.Drawing.Point(796, 255)
        Me.Day28.Name = "Day28"
        Me.Day28.Size = New System.Drawing.Size(104, 64)
        Me.Day28.TabIndex = 51
        Me.lblGyoji28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji28.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji28.Name = "lblGyoji28"
        Me.lblGyoji28.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji28.TabIndex = 23
        Me.lblGyoji28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblRokki28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki28.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki28.Name = "lblRokki28"
        Me.lblRokki28.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki28.TabIndex = 22
        Me.lblRokki28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyureki28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki28.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki28.Name = "lblKyureki28"
        Me.lblKyureki28.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki28.TabIndex = 21
        Me.lblKyureki28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKyusei28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei28.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei28.Name = "lblKyusei28"
        Me.lblKyusei28.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei28.TabIndex = 20
        Me.lblKyusei28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblKanshi28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi28.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi28.Name = "lblKanshi28"
        Me.lblKanshi28.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi28.TabIndex = 19
        Me.lblKanshi28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSeireki28.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D

    End Sub

#End Region

End Class
