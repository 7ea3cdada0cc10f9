Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart12()
        '
        'Label251
        '
        Me.Label251.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.RightColor = System.Drawing.Color.Black
        Me.Label251.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Border.TopColor = System.Drawing.Color.Black
        Me.Label251.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label251.Height = 0.1875!
        Me.Label251.HyperLink = Nothing
        Me.Label251.Left = 1.366186!
        Me.Label251.Name = "Label251"
        Me.Label251.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label251.Text = "P・"
        Me.Label251.Top = 38.47276!
        Me.Label251.Width = 0.25!
        '
        'Line59
        '
        Me.Line59.Border.BottomColor = System.Drawing.Color.Black
        Me.Line59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Border.LeftColor = System.Drawing.Color.Black
        Me.Line59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Border.RightColor = System.Drawing.Color.Black
        Me.Line59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Border.TopColor = System.Drawing.Color.Black
        Me.Line59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line59.Height = 0!
        Me.Line59.Left = 1.616186!
        Me.Line59.LineWeight = 1.0!
        Me.Line59.Name = "Line59"
        Me.Line59.Top = 38.54567!
        Me.Line59.Width = 0.375!
        Me.Line59.X1 = 1.616186!
        Me.Line59.X2 = 1.991186!
        Me.Line59.Y1 = 38.54567!
        Me.Line59.Y2 = 38.54567!
        '
        'Label252
        '
        Me.Label252.Border.BottomColor = System.Drawing.Color.Black
        Me.Label252.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.LeftColor = System.Drawing.Color.Black
        Me.Label252.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.RightColor = System.Drawing.Color.Black
        Me.Label252.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Border.TopColor = System.Drawing.Color.Black
        Me.Label252.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label252.Height = 0.1875!
        Me.Label252.HyperLink = Nothing
        Me.Label252.Left = 1.678686!
        Me.Label252.Name = "Label252"
        Me.Label252.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label252.Text = "3"
        Me.Label252.Top = 38.56651!
        Me.Label252.Width = 0.25!
        '
        'Label253
        '
        Me.Label253.Border.BottomColor = System.Drawing.Color.Black
        Me.Label253.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.LeftColor = System.Drawing.Color.Black
        Me.Label253.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.RightColor = System.Drawing.Color.Black
        Me.Label253.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Border.TopColor = System.Drawing.Color.Black
        Me.Label253.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label253.Height = 0.1875!
        Me.Label253.HyperLink = Nothing
        Me.Label253.Left = 1.678686!
        Me.Label253.Name = "Label253"
        Me.Label253.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label253.Text = "2"
        Me.Label253.Top = 38.33734!
        Me.Label253.Width = 0.25!
        '
        'Label254
        '
        Me.Label254.Border.BottomColor = System.Drawing.Color.Black
        Me.Label254.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.LeftColor = System.Drawing.Color.Black
        Me.Label254.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.RightColor = System.Drawing.Color.Black
        Me.Label254.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Border.TopColor = System.Drawing.Color.Black
        Me.Label254.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label254.Height = 0.1875!
        Me.Label254.HyperLink = Nothing
        Me.Label254.Left = 1.991186!
        Me.Label254.Name = "Label254"
        Me.Label254.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label254.Text = "t ="
        Me.Label254.Top = 38.47276!
        Me.Label254.Width = 0.25!
        '
        'rptP_1
        '
        Me.rptP_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptP_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptP_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptP_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptP_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP_1.Height = 0.1875!
        Me.rptP_1.HyperLink = Nothing
        Me.rptP_1.Left = 2.241185!
        Me.rptP_1.Name = "rptP_1"
        Me.rptP_1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptP_1.Text = ""
        Me.rptP_1.Top = 38.47276!
        Me.rptP_1.Width = 0.3958333!
        '
        'lblMhjyu
        '
        Me.lblMhjyu.Border.BottomColor = System.Drawing.Color.Black
        Me.lblMhjyu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyu.Border.LeftColor = System.Drawing.Color.Black
        Me.lblMhjyu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyu.Border.RightColor = System.Drawing.Color.Black
        Me.lblMhjyu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyu.Border.TopColor = System.Drawing.Color.Black
        Me.lblMhjyu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyu.Height = 0.1875!
        Me.lblMhjyu.HyperLink = Nothing
        Me.lblMhjyu.Left = 2.638622!
        Me.lblMhjyu.Name = "lblMhjyu"
        Me.lblMhjyu.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.lblMhjyu.Text = "×10"
        Me.lblMhjyu.Top = 38.47276!
        Me.lblMhjyu.Width = 0.3125!
        '
        'Label257
        '
        Me.Label257.Border.BottomColor = System.Drawing.Color.Black
        Me.Label257.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.LeftColor = System.Drawing.Color.Black
        Me.Label257.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.RightColor = System.Drawing.Color.Black
        Me.Label257.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Border.TopColor = System.Drawing.Color.Black
        Me.Label257.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label257.Height = 0.1875!
        Me.Label257.HyperLink = Nothing
        Me.Label257.Left = 3.076122!
        Me.Label257.Name = "Label257"
        Me.Label257.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label257.Text = "×"
        Me.Label257.Top = 38.47276!
        Me.Label257.Width = 0.1875!
        '
        'Line60
        '
        Me.Line60.Border.BottomColor = System.Drawing.Color.Black
        Me.Line60.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Border.LeftColor = System.Drawing.Color.Black
        Me.Line60.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Border.RightColor = System.Drawing.Color.Black
        Me.Line60.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Border.TopColor = System.Drawing.Color.Black
        Me.Line60.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line60.Height = 0!
        Me.Line60.Left = 3.263622!
        Me.Line60.LineWeight = 1.0!
        Me.Line60.Name = "Line60"
        Me.Line60.Top = 38.54567!
        Me.Line60.Width = 0.4375!
        Me.Line60.X1 = 3.263622!
        Me.Line60.X2 = 3.701122!
        Me.Line60.Y1 = 38.54567!
        Me.Line60.Y2 = 38.54567!
        '
        'Label258
        '
        Me.Label258.Border.BottomColor = System.Drawing.Color.Black
        Me.Label258.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.LeftColor = System.Drawing.Color.Black
        Me.Label258.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.RightColor = System.Drawing.Color.Black
        Me.Label258.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Border.TopColor = System.Drawing.Color.Black
        Me.Label258.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label258.Height = 0.1875!
        Me.Label258.HyperLink = Nothing
        Me.Label258.Left = 3.388622!
        Me.Label258.Name = "Label258"
        Me.Label258.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label258.Text = "2"
        Me.Label258.Top = 38.33734!
        Me.Label258.Width = 0.1875!
        '
        'Label259
        '
        Me.Label259.Border.BottomColor = System.Drawing.Color.Black
        Me.Label259.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.LeftColor = System.Drawing.Color.Black
        Me.Label259.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.RightColor = System.Drawing.Color.Black
        Me.Label259.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Border.TopColor = System.Drawing.Color.Black
        Me.Label259.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label259.Height = 0.1875!
        Me.Label259.HyperLink = Nothing
        Me.Label259.Left = 3.388622!
        Me.Label259.Name = "Label259"
        Me.Label259.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label259.Text = "3"
        Me.Label259.Top = 38.56651!
        Me.Label259.Width = 0.1875!
        '
        'Label260
        '
        Me.Label260.Border.BottomColor = System.Drawing.Color.Black
        Me.Label260.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.LeftColor = System.Drawing.Color.Black
        Me.Label260.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.RightColor = System.Drawing.Color.Black
        Me.Label260.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Border.TopColor = System.Drawing.Color.Black
        Me.Label260.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label260.Height = 0.1875!
        Me.Label260.HyperLink = Nothing
        Me.Label260.Left = 3.701122!
        Me.Label260.Name = "Label260"
        Me.Label260.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label260.Text = "×"
        Me.Label260.Top = 38.47276!
        Me.Label260.Width = 0.1875!
        '
        'rpt_t_5
        '
        Me.rpt_t_5.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_t_5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_t_5.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_t_5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_t_5.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_t_5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_t_5.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_t_5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_t_5.Height = 0.1875!
        Me.rpt_t_5.HyperLink = Nothing
        Me.rpt_t_5.Left = 3.888622!
        Me.rpt_t_5.Name = "rpt_t_5"
        Me.rpt_t_5.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rpt_t_5.Text = ""
        Me.rpt_t_5.Top = 38.47276!
        Me.rpt_t_5.Width = 0.4375!
        '
        'lblMhhyaku
        '
        Me.lblMhhyaku.Border.BottomColor = System.Drawing.Color.Black
        Me.lblMhhyaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhhyaku.Border.LeftColor = System.Drawing.Color.Black
        Me.lblMhhyaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhhyaku.Border.RightColor = System.Drawing.Color.Black
        Me.lblMhhyaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhhyaku.Border.TopColor = System.Drawing.Color.Black
        Me.lblMhhyaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhhyaku.Height = 0.1875!
        Me.lblMhhyaku.HyperLink = Nothing
        Me.lblMhhyaku.Left = 4.326122!
        Me.lblMhhyaku.Name = "lblMhhyaku"
        Me.lblMhhyaku.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.lblMhhyaku.Text = "× 100 ="
        Me.lblMhhyaku.Top = 38.47276!
        Me.lblMhhyaku.Width = 0.5!
        '
        'rpt_Mhmax
        '
        Me.rpt_Mhmax.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_Mhmax.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Mhmax.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_Mhmax.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Mhmax.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_Mhmax.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Mhmax.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_Mhmax.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Mhmax.Height = 0.1875!
        Me.rpt_Mhmax.HyperLink = Nothing
        Me.rpt_Mhmax.Left = 4.82612!
        Me.rpt_Mhmax.Name = "rpt_Mhmax"
        Me.rpt_Mhmax.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rpt_Mhmax.Text = ""
        Me.rpt_Mhmax.Top = 38.47276!
        Me.rpt_Mhmax.Width = 1.449653!
        '
        'Label262
        '
        Me.Label262.Border.BottomColor = System.Drawing.Color.Black
        Me.Label262.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.LeftColor = System.Drawing.Color.Black
        Me.Label262.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.RightColor = System.Drawing.Color.Black
        Me.Label262.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Border.TopColor = System.Drawing.Color.Black
        Me.Label262.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label262.Height = 0.1875!
        Me.Label262.HyperLink = Nothing
        Me.Label262.Left = 0.7978182!
        Me.Label262.Name = "Label262"
        Me.Label262.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label262.Text = "控杭材(丸太)の断面係数 Zh     (末口径 b ="
        Me.Label262.Top = 38.93269!
        Me.Label262.Width = 2.9375!
        '
        'rpt_b_1
        '
        Me.rpt_b_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_b_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_b_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_1.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_b_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_1.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_b_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_1.Height = 0.1875!
        Me.rpt_b_1.HyperLink = Nothing
        Me.rpt_b_1.Left = 3.736379!
        Me.rpt_b_1.Name = "rpt_b_1"
        Me.rpt_b_1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rpt_b_1.Text = ""
        Me.rpt_b_1.Top = 38.93269!
        Me.rpt_b_1.Width = 0.4270833!
        '
        'Label263
        '
        Me.Label263.Border.BottomColor = System.Drawing.Color.Black
        Me.Label263.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.LeftColor = System.Drawing.Color.Black
        Me.Label263.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.RightColor = System.Drawing.Color.Black
        Me.Label263.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Border.TopColor = System.Drawing.Color.Black
        Me.Label263.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label263.Height = 0.1875!
        Me.Label263.HyperLink = Nothing
        Me.Label263.Left = 4.163461!
        Me.Label263.Name = "Label263"
        Me.Label263.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label263.Text = " cm)"
        Me.Label263.Top = 38.93269!
        Me.Label263.Width = 0.5625!
        '
        'Label264
        '
        Me.Label264.Border.BottomColor = System.Drawing.Color.Black
        Me.Label264.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.LeftColor = System.Drawing.Color.Black
        Me.Label264.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.RightColor = System.Drawing.Color.Black
        Me.Label264.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Border.TopColor = System.Drawing.Color.Black
        Me.Label264.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label264.Height = 0.1875!
        Me.Label264.HyperLink = Nothing
        Me.Label264.Left = 0.7978182!
        Me.Label264.Name = "Label264"
        Me.Label264.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label264.Text = "Zh ="
        Me.Label264.Top = 39.4287!
        Me.Label264.Width = 0.3125!
        '
        'Line61
        '
        Me.Line61.Border.BottomColor = System.Drawing.Color.Black
        Me.Line61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Border.LeftColor = System.Drawing.Color.Black
        Me.Line61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Border.RightColor = System.Drawing.Color.Black
        Me.Line61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Border.TopColor = System.Drawing.Color.Black
        Me.Line61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line61.Height = 0!
        Me.Line61.Left = 1.225962!
        Me.Line61.LineWeight = 1.0!
        Me.Line61.Name = "Line61"
        Me.Line61.Top = 39.51201!
        Me.Line61.Width = 0.625!
        Me.Line61.X1 = 1.225962!
        Me.Line61.X2 = 1.850962!
        Me.Line61.Y1 = 39.51201!
        Me.Line61.Y2 = 39.51201!
        '
        'Label265
        '
        Me.Label265.Border.BottomColor = System.Drawing.Color.Black
        Me.Label265.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.LeftColor = System.Drawing.Color.Black
        Me.Label265.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.RightColor = System.Drawing.Color.Black
        Me.Label265.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Border.TopColor = System.Drawing.Color.Black
        Me.Label265.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label265.Height = 0.1875!
        Me.Label265.HyperLink = Nothing
        Me.Label265.Left = 1.392629!
        Me.Label265.Name = "Label265"
        Me.Label265.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label265.Text = "32"
        Me.Label265.Top = 39.53286!
        Me.Label265.Width = 0.25!
        '
        'Label266
        '
        Me.Label266.Border.BottomColor = System.Drawing.Color.Black
        Me.Label266.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.LeftColor = System.Drawing.Color.Black
        Me.Label266.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.RightColor = System.Drawing.Color.Black
        Me.Label266.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Border.TopColor = System.Drawing.Color.Black
        Me.Label266.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label266.Height = 0.1770833!
        Me.Label266.HyperLink = Nothing
        Me.Label266.Left = 1.330129!
        Me.Label266.Name = "Label266"
        Me.Label266.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label266.Text = "π・b"
        Me.Label266.Top = 39.32451!
        Me.Label266.Width = 0.375!
        '
        'Label267
        '
        Me.Label267.Border.BottomColor = System.Drawing.Color.Black
        Me.Label267.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.LeftColor = System.Drawing.Color.Black
        Me.Label267.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.RightColor = System.Drawing.Color.Black
        Me.Label267.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Border.TopColor = System.Drawing.Color.Black
        Me.Label267.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label267.Height = 0.1875!
        Me.Label267.HyperLink = Nothing
        Me.Label267.Left = 1.882212!
        Me.Label267.Name = "Label267"
        Me.Label267.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label267.Text = "="
        Me.Label267.Top = 39.45994!
        Me.Label267.Width = 0.1875!
        '
        'Label268
        '
        Me.Label268.Border.BottomColor = System.Drawing.Color.Black
        Me.Label268.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.LeftColor = System.Drawing.Color.Black
        Me.Label268.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.RightColor = System.Drawing.Color.Black
        Me.Label268.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Border.TopColor = System.Drawing.Color.Black
        Me.Label268.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label268.Height = 0.1875!
        Me.Label268.HyperLink = Nothing
        Me.Label268.Left = 2.236379!
        Me.Label268.Name = "Label268"
        Me.Label268.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label268.Text = "32"
        Me.Label268.Top = 39.54327!
        Me.Label268.Width = 0.25!
        '
        'Label269
        '
        Me.Label269.Border.BottomColor = System.Drawing.Color.Black
        Me.Label269.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.LeftColor = System.Drawing.Color.Black
        Me.Label269.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.RightColor = System.Drawing.Color.Black
        Me.Label269.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Border.TopColor = System.Drawing.Color.Black
        Me.Label269.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label269.Height = 0.1875!
        Me.Label269.HyperLink = Nothing
        Me.Label269.Left = 2.069712!
        Me.Label269.Name = "Label269"
        Me.Label269.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.Label269.Text = "π×"
        Me.Label269.Top = 39.30369!
        Me.Label269.Width = 0.3125!
        '
        'rpt_b_2
        '
        Me.rpt_b_2.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_b_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_2.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_b_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_2.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_b_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_2.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_b_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_2.Height = 0.1875!
        Me.rpt_b_2.HyperLink = Nothing
        Me.rpt_b_2.Left = 2.382212!
        Me.rpt_b_2.Name = "rpt_b_2"
        Me.rpt_b_2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rpt_b_2.Text = ""
        Me.rpt_b_2.Top = 39.30369!
        Me.rpt_b_2.Width = 0.3125!
        '
        'Line62
        '
        Me.Line62.Border.BottomColor = System.Drawing.Color.Black
        Me.Line62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.LeftColor = System.Drawing.Color.Black
        Me.Line62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.RightColor = System.Drawing.Color.Black
        Me.Line62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Border.TopColor = System.Drawing.Color.Black
        Me.Line62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line62.Height = 0!
        Me.Line62.Left = 2.048879!
        Me.Line62.LineWeight = 1.0!
        Me.Line62.Name = "Line62"
        Me.Line62.Top = 39.51201!
        Me.Line62.Width = 0.677083!
        Me.Line62.X1 = 2.048879!
        Me.Line62.X2 = 2.725962!
        Me.Line62.Y1 = 39.51201!
        Me.Line62.Y2 = 39.51201!
        '
        'Label270
        '
        Me.Label270.Border.BottomColor = System.Drawing.Color.Black
        Me.Label270.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.LeftColor = System.Drawing.Color.Black
        Me.Label270.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.RightColor = System.Drawing.Color.Black
        Me.Label270.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Border.TopColor = System.Drawing.Color.Black
        Me.Label270.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label270.Height = 0.1875!
        Me.Label270.HyperLink = Nothing
        Me.Label270.Left = 2.944712!
        Me.Label270.Name = "Label270"
        Me.Label270.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label270.Text = "="
        Me.Label270.Top = 39.4287!
        Me.Label270.Width = 0.1875!
        '
        'lblMhjyou
        '
        Me.lblMhjyou.Border.BottomColor = System.Drawing.Color.Black
        Me.lblMhjyou.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyou.Border.LeftColor = System.Drawing.Color.Black
        Me.lblMhjyou.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyou.Border.RightColor = System.Drawing.Color.Black
        Me.lblMhjyou.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyou.Border.TopColor = System.Drawing.Color.Black
        Me.lblMhjyou.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblMhjyou.Height = 0.125!
        Me.lblMhjyou.HyperLink = Nothing
        Me.lblMhjyou.Left = 2.951122!
        Me.lblMhjyou.Name = "lblMhjyou"
        Me.lblMhjyou.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.lblMhjyou.Text = "3"
        Me.lblMhjyou.Top = 38.41026!
        Me.lblMhjyou.Width = 0.125!
        '
        'Label272
        '
        Me.Label272.Border.BottomColor = System.Drawing.Color.Black
        Me.Label272.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Border.LeftColor = System.Drawing.Color.Black
        Me.Label272.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Border.RightColor = System.Drawing.Color.Black
        Me.Label272.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Border.TopColor = System.Drawing.Color.Black
        Me.Label272.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label272.Height = 0.1145833!
        Me.Label272.HyperLink = Nothing
        Me.Label272.Left = 2.694712!
        Me.Label272.Name = "Label272"
        Me.Label272.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label272.Text = "3"
        Me.Label272.Top = 39.25162!
        Me.Label272.Width = 0.08333334!
        '
        'rptZh
        '
        Me.rptZh.Border.BottomColor = System.Drawing.Color.Black
        Me.rptZh.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZh.Border.LeftColor = System.Drawing.Color.Black
        Me.rptZh.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZh.Border.RightColor = System.Drawing.Color.Black
        Me.rptZh.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZh.Border.TopColor = System.Drawing.Color.Black
        Me.rptZh.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZh.Height = 0.1875!
        Me.rptZh.HyperLink = Nothing
        Me.rptZh.Left = 3.132212!
        Me.rptZh.Name = "rptZh"
        Me.rptZh.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptZh.Text = "@@@@@@@"
        Me.rptZh.Top = 39.4287!
        Me.rptZh.Width = 0.6200587!
        '
        'Label276
        '
        Me.Label276.Border.BottomColor = System.Drawing.Color.Black
        Me.Label276.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.LeftColor = System.Drawing.Color.Black
        Me.Label276.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.RightColor = System.Drawing.Color.Black
        Me.Label276.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Border.TopColor = System.Drawing.Color.Black
        Me.Label276.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label276.Height = 0.1875!
        Me.Label276.HyperLink = Nothing
        Me.Label276.Left = 0.8197115!
        Me.Label276.Name = "Label276"
        Me.Label276.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label276.Text = "控杭材の発生曲げ応力度 σ3"
        Me.Label276.Top = 39.77244!
        Me.Label276.Width = 1.9375!
        '
        'Line63
        '
        Me.Line63.Border.BottomColor = System.Drawing.Color.Black
        Me.Line63.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.LeftColor = System.Drawing.Color.Black
        Me.Line63.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.RightColor = System.Drawing.Color.Black
        Me.Line63.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Border.TopColor = System.Drawing.Color.Black
        Me.Line63.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line63.Height = 0!
        Me.Line63.Left = 1.382212!
        Me.Line63.LineWeight = 1.0!
        Me.Line63.Name = "Line63"
        Me.Line63.Top = 41.29153!
        Me.Line63.Width = 0.7499999!
        Me.Line63.X1 = 1.382212!
        Me.Line63.X2 = 2.132212!
        Me.Line63.Y1 = 41.29153!
        Me.Line63.Y2 = 41.29153!
        '
        'Label278
        '
        Me.Label278.Border.BottomColor = System.Drawing.Color.Black
        Me.Label278.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.LeftColor = System.Drawing.Color.Black
        Me.Label278.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.RightColor = System.Drawing.Color.Black
        Me.Label278.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Border.TopColor = System.Drawing.Color.Black
        Me.Label278.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label278.Height = 0.1875!
        Me.Label278.HyperLink = Nothing
        Me.Label278.Left = 0.7978182!
        Me.Label278.Name = "Label278"
        Me.Label278.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label278.Text = "sf4 ="
        Me.Label278.Top = 41.22903!
        Me.Label278.Width = 0.4375!
        '
        'Label279
        '
        Me.Label279.Border.BottomColor = System.Drawing.Color.Black
        Me.Label279.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Border.LeftColor = System.Drawing.Color.Black
        Me.Label279.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Border.RightColor = System.Drawing.Color.Black
        Me.Label279.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Border.TopColor = System.Drawing.Color.Black
        Me.Label279.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label279.Height = 0.1875!
        Me.Label279.HyperLink = Nothing
        Me.Label279.Left = 1.590545!
        Me.Label279.Name = "Label279"
        Me.Label279.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label279.Text = "σc"
        Me.Label279.Top = 41.09362!
        Me.Label279.Width = 0.3125!
        '
        'Label280
        '
        Me.Label280.Border.BottomColor = System.Drawing.Color.Black
        Me.Label280.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.LeftColor = System.Drawing.Color.Black
        Me.Label280.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.RightColor = System.Drawing.Color.Black
        Me.Label280.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Border.TopColor = System.Drawing.Color.Black
        Me.Label280.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label280.Height = 0.1875!
        Me.Label280.HyperLink = Nothing
        Me.Label280.Left = 1.590545!
        Me.Label280.Name = "Label280"
        Me.Label280.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label280.Text = "σ3 "
        Me.Label280.Top = 41.30196!
        Me.Label280.Width = 0.3125!
        '
        'Label281
        '
        Me.Label281.Border.BottomColor = System.Drawing.Color.Black
        Me.Label281.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.LeftColor = System.Drawing.Color.Black
        Me.Label281.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.RightColor = System.Drawing.Color.Black
        Me.Label281.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Border.TopColor = System.Drawing.Color.Black
        Me.Label281.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label281.Height = 0.1875!
        Me.Label281.HyperLink = Nothing
        Me.Label281.Left = 2.132212!
        Me.Label281.Name = "Label281"
        Me.Label281.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label281.Text = "="
        Me.Label281.Top = 41.22903!
        Me.Label281.Width = 0.1875!
        '
        'Line64
        '
        Me.Line64.Border.BottomColor = System.Drawing.Color.Black
        Me.Line64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.LeftColor = System.Drawing.Color.Black
        Me.Line64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.RightColor = System.Drawing.Color.Black
        Me.Line64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Border.TopColor = System.Drawing.Color.Black
        Me.Line64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line64.Height = 0!
        Me.Line64.Left = 2.350962!
        Me.Line64.LineWeight = 1.0!
        Me.Line64.Name = "Line64"
        Me.Line64.Top = 41.29153!
        Me.Line64.Width = 0.833333!
        Me.Line64.X1 = 2.350962!
        Me.Line64.X2 = 3.184295!
        Me.Line64.Y1 = 41.29153!
        Me.Line64.Y2 = 41.29153!
        '
        'rpt_σc_2
        '
        Me.rpt_σc_2.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_σc_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σc_2.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_σc_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σc_2.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_σc_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σc_2.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_σc_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σc_2.Height = 0.1458333!
        Me.rpt_σc_2.HyperLink = Nothing
        Me.rpt_σc_2.Left = 2.392629!
        Me.rpt_σc_2.Name = "rpt_σc_2"
        Me.rpt_σc_2.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rpt_σc_2.Text = ""
        Me.rpt_σc_2.Top = 41.12886!
        Me.rpt_σc_2.Width = 0.7339744!
        '
        'rpt_σ3
        '
        Me.rpt_σ3.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_σ3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σ3.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_σ3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σ3.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_σ3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σ3.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_σ3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_σ3.Height = 0.1770833!
        Me.rpt_σ3.HyperLink = Nothing
        Me.rpt_σ3.Left = 2.395031!
        Me.rpt_σ3.Name = "rpt_σ3"
        Me.rpt_σ3.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rpt_σ3.Text = ""

    End Sub

End Class
