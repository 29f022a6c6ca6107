Partial Public Class Form1
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.btnCalc = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmbYear = New System.Windows.Forms.ComboBox
        Me.cmbMonth = New System.Windows.Forms.ComboBox
        Me.lnkUrl = New System.Windows.Forms.LinkLabel
        Me.lblSun = New System.Windows.Forms.Label
        Me.Day01 = New System.Windows.Forms.Panel
        Me.lblGyoji01 = New System.Windows.Forms.Label
        Me.lblRokki01 = New System.Windows.Forms.Label
        Me.lblKyureki01 = New System.Windows.Forms.Label
        Me.lblKyusei01 = New System.Windows.Forms.Label
        Me.lblKanshi01 = New System.Windows.Forms.Label
        Me.lblSeireki01 = New System.Windows.Forms.Label
        Me.lblMon = New System.Windows.Forms.Label
        Me.lblTue = New System.Windows.Forms.Label
        Me.lblThu = New System.Windows.Forms.Label
        Me.lblWed = New System.Windows.Forms.Label
        Me.lblSat = New System.Windows.Forms.Label
        Me.lblFri = New System.Windows.Forms.Label
        Me.Day02 = New System.Windows.Forms.Panel
        Me.lblGyoji02 = New System.Windows.Forms.Label
        Me.lblRokki02 = New System.Windows.Forms.Label
        Me.lblKyureki02 = New System.Windows.Forms.Label
        Me.lblKyusei02 = New System.Windows.Forms.Label
        Me.lblKanshi02 = New System.Windows.Forms.Label
        Me.lblSeireki02 = New System.Windows.Forms.Label
        Me.Day04 = New System.Windows.Forms.Panel
        Me.lblGyoji04 = New System.Windows.Forms.Label
        Me.lblRokki04 = New System.Windows.Forms.Label
        Me.lblKyureki04 = New System.Windows.Forms.Label
        Me.lblKyusei04 = New System.Windows.Forms.Label
        Me.lblKanshi04 = New System.Windows.Forms.Label
        Me.lblSeireki04 = New System.Windows.Forms.Label
        Me.Day03 = New System.Windows.Forms.Panel
        Me.lblGyoji03 = New System.Windows.Forms.Label
        Me.lblRokki03 = New System.Windows.Forms.Label
        Me.lblKyureki03 = New System.Windows.Forms.Label
        Me.lblKyusei03 = New System.Windows.Forms.Label
        Me.lblKanshi03 = New System.Windows.Forms.Label
        Me.lblSeireki03 = New System.Windows.Forms.Label
        Me.Day07 = New System.Windows.Forms.Panel
        Me.lblGyoji07 = New System.Windows.Forms.Label
        Me.lblRokki07 = New System.Windows.Forms.Label
        Me.lblKyureki07 = New System.Windows.Forms.Label
        Me.lblKyusei07 = New System.Windows.Forms.Label
        Me.lblKanshi07 = New System.Windows.Forms.Label
        Me.lblSeireki07 = New System.Windows.Forms.Label
        Me.Day06 = New System.Windows.Forms.Panel
        Me.lblGyoji06 = New System.Windows.Forms.Label
        Me.lblRokki06 = New System.Windows.Forms.Label
        Me.lblKyureki06 = New System.Windows.Forms.Label
        Me.lblKyusei06 = New System.Windows.Forms.Label
        Me.lblKanshi06 = New System.Windows.Forms.Label
        Me.lblSeireki06 = New System.Windows.Forms.Label
        Me.Day05 = New System.Windows.Forms.Panel
        Me.lblGyoji05 = New System.Windows.Forms.Label
        Me.lblRokki05 = New System.Windows.Forms.Label
        Me.lblKyureki05 = New System.Windows.Forms.Label
        Me.lblKyusei05 = New System.Windows.Forms.Label
        Me.lblKanshi05 = New System.Windows.Forms.Label
        Me.lblSeireki05 = New System.Windows.Forms.Label
        Me.Day14 = New System.Windows.Forms.Panel
        Me.lblGyoji14 = New System.Windows.Forms.Label
        Me.lblRokki14 = New System.Windows.Forms.Label
        Me.lblKyureki14 = New System.Windows.Forms.Label
        Me.lblKyusei14 = New System.Windows.Forms.Label
        Me.lblKanshi14 = New System.Windows.Forms.Label
        Me.lblSeireki14 = New System.Windows.Forms.Label
        Me.Day13 = New System.Windows.Forms.Panel
        Me.lblGyoji13 = New System.Windows.Forms.Label
        Me.lblRokki13 = New System.Windows.Forms.Label
        Me.lblKyureki13 = New System.Windows.Forms.Label
        Me.lblKyusei13 = New System.Windows.Forms.Label
        Me.lblKanshi13 = New System.Windows.Forms.Label
        Me.lblSeireki13 = New System.Windows.Forms.Label
        Me.Day12 = New System.Windows.Forms.Panel
        Me.lblGyoji12 = New System.Windows.Forms.Label
        Me.lblRokki12 = New System.Windows.Forms.Label
        Me.lblKyureki12 = New System.Windows.Forms.Label
        Me.lblKyusei12 = New System.Windows.Forms.Label
        Me.lblKanshi12 = New System.Windows.Forms.Label
        Me.lblSeireki12 = New System.Windows.Forms.Label
        Me.Day11 = New System.Windows.Forms.Panel
        Me.lblGyoji11 = New System.Windows.Forms.Label
        Me.lblRokki11 = New System.Windows.Forms.Label
        Me.lblKyureki11 = New System.Windows.Forms.Label
        Me.lblKyusei11 = New System.Windows.Forms.Label
        Me.lblKanshi11 = New System.Windows.Forms.Label
        Me.lblSeireki11 = New System.Windows.Forms.Label
        Me.Day10 = New System.Windows.Forms.Panel
        Me.lblGyoji10 = New System.Windows.Forms.Label
        Me.lblRokki10 = New System.Windows.Forms.Label
        Me.lblKyureki10 = New System.Windows.Forms.Label
        Me.lblKyusei10 = New System.Windows.Forms.Label
        Me.lblKanshi10 = New System.Windows.Forms.Label
        Me.lblSeireki10 = New System.Windows.Forms.Label
        Me.Day09 = New System.Windows.Forms.Panel
        Me.lblGyoji09 = New System.Windows.Forms.Label
        Me.lblRokki09 = New System.Windows.Forms.Label
        Me.lblKyureki09 = New System.Windows.Forms.Label
        Me.lblKyusei09 = New System.Windows.Forms.Label
        Me.lblKanshi09 = New System.Windows.Forms.Label
        Me.lblSeireki09 = New System.Windows.Forms.Label
        Me.Day08 = New System.Windows.Forms.Panel
        Me.lblGyoji08 = New System.Windows.Forms.Label
        Me.lblRokki08 = New System.Windows.Forms.Label
        Me.lblKyureki08 = New System.Windows.Forms.Label
        Me.lblKyusei08 = New System.Windows.Forms.Label
        Me.lblKanshi08 = New System.Windows.Forms.Label
        Me.lblSeireki08 = New System.Windows.Forms.Label
        Me.Day28 = New System.Windows.Forms.Panel
        Me.lblGyoji28 = New System.Windows.Forms.Label
        Me.lblRokki28 = New System.Windows.Forms.Label
        Me.lblKyureki28 = New System.Windows.Forms.Label
        Me.lblKyusei28 = New System.Windows.Forms.Label
        Me.lblKanshi28 = New System.Windows.Forms.Label
        Me.lblSeireki28 = New System.Windows.Forms.Label
        Me.Day27 = New System.Windows.Forms.Panel
        Me.lblGyoji27 = New System.Windows.Forms.Label
        Me.lblRokki27 = New System.Windows.Forms.Label
        Me.lblKyureki27 = New System.Windows.Forms.Label
        Me.lblKyusei27 = New System.Windows.Forms.Label
        Me.lblKanshi27 = New System.Windows.Forms.Label
        Me.lblSeireki27 = New System.Windows.Forms.Label
        Me.Day26 = New System.Windows.Forms.Panel
        Me.lblGyoji26 = New System.Windows.Forms.Label
        Me.lblRokki26 = New System.Windows.Forms.Label
        Me.lblKyureki26 = New System.Windows.Forms.Label
        Me.lblKyusei26 = New System.Windows.Forms.Label
        Me.lblKanshi26 = New System.Windows.Forms.Label
        Me.lblSeireki26 = New System.Windows.Forms.Label
        Me.Day25 = New System.Windows.Forms.Panel
        Me.lblGyoji25 = New System.Windows.Forms.Label
        Me.lblRokki25 = New System.Windows.Forms.Label
        Me.lblKyureki25 = New System.Windows.Forms.Label
        Me.lblKyusei25 = New System.Windows.Forms.Label
        Me.lblKanshi25 = New System.Windows.Forms.Label
        Me.lblSeireki25 = New System.Windows.Forms.Label
        Me.Day24 = New System.Windows.Forms.Panel
        Me.lblGyoji24 = New System.Windows.Forms.Label
        Me.lblRokki24 = New System.Windows.Forms.Label
        Me.lblKyureki24 = New System.Windows.Forms.Label
        Me.lblKyusei24 = New System.Windows.Forms.Label
        Me.lblKanshi24 = New System.Windows.Forms.Label
        Me.lblSeireki24 = New System.Windows.Forms.Label
        Me.Day23 = New System.Windows.Forms.Panel
        Me.lblGyoji23 = New System.Windows.Forms.Label
        Me.lblRokki23 = New System.Windows.Forms.Label
        Me.lblKyureki23 = New System.Windows.Forms.Label
        Me.lblKyusei23 = New System.Windows.Forms.Label
        Me.lblKanshi23 = New System.Windows.Forms.Label
        Me.lblSeireki23 = New System.Windows.Forms.Label
        Me.Day22 = New System.Windows.Forms.Panel
        Me.lblGyoji22 = New System.Windows.Forms.Label
        Me.lblRokki22 = New System.Windows.Forms.Label
        Me.lblKyureki22 = New System.Windows.Forms.Label
        Me.lblKyusei22 = New System.Windows.Forms.Label
        Me.lblKanshi22 = New System.Windows.Forms.Label
        Me.lblSeireki22 = New System.Windows.Forms.Label
        Me.Day21 = New System.Windows.Forms.Panel
        Me.lblGyoji21 = New System.Windows.Forms.Label
        Me.lblRokki21 = New System.Windows.Forms.Label
        Me.lblKyureki21 = New System.Windows.Forms.Label
        Me.lblKyusei21 = New System.Windows.Forms.Label
        Me.lblKanshi21 = New System.Windows.Forms.Label
        Me.lblSeireki21 = New System.Windows.Forms.Label
        Me.Day20 = New System.Windows.Forms.Panel
        Me.lblGyoji20 = New System.Windows.Forms.Label
        Me.lblRokki20 = New System.Windows.Forms.Label
        Me.lblKyureki20 = New System.Windows.Forms.Label
        Me.lblKyusei20 = New System.Windows.Forms.Label
        Me.lblKanshi20 = New System.Windows.Forms.Label
        Me.lblSeireki20 = New System.Windows.Forms.Label
        Me.Day19 = New System.Windows.Forms.Panel
        Me.lblGyoji19 = New System.Windows.Forms.Label
        Me.lblRokki19 = New System.Windows.Forms.Label
        Me.lblKyureki19 = New System.Windows.Forms.Label
        Me.lblKyusei19 = New System.Windows.Forms.Label
        Me.lblKanshi19 = New System.Windows.Forms.Label
        Me.lblSeireki19 = New System.Windows.Forms.Label
        Me.Day18 = New System.Windows.Forms.Panel
        Me.lblGyoji18 = New System.Windows.Forms.Label
        Me.lblRokki18 = New System.Windows.Forms.Label
        Me.lblKyureki18 = New System.Windows.Forms.Label
        Me.lblKyusei18 = New System.Windows.Forms.Label
        Me.lblKanshi18 = New System.Windows.Forms.Label
        Me.lblSeireki18 = New System.Windows.Forms.Label
        Me.Day17 = New System.Windows.Forms.Panel
        Me.lblGyoji17 = New System.Windows.Forms.Label
        Me.lblRokki17 = New System.Windows.Forms.Label
        Me.lblKyureki17 = New System.Windows.Forms.Label
        Me.lblKyusei17 = New System.Windows.Forms.Label
        Me.lblKanshi17 = New System.Windows.Forms.Label
        Me.lblSeireki17 = New System.Windows.Forms.Label
        Me.Day16 = New System.Windows.Forms.Panel
        Me.lblGyoji16 = New System.Windows.Forms.Label
        Me.lblRokki16 = New System.Windows.Forms.Label
        Me.lblKyureki16 = New System.Windows.Forms.Label
        Me.lblKyusei16 = New System.Windows.Forms.Label
        Me.lblKanshi16 = New System.Windows.Forms.Label
        Me.lblSeireki16 = New System.Windows.Forms.Label
        Me.Day15 = New System.Windows.Forms.Panel
        Me.lblGyoji15 = New System.Windows.Forms.Label
        Me.lblRokki15 = New System.Windows.Forms.Label
        Me.lblKyureki15 = New System.Windows.Forms.Label
        Me.lblKyusei15 = New System.Windows.Forms.Label
        Me.lblKanshi15 = New System.Windows.Forms.Label
        Me.lblSeireki15 = New System.Windows.Forms.Label
        Me.Day42 = New System.Windows.Forms.Panel
        Me.lblGyoji42 = New System.Windows.Forms.Label
        Me.lblRokki42 = New System.Windows.Forms.Label
        Me.lblKyureki42 = New System.Windows.Forms.Label
        Me.lblKyusei42 = New System.Windows.Forms.Label
        Me.lblKanshi42 = New System.Windows.Forms.Label
        Me.lblSeireki42 = New System.Windows.Forms.Label
        Me.Day41 = New System.Windows.Forms.Panel
        Me.lblGyoji41 = New System.Windows.Forms.Label
        Me.lblRokki41 = New System.Windows.Forms.Label
        Me.lblKyureki41 = New System.Windows.Forms.Label
        Me.lblKyusei41 = New System.Windows.Forms.Label
        Me.lblKanshi41 = New System.Windows.Forms.Label
        Me.lblSeireki41 = New System.Windows.Forms.Label
        Me.Day40 = New System.Windows.Forms.Panel
        Me.lblGyoji40 = New System.Windows.Forms.Label
        Me.lblRokki40 = New System.Windows.Forms.Label
        Me.lblKyureki40 = New System.Windows.Forms.Label
        Me.lblKyusei40 = New System.Windows.Forms.Label
        Me.lblKanshi40 = New System.Windows.Forms.Label
        Me.lblSeireki40 = New System.Windows.Forms.Label
        Me.Day39 = New System.Windows.Forms.Panel
        Me.lblGyoji39 = New System.Windows.Forms.Label
        Me.lblRokki39 = New System.Windows.Forms.Label
        Me.lblKyureki39 = New System.Windows.Forms.Label
        Me.lblKyusei39 = New System.Windows.Forms.Label
        Me.lblKanshi39 = New System.Windows.Forms.Label
        Me.lblSeireki39 = New System.Windows.Forms.Label
        Me.Day38 = New System.Windows.Forms.Panel
        Me.lblGyoji38 = New System.Windows.Forms.Label
        Me.lblRokki38 = New System.Windows.Forms.Label
        Me.lblKyureki38 = New System.Windows.Forms.Label
        Me.lblKyusei38 = New System.Windows.Forms.Label
        Me.lblKanshi38 = New System.Windows.Forms.Label
        Me.lblSeireki38 = New System.Windows.Forms.Label
        Me.Day37 = New System.Windows.Forms.Panel
        Me.lblGyoji37 = New System.Windows.Forms.Label
        Me.lblRokki37 = New System.Windows.Forms.Label
        Me.lblKyureki37 = New System.Windows.Forms.Label
        Me.lblKyusei37 = New System.Windows.Forms.Label
        Me.lblKanshi37 = New System.Windows.Forms.Label
        Me.lblSeireki37 = New System.Windows.Forms.Label
        Me.Day36 = New System.Windows.Forms.Panel
        Me.lblGyoji36 = New System.Windows.Forms.Label
        Me.lblRokki36 = New System.Windows.Forms.Label
        Me.lblKyureki36 = New System.Windows.Forms.Label
        Me.lblKyusei36 = New System.Windows.Forms.Label
        Me.lblKanshi36 = New System.Windows.Forms.Label
        Me.lblSeireki36 = New System.Windows.Forms.Label
        Me.Day35 = New System.Windows.Forms.Panel
        Me.lblGyoji35 = New System.Windows.Forms.Label
        Me.lblRokki35 = New System.Windows.Forms.Label
        Me.lblKyureki35 = New System.Windows.Forms.Label
        Me.lblKyusei35 = New System.Windows.Forms.Label
        Me.lblKanshi35 = New System.Windows.Forms.Label
        Me.lblSeireki35 = New System.Windows.Forms.Label
        Me.Day34 = New System.Windows.Forms.Panel
        Me.lblGyoji34 = New System.Windows.Forms.Label
        Me.lblRokki34 = New System.Windows.Forms.Label
        Me.lblKyureki34 = New System.Windows.Forms.Label
        Me.lblKyusei34 = New System.Windows.Forms.Label
        Me.lblKanshi34 = New System.Windows.Forms.Label
        Me.lblSeireki34 = New System.Windows.Forms.Label
        Me.Day33 = New System.Windows.Forms.Panel
        Me.lblGyoji33 = New System.Windows.Forms.Label
        Me.lblRokki33 = New System.Windows.Forms.Label
        Me.lblKyureki33 = New System.Windows.Forms.Label
        Me.lblKyusei33 = New System.Windows.Forms.Label
        Me.lblKanshi33 = New System.Windows.Forms.Label
        Me.lblSeireki33 = New System.Windows.Forms.Label
        Me.Day32 = New System.Windows.Forms.Panel
        Me.lblGyoji32 = New System.Windows.Forms.Label
        Me.lblRokki32 = New System.Windows.Forms.Label
        Me.lblKyureki32 = New System.Windows.Forms.Label
        Me.lblKyusei32 = New System.Windows.Forms.Label
        Me.lblKanshi32 = New System.Windows.Forms.Label
        Me.lblSeireki32 = New System.Windows.Forms.Label
        Me.Day31 = New System.Windows.Forms.Panel
        Me.lblGyoji31 = New System.Windows.Forms.Label
        Me.lblRokki31 = New System.Windows.Forms.Label
        Me.lblKyureki31 = New System.Windows.Forms.Label
        Me.lblKyusei31 = New System.Windows.Forms.Label
        Me.lblKanshi31 = New System.Windows.Forms.Label
        Me.lblSeireki31 = New System.Windows.Forms.Label
        Me.Day30 = New System.Windows.Forms.Panel
        Me.lblGyoji30 = New System.Windows.Forms.Label
        Me.lblRokki30 = New System.Windows.Forms.Label
        Me.lblKyureki30 = New System.Windows.Forms.Label
        Me.lblKyusei30 = New System.Windows.Forms.Label
        Me.lblKanshi30 = New System.Windows.Forms.Label
        Me.lblSeireki30 = New System.Windows.Forms.Label
        Me.Day29 = New System.Windows.Forms.Panel
        Me.lblGyoji29 = New System.Windows.Forms.Label
        Me.lblRokki29 = New System.Windows.Forms.Label
        Me.lblKyureki29 = New System.Windows.Forms.Label
        Me.lblKyusei29 = New System.Windows.Forms.Label
        Me.lblKanshi29 = New System.Windows.Forms.Label
        Me.lblSeireki29 = New System.Windows.Forms.Label
        Me.btnSyukuJitsu = New System.Windows.Forms.Button
        Me.Day01.SuspendLayout()
        Me.Day02.SuspendLayout()
        Me.Day04.SuspendLayout()
        Me.Day03.SuspendLayout()
        Me.Day07.SuspendLayout()
        Me.Day06.SuspendLayout()
        Me.Day05.SuspendLayout()
        Me.Day14.SuspendLayout()
        Me.Day13.SuspendLayout()
        Me.Day12.SuspendLayout()
        Me.Day11.SuspendLayout()
        Me.Day10.SuspendLayout()
        Me.Day09.SuspendLayout()
        Me.Day08.SuspendLayout()
        Me.Day28.SuspendLayout()
        Me.Day27.SuspendLayout()
        Me.Day26.SuspendLayout()
        Me.Day25.SuspendLayout()
        Me.Day24.SuspendLayout()
        Me.Day23.SuspendLayout()
        Me.Day22.SuspendLayout()
        Me.Day21.SuspendLayout()
        Me.Day20.SuspendLayout()
        Me.Day19.SuspendLayout()
        Me.Day18.SuspendLayout()
        Me.Day17.SuspendLayout()
        Me.Day16.SuspendLayout()
        Me.Day15.SuspendLayout()
        Me.Day42.SuspendLayout()
        Me.Day41.SuspendLayout()
        Me.Day40.SuspendLayout()
        Me.Day39.SuspendLayout()
        Me.Day38.SuspendLayout()
        Me.Day37.SuspendLayout()
        Me.Day36.SuspendLayout()
        Me.Day35.SuspendLayout()
        Me.Day34.SuspendLayout()
        Me.Day33.SuspendLayout()
        Me.Day32.SuspendLayout()
        Me.Day31.SuspendLayout()
        Me.Day30.SuspendLayout()
        Me.Day29.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnCalc
        '
        Me.btnCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnCalc.Location = New System.Drawing.Point(14, 94)
        Me.btnCalc.Name = "btnCalc"
        Me.btnCalc.Size = New System.Drawing.Size(124, 30)
        Me.btnCalc.TabIndex = 8
        Me.btnCalc.Text = "ｶﾚﾝﾀﾞｰ表示"
        '
        'btnClose
        '
        Me.btnClose.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnClose.Location = New System.Drawing.Point(14, 423)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(124, 30)
        Me.btnClose.TabIndex = 9
        Me.btnClose.Text = "閉じる"
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "年"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(54, 22)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "月"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmbYear
        '
        Me.cmbYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbYear.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbYear.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.cmbYear.Location = New System.Drawing.Point(72, 22)
        Me.cmbYear.Name = "cmbYear"
        Me.cmbYear.Size = New System.Drawing.Size(66, 23)
        Me.cmbYear.TabIndex = 2
        '
        'cmbMonth
        '
        Me.cmbMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbMonth.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmbMonth.Location = New System.Drawing.Point(72, 54)
        Me.cmbMonth.Name = "cmbMonth"
        Me.cmbMonth.Size = New System.Drawing.Size(48, 23)
        Me.cmbMonth.TabIndex = 4
        '
        'lnkUrl
        '
        Me.lnkUrl.Location = New System.Drawing.Point(14, 132)
        Me.lnkUrl.Name = "lnkUrl"
        Me.lnkUrl.Size = New System.Drawing.Size(126, 16)
        Me.lnkUrl.TabIndex = 10
        Me.lnkUrl.TabStop = True
        Me.lnkUrl.Text = "旧暦計算の説明はこちら"
        '
        'lblSun
        '
        Me.lblSun.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSun.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSun.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSun.ForeColor = System.Drawing.Color.Red
        Me.lblSun.Location = New System.Drawing.Point(160, 22)
        Me.lblSun.Name = "lblSun"
        Me.lblSun.Size = New System.Drawing.Size(104, 20)
        Me.lblSun.TabIndex = 11
        Me.lblSun.Text = "Sun"
        Me.lblSun.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day01
        '
        Me.Day01.Controls.Add(Me.lblGyoji01)
        Me.Day01.Controls.Add(Me.lblRokki01)
        Me.Day01.Controls.Add(Me.lblKyureki01)
        Me.Day01.Controls.Add(Me.lblKyusei01)
        Me.Day01.Controls.Add(Me.lblKanshi01)
        Me.Day01.Controls.Add(Me.lblSeireki01)
        Me.Day01.Location = New System.Drawing.Point(160, 54)
        Me.Day01.Name = "Day01"
        Me.Day01.Size = New System.Drawing.Size(104, 64)
        Me.Day01.TabIndex = 18
        '
        'lblGyoji01
        '
        Me.lblGyoji01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji01.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji01.Name = "lblGyoji01"
        Me.lblGyoji01.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji01.TabIndex = 23
        Me.lblGyoji01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki01
        '
        Me.lblRokki01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki01.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki01.Name = "lblRokki01"
        Me.lblRokki01.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki01.TabIndex = 22
        Me.lblRokki01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki01
        '
        Me.lblKyureki01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki01.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki01.Name = "lblKyureki01"
        Me.lblKyureki01.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki01.TabIndex = 21
        Me.lblKyureki01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei01
        '
        Me.lblKyusei01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei01.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei01.Name = "lblKyusei01"
        Me.lblKyusei01.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei01.TabIndex = 20
        Me.lblKyusei01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi01
        '
        Me.lblKanshi01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi01.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi01.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi01.Name = "lblKanshi01"
        Me.lblKanshi01.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi01.TabIndex = 19
        Me.lblKanshi01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki01
        '
        Me.lblSeireki01.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki01.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki01.ForeColor = System.Drawing.Color.Red
        Me.lblSeireki01.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki01.Name = "lblSeireki01"
        Me.lblSeireki01.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki01.TabIndex = 18
        Me.lblSeireki01.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMon
        '
        Me.lblMon.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblMon.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblMon.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMon.ForeColor = System.Drawing.Color.Black
        Me.lblMon.Location = New System.Drawing.Point(266, 22)
        Me.lblMon.Name = "lblMon"
        Me.lblMon.Size = New System.Drawing.Size(104, 20)
        Me.lblMon.TabIndex = 19
        Me.lblMon.Text = "Mon"
        Me.lblMon.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTue
        '
        Me.lblTue.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblTue.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblTue.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTue.ForeColor = System.Drawing.Color.Black
        Me.lblTue.Location = New System.Drawing.Point(372, 22)
        Me.lblTue.Name = "lblTue"
        Me.lblTue.Size = New System.Drawing.Size(104, 20)
        Me.lblTue.TabIndex = 20
        Me.lblTue.Text = "Tue"
        Me.lblTue.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblThu
        '
        Me.lblThu.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblThu.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblThu.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblThu.ForeColor = System.Drawing.Color.Black
        Me.lblThu.Location = New System.Drawing.Point(584, 22)
        Me.lblThu.Name = "lblThu"
        Me.lblThu.Size = New System.Drawing.Size(104, 20)
        Me.lblThu.TabIndex = 22
        Me.lblThu.Text = "Thu"
        Me.lblThu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblWed
        '
        Me.lblWed.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblWed.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblWed.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblWed.ForeColor = System.Drawing.Color.Black
        Me.lblWed.Location = New System.Drawing.Point(478, 22)
        Me.lblWed.Name = "lblWed"
        Me.lblWed.Size = New System.Drawing.Size(104, 20)
        Me.lblWed.TabIndex = 21
        Me.lblWed.Text = "Wed"
        Me.lblWed.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSat
        '
        Me.lblSat.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblSat.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSat.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSat.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblSat.Location = New System.Drawing.Point(796, 22)
        Me.lblSat.Name = "lblSat"
        Me.lblSat.Size = New System.Drawing.Size(104, 20)
        Me.lblSat.TabIndex = 24
        Me.lblSat.Text = "Sat"
        Me.lblSat.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblFri
        '
        Me.lblFri.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.lblFri.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblFri.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFri.ForeColor = System.Drawing.Color.Black
        Me.lblFri.Location = New System.Drawing.Point(690, 22)
        Me.lblFri.Name = "lblFri"
        Me.lblFri.Size = New System.Drawing.Size(104, 20)
        Me.lblFri.TabIndex = 23
        Me.lblFri.Text = "Fri"
        Me.lblFri.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day02
        '
        Me.Day02.Controls.Add(Me.lblGyoji02)
        Me.Day02.Controls.Add(Me.lblRokki02)
        Me.Day02.Controls.Add(Me.lblKyureki02)
        Me.Day02.Controls.Add(Me.lblKyusei02)
        Me.Day02.Controls.Add(Me.lblKanshi02)
        Me.Day02.Controls.Add(Me.lblSeireki02)
        Me.Day02.Location = New System.Drawing.Point(266, 54)
        Me.Day02.Name = "Day02"
        Me.Day02.Size = New System.Drawing.Size(104, 64)
        Me.Day02.TabIndex = 25
        '
        'lblGyoji02
        '
        Me.lblGyoji02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji02.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji02.Name = "lblGyoji02"
        Me.lblGyoji02.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji02.TabIndex = 23
        Me.lblGyoji02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki02
        '
        Me.lblRokki02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki02.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki02.Name = "lblRokki02"
        Me.lblRokki02.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki02.TabIndex = 22
        Me.lblRokki02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki02
        '
        Me.lblKyureki02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki02.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki02.Name = "lblKyureki02"
        Me.lblKyureki02.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki02.TabIndex = 21
        Me.lblKyureki02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei02
        '
        Me.lblKyusei02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei02.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei02.Name = "lblKyusei02"
        Me.lblKyusei02.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei02.TabIndex = 20
        Me.lblKyusei02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi02
        '
        Me.lblKanshi02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi02.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi02.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi02.Name = "lblKanshi02"
        Me.lblKanshi02.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi02.TabIndex = 19
        Me.lblKanshi02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki02
        '
        Me.lblSeireki02.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki02.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki02.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki02.Name = "lblSeireki02"
        Me.lblSeireki02.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki02.TabIndex = 18
        Me.lblSeireki02.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day04
        '
        Me.Day04.Controls.Add(Me.lblGyoji04)
        Me.Day04.Controls.Add(Me.lblRokki04)
        Me.Day04.Controls.Add(Me.lblKyureki04)
        Me.Day04.Controls.Add(Me.lblKyusei04)
        Me.Day04.Controls.Add(Me.lblKanshi04)
        Me.Day04.Controls.Add(Me.lblSeireki04)
        Me.Day04.Location = New System.Drawing.Point(478, 54)
        Me.Day04.Name = "Day04"
        Me.Day04.Size = New System.Drawing.Size(104, 64)
        Me.Day04.TabIndex = 27
        '
        'lblGyoji04
        '
        Me.lblGyoji04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji04.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji04.Name = "lblGyoji04"
        Me.lblGyoji04.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji04.TabIndex = 23
        Me.lblGyoji04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki04
        '
        Me.lblRokki04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki04.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki04.Name = "lblRokki04"
        Me.lblRokki04.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki04.TabIndex = 22
        Me.lblRokki04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki04
        '
        Me.lblKyureki04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki04.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki04.Name = "lblKyureki04"
        Me.lblKyureki04.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki04.TabIndex = 21
        Me.lblKyureki04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei04
        '
        Me.lblKyusei04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei04.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei04.Name = "lblKyusei04"
        Me.lblKyusei04.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei04.TabIndex = 20
        Me.lblKyusei04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi04
        '
        Me.lblKanshi04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi04.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi04.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi04.Name = "lblKanshi04"
        Me.lblKanshi04.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi04.TabIndex = 19
        Me.lblKanshi04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki04
        '
        Me.lblSeireki04.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki04.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki04.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki04.Name = "lblSeireki04"
        Me.lblSeireki04.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki04.TabIndex = 18
        Me.lblSeireki04.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day03
        '
        Me.Day03.Controls.Add(Me.lblGyoji03)
        Me.Day03.Controls.Add(Me.lblRokki03)
        Me.Day03.Controls.Add(Me.lblKyureki03)
        Me.Day03.Controls.Add(Me.lblKyusei03)
        Me.Day03.Controls.Add(Me.lblKanshi03)
        Me.Day03.Controls.Add(Me.lblSeireki03)
        Me.Day03.Location = New System.Drawing.Point(372, 54)
        Me.Day03.Name = "Day03"
        Me.Day03.Size = New System.Drawing.Size(104, 64)
        Me.Day03.TabIndex = 26
        '
        'lblGyoji03
        '
        Me.lblGyoji03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji03.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji03.Name = "lblGyoji03"
        Me.lblGyoji03.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji03.TabIndex = 23
        Me.lblGyoji03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki03
        '
        Me.lblRokki03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki03.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki03.Name = "lblRokki03"
        Me.lblRokki03.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki03.TabIndex = 22
        Me.lblRokki03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki03
        '
        Me.lblKyureki03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki03.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki03.Name = "lblKyureki03"
        Me.lblKyureki03.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki03.TabIndex = 21
        Me.lblKyureki03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei03
        '
        Me.lblKyusei03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyusei03.Location = New System.Drawing.Point(66, 16)
        Me.lblKyusei03.Name = "lblKyusei03"
        Me.lblKyusei03.Size = New System.Drawing.Size(38, 16)
        Me.lblKyusei03.TabIndex = 20
        Me.lblKyusei03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKanshi03
        '
        Me.lblKanshi03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKanshi03.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKanshi03.Location = New System.Drawing.Point(66, 0)
        Me.lblKanshi03.Name = "lblKanshi03"
        Me.lblKanshi03.Size = New System.Drawing.Size(38, 16)
        Me.lblKanshi03.TabIndex = 19
        Me.lblKanshi03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSeireki03
        '
        Me.lblSeireki03.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblSeireki03.Font = New System.Drawing.Font("MS UI Gothic", 22.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSeireki03.Location = New System.Drawing.Point(0, 0)
        Me.lblSeireki03.Name = "lblSeireki03"
        Me.lblSeireki03.Size = New System.Drawing.Size(66, 32)
        Me.lblSeireki03.TabIndex = 18
        Me.lblSeireki03.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Day07
        '
        Me.Day07.Controls.Add(Me.lblGyoji07)
        Me.Day07.Controls.Add(Me.lblRokki07)
        Me.Day07.Controls.Add(Me.lblKyureki07)
        Me.Day07.Controls.Add(Me.lblKyusei07)
        Me.Day07.Controls.Add(Me.lblKanshi07)
        Me.Day07.Controls.Add(Me.lblSeireki07)
        Me.Day07.Location = New System.Drawing.Point(796, 54)
        Me.Day07.Name = "Day07"
        Me.Day07.Size = New System.Drawing.Size(104, 64)
        Me.Day07.TabIndex = 30
        '
        'lblGyoji07
        '
        Me.lblGyoji07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblGyoji07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblGyoji07.Location = New System.Drawing.Point(0, 48)
        Me.lblGyoji07.Name = "lblGyoji07"
        Me.lblGyoji07.Size = New System.Drawing.Size(104, 16)
        Me.lblGyoji07.TabIndex = 23
        Me.lblGyoji07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRokki07
        '
        Me.lblRokki07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblRokki07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblRokki07.Location = New System.Drawing.Point(66, 32)
        Me.lblRokki07.Name = "lblRokki07"
        Me.lblRokki07.Size = New System.Drawing.Size(38, 16)
        Me.lblRokki07.TabIndex = 22
        Me.lblRokki07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyureki07
        '
        Me.lblKyureki07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyureki07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyureki07.Location = New System.Drawing.Point(0, 32)
        Me.lblKyureki07.Name = "lblKyureki07"
        Me.lblKyureki07.Size = New System.Drawing.Size(66, 16)
        Me.lblKyureki07.TabIndex = 21
        Me.lblKyureki07.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblKyusei07
        '
        Me.lblKyusei07.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblKyusei07.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub
End Class
