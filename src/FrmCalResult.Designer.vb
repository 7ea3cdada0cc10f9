<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCalResult
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCalResult))
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.rdoKn = New System.Windows.Forms.RadioButton
        Me.rdoKgf = New System.Windows.Forms.RadioButton
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblX = New System.Windows.Forms.Label
        Me.lblT_X = New System.Windows.Forms.Label
        Me.lblShiX = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.ｌｂｌTsutiSyurui = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblAnzen2 = New System.Windows.Forms.Label
        Me.lblAnzen1 = New System.Windows.Forms.Label
        Me.lblAnzenPar2 = New System.Windows.Forms.Label
        Me.Fugou2 = New System.Windows.Forms.Label
        Me.lblsf2 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.lblσc = New System.Windows.Forms.Label
        Me.lblT_σc = New System.Windows.Forms.Label
        Me.lblT_σ2 = New System.Windows.Forms.Label
        Me.lblAnzenPar1 = New System.Windows.Forms.Label
        Me.Fugou1 = New System.Windows.Forms.Label
        Me.lblsf1 = New System.Windows.Forms.Label
        Me.lblT_σ1 = New System.Windows.Forms.Label
        Me.lblσ2 = New System.Windows.Forms.Label
        Me.lblσ1 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblT_Yokogi2 = New System.Windows.Forms.Label
        Me.lblT_Yokogi = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.lblYokogi2 = New System.Windows.Forms.Label
        Me.lblYokogi = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.lblAnzen3 = New System.Windows.Forms.Label
        Me.lblT_Ty = New System.Windows.Forms.Label
        Me.lblT_Ty1 = New System.Windows.Forms.Label
        Me.lblsf3 = New System.Windows.Forms.Label
        Me.lblAnzenPar3 = New System.Windows.Forms.Label
        Me.Fugou3 = New System.Windows.Forms.Label
        Me.lblTy1 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.lblWireLope = New System.Windows.Forms.Label
        Me.lblTy = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.lblT_Hikae1 = New System.Windows.Forms.Label
        Me.lblT_Hikae = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.lblHikae1 = New System.Windows.Forms.Label
        Me.lblHikae = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.lblAnzen4 = New System.Windows.Forms.Label
        Me.lblAnzenPar4 = New System.Windows.Forms.Label
        Me.lblσ3 = New System.Windows.Forms.Label
        Me.lblsf4 = New System.Windows.Forms.Label
        Me.lblσc1 = New System.Windows.Forms.Label
        Me.Fugou4 = New System.Windows.Forms.Label
        Me.Label57 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.Label59 = New System.Windows.Forms.Label
        Me.lblT_σc1 = New System.Windows.Forms.Label
        Me.lblT_σ3 = New System.Windows.Forms.Label
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.rdoKn)
        Me.GroupBox4.Controls.Add(Me.rdoKgf)
        Me.GroupBox4.Location = New System.Drawing.Point(31, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(543, 35)
        Me.GroupBox4.TabIndex = 51
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "表示(印刷)単位の切替"
        '
        'rdoKn
        '
        Me.rdoKn.AutoSize = True
        Me.rdoKn.Location = New System.Drawing.Point(48, 14)
        Me.rdoKn.Name = "rdoKn"
        Me.rdoKn.Size = New System.Drawing.Size(113, 16)
        Me.rdoKn.TabIndex = 1
        Me.rdoKn.TabStop = True
        Me.rdoKn.Text = "SI単位系 [ kN ]"
        Me.rdoKn.UseVisualStyleBackColor = True
        '
        'rdoKgf
        '
        Me.rdoKgf.AutoSize = True
        Me.rdoKgf.Location = New System.Drawing.Point(376, 14)
        Me.rdoKgf.Name = "rdoKgf"
        Me.rdoKgf.Size = New System.Drawing.Size(125, 16)
        Me.rdoKgf.TabIndex = 0
        Me.rdoKgf.TabStop = True
        Me.rdoKgf.Text = "CGS単位系 [ kgf ]"
        Me.rdoKgf.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.btnPrint)
        Me.GroupBox9.Controls.Add(Me.btnClose)
        Me.GroupBox9.Location = New System.Drawing.Point(32, 552)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(542, 43)
        Me.GroupBox9.TabIndex = 59
        Me.GroupBox9.TabStop = False
        '
        'btnPrint
        '
        Me.btnPrint.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.btnPrint.Location = New System.Drawing.Point(23, 12)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(65, 24)
        Me.btnPrint.TabIndex = 46
        Me.btnPrint.Text = "印刷"
        Me.btnPrint.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.btnClose.Location = New System.Drawing.Point(458, 12)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(65, 24)
        Me.btnClose.TabIndex = 47
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblX)
        Me.GroupBox1.Controls.Add(Me.lblT_X)
        Me.GroupBox1.Controls.Add(Me.lblShiX)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.ｌｂｌTsutiSyurui)
        Me.GroupBox1.Location = New System.Drawing.Point(31, 53)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(543, 62)
        Me.GroupBox1.TabIndex = 60
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "柵杭根入れ"
        '
        'lblX
        '
        Me.lblX.AutoSize = True
        Me.lblX.Location = New System.Drawing.Point(151, 15)
        Me.lblX.Name = "lblX"
        Me.lblX.Size = New System.Drawing.Size(41, 12)
        Me.lblX.TabIndex = 4
        Me.lblX.Text = "○○○"
        '
        'lblT_X
        '
        Me.lblT_X.AutoSize = True
        Me.lblT_X.Location = New System.Drawing.Point(189, 37)
        Me.lblT_X.Name = "lblT_X"
        Me.lblT_X.Size = New System.Drawing.Size(23, 12)
        Me.lblT_X.TabIndex = 4
        Me.lblT_X.Text = "(m)"
        '
        'lblShiX
        '
        Me.lblShiX.AutoSize = True
        Me.lblShiX.Location = New System.Drawing.Point(134, 37)
        Me.lblShiX.Name = "lblShiX"
        Me.lblShiX.Size = New System.Drawing.Size(53, 12)
        Me.lblShiX.TabIndex = 4
        Me.lblShiX.Text = "○○○○"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(212, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "以上で施工する。"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 12)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "∴柵杭根入れ深さは"
        '
        'ｌｂｌTsutiSyurui
        '
        Me.ｌｂｌTsutiSyurui.AutoSize = True
        Me.ｌｂｌTsutiSyurui.Location = New System.Drawing.Point(22, 15)
        Me.ｌｂｌTsutiSyurui.Name = "ｌｂｌTsutiSyurui"
        Me.ｌｂｌTsutiSyurui.Size = New System.Drawing.Size(125, 12)
        Me.ｌｂｌTsutiSyurui.TabIndex = 4
        Me.ｌｂｌTsutiSyurui.Text = "柵杭根入れ深さ　x　="
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblAnzen2)
        Me.GroupBox2.Controls.Add(Me.lblAnzen1)
        Me.GroupBox2.Controls.Add(Me.lblAnzenPar2)
        Me.GroupBox2.Controls.Add(Me.Fugou2)
        Me.GroupBox2.Controls.Add(Me.lblsf2)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.lblσc)
        Me.GroupBox2.Controls.Add(Me.lblT_σc)
        Me.GroupBox2.Controls.Add(Me.lblT_σ2)
        Me.GroupBox2.Controls.Add(Me.lblAnzenPar1)
        Me.GroupBox2.Controls.Add(Me.Fugou1)
        Me.GroupBox2.Controls.Add(Me.lblsf1)
        Me.GroupBox2.Controls.Add(Me.lblT_σ1)
        Me.GroupBox2.Controls.Add(Me.lblσ2)
        Me.GroupBox2.Controls.Add(Me.lblσ1)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Location = New System.Drawing.Point(31, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(543, 124)
        Me.GroupBox2.TabIndex = 60
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "柵杭材の強度検討"
        '
        'lblAnzen2
        '
        Me.lblAnzen2.AutoSize = True
        Me.lblAnzen2.Location = New System.Drawing.Point(473, 100)
        Me.lblAnzen2.Name = "lblAnzen2"
        Me.lblAnzen2.Size = New System.Drawing.Size(53, 12)
        Me.lblAnzen2.TabIndex = 4
        Me.lblAnzen2.Text = "～    OK"
        '
        'lblAnzen1
        '
        Me.lblAnzen1.AutoSize = True
        Me.lblAnzen1.Location = New System.Drawing.Point(473, 59)
        Me.lblAnzen1.Name = "lblAnzen1"
        Me.lblAnzen1.Size = New System.Drawing.Size(53, 12)
        Me.lblAnzen1.TabIndex = 4
        Me.lblAnzen1.Text = "～    OK"
        '
        'lblAnzenPar2
        '
        Me.lblAnzenPar2.AutoSize = True
        Me.lblAnzenPar2.Location = New System.Drawing.Point(436, 100)
        Me.lblAnzenPar2.Name = "lblAnzenPar2"
        Me.lblAnzenPar2.Size = New System.Drawing.Size(11, 12)
        Me.lblAnzenPar2.TabIndex = 64
        Me.lblAnzenPar2.Text = "1"
        '
        'Fugou2
        '
        Me.Fugou2.AutoSize = True
        Me.Fugou2.Location = New System.Drawing.Point(413, 100)
        Me.Fugou2.Name = "Fugou2"
        Me.Fugou2.Size = New System.Drawing.Size(17, 12)
        Me.Fugou2.TabIndex = 65
        Me.Fugou2.Text = "≧"
        '
        'lblsf2
        '
        Me.lblsf2.AutoSize = True
        Me.lblsf2.Location = New System.Drawing.Point(333, 100)
        Me.lblsf2.Name = "lblsf2"
        Me.lblsf2.Size = New System.Drawing.Size(71, 12)
        Me.lblsf2.TabIndex = 62
        Me.lblsf2.Text = "(= ○○○ )"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(22, 100)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(311, 12)
        Me.Label23.TabIndex = 63
        Me.Label23.Text = "∴柵杭材の発生安全率(支線取付下部) sf2 = σc / σ2 "
        '
        'lblσc
        '
        Me.lblσc.AutoSize = True
        Me.lblσc.Location = New System.Drawing.Point(171, 15)
        Me.lblσc.Name = "lblσc"
        Me.lblσc.Size = New System.Drawing.Size(53, 12)
        Me.lblσc.TabIndex = 4
        Me.lblσc.Text = "○○○○"
        Me.lblσc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblT_σc
        '
        Me.lblT_σc.AutoSize = True
        Me.lblT_σc.Location = New System.Drawing.Point(226, 15)
        Me.lblT_σc.Name = "lblT_σc"
        Me.lblT_σc.Size = New System.Drawing.Size(53, 12)
        Me.lblT_σc.TabIndex = 4
        Me.lblT_σc.Text = "(kg/cm )"
        '
        'lblT_σ2
        '
        Me.lblT_σ2.AutoSize = True
        Me.lblT_σ2.Location = New System.Drawing.Point(355, 80)
        Me.lblT_σ2.Name = "lblT_σ2"
        Me.lblT_σ2.Size = New System.Drawing.Size(53, 12)
        Me.lblT_σ2.TabIndex = 4
        Me.lblT_σ2.Text = "(kg/cm )"
        '
        'lblAnzenPar1
        '
        Me.lblAnzenPar1.AutoSize = True
        Me.lblAnzenPar1.Location = New System.Drawing.Point(434, 59)
        Me.lblAnzenPar1.Name = "lblAnzenPar1"
        Me.lblAnzenPar1.Size = New System.Drawing.Size(11, 12)
        Me.lblAnzenPar1.TabIndex = 4
        Me.lblAnzenPar1.Text = "1"
        '
        'Fugou1
        '
        Me.Fugou1.AutoSize = True
        Me.Fugou1.Location = New System.Drawing.Point(411, 59)
        Me.Fugou1.Name = "Fugou1"
        Me.Fugou1.Size = New System.Drawing.Size(17, 12)
        Me.Fugou1.TabIndex = 4
        Me.Fugou1.Text = "≧"
        '
        'lblsf1
        '
        Me.lblsf1.AutoSize = True
        Me.lblsf1.Location = New System.Drawing.Point(331, 59)
        Me.lblsf1.Name = "lblsf1"
        Me.lblsf1.Size = New System.Drawing.Size(71, 12)
        Me.lblsf1.TabIndex = 4
        Me.lblsf1.Text = "(= ○○○ )"
        '
        'lblT_σ1
        '
        Me.lblT_σ1.AutoSize = True
        Me.lblT_σ1.Location = New System.Drawing.Point(355, 37)
        Me.lblT_σ1.Name = "lblT_σ1"
        Me.lblT_σ1.Size = New System.Drawing.Size(53, 12)
        Me.lblT_σ1.TabIndex = 4
        Me.lblT_σ1.Text = "(kg/cm )"
        '
        'lblσ2
        '
        Me.lblσ2.AutoSize = True
        Me.lblσ2.Location = New System.Drawing.Point(292, 80)
        Me.lblσ2.Name = "lblσ2"
        Me.lblσ2.Size = New System.Drawing.Size(59, 12)
        Me.lblσ2.TabIndex = 4
        Me.lblσ2.Text = "○○○○ "
        '
        'lblσ1
        '
        Me.lblσ1.AutoSize = True
        Me.lblσ1.Location = New System.Drawing.Point(292, 37)
        Me.lblσ1.Name = "lblσ1"
        Me.lblσ1.Size = New System.Drawing.Size(59, 12)
        Me.lblσ1.TabIndex = 4
        Me.lblσ1.Text = "○○○○ "
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(22, 59)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(311, 12)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "∴柵杭材の発生安全率(支線取付下部) sf1 = σc / σ1 "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(22, 80)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(263, 12)
        Me.Label13.TabIndex = 4
        Me.Label13.Text = "柵杭材の発生曲げ応力度 (支線取付下部) σ2 ="
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 37)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(263, 12)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "柵杭材の発生曲げ応力度 (支線取付下部) σ1 ="
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(22, 15)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(149, 12)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "柵杭許容曲げ応力度 σc ="
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblT_Yokogi2)
        Me.GroupBox3.Controls.Add(Me.lblT_Yokogi)
        Me.GroupBox3.Controls.Add(Me.Label32)
        Me.GroupBox3.Controls.Add(Me.lblYokogi2)
        Me.GroupBox3.Controls.Add(Me.lblYokogi)
        Me.GroupBox3.Controls.Add(Me.Label29)
        Me.GroupBox3.Controls.Add(Me.Label26)
        Me.GroupBox3.Location = New System.Drawing.Point(31, 251)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(542, 60)
        Me.GroupBox3.TabIndex = 61
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "横木の設計"
        '
        'lblT_Yokogi2
        '
        Me.lblT_Yokogi2.AutoSize = True
        Me.lblT_Yokogi2.Location = New System.Drawing.Point(154, 37)
        Me.lblT_Yokogi2.Name = "lblT_Yokogi2"
        Me.lblT_Yokogi2.Size = New System.Drawing.Size(23, 12)
        Me.lblT_Yokogi2.TabIndex = 4
        Me.lblT_Yokogi2.Text = "(m)"
        '
        'lblT_Yokogi
        '
        Me.lblT_Yokogi.AutoSize = True
        Me.lblT_Yokogi.Location = New System.Drawing.Point(154, 15)
        Me.lblT_Yokogi.Name = "lblT_Yokogi"
        Me.lblT_Yokogi.Size = New System.Drawing.Size(23, 12)
        Me.lblT_Yokogi.TabIndex = 4
        Me.lblT_Yokogi.Text = "(m)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(183, 37)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(101, 12)
        Me.Label32.TabIndex = 4
        Me.Label32.Text = "以下で施工する。"
        '
        'lblYokogi2
        '
        Me.lblYokogi2.AutoSize = True
        Me.lblYokogi2.Location = New System.Drawing.Point(112, 37)
        Me.lblYokogi2.Name = "lblYokogi2"
        Me.lblYokogi2.Size = New System.Drawing.Size(41, 12)
        Me.lblYokogi2.TabIndex = 4
        Me.lblYokogi2.Text = "○○○"
        '
        'lblYokogi
        '
        Me.lblYokogi.AutoSize = True
        Me.lblYokogi.Location = New System.Drawing.Point(112, 15)
        Me.lblYokogi.Name = "lblYokogi"
        Me.lblYokogi.Size = New System.Drawing.Size(41, 12)
        Me.lblYokogi.TabIndex = 4
        Me.lblYokogi.Text = "○○○"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(22, 37)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(89, 12)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "∴横木の間隔は"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(22, 15)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(95, 12)
        Me.Label26.TabIndex = 4
        Me.Label26.Text = "横木の間隔 X = "
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.lblAnzen3)
        Me.GroupBox5.Controls.Add(Me.lblT_Ty)
        Me.GroupBox5.Controls.Add(Me.lblT_Ty1)
        Me.GroupBox5.Controls.Add(Me.lblsf3)
        Me.GroupBox5.Controls.Add(Me.lblAnzenPar3)
        Me.GroupBox5.Controls.Add(Me.Fugou3)
        Me.GroupBox5.Controls.Add(Me.lblTy1)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.lblWireLope)
        Me.GroupBox5.Controls.Add(Me.lblTy)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Location = New System.Drawing.Point(31, 317)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(542, 77)
        Me.GroupBox5.TabIndex = 61
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "支線の設計"
        '
        'lblAnzen3
        '
        Me.lblAnzen3.AutoSize = True
        Me.lblAnzen3.Location = New System.Drawing.Point(473, 56)
        Me.lblAnzen3.Name = "lblAnzen3"
        Me.lblAnzen3.Size = New System.Drawing.Size(53, 12)
        Me.lblAnzen3.TabIndex = 4
        Me.lblAnzen3.Text = "～    OK"
        '
        'lblT_Ty
        '
        Me.lblT_Ty.AutoSize = True
        Me.lblT_Ty.Location = New System.Drawing.Point(146, 15)
        Me.lblT_Ty.Name = "lblT_Ty"
        Me.lblT_Ty.Size = New System.Drawing.Size(23, 12)
        Me.lblT_Ty.TabIndex = 4
        Me.lblT_Ty.Text = "(t)"
        '
        'lblT_Ty1
        '
        Me.lblT_Ty1.AutoSize = True
        Me.lblT_Ty1.Location = New System.Drawing.Point(440, 36)
        Me.lblT_Ty1.Name = "lblT_Ty1"
        Me.lblT_Ty1.Size = New System.Drawing.Size(23, 12)
        Me.lblT_Ty1.TabIndex = 4
        Me.lblT_Ty1.Text = "kgf"
        '
        'lblsf3
        '
        Me.lblsf3.AutoSize = True
        Me.lblsf3.Location = New System.Drawing.Point(265, 56)
        Me.lblsf3.Name = "lblsf3"
        Me.lblsf3.Size = New System.Drawing.Size(83, 12)
        Me.lblsf3.TabIndex = 4
        Me.lblsf3.Text = "(= ○○○○ )"
        '
        'lblAnzenPar3
        '
        Me.lblAnzenPar3.AutoSize = True
        Me.lblAnzenPar3.Location = New System.Drawing.Point(369, 56)
        Me.lblAnzenPar3.Name = "lblAnzenPar3"
        Me.lblAnzenPar3.Size = New System.Drawing.Size(11, 12)
        Me.lblAnzenPar3.TabIndex = 65
        Me.lblAnzenPar3.Text = "4"
        '
        'Fugou3
        '
        Me.Fugou3.AutoSize = True
        Me.Fugou3.Location = New System.Drawing.Point(346, 56)
        Me.Fugou3.Name = "Fugou3"
        Me.Fugou3.Size = New System.Drawing.Size(17, 12)
        Me.Fugou3.TabIndex = 65
        Me.Fugou3.Text = "≧"
        '
        'lblTy1
        '
        Me.lblTy1.AutoSize = True
        Me.lblTy1.Location = New System.Drawing.Point(381, 36)
        Me.lblTy1.Name = "lblTy1"
        Me.lblTy1.Size = New System.Drawing.Size(53, 12)
        Me.lblTy1.TabIndex = 4
        Me.lblTy1.Text = "○○○○"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(349, 36)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(35, 12)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "T' = "
        '
        'lblWireLope
        '
        Me.lblWireLope.AutoSize = True
        Me.lblWireLope.Location = New System.Drawing.Point(128, 36)
        Me.lblWireLope.Name = "lblWireLope"
        Me.lblWireLope.Size = New System.Drawing.Size(221, 12)
        Me.lblWireLope.TabIndex = 4
        Me.lblWireLope.Text = "(○○○○○○○○○○○○○○○○○)"
        '
        'lblTy
        '
        Me.lblTy.AutoSize = True
        Me.lblTy.Location = New System.Drawing.Point(102, 15)
        Me.lblTy.Name = "lblTy"
        Me.lblTy.Size = New System.Drawing.Size(41, 12)
        Me.lblTy.TabIndex = 4
        Me.lblTy.Text = "○○○"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(22, 56)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(233, 12)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "∴支線ワイヤの発生安全率 sf3 = T' / T "
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(22, 36)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(101, 12)
        Me.Label38.TabIndex = 4
        Me.Label38.Text = "使用ワイヤロープ"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(22, 15)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(77, 12)
        Me.Label39.TabIndex = 4
        Me.Label39.Text = "支線張力 T ="
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.lblT_Hikae1)
        Me.GroupBox6.Controls.Add(Me.lblT_Hikae)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.lblHikae1)
        Me.GroupBox6.Controls.Add(Me.lblHikae)
        Me.GroupBox6.Controls.Add(Me.Label56)
        Me.GroupBox6.Controls.Add(Me.Label58)
        Me.GroupBox6.Location = New System.Drawing.Point(31, 400)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(542, 58)
        Me.GroupBox6.TabIndex = 61
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "控杭の設計"
        '
        'lblT_Hikae1
        '
        Me.lblT_Hikae1.AutoSize = True
        Me.lblT_Hikae1.Location = New System.Drawing.Point(192, 35)
        Me.lblT_Hikae1.Name = "lblT_Hikae1"
        Me.lblT_Hikae1.Size = New System.Drawing.Size(23, 12)
        Me.lblT_Hikae1.TabIndex = 4
        Me.lblT_Hikae1.Text = "(m)"
        '
        'lblT_Hikae
        '
        Me.lblT_Hikae.AutoSize = True
        Me.lblT_Hikae.Location = New System.Drawing.Point(192, 15)
        Me.lblT_Hikae.Name = "lblT_Hikae"
        Me.lblT_Hikae.Size = New System.Drawing.Size(23, 12)
        Me.lblT_Hikae.TabIndex = 4
        Me.lblT_Hikae.Text = "(m)"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(222, 35)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(101, 12)
        Me.Label49.TabIndex = 4
        Me.Label49.Text = "以上で施工する。"
        '
        'lblHikae1
        '
        Me.lblHikae1.AutoSize = True
        Me.lblHikae1.Location = New System.Drawing.Point(146, 35)
        Me.lblHikae1.Name = "lblHikae1"
        Me.lblHikae1.Size = New System.Drawing.Size(41, 12)
        Me.lblHikae1.TabIndex = 4
        Me.lblHikae1.Text = "○○○"
        '
        'lblHikae
        '
        Me.lblHikae.AutoSize = True
        Me.lblHikae.Location = New System.Drawing.Point(146, 15)
        Me.lblHikae.Name = "lblHikae"
        Me.lblHikae.Size = New System.Drawing.Size(41, 12)
        Me.lblHikae.TabIndex = 4
        Me.lblHikae.Text = "○○○"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(22, 35)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(125, 12)
        Me.Label56.TabIndex = 4
        Me.Label56.Text = "∴控杭の根入れ深さは"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(22, 15)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(125, 12)
        Me.Label58.TabIndex = 4
        Me.Label58.Text = "控杭の根入れ深さ t ="
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.lblAnzen4)
        Me.GroupBox7.Controls.Add(Me.lblAnzenPar4)
        Me.GroupBox7.Controls.Add(Me.lblσ3)
        Me.GroupBox7.Controls.Add(Me.lblsf4)
        Me.GroupBox7.Controls.Add(Me.lblσc1)
        Me.GroupBox7.Controls.Add(Me.Fugou4)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.lblT_σc1)
        Me.GroupBox7.Controls.Add(Me.lblT_σ3)
        Me.GroupBox7.Location = New System.Drawing.Point(32, 464)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(542, 82)
        Me.GroupBox7.TabIndex = 61
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "控杭材の強度検討"
        '
        'lblAnzen4
        '
        Me.lblAnzen4.AutoSize = True
        Me.lblAnzen4.Location = New System.Drawing.Point(472, 58)
        Me.lblAnzen4.Name = "lblAnzen4"
        Me.lblAnzen4.Size = New System.Drawing.Size(53, 12)
        Me.lblAnzen4.TabIndex = 4
        Me.lblAnzen4.Text = "～    OK"
        '
        'lblAnzenPar4
        '
        Me.lblAnzenPar4.AutoSize = True
        Me.lblAnzenPar4.Location = New System.Drawing.Point(436, 58)
        Me.lblAnzenPar4.Name = "lblAnzenPar4"
        Me.lblAnzenPar4.Size = New System.Drawing.Size(11, 12)
        Me.lblAnzenPar4.TabIndex = 64
        Me.lblAnzenPar4.Text = "1"
        '
        'lblσ3
        '
        Me.lblσ3.AutoSize = True
        Me.lblσ3.Location = New System.Drawing.Point(198, 36)
        Me.lblσ3.Name = "lblσ3"
        Me.lblσ3.Size = New System.Drawing.Size(53, 12)
        Me.lblσ3.TabIndex = 4
        Me.lblσ3.Text = "○○○○"
        '
        'lblsf4
        '
        Me.lblsf4.AutoSize = True
        Me.lblsf4.Location = New System.Drawing.Point(331, 58)
        Me.lblsf4.Name = "lblsf4"
        Me.lblsf4.Size = New System.Drawing.Size(83, 12)
        Me.lblsf4.TabIndex = 4
        Me.lblsf4.Text = "(= ○○○○ )"
        '
        'lblσc1
        '
        Me.lblσc1.AutoSize = True
        Me.lblσc1.Location = New System.Drawing.Point(177, 15)
        Me.lblσc1.Name = "lblσc1"
        Me.lblσc1.Size = New System.Drawing.Size(53, 12)
        Me.lblσc1.TabIndex = 4
        Me.lblσc1.Text = "○○○○"
        '
        'Fugou4
        '
        Me.Fugou4.AutoSize = True
        Me.Fugou4.Location = New System.Drawing.Point(415, 58)
        Me.Fugou4.Name = "Fugou4"
        Me.Fugou4.Size = New System.Drawing.Size(17, 12)
        Me.Fugou4.TabIndex = 65
        Me.Fugou4.Text = "≧"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(18, 58)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(317, 12)
        Me.Label57.TabIndex = 4
        Me.Label57.Text = "∴控杭材の発生安全率 (支線取付下部) sf4 = σc / σ3 "
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(22, 36)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(179, 12)
        Me.Label60.TabIndex = 4
        Me.Label60.Text = "控杭材の発生曲げ応力度 σ3 = "
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(22, 15)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(155, 12)
        Me.Label59.TabIndex = 4
        Me.Label59.Text = "控杭許容曲げ応力度 σc = "
        '
        'lblT_σc1
        '
        Me.lblT_σc1.AutoSize = True
        Me.lblT_σc1.Location = New System.Drawing.Point(233, 15)
        Me.lblT_σc1.Name = "lblT_σc1"
        Me.lblT_σc1.Size = New System.Drawing.Size(53, 12)
        Me.lblT_σc1.TabIndex = 4
        Me.lblT_σc1.Text = "(kg/cm )"
        '
        'lblT_σ3
        '
        Me.lblT_σ3.AutoSize = True
        Me.lblT_σ3.Location = New System.Drawing.Point(253, 36)
        Me.lblT_σ3.Name = "lblT_σ3"
        Me.lblT_σ3.Size = New System.Drawing.Size(53, 12)
        Me.lblT_σ3.TabIndex = 4
        Me.lblT_σ3.Text = "(kg/cm )"
        '
        'FrmCalResult
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(599, 608)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox4)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "FrmCalResult"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "土留めシガラ(計算結果)"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblX As System.Windows.Forms.Label
    Friend WithEvents lblShiX As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ｌｂｌTsutiSyurui As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblσc As System.Windows.Forms.Label
    Friend WithEvents lblσ1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblT_σc As System.Windows.Forms.Label
    Friend WithEvents lblT_σ1 As System.Windows.Forms.Label
    Friend WithEvents lblT_σ2 As System.Windows.Forms.Label
    Friend WithEvents lblσ2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents lblAnzenPar2 As System.Windows.Forms.Label
    Friend WithEvents Fugou2 As System.Windows.Forms.Label
    Friend WithEvents lblsf2 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents lblAnzenPar1 As System.Windows.Forms.Label
    Friend WithEvents Fugou1 As System.Windows.Forms.Label
    Friend WithEvents lblsf1 As System.Windows.Forms.Label
    Friend WithEvents lblAnzen2 As System.Windows.Forms.Label
    Friend WithEvents lblAnzen1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblT_Yokogi2 As System.Windows.Forms.Label
    Friend WithEvents lblT_Yokogi As System.Windows.Forms.Label
    Friend WithEvents lblYokogi2 As System.Windows.Forms.Label
    Friend WithEvents lblYokogi As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents lblT_Ty As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents lblTy As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents lblT_Ty1 As System.Windows.Forms.Label
    Friend WithEvents lblTy1 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents lblAnzen3 As System.Windows.Forms.Label
    Friend WithEvents lblsf3 As System.Windows.Forms.Label
    Friend WithEvents lblAnzenPar3 As System.Windows.Forms.Label
    Friend WithEvents Fugou3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents lblT_Hikae As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents lblHikae As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents lblT_Hikae1 As System.Windows.Forms.Label
    Friend WithEvents lblHikae1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents lblT_σc1 As System.Windows.Forms.Label
    Friend WithEvents lblσc1 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents lblAnzen4 As System.Windows.Forms.Label
    Friend WithEvents lblAnzenPar4 As System.Windows.Forms.Label
    Friend WithEvents lblσ3 As System.Windows.Forms.Label
    Friend WithEvents lblsf4 As System.Windows.Forms.Label
    Friend WithEvents Fugou4 As System.Windows.Forms.Label
    Friend WithEvents lblT_X As System.Windows.Forms.Label
    Friend WithEvents lblWireLope As System.Windows.Forms.Label
    Friend WithEvents lblT_σ3 As System.Windows.Forms.Label
End Class
