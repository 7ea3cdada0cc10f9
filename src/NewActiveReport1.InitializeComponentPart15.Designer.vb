Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "ActiveReport Designer generated code"
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart15()
        Me.Label310.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Border.TopColor = System.Drawing.Color.Black
        Me.Label310.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Height = 0.1354167!
        Me.Label310.HyperLink = Nothing
        Me.Label310.Left = 3.583333!
        Me.Label310.Name = "Label310"
        Me.Label310.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label310.Text = "D"
        Me.Label310.Top = 45.01042!
        Me.Label310.Width = 0.1041667!
        '
        'Label311
        '
        Me.Label311.Border.BottomColor = System.Drawing.Color.Black
        Me.Label311.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Border.LeftColor = System.Drawing.Color.Black
        Me.Label311.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Border.RightColor = System.Drawing.Color.Black
        Me.Label311.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Border.TopColor = System.Drawing.Color.Black
        Me.Label311.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label311.Height = 0.1354167!
        Me.Label311.HyperLink = Nothing
        Me.Label311.Left = 5.395833!
        Me.Label311.Name = "Label311"
        Me.Label311.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label311.Text = "A"
        Me.Label311.Top = 42.0625!
        Me.Label311.Width = 0.1145833!
        '
        'Label312
        '
        Me.Label312.Border.BottomColor = System.Drawing.Color.Black
        Me.Label312.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Border.LeftColor = System.Drawing.Color.Black
        Me.Label312.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Border.RightColor = System.Drawing.Color.Black
        Me.Label312.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Border.TopColor = System.Drawing.Color.Black
        Me.Label312.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label312.Height = 0.1458334!
        Me.Label312.HyperLink = Nothing
        Me.Label312.Left = 5.395833!
        Me.Label312.Name = "Label312"
        Me.Label312.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label312.Text = "B"
        Me.Label312.Top = 43.06251!
        Me.Label312.Width = 0.09375!
        '
        'Label313
        '
        Me.Label313.Border.BottomColor = System.Drawing.Color.Black
        Me.Label313.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Border.LeftColor = System.Drawing.Color.Black
        Me.Label313.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Border.RightColor = System.Drawing.Color.Black
        Me.Label313.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Border.TopColor = System.Drawing.Color.Black
        Me.Label313.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label313.Height = 0.1354167!
        Me.Label313.HyperLink = Nothing
        Me.Label313.Left = 5.395833!
        Me.Label313.Name = "Label313"
        Me.Label313.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label313.Text = "C"
        Me.Label313.Top = 44.32291!
        Me.Label313.Width = 0.1006945!
        '
        'Label314
        '
        Me.Label314.Border.BottomColor = System.Drawing.Color.Black
        Me.Label314.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Border.LeftColor = System.Drawing.Color.Black
        Me.Label314.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Border.RightColor = System.Drawing.Color.Black
        Me.Label314.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Border.TopColor = System.Drawing.Color.Black
        Me.Label314.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label314.Height = 0.1354167!
        Me.Label314.HyperLink = Nothing
        Me.Label314.Left = 5.395833!
        Me.Label314.Name = "Label314"
        Me.Label314.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label314.Text = "D"
        Me.Label314.Top = 45.01042!
        Me.Label314.Width = 0.1041667!
        '
        'Label315
        '
        Me.Label315.Border.BottomColor = System.Drawing.Color.Black
        Me.Label315.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Border.LeftColor = System.Drawing.Color.Black
        Me.Label315.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Border.RightColor = System.Drawing.Color.Black
        Me.Label315.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Border.TopColor = System.Drawing.Color.Black
        Me.Label315.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label315.Height = 0.1527778!
        Me.Label315.HyperLink = Nothing
        Me.Label315.Left = 1.302082!
        Me.Label315.Name = "Label315"
        Me.Label315.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label315.Text = "G.L"
        Me.Label315.Top = 44.30209!
        Me.Label315.Width = 0.3125!
        '
        'Label316
        '
        Me.Label316.Border.BottomColor = System.Drawing.Color.Black
        Me.Label316.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Border.LeftColor = System.Drawing.Color.Black
        Me.Label316.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Border.RightColor = System.Drawing.Color.Black
        Me.Label316.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Border.TopColor = System.Drawing.Color.Black
        Me.Label316.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label316.Height = 0.1354167!
        Me.Label316.HyperLink = Nothing
        Me.Label316.Left = 2.8125!
        Me.Label316.Name = "Label316"
        Me.Label316.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label316.Text = "x"
        Me.Label316.Top = 44.79514!
        Me.Label316.Width = 0.1041667!
        '
        'Label317
        '
        Me.Label317.Border.BottomColor = System.Drawing.Color.Black
        Me.Label317.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Border.LeftColor = System.Drawing.Color.Black
        Me.Label317.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Border.RightColor = System.Drawing.Color.Black
        Me.Label317.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Border.TopColor = System.Drawing.Color.Black
        Me.Label317.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label317.Height = 0.1354167!
        Me.Label317.HyperLink = Nothing
        Me.Label317.Left = 3.378473!
        Me.Label317.Name = "Label317"
        Me.Label317.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label317.Text = "Ra"
        Me.Label317.Top = 44.70834!
        Me.Label317.Width = 0.1979167!
        '
        'Label318
        '
        Me.Label318.Border.BottomColor = System.Drawing.Color.Black
        Me.Label318.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Border.LeftColor = System.Drawing.Color.Black
        Me.Label318.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Border.RightColor = System.Drawing.Color.Black
        Me.Label318.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Border.TopColor = System.Drawing.Color.Black
        Me.Label318.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label318.Height = 0.1354167!
        Me.Label318.HyperLink = Nothing
        Me.Label318.Left = 4.375!
        Me.Label318.Name = "Label318"
        Me.Label318.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label318.Text = "h1"
        Me.Label318.Top = 43.64586!
        Me.Label318.Width = 0.1979167!
        '
        'Label319
        '
        Me.Label319.Border.BottomColor = System.Drawing.Color.Black
        Me.Label319.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Border.LeftColor = System.Drawing.Color.Black
        Me.Label319.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Border.RightColor = System.Drawing.Color.Black
        Me.Label319.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Border.TopColor = System.Drawing.Color.Black
        Me.Label319.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label319.Height = 0.1354167!
        Me.Label319.HyperLink = Nothing
        Me.Label319.Left = 3.822917!
        Me.Label319.Name = "Label319"
        Me.Label319.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label319.Text = "E"
        Me.Label319.Top = 44.80208!
        Me.Label319.Width = 0.1041667!
        '
        'Label320
        '
        Me.Label320.Border.BottomColor = System.Drawing.Color.Black
        Me.Label320.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Border.LeftColor = System.Drawing.Color.Black
        Me.Label320.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Border.RightColor = System.Drawing.Color.Black
        Me.Label320.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Border.TopColor = System.Drawing.Color.Black
        Me.Label320.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label320.Height = 0.1354167!
        Me.Label320.HyperLink = Nothing
        Me.Label320.Left = 5.697918!
        Me.Label320.Name = "Label320"
        Me.Label320.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label320.Text = "w1"
        Me.Label320.Top = 44.06252!
        Me.Label320.Width = 0.1979167!
        '
        'Label321
        '
        Me.Label321.Border.BottomColor = System.Drawing.Color.Black
        Me.Label321.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Border.LeftColor = System.Drawing.Color.Black
        Me.Label321.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Border.RightColor = System.Drawing.Color.Black
        Me.Label321.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Border.TopColor = System.Drawing.Color.Black
        Me.Label321.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label321.Height = 0.1354167!
        Me.Label321.HyperLink = Nothing
        Me.Label321.Left = 6.024307!
        Me.Label321.Name = "Label321"
        Me.Label321.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label321.Text = "w2"
        Me.Label321.Top = 42.49652!
        Me.Label321.Width = 0.2187501!
        '
        'Label322
        '
        Me.Label322.Border.BottomColor = System.Drawing.Color.Black
        Me.Label322.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Border.LeftColor = System.Drawing.Color.Black
        Me.Label322.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Border.RightColor = System.Drawing.Color.Black
        Me.Label322.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Border.TopColor = System.Drawing.Color.Black
        Me.Label322.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label322.Height = 0.1354167!
        Me.Label322.HyperLink = Nothing
        Me.Label322.Left = 6.364583!
        Me.Label322.Name = "Label322"
        Me.Label322.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label322.Text = "P''"
        Me.Label322.Top = 43.34376!
        Me.Label322.Width = 0.2604167!
        '
        'Label323
        '
        Me.Label323.Border.BottomColor = System.Drawing.Color.Black
        Me.Label323.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Border.LeftColor = System.Drawing.Color.Black
        Me.Label323.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Border.RightColor = System.Drawing.Color.Black
        Me.Label323.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Border.TopColor = System.Drawing.Color.Black
        Me.Label323.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label323.Height = 0.1354167!
        Me.Label323.HyperLink = Nothing
        Me.Label323.Left = 5.8125!
        Me.Label323.Name = "Label323"
        Me.Label323.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label323.Text = "P'"
        Me.Label323.Top = 45.125!
        Me.Label323.Width = 0.1770834!
        '
        'Label324
        '
        Me.Label324.Border.BottomColor = System.Drawing.Color.Black
        Me.Label324.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Border.LeftColor = System.Drawing.Color.Black
        Me.Label324.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Border.RightColor = System.Drawing.Color.Black
        Me.Label324.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Border.TopColor = System.Drawing.Color.Black
        Me.Label324.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label324.Height = 0.15625!
        Me.Label324.HyperLink = Nothing
        Me.Label324.Left = 1.322917!
        Me.Label324.Name = "Label324"
        Me.Label324.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label324.Text = "G.L'"
        Me.Label324.Top = 42.04166!
        Me.Label324.Width = 0.3229167!
        '
        'Label325
        '
        Me.Label325.Border.BottomColor = System.Drawing.Color.Black
        Me.Label325.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Border.LeftColor = System.Drawing.Color.Black
        Me.Label325.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Border.RightColor = System.Drawing.Color.Black
        Me.Label325.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Border.TopColor = System.Drawing.Color.Black
        Me.Label325.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label325.Height = 0.1666667!
        Me.Label325.HyperLink = Nothing
        Me.Label325.Left = 3.187499!
        Me.Label325.Name = "Label325"
        Me.Label325.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label325.Text = "y"
        Me.Label325.Top = 44.11806!
        Me.Label325.Width = 0.1041667!
        '
        'Label326
        '
        Me.Label326.Border.BottomColor = System.Drawing.Color.Black
        Me.Label326.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Border.LeftColor = System.Drawing.Color.Black
        Me.Label326.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Border.RightColor = System.Drawing.Color.Black
        Me.Label326.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Border.TopColor = System.Drawing.Color.Black
        Me.Label326.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label326.Height = 0.1354167!
        Me.Label326.HyperLink = Nothing
        Me.Label326.Left = 5.395833!
        Me.Label326.Name = "Label326"
        Me.Label326.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label326.Text = "E"
        Me.Label326.Top = 44.78819!
        Me.Label326.Width = 0.1041667!
        '
        'Line71
        '
        Me.Line71.Border.BottomColor = System.Drawing.Color.Black
        Me.Line71.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Border.LeftColor = System.Drawing.Color.Black
        Me.Line71.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Border.RightColor = System.Drawing.Color.Black
        Me.Line71.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Border.TopColor = System.Drawing.Color.Black
        Me.Line71.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line71.Height = 0!
        Me.Line71.Left = 3.429134!
        Me.Line71.LineWeight = 1.0!
        Me.Line71.Name = "Line71"
        Me.Line71.Top = 17.22376!
        Me.Line71.Width = 1.440146!
        Me.Line71.X1 = 3.429134!
        Me.Line71.X2 = 4.86928!
        Me.Line71.Y1 = 17.22376!
        Me.Line71.Y2 = 17.22376!
        '
        'Line48
        '
        Me.Line48.Border.BottomColor = System.Drawing.Color.Black
        Me.Line48.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line48.Border.LeftColor = System.Drawing.Color.Black
        Me.Line48.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line48.Border.RightColor = System.Drawing.Color.Black
        Me.Line48.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line48.Border.TopColor = System.Drawing.Color.Black
        Me.Line48.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line48.Height = 0!
        Me.Line48.Left = 2.5!
        Me.Line48.LineWeight = 1.0!
        Me.Line48.Name = "Line48"
        Me.Line48.Top = 27.96042!
        Me.Line48.Width = 0.75!
        Me.Line48.X1 = 2.5!
        Me.Line48.X2 = 3.25!
        Me.Line48.Y1 = 27.96042!
        Me.Line48.Y2 = 27.96042!
        '
        'Line25
        '
        Me.Line25.Border.BottomColor = System.Drawing.Color.Black
        Me.Line25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.LeftColor = System.Drawing.Color.Black
        Me.Line25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.RightColor = System.Drawing.Color.Black
        Me.Line25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Border.TopColor = System.Drawing.Color.Black
        Me.Line25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line25.Height = 0!
        Me.Line25.Left = 3.429815!
        Me.Line25.LineWeight = 1.0!
        Me.Line25.Name = "Line25"
        Me.Line25.Top = 17.46785!
        Me.Line25.Width = 1.44193!
        Me.Line25.X1 = 3.429815!
        Me.Line25.X2 = 4.871745!
        Me.Line25.Y1 = 17.46785!
        Me.Line25.Y2 = 17.46785!
        '
        'Line22
        '
        Me.Line22.Border.BottomColor = System.Drawing.Color.Black
        Me.Line22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.LeftColor = System.Drawing.Color.Black
        Me.Line22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.RightColor = System.Drawing.Color.Black
        Me.Line22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Border.TopColor = System.Drawing.Color.Black
        Me.Line22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line22.Height = 0!
        Me.Line22.Left = 3.255003!
        Me.Line22.LineWeight = 1.0!
        Me.Line22.Name = "Line22"
        Me.Line22.Top = 16.74344!
        Me.Line22.Width = 1.195906!
        Me.Line22.X1 = 3.255003!
        Me.Line22.X2 = 4.450909!
        Me.Line22.Y1 = 16.74344!
        Me.Line22.Y2 = 16.74344!
        '
        'Line23
        '
        Me.Line23.Border.BottomColor = System.Drawing.Color.Black
        Me.Line23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.LeftColor = System.Drawing.Color.Black
        Me.Line23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.RightColor = System.Drawing.Color.Black
        Me.Line23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Border.TopColor = System.Drawing.Color.Black
        Me.Line23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line23.Height = 0!
        Me.Line23.Left = 3.278379!
        Me.Line23.LineWeight = 1.0!
        Me.Line23.Name = "Line23"
        Me.Line23.Top = 16.99541!
        Me.Line23.Width = 1.169001!
        Me.Line23.X1 = 3.278379!
        Me.Line23.X2 = 4.44738!
        Me.Line23.Y1 = 16.99541!
        Me.Line23.Y2 = 16.99541!
        '
        'Line65
        '
        Me.Line65.Border.BottomColor = System.Drawing.Color.Black
        Me.Line65.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.LeftColor = System.Drawing.Color.Black
        Me.Line65.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.RightColor = System.Drawing.Color.Black
        Me.Line65.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Border.TopColor = System.Drawing.Color.Black
        Me.Line65.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line65.Height = 0!
        Me.Line65.Left = 3.066929!
        Me.Line65.LineWeight = 1.0!
        Me.Line65.Name = "Line65"
        Me.Line65.Top = 10.78231!
        Me.Line65.Width = 2.47202!
        Me.Line65.X1 = 3.066929!
        Me.Line65.X2 = 5.538949!
        Me.Line65.Y1 = 10.78231!
        Me.Line65.Y2 = 10.78231!
        '
        'Line66
        '
        Me.Line66.Border.BottomColor = System.Drawing.Color.Black
        Me.Line66.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Border.LeftColor = System.Drawing.Color.Black
        Me.Line66.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Border.RightColor = System.Drawing.Color.Black
        Me.Line66.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Border.TopColor = System.Drawing.Color.Black
        Me.Line66.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line66.Height = 0!
        Me.Line66.Left = 3.251969!
        Me.Line66.LineWeight = 1.0!
        Me.Line66.Name = "Line66"
        Me.Line66.Top = 10.07226!
        Me.Line66.Width = 1.913473!
        Me.Line66.X1 = 3.251969!
        Me.Line66.X2 = 5.165442!
        Me.Line66.Y1 = 10.07226!
        Me.Line66.Y2 = 10.07226!
        '
        'Line75
        '
        Me.Line75.Border.BottomColor = System.Drawing.Color.Black
        Me.Line75.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Border.LeftColor = System.Drawing.Color.Black
        Me.Line75.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Border.RightColor = System.Drawing.Color.Black
        Me.Line75.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Border.TopColor = System.Drawing.Color.Black
        Me.Line75.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line75.Height = 0.3472195!
        Me.Line75.Left = 3.138621!
        Me.Line75.LineWeight = 1.0!
        Me.Line75.Name = "Line75"
        Me.Line75.Top = 10.06912!
        Me.Line75.Width = 0.1180558!
        Me.Line75.X1 = 3.256677!
        Me.Line75.X2 = 3.138621!
        Me.Line75.Y1 = 10.06912!
        Me.Line75.Y2 = 10.41634!
        '
        'Line76
        '
        Me.Line76.Border.BottomColor = System.Drawing.Color.Black
        Me.Line76.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Border.LeftColor = System.Drawing.Color.Black
        Me.Line76.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Border.RightColor = System.Drawing.Color.Black
        Me.Line76.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Border.TopColor = System.Drawing.Color.Black
        Me.Line76.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line76.Height = 0.05554962!
        Me.Line76.Left = 3.109107!
        Me.Line76.LineWeight = 1.0!
        Me.Line76.Name = "Line76"
        Me.Line76.Top = 10.35558!
        Me.Line76.Width = 0.02951407!
        Me.Line76.X1 = 3.109107!
        Me.Line76.X2 = 3.138621!
        Me.Line76.Y1 = 10.35558!
        Me.Line76.Y2 = 10.41113!
        '
        'Line77
        '
        Me.Line77.Border.BottomColor = System.Drawing.Color.Black
        Me.Line77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Border.LeftColor = System.Drawing.Color.Black
        Me.Line77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Border.RightColor = System.Drawing.Color.Black
        Me.Line77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Border.TopColor = System.Drawing.Color.Black
        Me.Line77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line77.Height = 0.05148983!
        Me.Line77.Left = 3.076655!
        Me.Line77.LineWeight = 1.0!
        Me.Line77.Name = "Line77"
        Me.Line77.Top = 10.36084!
        Me.Line77.Width = 0.03347802!
        Me.Line77.X1 = 3.076655!
        Me.Line77.X2 = 3.110133!
        Me.Line77.Y1 = 10.41233!
        Me.Line77.Y2 = 10.36084!
        '
        'Line78
        '
        Me.Line78.Border.BottomColor = System.Drawing.Color.Black
        Me.Line78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Border.LeftColor = System.Drawing.Color.Black
        Me.Line78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Border.RightColor = System.Drawing.Color.Black
        Me.Line78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Border.TopColor = System.Drawing.Color.Black
        Me.Line78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line78.Height = 0.125!
        Me.Line78.Left = 3.213141!
        Me.Line78.LineWeight = 1.0!
        Me.Line78.Name = "Line78"
        Me.Line78.Top = 16.74327!
        Me.Line78.Width = 0.04166603!
        Me.Line78.X1 = 3.254807!
        Me.Line78.X2 = 3.213141!
        Me.Line78.Y1 = 16.74327!
        Me.Line78.Y2 = 16.86827!
        '
        'Line79
        '
        Me.Line79.Border.BottomColor = System.Drawing.Color.Black
        Me.Line79.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Border.LeftColor = System.Drawing.Color.Black
        Me.Line79.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Border.RightColor = System.Drawing.Color.Black
        Me.Line79.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Border.TopColor = System.Drawing.Color.Black
        Me.Line79.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line79.Height = 0.04166985!
        Me.Line79.Left = 3.197516!
        Me.Line79.LineWeight = 1.0!
        Me.Line79.Name = "Line79"
        Me.Line79.Top = 16.8214!
        Me.Line79.Width = 0.015625!
        Me.Line79.X1 = 3.197516!
        Me.Line79.X2 = 3.213141!
        Me.Line79.Y1 = 16.8214!
        Me.Line79.Y2 = 16.86307!
        '
        'Line80
        '
        Me.Line80.Border.BottomColor = System.Drawing.Color.Black
        Me.Line80.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line80.Border.LeftColor = System.Drawing.Color.Black
        Me.Line80.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line80.Border.RightColor = System.Drawing.Color.Black
        Me.Line80.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line80.Border.TopColor = System.Drawing.Color.Black
        Me.Line80.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line80.Height = 0.02371025!
        Me.Line80.Left = 3.185897!
        Me.Line80.LineWeight = 1.0!
        Me.Line80.Name = "Line80"
        Me.Line80.Top = 16.81972!
        Me.Line80.Width = 0.01264381!
        Me.Line80.X1 = 3.185897!
        Me.Line80.X2 = 3.198541!
        Me.Line80.Y1 = 16.84343!
        Me.Line80.Y2 = 16.81972!
        '
        'Line81
        '
        Me.Line81.Border.BottomColor = System.Drawing.Color.Black
        Me.Line81.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.LeftColor = System.Drawing.Color.Black
        Me.Line81.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.RightColor = System.Drawing.Color.Black
        Me.Line81.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Border.TopColor = System.Drawing.Color.Black
        Me.Line81.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line81.Height = 0.125!
        Me.Line81.Left = 3.23718!
        Me.Line81.LineWeight = 1.0!
        Me.Line81.Name = "Line81"
        Me.Line81.Top = 16.99568!
        Me.Line81.Width = 0.04166508!
        Me.Line81.X1 = 3.278845!
        Me.Line81.X2 = 3.23718!
        Me.Line81.Y1 = 16.99568!
        Me.Line81.Y2 = 17.12068!
        '
        'Line82
        '
        Me.Line82.Border.BottomColor = System.Drawing.Color.Black
        Me.Line82.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.LeftColor = System.Drawing.Color.Black
        Me.Line82.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.RightColor = System.Drawing.Color.Black
        Me.Line82.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Border.TopColor = System.Drawing.Color.Black
        Me.Line82.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line82.Height = 0.04167175!
        Me.Line82.Left = 3.221554!
        Me.Line82.LineWeight = 1.0!
        Me.Line82.Name = "Line82"
        Me.Line82.Top = 17.0738!
        Me.Line82.Width = 0.01562595!
        Me.Line82.X1 = 3.221554!
        Me.Line82.X2 = 3.23718!
        Me.Line82.Y1 = 17.0738!
        Me.Line82.Y2 = 17.11547!
        '
        'Line83
        '
        Me.Line83.Border.BottomColor = System.Drawing.Color.Black
        Me.Line83.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.LeftColor = System.Drawing.Color.Black
        Me.Line83.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.RightColor = System.Drawing.Color.Black
        Me.Line83.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Border.TopColor = System.Drawing.Color.Black
        Me.Line83.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line83.Height = 0.02371979!
        Me.Line83.Left = 3.209935!
        Me.Line83.LineWeight = 1.0!
        Me.Line83.Name = "Line83"
        Me.Line83.Top = 17.07212!
        Me.Line83.Width = 0.01264405!
        Me.Line83.X1 = 3.209935!
        Me.Line83.X2 = 3.222579!
        Me.Line83.Y1 = 17.09584!
        Me.Line83.Y2 = 17.07212!
        '
        'Line84
        '
        Me.Line84.Border.BottomColor = System.Drawing.Color.Black
        Me.Line84.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.LeftColor = System.Drawing.Color.Black
        Me.Line84.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.RightColor = System.Drawing.Color.Black
        Me.Line84.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Border.TopColor = System.Drawing.Color.Black
        Me.Line84.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line84.Height = 0.125!
        Me.Line84.Left = 3.385416!
        Me.Line84.LineWeight = 1.0!
        Me.Line84.Name = "Line84"
        Me.Line84.Top = 17.22565!
        Me.Line84.Width = 0.04166603!
        Me.Line84.X1 = 3.427082!
        Me.Line84.X2 = 3.385416!
        Me.Line84.Y1 = 17.22565!
        Me.Line84.Y2 = 17.35065!
        '
        'Line85
        '
        Me.Line85.Border.BottomColor = System.Drawing.Color.Black
        Me.Line85.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.LeftColor = System.Drawing.Color.Black
        Me.Line85.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.RightColor = System.Drawing.Color.Black
        Me.Line85.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Border.TopColor = System.Drawing.Color.Black
        Me.Line85.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line85.Height = 0.02371979!
        Me.Line85.Left = 3.358172!
        Me.Line85.LineWeight = 1.0!
        Me.Line85.Name = "Line85"
        Me.Line85.Top = 17.30209!
        Me.Line85.Width = 0.01264405!
        Me.Line85.X1 = 3.358172!
        Me.Line85.X2 = 3.370816!
        Me.Line85.Y1 = 17.32581!
        Me.Line85.Y2 = 17.30209!
        '
        'Line86
        '
        Me.Line86.Border.BottomColor = System.Drawing.Color.Black
        Me.Line86.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Border.LeftColor = System.Drawing.Color.Black
        Me.Line86.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Border.RightColor = System.Drawing.Color.Black
        Me.Line86.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Border.TopColor = System.Drawing.Color.Black
        Me.Line86.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line86.Height = 0.04166985!
        Me.Line86.Left = 3.369791!
        Me.Line86.LineWeight = 1.0!
        Me.Line86.Name = "Line86"
        Me.Line86.Top = 17.30377!
        Me.Line86.Width = 0.015625!
        Me.Line86.X1 = 3.369791!
        Me.Line86.X2 = 3.385416!
        Me.Line86.Y1 = 17.30377!
        Me.Line86.Y2 = 17.34544!
        '
        'Line87
        '
        Me.Line87.Border.BottomColor = System.Drawing.Color.Black
        Me.Line87.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Border.LeftColor = System.Drawing.Color.Black
        Me.Line87.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Border.RightColor = System.Drawing.Color.Black
        Me.Line87.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Border.TopColor = System.Drawing.Color.Black
        Me.Line87.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line87.Height = 0.125!
        Me.Line87.Left = 3.386218!
        Me.Line87.LineWeight = 1.0!
        Me.Line87.Name = "Line87"
        Me.Line87.Top = 17.46603!
        Me.Line87.Width = 0.04166603!
        Me.Line87.X1 = 3.427884!
        Me.Line87.X2 = 3.386218!
        Me.Line87.Y1 = 17.46603!
        Me.Line87.Y2 = 17.59103!
        '
        'Line88
        '
        Me.Line88.Border.BottomColor = System.Drawing.Color.Black
        Me.Line88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Border.LeftColor = System.Drawing.Color.Black
        Me.Line88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Border.RightColor = System.Drawing.Color.Black
        Me.Line88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Border.TopColor = System.Drawing.Color.Black
        Me.Line88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line88.Height = 0.02371979!
        Me.Line88.Left = 3.358974!
        Me.Line88.LineWeight = 1.0!
        Me.Line88.Name = "Line88"
        Me.Line88.Top = 17.54247!
        Me.Line88.Width = 0.01264405!
        Me.Line88.X1 = 3.358974!
        Me.Line88.X2 = 3.371618!
        Me.Line88.Y1 = 17.56619!
        Me.Line88.Y2 = 17.54247!
        '
        'Line89
        '
        Me.Line89.Border.BottomColor = System.Drawing.Color.Black
        Me.Line89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line89.Border.LeftColor = System.Drawing.Color.Black
        Me.Line89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line89.Border.RightColor = System.Drawing.Color.Black
        Me.Line89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line89.Border.TopColor = System.Drawing.Color.Black
        Me.Line89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line89.Height = 0.0416584!
        Me.Line89.Left = 3.370593!
        Me.Line89.LineWeight = 1.0!
        Me.Line89.Name = "Line89"
        Me.Line89.Top = 17.54416!
        Me.Line89.Width = 0.015625!
        Me.Line89.X1 = 3.370593!
        Me.Line89.X2 = 3.386218!
        Me.Line89.Y1 = 17.54416!
        Me.Line89.Y2 = 17.58582!
        '
        'Label328
        '
        Me.Label328.Border.BottomColor = System.Drawing.Color.Black
        Me.Label328.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Border.LeftColor = System.Drawing.Color.Black
        Me.Label328.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Border.RightColor = System.Drawing.Color.Black
        Me.Label328.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Border.TopColor = System.Drawing.Color.Black
        Me.Label328.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label328.Height = 0.1754808!
        Me.Label328.HyperLink = Nothing
        Me.Label328.Left = 4.798879!
        Me.Label328.Name = "Label328"
    End Sub

#End Region

End Class
