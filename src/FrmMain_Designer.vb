Partial Class FrmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim Label1 As System.Windows.Forms.Label
        Dim Label10 As System.Windows.Forms.Label
        Dim Label11 As System.Windows.Forms.Label
        Dim Label12 As System.Windows.Forms.Label
        Dim Label13 As System.Windows.Forms.Label
        Dim Label14 As System.Windows.Forms.Label
        Dim Label15 As System.Windows.Forms.Label
        Dim Label2 As System.Windows.Forms.Label
        Dim Label3 As System.Windows.Forms.Label
        Dim Label31 As System.Windows.Forms.Label
        Dim Label32 As System.Windows.Forms.Label
        Dim Label33 As System.Windows.Forms.Label
        Dim Label34 As System.Windows.Forms.Label
        Dim Label35 As System.Windows.Forms.Label
        Dim Label36 As System.Windows.Forms.Label
        Dim Label37 As System.Windows.Forms.Label
        Dim Label4 As System.Windows.Forms.Label
        Dim Label5 As System.Windows.Forms.Label
        Dim Label7 As System.Windows.Forms.Label
        Dim Label8 As System.Windows.Forms.Label
        Dim Label9 As System.Windows.Forms.Label
        Dim lblHikiageYuukouKakudo As System.Windows.Forms.Label
        Dim lblSankouzuFront As System.Windows.Forms.Label
        Dim lblSankouzuSide As System.Windows.Forms.Label
        Dim lblTaniJyuuryou As System.Windows.Forms.Label
        Dim lblWireSyurui As System.Windows.Forms.Label
        Dim ｌｂｌTsutiSyurui As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.gpbPicture = New System.Windows.Forms.GroupBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblh = New System.Windows.Forms.Label
        Me.lbl_b = New System.Windows.Forms.Label
        Me.lbl_B1 = New System.Windows.Forms.Label
        Me.lbl_a = New System.Windows.Forms.Label
        Me.lbl_D = New System.Windows.Forms.Label
        Me.lbl_α = New System.Windows.Forms.Label
        Me.lblθ = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.lbl_i = New System.Windows.Forms.Label
        Me.lbl_c = New System.Windows.Forms.Label
        Me.pbxFront = New System.Windows.Forms.PictureBox
        Me.pbxSide = New System.Windows.Forms.PictureBox
        Me.msp = New System.Windows.Forms.MenuStrip
        Me.ファイルFToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmExit = New System.Windows.Forms.ToolStripMenuItem
        Me.編集EToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAllInputClear = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmStrCut = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrCopy = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmStrPaste = New System.Windows.Forms.ToolStripMenuItem
        Me.ツールTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmTaniTrans = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmSankouRendou = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmTaniTransCalc = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ワイヤロープデータメンテナンスToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmAutoSaveSetting = New System.Windows.Forms.ToolStripMenuItem
        Me.ヘルプHToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJibanSyogen = New System.Windows.Forms.ToolStripMenuItem
        Me.tsmJiyamadoshitsu = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.tsmVersion = New System.Windows.Forms.ToolStripMenuItem
        Me.gpbDoshitsuJyouken = New System.Windows.Forms.GroupBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.cmbDoshitsuKei = New System.Windows.Forms.ComboBox
        Me.lblDoshitsukei = New System.Windows.Forms.Label
        Me.txtTettoNo = New Gslsn08.Win.Forms.TextBox_Cust
        Me.lblTanChiNaibuKaku = New System.Windows.Forms.Label
        Me.txtChiDoshitsu = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.lblTanHoTaniWeight = New System.Windows.Forms.Label
        Me.lblTanHoNaibuKaku = New System.Windows.Forms.Label
        Me.cmbZaishi = New System.Windows.Forms.ComboBox
        Me.txtChiNaibuKaku = New System.Windows.Forms.TextBox
        Me.txtHoTaniWeight = New System.Windows.Forms.TextBox
        Me.txtHoNaibuKaku = New System.Windows.Forms.TextBox
        Me.txtMageOuryoku = New System.Windows.Forms.TextBox
        Me.txtChiTaniWeight = New System.Windows.Forms.TextBox
        Me.lblTanOuryoku = New System.Windows.Forms.Label
        Me.lblTanChiTaniWeight = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblTanN9 = New System.Windows.Forms.Label
        Me.lblTanN5 = New System.Windows.Forms.Label
        Me.lblTanN4 = New System.Windows.Forms.Label
        Me.lblTanN3 = New System.Windows.Forms.Label
        Me.lblTanN2 = New System.Windows.Forms.Label
        Me.lblTanN1 = New System.Windows.Forms.Label
        Me.txtNagasa9 = New System.Windows.Forms.TextBox
        Me.txtKakuI = New System.Windows.Forms.TextBox
        Me.txtKakuθ = New System.Windows.Forms.TextBox
        Me.txtKakuα = New System.Windows.Forms.TextBox
        Me.txtNagasa2 = New System.Windows.Forms.TextBox
        Me.txtNagasa1 = New System.Windows.Forms.TextBox
        Me.lblTanN8 = New System.Windows.Forms.Label
        Me.lblTanN7 = New System.Windows.Forms.Label
        Me.lblTanN6 = New System.Windows.Forms.Label
        Me.txtNagasa8 = New System.Windows.Forms.TextBox
        Me.txtNagasa7 = New System.Windows.Forms.TextBox
        Me.txtNagasa6 = New System.Windows.Forms.TextBox
        Me.gpbMessage = New System.Windows.Forms.GroupBox
        Me.rtxtMessage = New System.Windows.Forms.RichTextBox
        Me.gpbCalc = New System.Windows.Forms.GroupBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnKeisan = New System.Windows.Forms.Button
        Me.cmbWireSyurui = New System.Windows.Forms.ComboBox
        Me.grpBox = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Anzenpar2 = New System.Windows.Forms.TextBox
        Me.Anzenpar4 = New System.Windows.Forms.TextBox
        Me.Anzenpar3 = New System.Windows.Forms.TextBox
        Me.Anzenpar1 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        lblSankouzuFront = New System.Windows.Forms.Label
        lblSankouzuSide = New System.Windows.Forms.Label
        Label4 = New System.Windows.Forms.Label
        Label5 = New System.Windows.Forms.Label
        Label3 = New System.Windows.Forms.Label
        Label32 = New System.Windows.Forms.Label
        Label2 = New System.Windows.Forms.Label
        Label1 = New System.Windows.Forms.Label
        ｌｂｌTsutiSyurui = New System.Windows.Forms.Label
        lblHikiageYuukouKakudo = New System.Windows.Forms.Label
        lblTaniJyuuryou = New System.Windows.Forms.Label
        Label15 = New System.Windows.Forms.Label
        Label13 = New System.Windows.Forms.Label
        Label10 = New System.Windows.Forms.Label
        Label9 = New System.Windows.Forms.Label
        Label8 = New System.Windows.Forms.Label
        Label31 = New System.Windows.Forms.Label
        Label7 = New System.Windows.Forms.Label
        Label14 = New System.Windows.Forms.Label
        Label12 = New System.Windows.Forms.Label
        Label11 = New System.Windows.Forms.Label
        lblWireSyurui = New System.Windows.Forms.Label
        Label33 = New System.Windows.Forms.Label
        Label36 = New System.Windows.Forms.Label
        Label34 = New System.Windows.Forms.Label
        Label37 = New System.Windows.Forms.Label
        Label35 = New System.Windows.Forms.Label
        Me.gpbPicture.SuspendLayout()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.msp.SuspendLayout()
        Me.gpbDoshitsuJyouken.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpbMessage.SuspendLayout()
        Me.gpbCalc.SuspendLayout()
        Me.grpBox.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSankouzuFront
        '
        lblSankouzuFront.AutoSize = True
        lblSankouzuFront.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        lblSankouzuFront.Location = New System.Drawing.Point(8, 17)
        lblSankouzuFront.Name = "lblSankouzuFront"
        lblSankouzuFront.Size = New System.Drawing.Size(47, 12)
        lblSankouzuFront.TabIndex = 13
        lblSankouzuFront.Text = "・正面図"
        '
        'lblSankouzuSide
        '
        lblSankouzuSide.AutoSize = True
        lblSankouzuSide.Location = New System.Drawing.Point(8, 324)
        lblSankouzuSide.Name = "lblSankouzuSide"
        lblSankouzuSide.Size = New System.Drawing.Size(53, 12)
        lblSankouzuSide.TabIndex = 13
        lblSankouzuSide.Text = "・側面図"
        '
        'Label4
        '
        Label4.AutoSize = True
        Label4.Location = New System.Drawing.Point(6, 142)
        Label4.Name = "Label4"
        Label4.Size = New System.Drawing.Size(29, 12)
        Label4.TabIndex = 25
        Label4.Text = "地盤"
        '
        'Label5
        '
        Label5.AutoSize = True
        Label5.Location = New System.Drawing.Point(6, 168)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(131, 12)
        Label5.TabIndex = 27
        Label5.Text = "地山土の土質係数 (K')"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(5, 217)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(185, 12)
        Label3.TabIndex = 17
        Label3.Text = "柵杭材資の許容曲げ応力度 (σc)"
        '
        'Label32
        '
        Label32.AutoSize = True
        Label32.Location = New System.Drawing.Point(5, 20)
        Label32.Name = "Label32"
        Label32.Size = New System.Drawing.Size(53, 12)
        Label32.TabIndex = 16
        Label32.Text = "鉄塔番号"
        '
        'Label2
        '
        Label2.AutoSize = True
        Label2.Location = New System.Drawing.Point(5, 190)
        Label2.Name = "Label2"
        Label2.Size = New System.Drawing.Size(53, 12)
        Label2.TabIndex = 5
        Label2.Text = "柵杭材資"
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Location = New System.Drawing.Point(5, 115)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(149, 12)
        Label1.TabIndex = 4
        Label1.Text = "地山土の単位重量   (γ2)"
        '
        'ｌｂｌTsutiSyurui
        '
        ｌｂｌTsutiSyurui.AutoSize = True
        ｌｂｌTsutiSyurui.Location = New System.Drawing.Point(5, 43)
        ｌｂｌTsutiSyurui.Name = "ｌｂｌTsutiSyurui"
        ｌｂｌTsutiSyurui.Size = New System.Drawing.Size(149, 12)
        ｌｂｌTsutiSyurui.TabIndex = 3
        ｌｂｌTsutiSyurui.Tag = "掘削土の内部摩擦角"
        ｌｂｌTsutiSyurui.Text = "掘削土の内部摩擦角 (φ1)"
        '
        'lblHikiageYuukouKakudo
        '
        lblHikiageYuukouKakudo.AutoSize = True
        lblHikiageYuukouKakudo.Location = New System.Drawing.Point(5, 91)
        lblHikiageYuukouKakudo.Name = "lblHikiageYuukouKakudo"
        lblHikiageYuukouKakudo.Size = New System.Drawing.Size(149, 12)
        lblHikiageYuukouKakudo.TabIndex = 0
        lblHikiageYuukouKakudo.Tag = "地山土の内部摩擦角"
        lblHikiageYuukouKakudo.Text = "地山土の内部摩擦角 (φ2)"
        '
        'lblTaniJyuuryou
        '
        lblTaniJyuuryou.AutoSize = True
        lblTaniJyuuryou.Location = New System.Drawing.Point(5, 67)
        lblTaniJyuuryou.Name = "lblTaniJyuuryou"
        lblTaniJyuuryou.Size = New System.Drawing.Size(149, 12)
        lblTaniJyuuryou.TabIndex = 0
        lblTaniJyuuryou.Text = "掘削土の単位重量   (γ1)"
        '
        'Label15
        '
        Label15.AutoSize = True
        Label15.Location = New System.Drawing.Point(17, 201)
        Label15.Name = "Label15"
        Label15.Size = New System.Drawing.Size(143, 12)
        Label15.TabIndex = 42
        Label15.Text = "控杭径              (b)"
        '
        'Label13
        '
        Label13.AutoSize = True
        Label13.Location = New System.Drawing.Point(17, 95)
        Label13.Name = "Label13"
        Label13.Size = New System.Drawing.Size(143, 24)
        Label13.TabIndex = 40
        Label13.Text = "水平面と積載土面との" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             なす角 (i)"
        '
        'Label10
        '
        Label10.AutoSize = True
        Label10.Location = New System.Drawing.Point(17, 165)
        Label10.Name = "Label10"
        Label10.Size = New System.Drawing.Size(149, 24)
        Label10.TabIndex = 37
        Label10.Text = "水平面と地山面との" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             なす角 (α)"
        '
        'Label9
        '
        Label9.AutoSize = True
        Label9.Location = New System.Drawing.Point(17, 129)
        Label9.Name = "Label9"
        Label9.Size = New System.Drawing.Size(149, 24)
        Label9.TabIndex = 36
        Label9.Text = "水平面と支線ロープとの" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             なす角 (θ)"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Location = New System.Drawing.Point(17, 59)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(143, 24)
        Label8.TabIndex = 35
        Label8.Text = "柵杭頂部から支線取" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & " 付け位置までの距離 (c)"
        '
        'Label31
        '
        Label31.AutoSize = True
        Label31.Location = New System.Drawing.Point(5, 17)
        Label31.Name = "Label31"
        Label31.Size = New System.Drawing.Size(41, 12)
        Label31.TabIndex = 25
        Label31.Text = "側面図"
        '
        'Label7
        '
        Label7.AutoSize = True
        Label7.Location = New System.Drawing.Point(17, 37)
        Label7.Name = "Label7"
        Label7.Size = New System.Drawing.Size(155, 12)
        Label7.TabIndex = 25
        Label7.Text = "柵杭高　　　　      (h)  "
        '
        'Label14
        '
        Label14.AutoSize = True
        Label14.Location = New System.Drawing.Point(17, 83)
        Label14.Name = "Label14"
        Label14.Size = New System.Drawing.Size(149, 12)
        Label14.TabIndex = 41
        Label14.Text = "柵杭間隔            (B1)"
        '
        'Label12
        '
        Label12.AutoSize = True
        Label12.Location = New System.Drawing.Point(17, 60)
        Label12.Name = "Label12"
        Label12.Size = New System.Drawing.Size(143, 12)
        Label12.TabIndex = 39
        Label12.Text = "柵杭径              (a)"
        '
        'Label11
        '
        Label11.AutoSize = True
        Label11.Location = New System.Drawing.Point(17, 37)
        Label11.Name = "Label11"
        Label11.Size = New System.Drawing.Size(143, 12)
        Label11.TabIndex = 38
        Label11.Text = "横木幅              (D)"
        '
        'lblWireSyurui
        '
        lblWireSyurui.AutoSize = True
        lblWireSyurui.Location = New System.Drawing.Point(6, 22)
        lblWireSyurui.Name = "lblWireSyurui"
        lblWireSyurui.Size = New System.Drawing.Size(77, 12)
        lblWireSyurui.TabIndex = 29
        lblWireSyurui.Text = "ワイヤの種類"
        '
        'Label33
        '
        Label33.AutoSize = True
        Label33.Location = New System.Drawing.Point(6, 18)
        Label33.Name = "Label33"
        Label33.Size = New System.Drawing.Size(41, 12)
        Label33.TabIndex = 38
        Label33.Text = "正面図"
        '
        'Label36
        '
        Label36.AutoSize = True
        Label36.Location = New System.Drawing.Point(10, 78)
        Label36.Name = "Label36"
        Label36.Size = New System.Drawing.Size(53, 12)
        Label36.TabIndex = 25
        Label36.Text = "支線設計"
        '
        'Label34
        '
        Label34.AutoSize = True
        Label34.Location = New System.Drawing.Point(10, 30)
        Label34.Name = "Label34"
        Label34.Size = New System.Drawing.Size(233, 12)
        Label34.TabIndex = 25
        Label34.Text = "柵杭材の許容曲げ応力度(支線取付け下部)"
        '
        'Label37
        '
        Label37.AutoSize = True
        Label37.Location = New System.Drawing.Point(10, 102)
        Label37.Name = "Label37"
        Label37.Size = New System.Drawing.Size(29, 12)
        Label37.TabIndex = 25
        Label37.Text = "控杭"
        '
        'Label35
        '
        Label35.AutoSize = True
        Label35.Location = New System.Drawing.Point(10, 54)
        Label35.Name = "Label35"
        Label35.Size = New System.Drawing.Size(233, 12)
        Label35.TabIndex = 25
        Label35.Text = "柵杭材の許容曲げ応力度(支線取付け上部)"
        '
        'gpbPicture
        '
        Me.gpbPicture.Controls.Add(Me.Label19)
        Me.gpbPicture.Controls.Add(Me.Label18)
        Me.gpbPicture.Controls.Add(Me.Label17)
        Me.gpbPicture.Controls.Add(Me.Label27)
        Me.gpbPicture.Controls.Add(Me.Label24)
        Me.gpbPicture.Controls.Add(Me.Label21)
        Me.gpbPicture.Controls.Add(Me.Label20)
        Me.gpbPicture.Controls.Add(Me.Label6)
        Me.gpbPicture.Controls.Add(lblSankouzuFront)
        Me.gpbPicture.Controls.Add(lblSankouzuSide)
        Me.gpbPicture.Controls.Add(Me.lblh)
        Me.gpbPicture.Controls.Add(Me.lbl_b)
        Me.gpbPicture.Controls.Add(Me.lbl_B1)
        Me.gpbPicture.Controls.Add(Me.lbl_a)
        Me.gpbPicture.Controls.Add(Me.lbl_D)
        Me.gpbPicture.Controls.Add(Me.lbl_α)
        Me.gpbPicture.Controls.Add(Me.lblθ)
        Me.gpbPicture.Controls.Add(Me.Label23)
        Me.gpbPicture.Controls.Add(Me.Label28)
        Me.gpbPicture.Controls.Add(Me.Label29)
        Me.gpbPicture.Controls.Add(Me.Label25)
        Me.gpbPicture.Controls.Add(Me.Label26)
        Me.gpbPicture.Controls.Add(Me.Label22)
        Me.gpbPicture.Controls.Add(Me.lbl_i)
        Me.gpbPicture.Controls.Add(Me.lbl_c)
        Me.gpbPicture.Controls.Add(Me.pbxFront)
        Me.gpbPicture.Controls.Add(Me.pbxSide)
        Me.gpbPicture.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbPicture.Location = New System.Drawing.Point(4, 29)
        Me.gpbPicture.Name = "gpbPicture"
        Me.gpbPicture.Size = New System.Drawing.Size(347, 632)
        Me.gpbPicture.TabIndex = 16
        Me.gpbPicture.TabStop = False
        Me.gpbPicture.Text = "参考図"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Window
        Me.Label19.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(77, 572)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(11, 12)
        Me.Label19.TabIndex = 16
        Me.Label19.Text = "D"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Window
        Me.Label18.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(78, 519)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(11, 12)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "C"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Window
        Me.Label17.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(78, 432)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(11, 12)
        Me.Label17.TabIndex = 16
        Me.Label17.Text = "B"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Window
        Me.Label27.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label27.Location = New System.Drawing.Point(196, 508)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 12)
        Me.Label27.TabIndex = 16
        Me.Label27.Text = "G.L"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Window
        Me.Label24.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label24.Location = New System.Drawing.Point(279, 244)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 12)
        Me.Label24.TabIndex = 16
        Me.Label24.Text = "G.L"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Window
        Me.Label21.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(296, 547)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(30, 12)
        Me.Label21.TabIndex = 16
        Me.Label21.Text = "控杭"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Window
        Me.Label20.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(137, 359)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 16)
        Me.Label20.TabIndex = 16
        Me.Label20.Text = "G.L'"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Window
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(80, 365)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 12)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "A"
        '
        'lblh
        '
        Me.lblh.AutoSize = True
        Me.lblh.BackColor = System.Drawing.SystemColors.Window
        Me.lblh.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblh.Location = New System.Drawing.Point(14, 454)
        Me.lblh.Name = "lblh"
        Me.lblh.Size = New System.Drawing.Size(23, 12)
        Me.lblh.TabIndex = 0
        Me.lblh.Text = "h ="
        '
        'lbl_b
        '
        Me.lbl_b.AutoSize = True
        Me.lbl_b.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_b.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_b.Location = New System.Drawing.Point(289, 593)
        Me.lbl_b.Name = "lbl_b"
        Me.lbl_b.Size = New System.Drawing.Size(11, 12)
        Me.lbl_b.TabIndex = 0
        Me.lbl_b.Text = "b"
        '
        'lbl_B1
        '
        Me.lbl_B1.AutoSize = True
        Me.lbl_B1.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_B1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_B1.Location = New System.Drawing.Point(143, 292)
        Me.lbl_B1.Name = "lbl_B1"
        Me.lbl_B1.Size = New System.Drawing.Size(17, 12)
        Me.lbl_B1.TabIndex = 0
        Me.lbl_B1.Text = "B1"
        '
        'lbl_a
        '
        Me.lbl_a.AutoSize = True
        Me.lbl_a.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_a.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_a.Location = New System.Drawing.Point(136, 123)
        Me.lbl_a.Name = "lbl_a"
        Me.lbl_a.Size = New System.Drawing.Size(11, 12)
        Me.lbl_a.TabIndex = 0
        Me.lbl_a.Text = "a"
        '
        'lbl_D
        '
        Me.lbl_D.AutoSize = True
        Me.lbl_D.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_D.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_D.Location = New System.Drawing.Point(156, 77)
        Me.lbl_D.Name = "lbl_D"
        Me.lbl_D.Size = New System.Drawing.Size(11, 12)
        Me.lbl_D.TabIndex = 0
        Me.lbl_D.Text = "D"
        '
        'lbl_α
        '
        Me.lbl_α.AutoSize = True
        Me.lbl_α.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_α.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_α.Location = New System.Drawing.Point(227, 523)
        Me.lbl_α.Name = "lbl_α"
        Me.lbl_α.Size = New System.Drawing.Size(17, 12)
        Me.lbl_α.TabIndex = 0
        Me.lbl_α.Text = "α"
        '
        'lblθ
        '
        Me.lblθ.AutoSize = True
        Me.lblθ.BackColor = System.Drawing.SystemColors.Window
        Me.lblθ.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblθ.Location = New System.Drawing.Point(147, 449)
        Me.lblθ.Name = "lblθ"
        Me.lblθ.Size = New System.Drawing.Size(17, 12)
        Me.lblθ.TabIndex = 0
        Me.lblθ.Text = "θ"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.SystemColors.Window
        Me.Label23.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(278, 86)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 12)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "横木"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.SystemColors.Window
        Me.Label28.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label28.Location = New System.Drawing.Point(23, 593)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(65, 12)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "G.L:地山面"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.SystemColors.Window
        Me.Label29.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label29.Location = New System.Drawing.Point(117, 593)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(83, 12)
        Me.Label29.TabIndex = 0
        Me.Label29.Text = "G.L':積載土面"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.SystemColors.Window
        Me.Label25.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(234, 458)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(65, 12)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "支線ロープ"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.SystemColors.Window
        Me.Label26.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label26.Location = New System.Drawing.Point(112, 550)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "柵杭"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.SystemColors.Window
        Me.Label22.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(153, 219)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 12)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "柵杭"
        '
        'lbl_i
        '
        Me.lbl_i.AutoSize = True
        Me.lbl_i.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_i.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_i.Location = New System.Drawing.Point(198, 375)
        Me.lbl_i.Name = "lbl_i"
        Me.lbl_i.Size = New System.Drawing.Size(23, 12)
        Me.lbl_i.TabIndex = 0
        Me.lbl_i.Text = "i ="
        '
        'lbl_c
        '
        Me.lbl_c.AutoSize = True
        Me.lbl_c.BackColor = System.Drawing.SystemColors.Window
        Me.lbl_c.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lbl_c.Location = New System.Drawing.Point(38, 410)
        Me.lbl_c.Name = "lbl_c"
        Me.lbl_c.Size = New System.Drawing.Size(23, 12)
        Me.lbl_c.TabIndex = 0
        Me.lbl_c.Text = "c ="
        '
        'pbxFront
        '
        Me.pbxFront.BackColor = System.Drawing.Color.White
        Me.pbxFront.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbxFront.Image = My.Resources.Resources.正面
        Me.pbxFront.InitialImage = Nothing
        Me.pbxFront.Location = New System.Drawing.Point(11, 30)
        Me.pbxFront.Name = "pbxFront"
        Me.pbxFront.Size = New System.Drawing.Size(330, 291)
        Me.pbxFront.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxFront.TabIndex = 14
        Me.pbxFront.TabStop = False
        '
        'pbxSide
        '
        Me.pbxSide.BackColor = System.Drawing.Color.White
        Me.pbxSide.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbxSide.Image = My.Resources.Resources.側面
        Me.pbxSide.InitialImage = CType(resources.GetObject("pbxSide.InitialImage"), System.Drawing.Image)
        Me.pbxSide.Location = New System.Drawing.Point(11, 339)
        Me.pbxSide.Name = "pbxSide"
        Me.pbxSide.Size = New System.Drawing.Size(330, 291)
        Me.pbxSide.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.pbxSide.TabIndex = 15
        Me.pbxSide.TabStop = False
        '
        'msp
        '
        Me.msp.AutoSize = False
        Me.msp.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.msp.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.msp.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ファイルFToolStripMenuItem, Me.編集EToolStripMenuItem, Me.ツールTToolStripMenuItem, Me.ヘルプHToolStripMenuItem})
        Me.msp.Location = New System.Drawing.Point(0, 0)
        Me.msp.Name = "msp"
        Me.msp.Padding = New System.Windows.Forms.Padding(6, 1, 0, 2)
        Me.msp.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.msp.Size = New System.Drawing.Size(994, 20)
        Me.msp.TabIndex = 23
        Me.msp.Text = "MenuStrip1"
        '
        'ファイルFToolStripMenuItem
        '
        Me.ファイルFToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmCalc, Me.ToolStripSeparator7, Me.tsmExit})
        Me.ファイルFToolStripMenuItem.Name = "ファイルFToolStripMenuItem"
        Me.ファイルFToolStripMenuItem.Size = New System.Drawing.Size(66, 17)
        Me.ファイルFToolStripMenuItem.Text = "ファイル(&F)"
        '
        'tsmCalc
        '
        Me.tsmCalc.Name = "tsmCalc"
        Me.tsmCalc.Size = New System.Drawing.Size(118, 22)
        Me.tsmCalc.Text = "計算開始"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(115, 6)
        '
        'tsmExit
        '
        Me.tsmExit.Name = "tsmExit"
        Me.tsmExit.Size = New System.Drawing.Size(118, 22)
        Me.tsmExit.Text = "終了(&X)"
        '
        '編集EToolStripMenuItem
        '
        Me.編集EToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmAllInputClear, Me.toolStripSeparator3, Me.tsmStrCut, Me.tsmStrCopy, Me.tsmStrPaste})
        Me.編集EToolStripMenuItem.Name = "編集EToolStripMenuItem"
        Me.編集EToolStripMenuItem.Size = New System.Drawing.Size(56, 17)
        Me.編集EToolStripMenuItem.Text = "編集(&E)"
        '
        'tsmAllInputClear
        '
        Me.tsmAllInputClear.Name = "tsmAllInputClear"
        Me.tsmAllInputClear.Size = New System.Drawing.Size(170, 22)
        Me.tsmAllInputClear.Text = "全ての入力値をクリア"
        '
        'toolStripSeparator3
        '
        Me.toolStripSeparator3.Name = "toolStripSeparator3"
        Me.toolStripSeparator3.Size = New System.Drawing.Size(167, 6)
        '
        'tsmStrCut
        '
        Me.tsmStrCut.Image = CType(resources.GetObject("tsmStrCut.Image"), System.Drawing.Image)
        Me.tsmStrCut.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCut.Name = "tsmStrCut"
        Me.tsmStrCut.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.tsmStrCut.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCut.Text = "切り取り(&T)"
        '
        'tsmStrCopy
        '
        Me.tsmStrCopy.Image = CType(resources.GetObject("tsmStrCopy.Image"), System.Drawing.Image)
        Me.tsmStrCopy.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrCopy.Name = "tsmStrCopy"
        Me.tsmStrCopy.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.tsmStrCopy.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrCopy.Text = "コピー(&C)"
        '
        'tsmStrPaste
        '
        Me.tsmStrPaste.Image = CType(resources.GetObject("tsmStrPaste.Image"), System.Drawing.Image)
        Me.tsmStrPaste.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsmStrPaste.Name = "tsmStrPaste"
        Me.tsmStrPaste.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.tsmStrPaste.Size = New System.Drawing.Size(170, 22)
        Me.tsmStrPaste.Text = "貼り付け(&P)"
        '
        'ツールTToolStripMenuItem
        '
        Me.ツールTToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmTaniTrans, Me.tsmSankouRendou, Me.ToolStripSeparator1, Me.tsmTaniTransCalc, Me.ToolStripSeparator6, Me.ワイヤロープデータメンテナンスToolStripMenuItem, Me.ToolStripSeparator2, Me.tsmSaveSetting, Me.tsmAutoSaveSetting})
        Me.ツールTToolStripMenuItem.Name = "ツールTToolStripMenuItem"
        Me.ツールTToolStripMenuItem.Size = New System.Drawing.Size(61, 17)
        Me.ツールTToolStripMenuItem.Text = "ツール(&T)"
        '
        'tsmTaniTrans
        '
        Me.tsmTaniTrans.Name = "tsmTaniTrans"
        Me.tsmTaniTrans.Size = New System.Drawing.Size(214, 22)
        Me.tsmTaniTrans.Text = "[kgf] ⇒ [kN]"
        '
        'tsmSankouRendou
        '
        Me.tsmSankouRendou.Checked = True
        Me.tsmSankouRendou.CheckOnClick = True
        Me.tsmSankouRendou.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmSankouRendou.Name = "tsmSankouRendou"
        Me.tsmSankouRendou.Size = New System.Drawing.Size(214, 22)
        Me.tsmSankouRendou.Text = "参考値連動"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(211, 6)
        '
        'tsmTaniTransCalc
        '
        Me.tsmTaniTransCalc.Name = "tsmTaniTransCalc"
        Me.tsmTaniTransCalc.Size = New System.Drawing.Size(214, 22)
        Me.tsmTaniTransCalc.Text = "単位変換電卓"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(211, 6)
        '
        'ワイヤロープデータメンテナンスToolStripMenuItem
        '
        Me.ワイヤロープデータメンテナンスToolStripMenuItem.Name = "ワイヤロープデータメンテナンスToolStripMenuItem"
        Me.ワイヤロープデータメンテナンスToolStripMenuItem.Size = New System.Drawing.Size(214, 22)
        Me.ワイヤロープデータメンテナンスToolStripMenuItem.Text = "ワイヤ・ロープデータメンテナンス"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(211, 6)
        '
        'tsmSaveSetting
        '
        Me.tsmSaveSetting.Name = "tsmSaveSetting"
        Me.tsmSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tsmSaveSetting.Text = "設定の保存"
        '
        'tsmAutoSaveSetting
        '
        Me.tsmAutoSaveSetting.Checked = True
        Me.tsmAutoSaveSetting.CheckOnClick = True
        Me.tsmAutoSaveSetting.CheckState = System.Windows.Forms.CheckState.Checked
        Me.tsmAutoSaveSetting.Name = "tsmAutoSaveSetting"
        Me.tsmAutoSaveSetting.Size = New System.Drawing.Size(214, 22)
        Me.tsmAutoSaveSetting.Text = "設定の自動保存"
        '
        'ヘルプHToolStripMenuItem
        '
        Me.ヘルプHToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsmJibanSyogen, Me.tsmJiyamadoshitsu, Me.toolStripSeparator5, Me.tsmVersion})
        Me.ヘルプHToolStripMenuItem.Name = "ヘルプHToolStripMenuItem"
        Me.ヘルプHToolStripMenuItem.Size = New System.Drawing.Size(62, 17)
        Me.ヘルプHToolStripMenuItem.Text = "ヘルプ(&H)"
        '
        'tsmJibanSyogen
        '
        Me.tsmJibanSyogen.Name = "tsmJibanSyogen"
        Me.tsmJibanSyogen.Size = New System.Drawing.Size(224, 22)
        Me.tsmJibanSyogen.Text = "木材許容応力度一覧"
        '
        'tsmJiyamadoshitsu
        '
        Me.tsmJiyamadoshitsu.Name = "tsmJiyamadoshitsu"
        Me.tsmJiyamadoshitsu.Size = New System.Drawing.Size(224, 22)
        Me.tsmJiyamadoshitsu.Text = "地山土の土質係数参考値一覧"
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(221, 6)
        '
        'tsmVersion
        '
        Me.tsmVersion.Name = "tsmVersion"
        Me.tsmVersion.Size = New System.Drawing.Size(224, 22)
        Me.tsmVersion.Text = "バージョン情報(&A)..."
        '
        'gpbDoshitsuJyouken
        '
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label41)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label40)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label30)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label16)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.cmbDoshitsuKei)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblDoshitsukei)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtTettoNo)
        Me.gpbDoshitsuJyouken.Controls.Add(Label4)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTanChiNaibuKaku)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtChiDoshitsu)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label39)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.Label38)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTanHoTaniWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTanHoNaibuKaku)
        Me.gpbDoshitsuJyouken.Controls.Add(Label5)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.cmbZaishi)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtChiNaibuKaku)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtHoTaniWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtHoNaibuKaku)
        Me.gpbDoshitsuJyouken.Controls.Add(Label3)
        Me.gpbDoshitsuJyouken.Controls.Add(Label32)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtMageOuryoku)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.txtChiTaniWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTanOuryoku)
        Me.gpbDoshitsuJyouken.Controls.Add(Me.lblTanChiTaniWeight)
        Me.gpbDoshitsuJyouken.Controls.Add(Label2)
        Me.gpbDoshitsuJyouken.Controls.Add(Label1)
        Me.gpbDoshitsuJyouken.Controls.Add(ｌｂｌTsutiSyurui)
        Me.gpbDoshitsuJyouken.Controls.Add(lblHikiageYuukouKakudo)
        Me.gpbDoshitsuJyouken.Controls.Add(lblTaniJyuuryou)
        Me.gpbDoshitsuJyouken.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbDoshitsuJyouken.Location = New System.Drawing.Point(356, 70)
        Me.gpbDoshitsuJyouken.Name = "gpbDoshitsuJyouken"
        Me.gpbDoshitsuJyouken.Size = New System.Drawing.Size(325, 243)
        Me.gpbDoshitsuJyouken.TabIndex = 1
        Me.gpbDoshitsuJyouken.TabStop = False
        Me.gpbDoshitsuJyouken.Text = "設計条件(1)"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.Location = New System.Drawing.Point(300, 213)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(10, 9)
        Me.Label41.TabIndex = 54
        Me.Label41.Text = "2"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.Location = New System.Drawing.Point(298, 165)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(10, 9)
        Me.Label40.TabIndex = 54
        Me.Label40.Text = "4"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label30.Location = New System.Drawing.Point(240, 166)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(11, 11)
        Me.Label30.TabIndex = 28
        Me.Label30.Text = "6"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(213, 169)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "×10"
        '
        'cmbDoshitsuKei
        '
        Me.cmbDoshitsuKei.FormattingEnabled = True
        Me.cmbDoshitsuKei.Location = New System.Drawing.Point(45, 139)
        Me.cmbDoshitsuKei.Name = "cmbDoshitsuKei"
        Me.cmbDoshitsuKei.Size = New System.Drawing.Size(208, 20)
        Me.cmbDoshitsuKei.TabIndex = 5
        Me.cmbDoshitsuKei.Tag = "地盤"
        '
        'lblDoshitsukei
        '
        Me.lblDoshitsukei.Location = New System.Drawing.Point(251, 169)
        Me.lblDoshitsukei.Name = "lblDoshitsukei"
        Me.lblDoshitsukei.Size = New System.Drawing.Size(69, 12)
        Me.lblDoshitsukei.TabIndex = 62
        Me.lblDoshitsukei.Text = "[kg/m  ]"
        Me.lblDoshitsukei.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtTettoNo
        '
        Me.txtTettoNo.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.txtTettoNo.Location = New System.Drawing.Point(181, 19)
        Me.txtTettoNo.MaxLength = 6
        Me.txtTettoNo.Memo = Nothing
        Me.txtTettoNo.Name = "txtTettoNo"
        Me.txtTettoNo.Name2 = Nothing
        Me.txtTettoNo.Size = New System.Drawing.Size(72, 19)
        Me.txtTettoNo.TabIndex = 0
        Me.txtTettoNo.Tag = "鉄塔番号"
        Me.txtTettoNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTanChiNaibuKaku
        '
        Me.lblTanChiNaibuKaku.Location = New System.Drawing.Point(255, 93)
        Me.lblTanChiNaibuKaku.Name = "lblTanChiNaibuKaku"
        Me.lblTanChiNaibuKaku.Size = New System.Drawing.Size(62, 12)
        Me.lblTanChiNaibuKaku.TabIndex = 24
        Me.lblTanChiNaibuKaku.Text = "  [  °]"
        Me.lblTanChiNaibuKaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtChiDoshitsu
        '
        Me.txtChiDoshitsu.Location = New System.Drawing.Point(135, 165)
        Me.txtChiDoshitsu.MaxLength = 5
        Me.txtChiDoshitsu.Name = "txtChiDoshitsu"
        Me.txtChiDoshitsu.Size = New System.Drawing.Size(72, 19)
        Me.txtChiDoshitsu.TabIndex = 6
        Me.txtChiDoshitsu.Tag = "地山土の土質係数"
        Me.txtChiDoshitsu.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.Location = New System.Drawing.Point(300, 65)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(10, 9)
        Me.Label39.TabIndex = 54
        Me.Label39.Text = "3"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("ＭＳ ゴシック", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label38.Location = New System.Drawing.Point(298, 113)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(10, 9)
        Me.Label38.TabIndex = 54
        Me.Label38.Text = "3"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblTanHoTaniWeight
        '
        Me.lblTanHoTaniWeight.Location = New System.Drawing.Point(259, 69)
        Me.lblTanHoTaniWeight.Name = "lblTanHoTaniWeight"
        Me.lblTanHoTaniWeight.Size = New System.Drawing.Size(63, 12)
        Me.lblTanHoTaniWeight.TabIndex = 23
        Me.lblTanHoTaniWeight.Text = " [t/m  ]"
        Me.lblTanHoTaniWeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanHoNaibuKaku
        '
        Me.lblTanHoNaibuKaku.Location = New System.Drawing.Point(255, 45)
        Me.lblTanHoNaibuKaku.Name = "lblTanHoNaibuKaku"
        Me.lblTanHoNaibuKaku.Size = New System.Drawing.Size(62, 12)
        Me.lblTanHoNaibuKaku.TabIndex = 22
        Me.lblTanHoNaibuKaku.Text = "  [  °]"
        Me.lblTanHoNaibuKaku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmbZaishi
        '
        Me.cmbZaishi.FormattingEnabled = True
        Me.cmbZaishi.Location = New System.Drawing.Point(108, 189)
        Me.cmbZaishi.Name = "cmbZaishi"
        Me.cmbZaishi.Size = New System.Drawing.Size(145, 20)
        Me.cmbZaishi.TabIndex = 7
        Me.cmbZaishi.Tag = "柵杭材資"
        '
        'txtChiNaibuKaku
        '
        Me.txtChiNaibuKaku.Location = New System.Drawing.Point(181, 90)
        Me.txtChiNaibuKaku.MaxLength = 2
        Me.txtChiNaibuKaku.Name = "txtChiNaibuKaku"
        Me.txtChiNaibuKaku.Size = New System.Drawing.Size(72, 19)
        Me.txtChiNaibuKaku.TabIndex = 3
        Me.txtChiNaibuKaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHoTaniWeight
        '
        Me.txtHoTaniWeight.Location = New System.Drawing.Point(181, 66)
        Me.txtHoTaniWeight.MaxLength = 5
        Me.txtHoTaniWeight.Name = "txtHoTaniWeight"
        Me.txtHoTaniWeight.Size = New System.Drawing.Size(72, 19)
        Me.txtHoTaniWeight.TabIndex = 2
        Me.txtHoTaniWeight.Tag = "掘削土の単位重量"
        Me.txtHoTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtHoNaibuKaku
        '
        Me.txtHoNaibuKaku.Location = New System.Drawing.Point(181, 42)
        Me.txtHoNaibuKaku.MaxLength = 2
        Me.txtHoNaibuKaku.Name = "txtHoNaibuKaku"
        Me.txtHoNaibuKaku.Size = New System.Drawing.Size(72, 19)
        Me.txtHoNaibuKaku.TabIndex = 1
        Me.txtHoNaibuKaku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMageOuryoku
        '
        Me.txtMageOuryoku.BackColor = System.Drawing.SystemColors.Window
        Me.txtMageOuryoku.Location = New System.Drawing.Point(190, 214)
        Me.txtMageOuryoku.MaxLength = 5
        Me.txtMageOuryoku.Name = "txtMageOuryoku"
        Me.txtMageOuryoku.Size = New System.Drawing.Size(67, 19)
        Me.txtMageOuryoku.TabIndex = 8
        Me.txtMageOuryoku.Tag = "柵杭材資の許容曲げ応力度"
        Me.txtMageOuryoku.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChiTaniWeight
        '
        Me.txtChiTaniWeight.Location = New System.Drawing.Point(181, 114)
        Me.txtChiTaniWeight.MaxLength = 5
        Me.txtChiTaniWeight.Name = "txtChiTaniWeight"
        Me.txtChiTaniWeight.Size = New System.Drawing.Size(72, 19)
        Me.txtChiTaniWeight.TabIndex = 4
        Me.txtChiTaniWeight.Tag = "地山土の単位重量"
        Me.txtChiTaniWeight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTanOuryoku
        '
        Me.lblTanOuryoku.Location = New System.Drawing.Point(254, 217)
        Me.lblTanOuryoku.Name = "lblTanOuryoku"
        Me.lblTanOuryoku.Size = New System.Drawing.Size(69, 12)
        Me.lblTanOuryoku.TabIndex = 8
        Me.lblTanOuryoku.Text = "[kg/cm  ]"
        Me.lblTanOuryoku.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanChiTaniWeight
        '
        Me.lblTanChiTaniWeight.Location = New System.Drawing.Point(259, 117)
        Me.lblTanChiTaniWeight.Name = "lblTanChiTaniWeight"
        Me.lblTanChiTaniWeight.Size = New System.Drawing.Size(61, 12)
        Me.lblTanChiTaniWeight.TabIndex = 7
        Me.lblTanChiTaniWeight.Text = "[t/m  ]"
        Me.lblTanChiTaniWeight.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblTanN9)
        Me.GroupBox1.Controls.Add(Me.lblTanN5)
        Me.GroupBox1.Controls.Add(Me.lblTanN4)
        Me.GroupBox1.Controls.Add(Me.lblTanN3)
        Me.GroupBox1.Controls.Add(Me.lblTanN2)
        Me.GroupBox1.Controls.Add(Me.lblTanN1)
        Me.GroupBox1.Controls.Add(Me.txtNagasa9)
        Me.GroupBox1.Controls.Add(Me.txtKakuI)
        Me.GroupBox1.Controls.Add(Me.txtKakuθ)
        Me.GroupBox1.Controls.Add(Me.txtKakuα)
        Me.GroupBox1.Controls.Add(Label15)
        Me.GroupBox1.Controls.Add(Label13)
        Me.GroupBox1.Controls.Add(Label10)
        Me.GroupBox1.Controls.Add(Label9)
        Me.GroupBox1.Controls.Add(Label8)
        Me.GroupBox1.Controls.Add(Me.txtNagasa2)
        Me.GroupBox1.Controls.Add(Me.txtNagasa1)
        Me.GroupBox1.Controls.Add(Label31)
        Me.GroupBox1.Controls.Add(Label7)
        Me.GroupBox1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(356, 321)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(325, 229)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "設計条件(2)"
        '
        'lblTanN9
        '
        Me.lblTanN9.AutoSize = True
        Me.lblTanN9.Location = New System.Drawing.Point(275, 201)
        Me.lblTanN9.Name = "lblTanN9"
        Me.lblTanN9.Size = New System.Drawing.Size(29, 12)
        Me.lblTanN9.TabIndex = 60
        Me.lblTanN9.Text = "[cm]"
        Me.lblTanN9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanN5
        '
        Me.lblTanN5.AutoSize = True
        Me.lblTanN5.Location = New System.Drawing.Point(278, 171)
        Me.lblTanN5.Name = "lblTanN5"
        Me.lblTanN5.Size = New System.Drawing.Size(29, 12)
        Me.lblTanN5.TabIndex = 56
        Me.lblTanN5.Text = "[°]"
        Me.lblTanN5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanN4
        '
        Me.lblTanN4.AutoSize = True
        Me.lblTanN4.Location = New System.Drawing.Point(278, 135)
        Me.lblTanN4.Name = "lblTanN4"
        Me.lblTanN4.Size = New System.Drawing.Size(29, 12)
        Me.lblTanN4.TabIndex = 55
        Me.lblTanN4.Text = "[°]"
        Me.lblTanN4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanN3
        '
        Me.lblTanN3.AutoSize = True
        Me.lblTanN3.Location = New System.Drawing.Point(278, 101)
        Me.lblTanN3.Name = "lblTanN3"
        Me.lblTanN3.Size = New System.Drawing.Size(29, 12)
        Me.lblTanN3.TabIndex = 53
        Me.lblTanN3.Text = "[°]"
        Me.lblTanN3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanN2
        '
        Me.lblTanN2.AutoSize = True
        Me.lblTanN2.Location = New System.Drawing.Point(284, 65)
        Me.lblTanN2.Name = "lblTanN2"
        Me.lblTanN2.Size = New System.Drawing.Size(23, 12)
        Me.lblTanN2.TabIndex = 52
        Me.lblTanN2.Text = "[m]"
        Me.lblTanN2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanN1
        '
        Me.lblTanN1.AutoSize = True
        Me.lblTanN1.Location = New System.Drawing.Point(284, 37)
        Me.lblTanN1.Name = "lblTanN1"
        Me.lblTanN1.Size = New System.Drawing.Size(23, 12)
        Me.lblTanN1.TabIndex = 51
        Me.lblTanN1.Text = "[m]"
        Me.lblTanN1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNagasa9
        '
        Me.txtNagasa9.Location = New System.Drawing.Point(181, 198)
        Me.txtNagasa9.MaxLength = 4
        Me.txtNagasa9.Name = "txtNagasa9"
        Me.txtNagasa9.Size = New System.Drawing.Size(72, 19)
        Me.txtNagasa9.TabIndex = 5
        Me.txtNagasa9.Tag = "控杭径"
        Me.txtNagasa9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKakuI
        '
        Me.txtKakuI.Location = New System.Drawing.Point(181, 98)
        Me.txtKakuI.MaxLength = 2
        Me.txtKakuI.Name = "txtKakuI"
        Me.txtKakuI.Size = New System.Drawing.Size(72, 19)
        Me.txtKakuI.TabIndex = 2
        Me.txtKakuI.Tag = "水平面と積載土面とのなす角"
        Me.txtKakuI.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKakuθ
        '
        Me.txtKakuθ.Location = New System.Drawing.Point(181, 132)
        Me.txtKakuθ.MaxLength = 2
        Me.txtKakuθ.Name = "txtKakuθ"
        Me.txtKakuθ.Size = New System.Drawing.Size(72, 19)
        Me.txtKakuθ.TabIndex = 3
        Me.txtKakuθ.Tag = "水平面と支線ロープとのなす角"
        Me.txtKakuθ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtKakuα
        '
        Me.txtKakuα.Location = New System.Drawing.Point(181, 168)
        Me.txtKakuα.MaxLength = 4
        Me.txtKakuα.Name = "txtKakuα"
        Me.txtKakuα.Size = New System.Drawing.Size(72, 19)
        Me.txtKakuα.TabIndex = 4
        Me.txtKakuα.Tag = "水平面と地山面とのなす角"
        Me.txtKakuα.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNagasa2
        '
        Me.txtNagasa2.Location = New System.Drawing.Point(181, 62)
        Me.txtNagasa2.MaxLength = 3
        Me.txtNagasa2.Name = "txtNagasa2"
        Me.txtNagasa2.Size = New System.Drawing.Size(72, 19)
        Me.txtNagasa2.TabIndex = 1
        Me.txtNagasa2.Tag = "柵杭頂部から支線取付け位置までの距離"
        Me.txtNagasa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNagasa1
        '
        Me.txtNagasa1.Location = New System.Drawing.Point(181, 34)
        Me.txtNagasa1.MaxLength = 3
        Me.txtNagasa1.Name = "txtNagasa1"
        Me.txtNagasa1.Size = New System.Drawing.Size(72, 19)
        Me.txtNagasa1.TabIndex = 0
        Me.txtNagasa1.Tag = "柵杭高"
        Me.txtNagasa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblTanN8
        '
        Me.lblTanN8.AutoSize = True
        Me.lblTanN8.Location = New System.Drawing.Point(280, 83)
        Me.lblTanN8.Name = "lblTanN8"
        Me.lblTanN8.Size = New System.Drawing.Size(23, 12)
        Me.lblTanN8.TabIndex = 58
        Me.lblTanN8.Text = "[m]"
        Me.lblTanN8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanN7
        '
        Me.lblTanN7.AutoSize = True
        Me.lblTanN7.Location = New System.Drawing.Point(274, 60)
        Me.lblTanN7.Name = "lblTanN7"
        Me.lblTanN7.Size = New System.Drawing.Size(29, 12)
        Me.lblTanN7.TabIndex = 57
        Me.lblTanN7.Text = "[cm]"
        Me.lblTanN7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblTanN6
        '
        Me.lblTanN6.AutoSize = True
        Me.lblTanN6.Location = New System.Drawing.Point(274, 37)
        Me.lblTanN6.Name = "lblTanN6"
        Me.lblTanN6.Size = New System.Drawing.Size(29, 12)
        Me.lblTanN6.TabIndex = 54
        Me.lblTanN6.Text = "[cm]"
        Me.lblTanN6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtNagasa8
        '
        Me.txtNagasa8.Location = New System.Drawing.Point(184, 80)
        Me.txtNagasa8.MaxLength = 4
        Me.txtNagasa8.Name = "txtNagasa8"
        Me.txtNagasa8.Size = New System.Drawing.Size(72, 19)
        Me.txtNagasa8.TabIndex = 2
        Me.txtNagasa8.Tag = "柵杭間隔"
        Me.txtNagasa8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNagasa7
        '
        Me.txtNagasa7.Location = New System.Drawing.Point(184, 57)
        Me.txtNagasa7.MaxLength = 4
        Me.txtNagasa7.Name = "txtNagasa7"
        Me.txtNagasa7.Size = New System.Drawing.Size(72, 19)
        Me.txtNagasa7.TabIndex = 1
        Me.txtNagasa7.Tag = "柵杭径"
        Me.txtNagasa7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtNagasa6
        '
        Me.txtNagasa6.Location = New System.Drawing.Point(184, 34)
        Me.txtNagasa6.MaxLength = 4
        Me.txtNagasa6.Name = "txtNagasa6"
        Me.txtNagasa6.Size = New System.Drawing.Size(72, 19)
        Me.txtNagasa6.TabIndex = 0
        Me.txtNagasa6.Tag = "横木幅"
        Me.txtNagasa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'gpbMessage
        '
        Me.gpbMessage.Controls.Add(Me.rtxtMessage)
        Me.gpbMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbMessage.Location = New System.Drawing.Point(687, 29)
        Me.gpbMessage.Name = "gpbMessage"
        Me.gpbMessage.Size = New System.Drawing.Size(297, 331)
        Me.gpbMessage.TabIndex = 26
        Me.gpbMessage.TabStop = False
        Me.gpbMessage.Text = "メッセージ"
        '
        'rtxtMessage
        '
        Me.rtxtMessage.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(251, Byte), Integer), CType(CType(223, Byte), Integer))
        Me.rtxtMessage.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.rtxtMessage.ForeColor = System.Drawing.Color.Black
        Me.rtxtMessage.Location = New System.Drawing.Point(7, 21)
        Me.rtxtMessage.Name = "rtxtMessage"
        Me.rtxtMessage.ReadOnly = True
        Me.rtxtMessage.Size = New System.Drawing.Size(284, 299)
        Me.rtxtMessage.TabIndex = 59
        Me.rtxtMessage.TabStop = False
        Me.rtxtMessage.Text = ""
        '
        'gpbCalc
        '
        Me.gpbCalc.Controls.Add(Me.btnExit)
        Me.gpbCalc.Controls.Add(Me.btnKeisan)
        Me.gpbCalc.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.gpbCalc.Location = New System.Drawing.Point(687, 619)
        Me.gpbCalc.Name = "gpbCalc"
        Me.gpbCalc.Size = New System.Drawing.Size(304, 40)
        Me.gpbCalc.TabIndex = 6
        Me.gpbCalc.TabStop = False
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(202, 12)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "終了"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'btnKeisan
        '
        Me.btnKeisan.Location = New System.Drawing.Point(120, 12)
        Me.btnKeisan.Name = "btnKeisan"
        Me.btnKeisan.Size = New System.Drawing.Size(75, 23)
        Me.btnKeisan.TabIndex = 0
        Me.btnKeisan.Text = "計算"
        Me.btnKeisan.UseVisualStyleBackColor = True
        '
        'cmbWireSyurui
        '
        Me.cmbWireSyurui.FormattingEnabled = True
        Me.cmbWireSyurui.Location = New System.Drawing.Point(86, 18)
        Me.cmbWireSyurui.Name = "cmbWireSyurui"
        Me.cmbWireSyurui.Size = New System.Drawing.Size(210, 20)
        Me.cmbWireSyurui.TabIndex = 0
        Me.cmbWireSyurui.Tag = "ワイヤの種類"
        '
        'grpBox
        '
        Me.grpBox.Controls.Add(lblWireSyurui)
        Me.grpBox.Controls.Add(Me.cmbWireSyurui)
        Me.grpBox.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.grpBox.Location = New System.Drawing.Point(684, 368)
        Me.grpBox.Name = "grpBox"
        Me.grpBox.Size = New System.Drawing.Size(300, 50)
        Me.grpBox.TabIndex = 4
        Me.grpBox.TabStop = False
        Me.grpBox.Text = "ワイヤ情報"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.rdoKn)
        Me.GroupBox2.Controls.Add(Me.rdoKgf)
        Me.GroupBox2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(353, 29)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(328, 35)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "入力単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.ForeColor = System.Drawing.Color.Blue
        Me.rdoKn.Location = New System.Drawing.Point(18, 15)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.Text = MSGKN
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.ForeColor = System.Drawing.Color.Blue
        Me.rdoKgf.Location = New System.Drawing.Point(184, 15)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.Text = MSGKGF
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Label33)
        Me.GroupBox3.Controls.Add(Label11)
        Me.GroupBox3.Controls.Add(Me.lblTanN8)
        Me.GroupBox3.Controls.Add(Label12)
        Me.GroupBox3.Controls.Add(Me.lblTanN7)
        Me.GroupBox3.Controls.Add(Label14)
        Me.GroupBox3.Controls.Add(Me.txtNagasa6)
        Me.GroupBox3.Controls.Add(Me.txtNagasa7)
        Me.GroupBox3.Controls.Add(Me.lblTanN6)
        Me.GroupBox3.Controls.Add(Me.txtNagasa8)
        Me.GroupBox3.Location = New System.Drawing.Point(356, 554)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(325, 107)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "設計条件(3)"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Label36)
        Me.GroupBox4.Controls.Add(Label34)
        Me.GroupBox4.Controls.Add(Label37)
        Me.GroupBox4.Controls.Add(Label35)
        Me.GroupBox4.Controls.Add(Me.Anzenpar2)
        Me.GroupBox4.Controls.Add(Me.Anzenpar4)
        Me.GroupBox4.Controls.Add(Me.Anzenpar3)
        Me.GroupBox4.Controls.Add(Me.Anzenpar1)
        Me.GroupBox4.Location = New System.Drawing.Point(684, 424)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(300, 126)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "安全率"
        '
        'Anzenpar2
        '
        Me.Anzenpar2.Location = New System.Drawing.Point(246, 51)
        Me.Anzenpar2.MaxLength = 4
        Me.Anzenpar2.Name = "Anzenpar2"
        Me.Anzenpar2.Size = New System.Drawing.Size(45, 19)
        Me.Anzenpar2.TabIndex = 1
        Me.Anzenpar2.Tag = "柵杭材の許容曲げ応力度(支線取付け上部)安全率"
        Me.Anzenpar2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Anzenpar4
        '
        Me.Anzenpar4.Location = New System.Drawing.Point(246, 99)
        Me.Anzenpar4.MaxLength = 4
        Me.Anzenpar4.Name = "Anzenpar4"
        Me.Anzenpar4.Size = New System.Drawing.Size(45, 19)
        Me.Anzenpar4.TabIndex = 3
        Me.Anzenpar4.Tag = "控杭"
        Me.Anzenpar4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Anzenpar3
        '
        Me.Anzenpar3.Location = New System.Drawing.Point(246, 75)
        Me.Anzenpar3.MaxLength = 4
        Me.Anzenpar3.Name = "Anzenpar3"
        Me.Anzenpar3.Size = New System.Drawing.Size(45, 19)
        Me.Anzenpar3.TabIndex = 2
        Me.Anzenpar3.Tag = "支線設計"
        Me.Anzenpar3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Anzenpar1
        '
        Me.Anzenpar1.Location = New System.Drawing.Point(246, 25)
        Me.Anzenpar1.MaxLength = 4
        Me.Anzenpar1.Name = "Anzenpar1"
        Me.Anzenpar1.Size = New System.Drawing.Size(45, 19)
        Me.Anzenpar1.TabIndex = 0
        Me.Anzenpar1.Tag = "柵杭材の許容曲げ応力度(支線取付け下部)安全率"
        Me.Anzenpar1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(730, 574)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 29)
        Me.Button1.TabIndex = 27
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'FrmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(994, 668)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.grpBox)
        Me.Controls.Add(Me.gpbCalc)
        Me.Controls.Add(Me.gpbMessage)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gpbDoshitsuJyouken)
        Me.Controls.Add(Me.msp)
        Me.Controls.Add(Me.gpbPicture)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmMain"
        Me.Text = "土留シガラ設計計算(条件入力)"
        Me.gpbPicture.ResumeLayout(False)
        Me.gpbPicture.PerformLayout()
        CType(Me.pbxFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbxSide, System.ComponentModel.ISupportInitialize).EndInit()
        Me.msp.ResumeLayout(False)
        Me.msp.PerformLayout()
        Me.gpbDoshitsuJyouken.ResumeLayout(False)
        Me.gpbDoshitsuJyouken.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gpbMessage.ResumeLayout(False)
        Me.gpbCalc.ResumeLayout(False)
        Me.grpBox.ResumeLayout(False)
        Me.grpBox.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
