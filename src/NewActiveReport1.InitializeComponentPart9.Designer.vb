Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Label168.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label168.Text = "="
        Me.Label168.Top = 26.44792!
        Me.Label168.Width = 0.125!
        '
        'Line46
        '
        Me.Line46.Border.BottomColor = System.Drawing.Color.Black
        Me.Line46.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Border.LeftColor = System.Drawing.Color.Black
        Me.Line46.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Border.RightColor = System.Drawing.Color.Black
        Me.Line46.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Border.TopColor = System.Drawing.Color.Black
        Me.Line46.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line46.Height = 0.0!
        Me.Line46.Left = 2.458333!
        Me.Line46.LineWeight = 1.0!
        Me.Line46.Name = "Line46"
        Me.Line46.Top = 26.52083!
        Me.Line46.Width = 0.937501!
        Me.Line46.X1 = 2.458333!
        Me.Line46.X2 = 3.395834!
        Me.Line46.Y1 = 26.52083!
        Me.Line46.Y2 = 26.52083!
        '
        'rptM1max_1
        '
        Me.rptM1max_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptM1max_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM1max_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptM1max_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM1max_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptM1max_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM1max_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptM1max_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM1max_1.Height = 0.1770833!
        Me.rptM1max_1.HyperLink = Nothing
        Me.rptM1max_1.Left = 2.5!
        Me.rptM1max_1.Name = "rptM1max_1"
        Me.rptM1max_1.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptM1max_1.Text = ""
        Me.rptM1max_1.Top = 26.33334!
        Me.rptM1max_1.Width = 0.8645836!
        '
        'rptZ_1
        '
        Me.rptZ_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptZ_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZ_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptZ_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZ_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptZ_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZ_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptZ_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptZ_1.Height = 0.15625!
        Me.rptZ_1.HyperLink = Nothing
        Me.rptZ_1.Left = 2.520834!
        Me.rptZ_1.Name = "rptZ_1"
        Me.rptZ_1.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptZ_1.Text = ""
        Me.rptZ_1.Top = 26.54166!
        Me.rptZ_1.Width = 0.8229168!
        '
        'Label171
        '
        Me.Label171.Border.BottomColor = System.Drawing.Color.Black
        Me.Label171.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.LeftColor = System.Drawing.Color.Black
        Me.Label171.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.RightColor = System.Drawing.Color.Black
        Me.Label171.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Border.TopColor = System.Drawing.Color.Black
        Me.Label171.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label171.Height = 0.1875!
        Me.Label171.HyperLink = Nothing
        Me.Label171.Left = 3.8125!
        Me.Label171.Name = "Label171"
        Me.Label171.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label171.Text = "="
        Me.Label171.Top = 26.44792!
        Me.Label171.Width = 0.21875!
        '
        'Label169
        '
        Me.Label169.Border.BottomColor = System.Drawing.Color.Black
        Me.Label169.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.LeftColor = System.Drawing.Color.Black
        Me.Label169.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.RightColor = System.Drawing.Color.Black
        Me.Label169.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Border.TopColor = System.Drawing.Color.Black
        Me.Label169.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label169.Height = 0.1875!
        Me.Label169.HyperLink = Nothing
        Me.Label169.Left = 0.8020837!
        Me.Label169.Name = "Label169"
        Me.Label169.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label169.Text = "柵杭材の発生曲げ応力度(支線取付上部) σ2"
        Me.Label169.Top = 27.55209!
        Me.Label169.Width = 4.625!
        '
        'Label170
        '
        Me.Label170.Border.BottomColor = System.Drawing.Color.Black
        Me.Label170.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.LeftColor = System.Drawing.Color.Black
        Me.Label170.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.RightColor = System.Drawing.Color.Black
        Me.Label170.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Border.TopColor = System.Drawing.Color.Black
        Me.Label170.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label170.Height = 0.1875!
        Me.Label170.HyperLink = Nothing
        Me.Label170.Left = 1.125!
        Me.Label170.Name = "Label170"
        Me.Label170.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label170.Text = "σ2 = "
        Me.Label170.Top = 27.85417!
        Me.Label170.Width = 0.375!
        '
        'Line47
        '
        Me.Line47.Border.BottomColor = System.Drawing.Color.Black
        Me.Line47.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.LeftColor = System.Drawing.Color.Black
        Me.Line47.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.RightColor = System.Drawing.Color.Black
        Me.Line47.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Border.TopColor = System.Drawing.Color.Black
        Me.Line47.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line47.Height = 0.0!
        Me.Line47.Left = 1.5625!
        Me.Line47.LineWeight = 1.0!
        Me.Line47.Name = "Line47"
        Me.Line47.Top = 27.94792!
        Me.Line47.Width = 0.625!
        Me.Line47.X1 = 1.5625!
        Me.Line47.X2 = 2.1875!
        Me.Line47.Y1 = 27.94792!
        Me.Line47.Y2 = 27.94792!
        '
        'Label172
        '
        Me.Label172.Border.BottomColor = System.Drawing.Color.Black
        Me.Label172.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.LeftColor = System.Drawing.Color.Black
        Me.Label172.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.RightColor = System.Drawing.Color.Black
        Me.Label172.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Border.TopColor = System.Drawing.Color.Black
        Me.Label172.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label172.Height = 0.1875!
        Me.Label172.HyperLink = Nothing
        Me.Label172.Left = 1.541667!
        Me.Label172.Name = "Label172"
        Me.Label172.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label172.Text = "Z"
        Me.Label172.Top = 27.96875!
        Me.Label172.Width = 0.625!
        '
        'Label173
        '
        Me.Label173.Border.BottomColor = System.Drawing.Color.Black
        Me.Label173.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.LeftColor = System.Drawing.Color.Black
        Me.Label173.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.RightColor = System.Drawing.Color.Black
        Me.Label173.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Border.TopColor = System.Drawing.Color.Black
        Me.Label173.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label173.Height = 0.15625!
        Me.Label173.HyperLink = Nothing
        Me.Label173.Left = 1.625!
        Me.Label173.Name = "Label173"
        Me.Label173.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label173.Text = "M2max"
        Me.Label173.Top = 27.78125!
        Me.Label173.Width = 0.4375!
        '
        'Label174
        '
        Me.Label174.Border.BottomColor = System.Drawing.Color.Black
        Me.Label174.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.LeftColor = System.Drawing.Color.Black
        Me.Label174.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.RightColor = System.Drawing.Color.Black
        Me.Label174.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Border.TopColor = System.Drawing.Color.Black
        Me.Label174.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label174.Height = 0.125!
        Me.Label174.HyperLink = Nothing
        Me.Label174.Left = 2.3125!
        Me.Label174.Name = "Label174"
        Me.Label174.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label174.Text = "="
        Me.Label174.Top = 27.88542!
        Me.Label174.Width = 0.125!
        '
        'rptM2max_1
        '
        Me.rptM2max_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptM2max_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM2max_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptM2max_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM2max_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptM2max_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM2max_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptM2max_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptM2max_1.Height = 0.1770833!
        Me.rptM2max_1.HyperLink = Nothing
        Me.rptM2max_1.Left = 2.59375!
        Me.rptM2max_1.Name = "rptM2max_1"
        Me.rptM2max_1.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptM2max_1.Text = ""
        Me.rptM2max_1.Top = 27.76042!
        Me.rptM2max_1.Width = 0.5833333!
        '
        'rptz_3
        '
        Me.rptz_3.Border.BottomColor = System.Drawing.Color.Black
        Me.rptz_3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptz_3.Border.LeftColor = System.Drawing.Color.Black
        Me.rptz_3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptz_3.Border.RightColor = System.Drawing.Color.Black
        Me.rptz_3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptz_3.Border.TopColor = System.Drawing.Color.Black
        Me.rptz_3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptz_3.Height = 0.15625!
        Me.rptz_3.HyperLink = Nothing
        Me.rptz_3.Left = 2.572917!
        Me.rptz_3.Name = "rptz_3"
        Me.rptz_3.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptz_3.Text = ""
        Me.rptz_3.Top = 27.96875!
        Me.rptz_3.Width = 0.625!
        '
        'Label177
        '
        Me.Label177.Border.BottomColor = System.Drawing.Color.Black
        Me.Label177.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.LeftColor = System.Drawing.Color.Black
        Me.Label177.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.RightColor = System.Drawing.Color.Black
        Me.Label177.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Border.TopColor = System.Drawing.Color.Black
        Me.Label177.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label177.Height = 0.1875!
        Me.Label177.HyperLink = Nothing
        Me.Label177.Left = 3.645833!
        Me.Label177.Name = "Label177"
        Me.Label177.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label177.Text = "="
        Me.Label177.Top = 27.85417!
        Me.Label177.Width = 0.21875!
        '
        'rptσ2
        '
        Me.rptσ2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptσ2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptσ2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2.Border.RightColor = System.Drawing.Color.Black
        Me.rptσ2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2.Border.TopColor = System.Drawing.Color.Black
        Me.rptσ2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2.Height = 0.1875!
        Me.rptσ2.HyperLink = Nothing
        Me.rptσ2.Left = 3.864583!
        Me.rptσ2.Name = "rptσ2"
        Me.rptσ2.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptσ2.Text = "@@@@@@@"
        Me.rptσ2.Top = 27.85417!
        Me.rptσ2.Width = 0.5416668!
        '
        'rptσ1
        '
        Me.rptσ1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptσ1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptσ1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ1.Border.RightColor = System.Drawing.Color.Black
        Me.rptσ1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ1.Border.TopColor = System.Drawing.Color.Black
        Me.rptσ1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ1.Height = 0.1875!
        Me.rptσ1.HyperLink = Nothing
        Me.rptσ1.Left = 4.03125!
        Me.rptσ1.Name = "rptσ1"
        Me.rptσ1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptσ1.Text = "@@@@@@@"
        Me.rptσ1.Top = 26.44792!
        Me.rptσ1.Width = 0.5416663!
        '
        'Label175
        '
        Me.Label175.Border.BottomColor = System.Drawing.Color.Black
        Me.Label175.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.LeftColor = System.Drawing.Color.Black
        Me.Label175.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.RightColor = System.Drawing.Color.Black
        Me.Label175.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Border.TopColor = System.Drawing.Color.Black
        Me.Label175.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label175.Height = 0.1875!
        Me.Label175.HyperLink = Nothing
        Me.Label175.Left = 0.8020837!
        Me.Label175.Name = "Label175"
        Me.Label175.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label175.Text = "柵杭材の発生安全率(支線取付上部) sf2 (σc：柵杭許容曲げ応力度)"
        Me.Label175.Top = 28.19792!
        Me.Label175.Width = 4.385413!
        '
        'Label176
        '
        Me.Label176.Border.BottomColor = System.Drawing.Color.Black
        Me.Label176.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.LeftColor = System.Drawing.Color.Black
        Me.Label176.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.RightColor = System.Drawing.Color.Black
        Me.Label176.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Border.TopColor = System.Drawing.Color.Black
        Me.Label176.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label176.Height = 0.1354167!
        Me.Label176.HyperLink = Nothing
        Me.Label176.Left = 2.322917!
        Me.Label176.Name = "Label176"
        Me.Label176.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label176.Text = "="
        Me.Label176.Top = 28.51042!
        Me.Label176.Width = 0.125!
        '
        'Label178
        '
        Me.Label178.Border.BottomColor = System.Drawing.Color.Black
        Me.Label178.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.LeftColor = System.Drawing.Color.Black
        Me.Label178.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.RightColor = System.Drawing.Color.Black
        Me.Label178.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Border.TopColor = System.Drawing.Color.Black
        Me.Label178.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label178.Height = 0.1875!
        Me.Label178.HyperLink = Nothing
        Me.Label178.Left = 1.135417!
        Me.Label178.Name = "Label178"
        Me.Label178.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label178.Text = "sf2 = "
        Me.Label178.Top = 28.48959!
        Me.Label178.Width = 0.375!
        '
        'Line49
        '
        Me.Line49.Border.BottomColor = System.Drawing.Color.Black
        Me.Line49.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Border.LeftColor = System.Drawing.Color.Black
        Me.Line49.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Border.RightColor = System.Drawing.Color.Black
        Me.Line49.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Border.TopColor = System.Drawing.Color.Black
        Me.Line49.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line49.Height = 0.0!
        Me.Line49.Left = 1.552083!
        Me.Line49.LineWeight = 1.0!
        Me.Line49.Name = "Line49"
        Me.Line49.Top = 28.57292!
        Me.Line49.Width = 0.625!
        Me.Line49.X1 = 1.552083!
        Me.Line49.X2 = 2.177083!
        Me.Line49.Y1 = 28.57292!
        Me.Line49.Y2 = 28.57292!
        '
        'Label179
        '
        Me.Label179.Border.BottomColor = System.Drawing.Color.Black
        Me.Label179.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.LeftColor = System.Drawing.Color.Black
        Me.Label179.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.RightColor = System.Drawing.Color.Black
        Me.Label179.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Border.TopColor = System.Drawing.Color.Black
        Me.Label179.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label179.Height = 0.1875!
        Me.Label179.HyperLink = Nothing
        Me.Label179.Left = 1.520834!
        Me.Label179.Name = "Label179"
        Me.Label179.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label179.Text = "σ2"
        Me.Label179.Top = 28.58334!
        Me.Label179.Width = 0.625!
        '
        'Label180
        '
        Me.Label180.Border.BottomColor = System.Drawing.Color.Black
        Me.Label180.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.LeftColor = System.Drawing.Color.Black
        Me.Label180.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.RightColor = System.Drawing.Color.Black
        Me.Label180.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Border.TopColor = System.Drawing.Color.Black
        Me.Label180.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label180.Height = 0.15625!
        Me.Label180.HyperLink = Nothing
        Me.Label180.Left = 1.614584!
        Me.Label180.Name = "Label180"
        Me.Label180.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label180.Text = "σc"
        Me.Label180.Top = 28.40626!
        Me.Label180.Width = 0.4375!
        '
        'Line50
        '
        Me.Line50.Border.BottomColor = System.Drawing.Color.Black
        Me.Line50.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Border.LeftColor = System.Drawing.Color.Black
        Me.Line50.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Border.RightColor = System.Drawing.Color.Black
        Me.Line50.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Border.TopColor = System.Drawing.Color.Black
        Me.Line50.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line50.Height = 0.0!
        Me.Line50.Left = 2.552084!
        Me.Line50.LineWeight = 1.0!
        Me.Line50.Name = "Line50"
        Me.Line50.Top = 28.58334!
        Me.Line50.Width = 0.677083!
        Me.Line50.X1 = 2.552084!
        Me.Line50.X2 = 3.229167!
        Me.Line50.Y1 = 28.58334!
        Me.Line50.Y2 = 28.58334!
        '
        'rptσc_2
        '
        Me.rptσc_2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptσc_2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσc_2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptσc_2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσc_2.Border.RightColor = System.Drawing.Color.Black
        Me.rptσc_2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσc_2.Border.TopColor = System.Drawing.Color.Black
        Me.rptσc_2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσc_2.Height = 0.15625!
        Me.rptσc_2.HyperLink = Nothing
        Me.rptσc_2.Left = 2.583334!
        Me.rptσc_2.Name = "rptσc_2"
        Me.rptσc_2.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptσc_2.Text = ""
        Me.rptσc_2.Top = 28.40625!
        Me.rptσc_2.Width = 0.625!
        '
        'rptσ2_1
        '
        Me.rptσ2_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptσ2_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptσ2_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptσ2_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptσ2_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ2_1.Height = 0.1875!
        Me.rptσ2_1.HyperLink = Nothing
        Me.rptσ2_1.Left = 2.583334!
        Me.rptσ2_1.Name = "rptσ2_1"
        Me.rptσ2_1.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptσ2_1.Text = ""
        Me.rptσ2_1.Top = 28.60417!
        Me.rptσ2_1.Width = 0.625!
        '
        'Label183
        '
        Me.Label183.Border.BottomColor = System.Drawing.Color.Black
        Me.Label183.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.LeftColor = System.Drawing.Color.Black
        Me.Label183.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.RightColor = System.Drawing.Color.Black
        Me.Label183.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Border.TopColor = System.Drawing.Color.Black
        Me.Label183.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label183.Height = 0.1875!
        Me.Label183.HyperLink = Nothing
        Me.Label183.Left = 3.291667!
        Me.Label183.Name = "Label183"
        Me.Label183.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label183.Text = "="
        Me.Label183.Top = 28.52084!
        Me.Label183.Width = 0.2291667!
        '
        'rptsf2
        '
        Me.rptsf2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptsf2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptsf2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptsf2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptsf2.Border.RightColor = System.Drawing.Color.Black
        Me.rptsf2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptsf2.Border.TopColor = System.Drawing.Color.Black
        Me.rptsf2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptsf2.Height = 0.1875!
        Me.rptsf2.HyperLink = Nothing
        Me.rptsf2.Left = 3.520834!
        Me.rptsf2.Name = "rptsf2"
        Me.rptsf2.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptsf2.Text = "@@@@@@@@"
        Me.rptsf2.Top = 28.52084!
        Me.rptsf2.Width = 0.6250002!
        '
        'PageBreak3
        '
        Me.PageBreak3.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak3.Height = 0.03125!
        Me.PageBreak3.Left = 0.0!
        Me.PageBreak3.Name = "PageBreak3"
        Me.PageBreak3.Size = New System.Drawing.SizeF(6.5!, 0.03125!)
        Me.PageBreak3.Top = 28.82292!
        Me.PageBreak3.Width = 6.5!
        '
        'Label181
        '
        Me.Label181.Border.BottomColor = System.Drawing.Color.Black
        Me.Label181.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.LeftColor = System.Drawing.Color.Black
        Me.Label181.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.RightColor = System.Drawing.Color.Black
        Me.Label181.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Border.TopColor = System.Drawing.Color.Black
        Me.Label181.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label181.Height = 0.1979167!
        Me.Label181.HyperLink = Nothing
        Me.Label181.Left = 0.609088!
        Me.Label181.Name = "Label181"
        Me.Label181.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label181.Text = "(4)横木の設計"
        Me.Label181.Top = 28.99853!
        Me.Label181.Width = 1.25!
        '
        'Label182
        '
        Me.Label182.Border.BottomColor = System.Drawing.Color.Black
        Me.Label182.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.LeftColor = System.Drawing.Color.Black
        Me.Label182.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.RightColor = System.Drawing.Color.Black
        Me.Label182.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Border.TopColor = System.Drawing.Color.Black
        Me.Label182.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label182.Height = 0.1875!
        Me.Label182.HyperLink = Nothing
        Me.Label182.Left = 0.7665682!
        Me.Label182.Name = "Label182"
        Me.Label182.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label182.Text = "横木の間隔を　X(m)　とすると横木1本に加わる土圧　q　は"
        Me.Label182.Top = 29.40724!
        Me.Label182.Width = 3.917573!
        '
        'Label184
        '
        Me.Label184.Border.BottomColor = System.Drawing.Color.Black
        Me.Label184.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.LeftColor = System.Drawing.Color.Black
        Me.Label184.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.RightColor = System.Drawing.Color.Black
        Me.Label184.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Border.TopColor = System.Drawing.Color.Black
        Me.Label184.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label184.Height = 0.1875!
        Me.Label184.HyperLink = Nothing
        Me.Label184.Left = 0.9240486!
        Me.Label184.Name = "Label184"
        Me.Label184.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label184.Text = "q=w1・X"
        Me.Label184.Top = 29.71826!
        Me.Label184.Width = 0.5625!
        '
        'rptTani_q
        '
        Me.rptTani_q.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTani_q.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_q.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTani_q.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_q.Border.RightColor = System.Drawing.Color.Black
        Me.rptTani_q.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_q.Border.TopColor = System.Drawing.Color.Black
        Me.rptTani_q.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_q.Height = 0.1875!
        Me.rptTani_q.HyperLink = Nothing
        Me.rptTani_q.Left = 1.486112!
        Me.rptTani_q.Name = "rptTani_q"
        Me.rptTani_q.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptTani_q.Text = ""
        Me.rptTani_q.Top = 29.71875!
        Me.rptTani_q.Width = 0.7708333!
        '
        'Label185
        '
        Me.Label185.Border.BottomColor = System.Drawing.Color.Black
        Me.Label185.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.LeftColor = System.Drawing.Color.Black
        Me.Label185.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.RightColor = System.Drawing.Color.Black
        Me.Label185.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Border.TopColor = System.Drawing.Color.Black
        Me.Label185.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label185.Height = 0.1875!
        Me.Label185.HyperLink = Nothing
        Me.Label185.Left = 0.7665682!
        Me.Label185.Name = "Label185"
        Me.Label185.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label185.Text = "横木の許容曲げモーメントは　σc・Z = σc・π・D　/32"
        Me.Label185.Top = 30.03125!
        Me.Label185.Width = 3.697464!
        '
        'rptTani_YokoMage
        '
        Me.rptTani_YokoMage.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTani_YokoMage.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokoMage.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTani_YokoMage.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokoMage.Border.RightColor = System.Drawing.Color.Black
        Me.rptTani_YokoMage.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokoMage.Border.TopColor = System.Drawing.Color.Black
        Me.rptTani_YokoMage.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokoMage.Height = 0.1875!
        Me.rptTani_YokoMage.HyperLink = Nothing
        Me.rptTani_YokoMage.Left = 4.395833!
        Me.rptTani_YokoMage.Name = "rptTani_YokoMage"
        Me.rptTani_YokoMage.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTani_YokoMage.Text = ""
        Me.rptTani_YokoMage.Top = 30.03125!
        Me.rptTani_YokoMage.Width = 0.9062498!
        '
        'Label186
        '
        Me.Label186.Border.BottomColor = System.Drawing.Color.Black
        Me.Label186.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.LeftColor = System.Drawing.Color.Black
        Me.Label186.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.RightColor = System.Drawing.Color.Black
        Me.Label186.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Border.TopColor = System.Drawing.Color.Black
        Me.Label186.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label186.Height = 0.1875!
        Me.Label186.HyperLink = Nothing
        Me.Label186.Left = 5.302081!
        Me.Label186.Name = "Label186"
        Me.Label186.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label186.Text = "(=M1)"
        Me.Label186.Top = 30.03125!
        Me.Label186.Width = 0.625!
        '
        'Label187
        '
        Me.Label187.Border.BottomColor = System.Drawing.Color.Black
        Me.Label187.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.LeftColor = System.Drawing.Color.Black
        Me.Label187.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.RightColor = System.Drawing.Color.Black
        Me.Label187.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Border.TopColor = System.Drawing.Color.Black
        Me.Label187.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label187.Height = 0.1875!
        Me.Label187.HyperLink = Nothing
        Me.Label187.Left = 0.7665682!
        Me.Label187.Name = "Label187"
        Me.Label187.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label187.Text = "横木の土圧による曲げモーメントは q・B1 / 8"
        Me.Label187.Top = 30.34375!
        Me.Label187.Width = 3.0!
        '
        'rptTani_YokomageDoatsu
        '
        Me.rptTani_YokomageDoatsu.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTani_YokomageDoatsu.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokomageDoatsu.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTani_YokomageDoatsu.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokomageDoatsu.Border.RightColor = System.Drawing.Color.Black
        Me.rptTani_YokomageDoatsu.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokomageDoatsu.Border.TopColor = System.Drawing.Color.Black
        Me.rptTani_YokomageDoatsu.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTani_YokomageDoatsu.Height = 0.1875!
        Me.rptTani_YokomageDoatsu.HyperLink = Nothing
        Me.rptTani_YokomageDoatsu.Left = 3.770834!
        Me.rptTani_YokomageDoatsu.Name = "rptTani_YokomageDoatsu"
        Me.rptTani_YokomageDoatsu.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTani_YokomageDoatsu.Text = ""
        Me.rptTani_YokomageDoatsu.Top = 30.34722!
        Me.rptTani_YokomageDoatsu.Width = 0.8229165!
        '
        'Label188
        '
        Me.Label188.Border.BottomColor = System.Drawing.Color.Black
        Me.Label188.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.LeftColor = System.Drawing.Color.Black
        Me.Label188.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.RightColor = System.Drawing.Color.Black
        Me.Label188.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Border.TopColor = System.Drawing.Color.Black
        Me.Label188.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label188.Height = 0.1875!
        Me.Label188.HyperLink = Nothing
        Me.Label188.Left = 4.59375!
        Me.Label188.Name = "Label188"
        Me.Label188.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label188.Text = "(=M2)"
        Me.Label188.Top = 30.34722!
        Me.Label188.Width = 0.625!
        '
        'Label189
        '
        Me.Label189.Border.BottomColor = System.Drawing.Color.Black
        Me.Label189.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.LeftColor = System.Drawing.Color.Black
        Me.Label189.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.RightColor = System.Drawing.Color.Black
        Me.Label189.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Border.TopColor = System.Drawing.Color.Black
        Me.Label189.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label189.Height = 0.1875!
        Me.Label189.HyperLink = Nothing
        Me.Label189.Left = 1.465278!
        Me.Label189.Name = "Label189"
        Me.Label189.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label189.Text = "σc・π・D"
        Me.Label189.Top = 31.04861!
        Me.Label189.Width = 0.9375!
        '
        'Label190
        '
        Me.Label190.Border.BottomColor = System.Drawing.Color.Black
        Me.Label190.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.LeftColor = System.Drawing.Color.Black
        Me.Label190.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.RightColor = System.Drawing.Color.Black
        Me.Label190.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Border.TopColor = System.Drawing.Color.Black
        Me.Label190.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label190.Height = 0.1875!
        Me.Label190.HyperLink = Nothing
        Me.Label190.Left = 0.7665682!
        Me.Label190.Name = "Label190"
        Me.Label190.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label190.Text = "X ="
        Me.Label190.Top = 31.11111!
        Me.Label190.Width = 0.3125!
        '
        'Line51
        '
        Me.Line51.Border.BottomColor = System.Drawing.Color.Black
        Me.Line51.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
    End Sub

End Class
