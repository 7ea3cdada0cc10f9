Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Me.Label54.Border.LeftColor = System.Drawing.Color.Black
        Me.Label54.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.RightColor = System.Drawing.Color.Black
        Me.Label54.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Border.TopColor = System.Drawing.Color.Black
        Me.Label54.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label54.Height = 0.1354167!
        Me.Label54.HyperLink = Nothing
        Me.Label54.Left = 5.065972!
        Me.Label54.Name = "Label54"
        Me.Label54.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label54.Text = "2"
        Me.Label54.Top = 14.10417!
        Me.Label54.Width = 0.1875!
        '
        'Label55
        '
        Me.Label55.Border.BottomColor = System.Drawing.Color.Black
        Me.Label55.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.LeftColor = System.Drawing.Color.Black
        Me.Label55.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.RightColor = System.Drawing.Color.Black
        Me.Label55.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Border.TopColor = System.Drawing.Color.Black
        Me.Label55.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label55.Height = 0.1875!
        Me.Label55.HyperLink = Nothing
        Me.Label55.Left = 5.253472!
        Me.Label55.Name = "Label55"
        Me.Label55.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label55.Text = "×"
        Me.Label55.Top = 14.22917!
        Me.Label55.Width = 0.1875!
        '
        'rpt_hHc
        '
        Me.rpt_hHc.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_hHc.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_hHc.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_hHc.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_hHc.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_hHc.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_hHc.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_hHc.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_hHc.Height = 0.1875!
        Me.rpt_hHc.HyperLink = Nothing
        Me.rpt_hHc.Left = 5.440972!
        Me.rpt_hHc.Name = "rpt_hHc"
        Me.rpt_hHc.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rpt_hHc.Text = ""
        Me.rpt_hHc.Top = 14.22917!
        Me.rpt_hHc.Width = 0.6875!
        '
        'rptRa
        '
        Me.rptRa.Border.BottomColor = System.Drawing.Color.Black
        Me.rptRa.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRa.Border.LeftColor = System.Drawing.Color.Black
        Me.rptRa.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRa.Border.RightColor = System.Drawing.Color.Black
        Me.rptRa.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRa.Border.TopColor = System.Drawing.Color.Black
        Me.rptRa.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRa.Height = 0.1875!
        Me.rptRa.HyperLink = Nothing
        Me.rptRa.Left = 1.222222!
        Me.rptRa.Name = "rptRa"
        Me.rptRa.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
        Me.rptRa.Text = ""
        Me.rptRa.Top = 14.67709!
        Me.rptRa.Width = 1.177083!
        '
        'Label58
        '
        Me.Label58.Border.BottomColor = System.Drawing.Color.Black
        Me.Label58.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.LeftColor = System.Drawing.Color.Black
        Me.Label58.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.RightColor = System.Drawing.Color.Black
        Me.Label58.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Border.TopColor = System.Drawing.Color.Black
        Me.Label58.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label58.Height = 0.1875!
        Me.Label58.HyperLink = Nothing
        Me.Label58.Left = 0.8055556!
        Me.Label58.Name = "Label58"
        Me.Label58.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label58.Text = "根入れ深さ(x)は"
        Me.Label58.Top = 15.03125!
        Me.Label58.Width = 1.1875!
        '
        'Label59
        '
        Me.Label59.Border.BottomColor = System.Drawing.Color.Black
        Me.Label59.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.LeftColor = System.Drawing.Color.Black
        Me.Label59.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.RightColor = System.Drawing.Color.Black
        Me.Label59.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Border.TopColor = System.Drawing.Color.Black
        Me.Label59.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label59.Height = 0.1875!
        Me.Label59.HyperLink = Nothing
        Me.Label59.Left = 0.8020833!
        Me.Label59.Name = "Label59"
        Me.Label59.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label59.Text = "x="
        Me.Label59.Top = 15.46875!
        Me.Label59.Width = 0.1875!
        '
        'Label61
        '
        Me.Label61.Border.BottomColor = System.Drawing.Color.Black
        Me.Label61.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.LeftColor = System.Drawing.Color.Black
        Me.Label61.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.RightColor = System.Drawing.Color.Black
        Me.Label61.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Border.TopColor = System.Drawing.Color.Black
        Me.Label61.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label61.Height = 0.1875!
        Me.Label61.HyperLink = Nothing
        Me.Label61.Left = 1.177083!
        Me.Label61.Name = "Label61"
        Me.Label61.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label61.Text = "(                )   (m)"
        Me.Label61.Top = 15.46875!
        Me.Label61.Width = 1.770833!
        '
        'Line20
        '
        Me.Line20.Border.BottomColor = System.Drawing.Color.Black
        Me.Line20.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.LeftColor = System.Drawing.Color.Black
        Me.Line20.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.RightColor = System.Drawing.Color.Black
        Me.Line20.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Border.TopColor = System.Drawing.Color.Black
        Me.Line20.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line20.Height = 0!
        Me.Line20.Left = 1.333333!
        Me.Line20.LineWeight = 1.0!
        Me.Line20.Name = "Line20"
        Me.Line20.Top = 15.52083!
        Me.Line20.Width = 0.989583!
        Me.Line20.X1 = 1.333333!
        Me.Line20.X2 = 2.322916!
        Me.Line20.Y1 = 15.52083!
        Me.Line20.Y2 = 15.52083!
        '
        'Label62
        '
        Me.Label62.Border.BottomColor = System.Drawing.Color.Black
        Me.Label62.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Border.LeftColor = System.Drawing.Color.Black
        Me.Label62.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Border.RightColor = System.Drawing.Color.Black
        Me.Label62.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Border.TopColor = System.Drawing.Color.Black
        Me.Label62.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label62.Height = 0.1666667!
        Me.Label62.HyperLink = Nothing
        Me.Label62.Left = 1.364583!
        Me.Label62.Name = "Label62"
        Me.Label62.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label62.Text = "n・Ra・2"
        Me.Label62.Top = 15.33333!
        Me.Label62.Width = 0.9375!
        '
        'XBunCng
        '
        Me.XBunCng.Border.BottomColor = System.Drawing.Color.Black
        Me.XBunCng.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.XBunCng.Border.LeftColor = System.Drawing.Color.Black
        Me.XBunCng.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.XBunCng.Border.RightColor = System.Drawing.Color.Black
        Me.XBunCng.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.XBunCng.Border.TopColor = System.Drawing.Color.Black
        Me.XBunCng.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.XBunCng.Height = 0.15625!
        Me.XBunCng.HyperLink = Nothing
        Me.XBunCng.Left = 1.364583!
        Me.XBunCng.Name = "XBunCng"
        Me.XBunCng.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.XBunCng.Text = "γ2・Kp・B"
        Me.XBunCng.Top = 15.54167!
        Me.XBunCng.Width = 0.9375!
        '
        'Label64
        '
        Me.Label64.Border.BottomColor = System.Drawing.Color.Black
        Me.Label64.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.LeftColor = System.Drawing.Color.Black
        Me.Label64.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.RightColor = System.Drawing.Color.Black
        Me.Label64.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Border.TopColor = System.Drawing.Color.Black
        Me.Label64.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label64.Height = 0.1875!
        Me.Label64.HyperLink = Nothing
        Me.Label64.Left = 0.8055556!
        Me.Label64.Name = "Label64"
        Me.Label64.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label64.Text = "B  ：柵杭根入れ部の土圧幅(B = 3・a(柵杭径)=       m )"
        Me.Label64.Top = 16.01852!
        Me.Label64.Width = 3.796196!
        '
        'Label65
        '
        Me.Label65.Border.BottomColor = System.Drawing.Color.Black
        Me.Label65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.LeftColor = System.Drawing.Color.Black
        Me.Label65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.RightColor = System.Drawing.Color.Black
        Me.Label65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Border.TopColor = System.Drawing.Color.Black
        Me.Label65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label65.Height = 0.15625!
        Me.Label65.HyperLink = Nothing
        Me.Label65.Left = 0.8055556!
        Me.Label65.Name = "Label65"
        Me.Label65.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label65.Text = "Ra ：E点に働く根入れ部反力"
        Me.Label65.Top = 15.78125!
        Me.Label65.Width = 2.1875!
        '
        'rptB
        '
        Me.rptB.Border.BottomColor = System.Drawing.Color.Black
        Me.rptB.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB.Border.LeftColor = System.Drawing.Color.Black
        Me.rptB.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB.Border.RightColor = System.Drawing.Color.Black
        Me.rptB.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB.Border.TopColor = System.Drawing.Color.Black
        Me.rptB.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptB.Height = 0.1875!
        Me.rptB.HyperLink = Nothing
        Me.rptB.Left = 3.833333!
        Me.rptB.Name = "rptB"
        Me.rptB.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptB.Text = ""
        Me.rptB.Top = 16.02083!
        Me.rptB.Width = 0.4375!
        '
        'Label66
        '
        Me.Label66.Border.BottomColor = System.Drawing.Color.Black
        Me.Label66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.LeftColor = System.Drawing.Color.Black
        Me.Label66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.RightColor = System.Drawing.Color.Black
        Me.Label66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Border.TopColor = System.Drawing.Color.Black
        Me.Label66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label66.Height = 0.15625!
        Me.Label66.HyperLink = Nothing
        Me.Label66.Left = 0.8055556!
        Me.Label66.Name = "Label66"
        Me.Label66.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label66.Text = "Kp ：受動土圧係数"
        Me.Label66.Top = 16.28704!
        Me.Label66.Width = 2.1875!
        '
        'Label67
        '
        Me.Label67.Border.BottomColor = System.Drawing.Color.Black
        Me.Label67.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.LeftColor = System.Drawing.Color.Black
        Me.Label67.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.RightColor = System.Drawing.Color.Black
        Me.Label67.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Border.TopColor = System.Drawing.Color.Black
        Me.Label67.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label67.Height = 0.1458333!
        Me.Label67.HyperLink = Nothing
        Me.Label67.Left = 0.8055556!
        Me.Label67.Name = "Label67"
        Me.Label67.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label67.Text = "n  ：安全率(=1.5)"
        Me.Label67.Top = 16.52431!
        Me.Label67.Width = 1.75!
        '
        'Label68
        '
        Me.Label68.Border.BottomColor = System.Drawing.Color.Black
        Me.Label68.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.LeftColor = System.Drawing.Color.Black
        Me.Label68.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.RightColor = System.Drawing.Color.Black
        Me.Label68.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Border.TopColor = System.Drawing.Color.Black
        Me.Label68.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label68.Height = 0.1666667!
        Me.Label68.HyperLink = Nothing
        Me.Label68.Left = 0.8055556!
        Me.Label68.Name = "Label68"
        Me.Label68.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label68.Text = "受動土圧係数 Kp ="
        Me.Label68.Top = 16.85417!
        Me.Label68.Width = 1.3125!
        '
        'Label69
        '
        Me.Label69.Border.BottomColor = System.Drawing.Color.Black
        Me.Label69.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.LeftColor = System.Drawing.Color.Black
        Me.Label69.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.RightColor = System.Drawing.Color.Black
        Me.Label69.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Border.TopColor = System.Drawing.Color.Black
        Me.Label69.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label69.Height = 0.1666666!
        Me.Label69.HyperLink = Nothing
        Me.Label69.Left = 2.118056!
        Me.Label69.Name = "Label69"
        Me.Label69.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label69.Text = "cosα×"
        Me.Label69.Top = 16.85417!
        Me.Label69.Width = 0.5729167!
        '
        'Line21
        '
        Me.Line21.Border.BottomColor = System.Drawing.Color.Black
        Me.Line21.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.LeftColor = System.Drawing.Color.Black
        Me.Line21.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.RightColor = System.Drawing.Color.Black
        Me.Line21.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Border.TopColor = System.Drawing.Color.Black
        Me.Line21.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line21.Height = 0!
        Me.Line21.Left = 2.618056!
        Me.Line21.LineWeight = 1.0!
        Me.Line21.Name = "Line21"
        Me.Line21.Top = 16.9375!
        Me.Line21.Width = 2.1875!
        Me.Line21.X1 = 2.618056!
        Me.Line21.X2 = 4.805556!
        Me.Line21.Y1 = 16.9375!
        Me.Line21.Y2 = 16.9375!
        '
        'Label70
        '
        Me.Label70.Border.BottomColor = System.Drawing.Color.Black
        Me.Label70.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.LeftColor = System.Drawing.Color.Black
        Me.Label70.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.RightColor = System.Drawing.Color.Black
        Me.Label70.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Border.TopColor = System.Drawing.Color.Black
        Me.Label70.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label70.Height = 0.1875!
        Me.Label70.HyperLink = Nothing
        Me.Label70.Left = 2.744094!
        Me.Label70.Name = "Label70"
        Me.Label70.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label70.Text = "cosα+  cos" & Global.Microsoft.VisualBasic.ChrW(12288) & "α-cos  φ2"
        Me.Label70.Top = 16.73391!
        Me.Label70.Width = 2.0!
        '
        'Label71
        '
        Me.Label71.Border.BottomColor = System.Drawing.Color.Black
        Me.Label71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.LeftColor = System.Drawing.Color.Black
        Me.Label71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.RightColor = System.Drawing.Color.Black
        Me.Label71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Border.TopColor = System.Drawing.Color.Black
        Me.Label71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label71.Height = 0.1875!
        Me.Label71.HyperLink = Nothing
        Me.Label71.Left = 2.744094!
        Me.Label71.Name = "Label71"
        Me.Label71.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label71.Text = "cosα-  cos" & Global.Microsoft.VisualBasic.ChrW(12288) & "α-cos  φ2"
        Me.Label71.Top = 16.9836!
        Me.Label71.Width = 2.0!
        '
        'Label72
        '
        Me.Label72.Border.BottomColor = System.Drawing.Color.Black
        Me.Label72.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.LeftColor = System.Drawing.Color.Black
        Me.Label72.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.RightColor = System.Drawing.Color.Black
        Me.Label72.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Border.TopColor = System.Drawing.Color.Black
        Me.Label72.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label72.Height = 0.1145833!
        Me.Label72.HyperLink = Nothing
        Me.Label72.Left = 3.545138!
        Me.Label72.Name = "Label72"
        Me.Label72.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label72.Text = "2"
        Me.Label72.Top = 16.73959!
        Me.Label72.Width = 0.1041667!
        '
        'Label73
        '
        Me.Label73.Border.BottomColor = System.Drawing.Color.Black
        Me.Label73.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.LeftColor = System.Drawing.Color.Black
        Me.Label73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.RightColor = System.Drawing.Color.Black
        Me.Label73.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Border.TopColor = System.Drawing.Color.Black
        Me.Label73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label73.Height = 0.125!
        Me.Label73.HyperLink = Nothing
        Me.Label73.Left = 4.107638!
        Me.Label73.Name = "Label73"
        Me.Label73.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label73.Text = "2"
        Me.Label73.Top = 16.73959!
        Me.Label73.Width = 0.125!
        '
        'Label74
        '
        Me.Label74.Border.BottomColor = System.Drawing.Color.Black
        Me.Label74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.LeftColor = System.Drawing.Color.Black
        Me.Label74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.RightColor = System.Drawing.Color.Black
        Me.Label74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Border.TopColor = System.Drawing.Color.Black
        Me.Label74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label74.Height = 0.1145833!
        Me.Label74.HyperLink = Nothing
        Me.Label74.Left = 3.545138!
        Me.Label74.Name = "Label74"
        Me.Label74.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label74.Text = "2"
        Me.Label74.Top = 16.98959!
        Me.Label74.Width = 0.1041667!
        '
        'Label75
        '
        Me.Label75.Border.BottomColor = System.Drawing.Color.Black
        Me.Label75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.LeftColor = System.Drawing.Color.Black
        Me.Label75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.RightColor = System.Drawing.Color.Black
        Me.Label75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Border.TopColor = System.Drawing.Color.Black
        Me.Label75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label75.Height = 0.1041667!
        Me.Label75.HyperLink = Nothing
        Me.Label75.Left = 4.086806!
        Me.Label75.Name = "Label75"
        Me.Label75.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label75.Text = "2"
        Me.Label75.Top = 16.98959!
        Me.Label75.Width = 0.09375!
        '
        'Label76
        '
        Me.Label76.Border.BottomColor = System.Drawing.Color.Black
        Me.Label76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.LeftColor = System.Drawing.Color.Black
        Me.Label76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.RightColor = System.Drawing.Color.Black
        Me.Label76.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Border.TopColor = System.Drawing.Color.Black
        Me.Label76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label76.Height = 0.15625!
        Me.Label76.HyperLink = Nothing
        Me.Label76.Left = 1.854167!
        Me.Label76.Name = "Label76"
        Me.Label76.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label76.Text = " ="
        Me.Label76.Top = 17.35417!
        Me.Label76.Width = 0.25!
        '
        'lblkp3
        '
        Me.lblkp3.Border.BottomColor = System.Drawing.Color.Black
        Me.lblkp3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblkp3.Border.LeftColor = System.Drawing.Color.Black
        Me.lblkp3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblkp3.Border.RightColor = System.Drawing.Color.Black
        Me.lblkp3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblkp3.Border.TopColor = System.Drawing.Color.Black
        Me.lblkp3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblkp3.Height = 0.15625!
        Me.lblkp3.HyperLink = Nothing
        Me.lblkp3.Left = 2.104167!
        Me.lblkp3.Name = "lblkp3"
        Me.lblkp3.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.lblkp3.Text = "cosα×"
        Me.lblkp3.Top = 17.35417!
        Me.lblkp3.Width = 0.59375!
        '
        'Line24
        '
        Me.Line24.Border.BottomColor = System.Drawing.Color.Black
        Me.Line24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.LeftColor = System.Drawing.Color.Black
        Me.Line24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.RightColor = System.Drawing.Color.Black
        Me.Line24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Border.TopColor = System.Drawing.Color.Black
        Me.Line24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line24.Height = 0!
        Me.Line24.Left = 2.75!
        Me.Line24.LineWeight = 1.0!
        Me.Line24.Name = "Line24"
        Me.Line24.Top = 17.42708!
        Me.Line24.Width = 2.1875!
        Me.Line24.X1 = 2.75!
        Me.Line24.X2 = 4.9375!
        Me.Line24.Y1 = 17.42708!
        Me.Line24.Y2 = 17.42708!
        '
        'Label80
        '
        Me.Label80.Border.BottomColor = System.Drawing.Color.Black
        Me.Label80.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.LeftColor = System.Drawing.Color.Black
        Me.Label80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.RightColor = System.Drawing.Color.Black
        Me.Label80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Border.TopColor = System.Drawing.Color.Black
        Me.Label80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label80.Height = 0.1145833!
        Me.Label80.HyperLink = Nothing
        Me.Label80.Left = 3.666666!
        Me.Label80.Name = "Label80"
        Me.Label80.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label80.Text = "2"
        Me.Label80.Top = 17.22918!
        Me.Label80.Width = 0.0625!
        '
        'Label81
        '
        Me.Label81.Border.BottomColor = System.Drawing.Color.Black
        Me.Label81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.LeftColor = System.Drawing.Color.Black
        Me.Label81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.RightColor = System.Drawing.Color.Black
        Me.Label81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Border.TopColor = System.Drawing.Color.Black
        Me.Label81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label81.Height = 0.1041667!
        Me.Label81.HyperLink = Nothing
        Me.Label81.Left = 4.364583!
        Me.Label81.Name = "Label81"
        Me.Label81.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label81.Text = "2"
        Me.Label81.Top = 17.21876!
        Me.Label81.Width = 0.0625!
        '
        'Label82
        '
        Me.Label82.Border.BottomColor = System.Drawing.Color.Black
        Me.Label82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.LeftColor = System.Drawing.Color.Black
        Me.Label82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.RightColor = System.Drawing.Color.Black
        Me.Label82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Border.TopColor = System.Drawing.Color.Black
        Me.Label82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label82.Height = 0.1145833!
        Me.Label82.HyperLink = Nothing
        Me.Label82.Left = 3.666667!
        Me.Label82.Name = "Label82"
        Me.Label82.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label82.Text = "2"
        Me.Label82.Top = 17.45834!
        Me.Label82.Width = 0.06250004!
        '
        'Label83
        '
        Me.Label83.Border.BottomColor = System.Drawing.Color.Black
        Me.Label83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.LeftColor = System.Drawing.Color.Black
        Me.Label83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.RightColor = System.Drawing.Color.Black
        Me.Label83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Border.TopColor = System.Drawing.Color.Black
        Me.Label83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label83.Height = 0.1041666!
        Me.Label83.HyperLink = Nothing
        Me.Label83.Left = 4.354167!
        Me.Label83.Name = "Label83"
        Me.Label83.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label83.Text = "2"
        Me.Label83.Top = 17.45834!
        Me.Label83.Width = 0.07291666!
        '
        'rptφ2
        '
        Me.rptφ2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptφ2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptφ2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2.Border.RightColor = System.Drawing.Color.Black
        Me.rptφ2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2.Border.TopColor = System.Drawing.Color.Black
        Me.rptφ2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2.Height = 0.1562501!
        Me.rptφ2.HyperLink = Nothing
        Me.rptφ2.Left = 4.4375!
        Me.rptφ2.Name = "rptφ2"
        Me.rptφ2.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptφ2.Text = ""
        Me.rptφ2.Top = 17.25001!
        Me.rptφ2.Width = 0.28125!
        '
        'rptα
        '
        Me.rptα.Border.BottomColor = System.Drawing.Color.Black
        Me.rptα.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα.Border.LeftColor = System.Drawing.Color.Black
        Me.rptα.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα.Border.RightColor = System.Drawing.Color.Black
        Me.rptα.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα.Border.TopColor = System.Drawing.Color.Black
        Me.rptα.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα.Height = 0.15625!
        Me.rptα.HyperLink = Nothing
        Me.rptα.Left = 3.739583!
        Me.rptα.Name = "rptα"
        Me.rptα.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptα.Text = ""
        Me.rptα.Top = 17.25!
        Me.rptα.Width = 0.2604167!
        '
        'rptα_1
        '
        Me.rptα_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptα_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptα_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptα_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptα_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptα_1.Height = 0.15625!
        Me.rptα_1.HyperLink = Nothing
        Me.rptα_1.Left = 3.739583!
        Me.rptα_1.Name = "rptα_1"
        Me.rptα_1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptα_1.Text = ""
        Me.rptα_1.Top = 17.47917!
        Me.rptα_1.Width = 0.25!
        '
        'rptφ2_1
        '
        Me.rptφ2_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptφ2_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptφ2_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptφ2_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptφ2_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ2_1.Height = 0.1770834!
        Me.rptφ2_1.HyperLink = Nothing
        Me.rptφ2_1.Left = 4.447917!
        Me.rptφ2_1.Name = "rptφ2_1"
        Me.rptφ2_1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptφ2_1.Text = ""
        Me.rptφ2_1.Top = 17.45834!
        Me.rptφ2_1.Width = 0.2708333!
        '
        'rptKp
        '
        Me.rptKp.Border.BottomColor = System.Drawing.Color.Black
        Me.rptKp.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKp.Border.LeftColor = System.Drawing.Color.Black
        Me.rptKp.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKp.Border.RightColor = System.Drawing.Color.Black
        Me.rptKp.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKp.Border.TopColor = System.Drawing.Color.Black
        Me.rptKp.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptKp.Height = 0.1875!
        Me.rptKp.HyperLink = Nothing
        Me.rptKp.Left = 5.0!
        Me.rptKp.Name = "rptKp"
        Me.rptKp.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptKp.Text = "="
        Me.rptKp.Top = 17.34375!
        Me.rptKp.Width = 0.75!
        '
        'Label85
        '
        Me.Label85.Border.BottomColor = System.Drawing.Color.Black
        Me.Label85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.LeftColor = System.Drawing.Color.Black
        Me.Label85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.RightColor = System.Drawing.Color.Black
        Me.Label85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Border.TopColor = System.Drawing.Color.Black
        Me.Label85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label85.Height = 0.1875!
        Me.Label85.HyperLink = Nothing
        Me.Label85.Left = 0.8645833!
        Me.Label85.Name = "Label85"
        Me.Label85.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label85.Text = "x = "
        Me.Label85.Top = 17.78125!
        Me.Label85.Width = 0.3125!
        '
        'Label86
        '
        Me.Label86.Border.BottomColor = System.Drawing.Color.Black
        Me.Label86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.LeftColor = System.Drawing.Color.Black
        Me.Label86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.RightColor = System.Drawing.Color.Black
        Me.Label86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Border.TopColor = System.Drawing.Color.Black
        Me.Label86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label86.Height = 0.2395833!
        Me.Label86.HyperLink = Nothing
        Me.Label86.Left = 1.447916!
        Me.Label86.Name = "Label86"
        Me.Label86.Style = "ddo-char-set: 128; font-size: 14.25pt; font-family: ＭＳ 明朝; "
        Me.Label86.Text = "("
        Me.Label86.Top = 17.72917!
        Me.Label86.Width = 0.1041667!
        '
        'Line26
        '
        Me.Line26.Border.BottomColor = System.Drawing.Color.Black
        Me.Line26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.LeftColor = System.Drawing.Color.Black
        Me.Line26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.RightColor = System.Drawing.Color.Black
        Me.Line26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Border.TopColor = System.Drawing.Color.Black
        Me.Line26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line26.Height = 0!
        Me.Line26.Left = 1.604167!
        Me.Line26.LineWeight = 1.0!
        Me.Line26.Name = "Line26"
        Me.Line26.Top = 17.84375!
        Me.Line26.Width = 2.260417!
        Me.Line26.X1 = 1.604167!
        Me.Line26.X2 = 3.864584!
        Me.Line26.Y1 = 17.84375!
        Me.Line26.Y2 = 17.84375!
        '
        'Label87
        '
        Me.Label87.Border.BottomColor = System.Drawing.Color.Black
        Me.Label87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.LeftColor = System.Drawing.Color.Black
        Me.Label87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.RightColor = System.Drawing.Color.Black
        Me.Label87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Border.TopColor = System.Drawing.Color.Black
        Me.Label87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label87.Height = 0.1875!
        Me.Label87.HyperLink = Nothing
        Me.Label87.Left = 4.104167!
        Me.Label87.Name = "Label87"
        Me.Label87.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label87.Text = "= "
        Me.Label87.Top = 17.78125!
        Me.Label87.Width = 0.09375!
        '
        'rptxBunshi
        '
        Me.rptxBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.rptxBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunshi.Border.LeftColor = System.Drawing.Color.Black
    End Sub

End Class
