Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Me.rptxBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.rptxBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.rptxBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunshi.Height = 0.15625!
        Me.rptxBunshi.HyperLink = Nothing
        Me.rptxBunshi.Left = 1.635417!
        Me.rptxBunshi.Name = "rptxBunshi"
        Me.rptxBunshi.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptxBunshi.Text = ""
        Me.rptxBunshi.Top = 17.67708!
        Me.rptxBunshi.Width = 2.1875!
        '
        'rptxBunbo
        '
        Me.rptxBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.rptxBunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.rptxBunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.rptxBunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.rptxBunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptxBunbo.Height = 0.15625!
        Me.rptxBunbo.HyperLink = Nothing
        Me.rptxBunbo.Left = 1.604167!
        Me.rptxBunbo.Name = "rptxBunbo"
        Me.rptxBunbo.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptxBunbo.Text = ""
        Me.rptxBunbo.Top = 17.9375!
        Me.rptxBunbo.Width = 1.614583!
        '
        'rptx
        '
        Me.rptx.Border.BottomColor = System.Drawing.Color.Black
        Me.rptx.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx.Border.LeftColor = System.Drawing.Color.Black
        Me.rptx.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx.Border.RightColor = System.Drawing.Color.Black
        Me.rptx.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx.Border.TopColor = System.Drawing.Color.Black
        Me.rptx.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx.Height = 0.1875!
        Me.rptx.HyperLink = Nothing
        Me.rptx.Left = 4.197917!
        Me.rptx.Name = "rptx"
        Me.rptx.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptx.Text = "@@@@@"
        Me.rptx.Top = 17.78125!
        Me.rptx.Width = 0.4637681!
        '
        'Label88
        '
        Me.Label88.Border.BottomColor = System.Drawing.Color.Black
        Me.Label88.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.LeftColor = System.Drawing.Color.Black
        Me.Label88.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.RightColor = System.Drawing.Color.Black
        Me.Label88.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Border.TopColor = System.Drawing.Color.Black
        Me.Label88.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label88.Height = 0.1875!
        Me.Label88.HyperLink = Nothing
        Me.Label88.Left = 0.8958333!
        Me.Label88.Name = "Label88"
        Me.Label88.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label88.Text = "∴　柵杭根入れは　　　"
        Me.Label88.Top = 18.39584!
        Me.Label88.Width = 1.1875!
        '
        'rptx_1
        '
        Me.rptx_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptx_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptx_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptx_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptx_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptx_1.Height = 0.1875!
        Me.rptx_1.HyperLink = Nothing
        Me.rptx_1.Left = 2.083334!
        Me.rptx_1.Name = "rptx_1"
        Me.rptx_1.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
        Me.rptx_1.Text = ""
        Me.rptx_1.Top = 18.39584!
        Me.rptx_1.Width = 3.25!
        '
        'PageBreak2
        '
        Me.PageBreak2.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak2.Height = 0.0625!
        Me.PageBreak2.Left = 0!
        Me.PageBreak2.Name = "PageBreak2"
        Me.PageBreak2.Size = New System.Drawing.SizeF(6.5!, 0.0625!)
        Me.PageBreak2.Top = 18.77083!
        Me.PageBreak2.Width = 6.5!
        '
        'Label89
        '
        Me.Label89.Border.BottomColor = System.Drawing.Color.Black
        Me.Label89.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.LeftColor = System.Drawing.Color.Black
        Me.Label89.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.RightColor = System.Drawing.Color.Black
        Me.Label89.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Border.TopColor = System.Drawing.Color.Black
        Me.Label89.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label89.Height = 0.1875!
        Me.Label89.HyperLink = Nothing
        Me.Label89.Left = 0.6299213!
        Me.Label89.Name = "Label89"
        Me.Label89.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label89.Text = "(3)柵杭材の強度検討(Fig-2-参照)"
        Me.Label89.Top = 18.94792!
        Me.Label89.Width = 2.875!
        '
        'Label90
        '
        Me.Label90.Border.BottomColor = System.Drawing.Color.Black
        Me.Label90.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.LeftColor = System.Drawing.Color.Black
        Me.Label90.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.RightColor = System.Drawing.Color.Black
        Me.Label90.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Border.TopColor = System.Drawing.Color.Black
        Me.Label90.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label90.Height = 0.1875!
        Me.Label90.HyperLink = Nothing
        Me.Label90.Left = 0.7978182!
        Me.Label90.Name = "Label90"
        Me.Label90.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label90.Text = "支線取付点(B)の反力 Rb"
        Me.Label90.Top = 19.25894!
        Me.Label90.Width = 1.875!
        '
        'P1Shiki
        '
        Me.P1Shiki.Border.BottomColor = System.Drawing.Color.Black
        Me.P1Shiki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P1Shiki.Border.LeftColor = System.Drawing.Color.Black
        Me.P1Shiki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P1Shiki.Border.RightColor = System.Drawing.Color.Black
        Me.P1Shiki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P1Shiki.Border.TopColor = System.Drawing.Color.Black
        Me.P1Shiki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P1Shiki.Height = 0.1875!
        Me.P1Shiki.HyperLink = Nothing
        Me.P1Shiki.Left = 1.135417!
        Me.P1Shiki.Name = "P1Shiki"
        Me.P1Shiki.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.P1Shiki.Text = "P' = γ１・(c+h')・B1・Ka　(E点の主働土圧)"
        Me.P1Shiki.Top = 19.51042!
        Me.P1Shiki.Width = 3.385417!
        '
        'rptP1_1
        '
        Me.rptP1_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptP1_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptP1_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptP1_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptP1_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1_1.Height = 0.1875!
        Me.rptP1_1.HyperLink = Nothing
        Me.rptP1_1.Left = 1.28125!
        Me.rptP1_1.Name = "rptP1_1"
        Me.rptP1_1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptP1_1.Text = ""
        Me.rptP1_1.Top = 19.76042!
        Me.rptP1_1.Width = 4.416667!
        '
        'Label94
        '
        Me.Label94.Border.BottomColor = System.Drawing.Color.Black
        Me.Label94.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.LeftColor = System.Drawing.Color.Black
        Me.Label94.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.RightColor = System.Drawing.Color.Black
        Me.Label94.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Border.TopColor = System.Drawing.Color.Black
        Me.Label94.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label94.Height = 0.1875!
        Me.Label94.HyperLink = Nothing
        Me.Label94.Left = 1.125!
        Me.Label94.Name = "Label94"
        Me.Label94.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label94.Text = "Rb・h' = "
        Me.Label94.Top = 20.39584!
        Me.Label94.Width = 0.6145833!
        '
        'Label95
        '
        Me.Label95.Border.BottomColor = System.Drawing.Color.Black
        Me.Label95.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.LeftColor = System.Drawing.Color.Black
        Me.Label95.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.RightColor = System.Drawing.Color.Black
        Me.Label95.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Border.TopColor = System.Drawing.Color.Black
        Me.Label95.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label95.Height = 0.1875!
        Me.Label95.HyperLink = Nothing
        Me.Label95.Left = 1.947917!
        Me.Label95.Name = "Label95"
        Me.Label95.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label95.Text = "1"
        Me.Label95.Top = 20.26042!
        Me.Label95.Width = 0.125!
        '
        'Line27
        '
        Me.Line27.Border.BottomColor = System.Drawing.Color.Black
        Me.Line27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.LeftColor = System.Drawing.Color.Black
        Me.Line27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.RightColor = System.Drawing.Color.Black
        Me.Line27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Border.TopColor = System.Drawing.Color.Black
        Me.Line27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line27.Height = 0!
        Me.Line27.Left = 1.849638!
        Me.Line27.LineWeight = 1.0!
        Me.Line27.Name = "Line27"
        Me.Line27.Top = 20.45698!
        Me.Line27.Width = 0.3125!
        Me.Line27.X1 = 1.849638!
        Me.Line27.X2 = 2.162138!
        Me.Line27.Y1 = 20.45698!
        Me.Line27.Y2 = 20.45698!
        '
        'Label96
        '
        Me.Label96.Border.BottomColor = System.Drawing.Color.Black
        Me.Label96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.LeftColor = System.Drawing.Color.Black
        Me.Label96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.RightColor = System.Drawing.Color.Black
        Me.Label96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Border.TopColor = System.Drawing.Color.Black
        Me.Label96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label96.Height = 0.15625!
        Me.Label96.HyperLink = Nothing
        Me.Label96.Left = 1.947917!
        Me.Label96.Name = "Label96"
        Me.Label96.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label96.Text = "2"
        Me.Label96.Top = 20.46875!
        Me.Label96.Width = 0.1458333!
        '
        'Label97
        '
        Me.Label97.Border.BottomColor = System.Drawing.Color.Black
        Me.Label97.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.LeftColor = System.Drawing.Color.Black
        Me.Label97.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.RightColor = System.Drawing.Color.Black
        Me.Label97.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Border.TopColor = System.Drawing.Color.Black
        Me.Label97.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label97.Height = 0.1875!
        Me.Label97.HyperLink = Nothing
        Me.Label97.Left = 2.208333!
        Me.Label97.Name = "Label97"
        Me.Label97.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label97.Text = "(c+h')・P'(c+h')"
        Me.Label97.Top = 20.38542!
        Me.Label97.Width = 1.1875!
        '
        'Label98
        '
        Me.Label98.Border.BottomColor = System.Drawing.Color.Black
        Me.Label98.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.LeftColor = System.Drawing.Color.Black
        Me.Label98.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.RightColor = System.Drawing.Color.Black
        Me.Label98.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Border.TopColor = System.Drawing.Color.Black
        Me.Label98.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label98.Height = 0.1666667!
        Me.Label98.HyperLink = Nothing
        Me.Label98.Left = 3.46875!
        Me.Label98.Name = "Label98"
        Me.Label98.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label98.Text = "1"
        Me.Label98.Top = 20.28125!
        Me.Label98.Width = 0.1666667!
        '
        'Line28
        '
        Me.Line28.Border.BottomColor = System.Drawing.Color.Black
        Me.Line28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.LeftColor = System.Drawing.Color.Black
        Me.Line28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.RightColor = System.Drawing.Color.Black
        Me.Line28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Border.TopColor = System.Drawing.Color.Black
        Me.Line28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line28.Height = 0!
        Me.Line28.Left = 3.385417!
        Me.Line28.LineWeight = 1.0!
        Me.Line28.Name = "Line28"
        Me.Line28.Top = 20.45833!
        Me.Line28.Width = 0.3125!
        Me.Line28.X1 = 3.385417!
        Me.Line28.X2 = 3.697917!
        Me.Line28.Y1 = 20.45833!
        Me.Line28.Y2 = 20.45833!
        '
        'Label99
        '
        Me.Label99.Border.BottomColor = System.Drawing.Color.Black
        Me.Label99.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.LeftColor = System.Drawing.Color.Black
        Me.Label99.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.RightColor = System.Drawing.Color.Black
        Me.Label99.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Border.TopColor = System.Drawing.Color.Black
        Me.Label99.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label99.Height = 0.1666667!
        Me.Label99.HyperLink = Nothing
        Me.Label99.Left = 3.46875!
        Me.Label99.Name = "Label99"
        Me.Label99.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label99.Text = "3"
        Me.Label99.Top = 20.47917!
        Me.Label99.Width = 0.15625!
        '
        'Label100
        '
        Me.Label100.Border.BottomColor = System.Drawing.Color.Black
        Me.Label100.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.LeftColor = System.Drawing.Color.Black
        Me.Label100.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.RightColor = System.Drawing.Color.Black
        Me.Label100.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Border.TopColor = System.Drawing.Color.Black
        Me.Label100.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label100.Height = 0.1875!
        Me.Label100.HyperLink = Nothing
        Me.Label100.Left = 1.125!
        Me.Label100.Name = "Label100"
        Me.Label100.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label100.Text = "∴ Rb ="
        Me.Label100.Top = 20.94792!
        Me.Label100.Width = 0.6145833!
        '
        'Line29
        '
        Me.Line29.Border.BottomColor = System.Drawing.Color.Black
        Me.Line29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.LeftColor = System.Drawing.Color.Black
        Me.Line29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.RightColor = System.Drawing.Color.Black
        Me.Line29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Border.TopColor = System.Drawing.Color.Black
        Me.Line29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line29.Height = 0!
        Me.Line29.Left = 1.8125!
        Me.Line29.LineWeight = 1.0!
        Me.Line29.Name = "Line29"
        Me.Line29.Top = 21.04167!
        Me.Line29.Width = 1.5625!
        Me.Line29.X1 = 1.8125!
        Me.Line29.X2 = 3.375!
        Me.Line29.Y1 = 21.04167!
        Me.Line29.Y2 = 21.04167!
        '
        'Label101
        '
        Me.Label101.Border.BottomColor = System.Drawing.Color.Black
        Me.Label101.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.LeftColor = System.Drawing.Color.Black
        Me.Label101.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.RightColor = System.Drawing.Color.Black
        Me.Label101.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Border.TopColor = System.Drawing.Color.Black
        Me.Label101.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label101.Height = 0.1875!
        Me.Label101.HyperLink = Nothing
        Me.Label101.Left = 2.239583!
        Me.Label101.Name = "Label101"
        Me.Label101.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label101.Text = "6・h'"
        Me.Label101.Top = 21.0521!
        Me.Label101.Width = 0.6145833!
        '
        'Label102
        '
        Me.Label102.Border.BottomColor = System.Drawing.Color.Black
        Me.Label102.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.LeftColor = System.Drawing.Color.Black
        Me.Label102.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.RightColor = System.Drawing.Color.Black
        Me.Label102.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Border.TopColor = System.Drawing.Color.Black
        Me.Label102.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label102.Height = 0.1666667!
        Me.Label102.HyperLink = Nothing
        Me.Label102.Left = 1.9375!
        Me.Label102.Name = "Label102"
        Me.Label102.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label102.Text = "(c+h')・P'"
        Me.Label102.Top = 20.85418!
        Me.Label102.Width = 1.25!
        '
        'Label103
        '
        Me.Label103.Border.BottomColor = System.Drawing.Color.Black
        Me.Label103.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.LeftColor = System.Drawing.Color.Black
        Me.Label103.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.RightColor = System.Drawing.Color.Black
        Me.Label103.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Border.TopColor = System.Drawing.Color.Black
        Me.Label103.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label103.Height = 0.1666667!
        Me.Label103.HyperLink = Nothing
        Me.Label103.Left = 2.625!
        Me.Label103.Name = "Label103"
        Me.Label103.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label103.Text = "="
        Me.Label103.Top = 22.32292!
        Me.Label103.Width = 0.1458333!
        '
        'rptRbBunbo
        '
        Me.rptRbBunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.rptRbBunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.rptRbBunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunbo.Border.RightColor = System.Drawing.Color.Black
        Me.rptRbBunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunbo.Border.TopColor = System.Drawing.Color.Black
        Me.rptRbBunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunbo.Height = 0.1666667!
        Me.rptRbBunbo.HyperLink = Nothing
        Me.rptRbBunbo.Left = 2.020832!
        Me.rptRbBunbo.Name = "rptRbBunbo"
        Me.rptRbBunbo.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptRbBunbo.Text = ""
        Me.rptRbBunbo.Top = 21.55209!
        Me.rptRbBunbo.Width = 1.25!
        '
        'rptRbBunshi
        '
        Me.rptRbBunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.rptRbBunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.rptRbBunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunshi.Border.RightColor = System.Drawing.Color.Black
        Me.rptRbBunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunshi.Border.TopColor = System.Drawing.Color.Black
        Me.rptRbBunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptRbBunshi.Height = 0.1875!
        Me.rptRbBunshi.HyperLink = Nothing
        Me.rptRbBunshi.Left = 1.874999!
        Me.rptRbBunshi.Name = "rptRbBunshi"
        Me.rptRbBunshi.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptRbBunshi.Text = ""
        Me.rptRbBunshi.Top = 21.32292!
        Me.rptRbBunshi.Width = 0.8125!
        '
        'Label105
        '
        Me.Label105.Border.BottomColor = System.Drawing.Color.Black
        Me.Label105.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.LeftColor = System.Drawing.Color.Black
        Me.Label105.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.RightColor = System.Drawing.Color.Black
        Me.Label105.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Border.TopColor = System.Drawing.Color.Black
        Me.Label105.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label105.Height = 0.1875!
        Me.Label105.HyperLink = Nothing
        Me.Label105.Left = 0.8020837!
        Me.Label105.Name = "Label105"
        Me.Label105.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label105.Text = "柵杭に加わる曲げモーメント(支線取付下部 B～E ) M1max"
        Me.Label105.Top = 21.82292!
        Me.Label105.Width = 4.25!
        '
        'Label106
        '
        Me.Label106.Border.BottomColor = System.Drawing.Color.Black
        Me.Label106.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.LeftColor = System.Drawing.Color.Black
        Me.Label106.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.RightColor = System.Drawing.Color.Black
        Me.Label106.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Border.TopColor = System.Drawing.Color.Black
        Me.Label106.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label106.Height = 0.1875!
        Me.Label106.HyperLink = Nothing
        Me.Label106.Left = 1.125!
        Me.Label106.Name = "Label106"
        Me.Label106.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label106.Text = "P'' = "
        Me.Label106.Top = 22.32292!
        Me.Label106.Width = 0.5!
        '
        'Line31
        '
        Me.Line31.Border.BottomColor = System.Drawing.Color.Black
        Me.Line31.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.LeftColor = System.Drawing.Color.Black
        Me.Line31.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.RightColor = System.Drawing.Color.Black
        Me.Line31.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Border.TopColor = System.Drawing.Color.Black
        Me.Line31.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line31.Height = 0!
        Me.Line31.Left = 1.8125!
        Me.Line31.LineWeight = 1.0!
        Me.Line31.Name = "Line31"
        Me.Line31.Top = 22.375!
        Me.Line31.Width = 0.75!
        Me.Line31.X1 = 1.8125!
        Me.Line31.X2 = 2.5625!
        Me.Line31.Y1 = 22.375!
        Me.Line31.Y2 = 22.375!
        '
        'Label107
        '
        Me.Label107.Border.BottomColor = System.Drawing.Color.Black
        Me.Label107.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.LeftColor = System.Drawing.Color.Black
        Me.Label107.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.RightColor = System.Drawing.Color.Black
        Me.Label107.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Border.TopColor = System.Drawing.Color.Black
        Me.Label107.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label107.Height = 0.15625!
        Me.Label107.HyperLink = Nothing
        Me.Label107.Left = 1.885417!
        Me.Label107.Name = "Label107"
        Me.Label107.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label107.Text = "c+h'"
        Me.Label107.Top = 22.38542!
        Me.Label107.Width = 0.625!
        '
        'Label108
        '
        Me.Label108.Border.BottomColor = System.Drawing.Color.Black
        Me.Label108.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.LeftColor = System.Drawing.Color.Black
        Me.Label108.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.RightColor = System.Drawing.Color.Black
        Me.Label108.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Border.TopColor = System.Drawing.Color.Black
        Me.Label108.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label108.Height = 0.1875!
        Me.Label108.HyperLink = Nothing
        Me.Label108.Left = 1.875!
        Me.Label108.Name = "Label108"
        Me.Label108.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label108.Text = "P'・c"
        Me.Label108.Top = 22.19792!
        Me.Label108.Width = 0.625!
        '
        'Line32
        '
        Me.Line32.Border.BottomColor = System.Drawing.Color.Black
        Me.Line32.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.LeftColor = System.Drawing.Color.Black
        Me.Line32.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.RightColor = System.Drawing.Color.Black
        Me.Line32.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Border.TopColor = System.Drawing.Color.Black
        Me.Line32.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line32.Height = 0!
        Me.Line32.Left = 1.75!
        Me.Line32.LineWeight = 1.0!
        Me.Line32.Name = "Line32"
        Me.Line32.Top = 22.76042!
        Me.Line32.Width = 0.9375!
        Me.Line32.X1 = 1.75!
        Me.Line32.X2 = 2.6875!
        Me.Line32.Y1 = 22.76042!
        Me.Line32.Y2 = 22.76042!
        '
        'Label109
        '
        Me.Label109.Border.BottomColor = System.Drawing.Color.Black
        Me.Label109.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.LeftColor = System.Drawing.Color.Black
        Me.Label109.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.RightColor = System.Drawing.Color.Black
        Me.Label109.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Border.TopColor = System.Drawing.Color.Black
        Me.Label109.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label109.Height = 0.1458333!
        Me.Label109.HyperLink = Nothing
        Me.Label109.Left = 1.875!
        Me.Label109.Name = "Label109"
        Me.Label109.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label109.Text = "2"
        Me.Label109.Top = 22.77084!
        Me.Label109.Width = 0.625!
        '
        'Label110
        '
        Me.Label110.Border.BottomColor = System.Drawing.Color.Black
        Me.Label110.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.LeftColor = System.Drawing.Color.Black
        Me.Label110.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.RightColor = System.Drawing.Color.Black
        Me.Label110.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Border.TopColor = System.Drawing.Color.Black
        Me.Label110.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label110.Height = 0.1770833!
        Me.Label110.HyperLink = Nothing
        Me.Label110.Left = 1.8125!
        Me.Label110.Name = "Label110"
        Me.Label110.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label110.Text = "P' + P''"
        Me.Label110.Top = 22.57292!
        Me.Label110.Width = 0.8125!
        '
        'Line33
        '
        Me.Line33.Border.BottomColor = System.Drawing.Color.Black
        Me.Line33.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.LeftColor = System.Drawing.Color.Black
        Me.Line33.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.RightColor = System.Drawing.Color.Black
        Me.Line33.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Border.TopColor = System.Drawing.Color.Black
        Me.Line33.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line33.Height = 0!
        Me.Line33.Left = 2.854167!
        Me.Line33.LineWeight = 1.0!
        Me.Line33.Name = "Line33"
        Me.Line33.Top = 22.38542!
        Me.Line33.Width = 0.8125!
        Me.Line33.X1 = 2.854167!
        Me.Line33.X2 = 3.666667!
        Me.Line33.Y1 = 22.38542!
        Me.Line33.Y2 = 22.38542!
        '
        'rptP11Bunbo
        '
        Me.rptP11Bunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.rptP11Bunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.rptP11Bunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunbo.Border.RightColor = System.Drawing.Color.Black
        Me.rptP11Bunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunbo.Border.TopColor = System.Drawing.Color.Black
        Me.rptP11Bunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunbo.Height = 0.15625!
        Me.rptP11Bunbo.HyperLink = Nothing
        Me.rptP11Bunbo.Left = 2.9375!
        Me.rptP11Bunbo.Name = "rptP11Bunbo"
        Me.rptP11Bunbo.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptP11Bunbo.Text = ""
        Me.rptP11Bunbo.Top = 22.39584!
        Me.rptP11Bunbo.Width = 0.625!
        '
        'rptP11Bunshi
        '
        Me.rptP11Bunshi.Border.BottomColor = System.Drawing.Color.Black
        Me.rptP11Bunshi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunshi.Border.LeftColor = System.Drawing.Color.Black
        Me.rptP11Bunshi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunshi.Border.RightColor = System.Drawing.Color.Black
        Me.rptP11Bunshi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunshi.Border.TopColor = System.Drawing.Color.Black
        Me.rptP11Bunshi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP11Bunshi.Height = 0.1666667!
        Me.rptP11Bunshi.HyperLink = Nothing
        Me.rptP11Bunshi.Left = 2.864583!
        Me.rptP11Bunshi.Name = "rptP11Bunshi"
        Me.rptP11Bunshi.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.rptP11Bunshi.Text = ""
        Me.rptP11Bunshi.Top = 22.19792!
        Me.rptP11Bunshi.Width = 0.7916667!
        '
        'Label111
        '
        Me.Label111.Border.BottomColor = System.Drawing.Color.Black
        Me.Label111.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.LeftColor = System.Drawing.Color.Black
        Me.Label111.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.RightColor = System.Drawing.Color.Black
        Me.Label111.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Border.TopColor = System.Drawing.Color.Black
        Me.Label111.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label111.Height = 0.1875!
        Me.Label111.HyperLink = Nothing
        Me.Label111.Left = 1.125!
        Me.Label111.Name = "Label111"
        Me.Label111.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label111.Text = "w1  ="
        Me.Label111.Top = 22.69792!
        Me.Label111.Width = 0.5!
        '
        'Label112
        '
        Me.Label112.Border.BottomColor = System.Drawing.Color.Black
        Me.Label112.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.LeftColor = System.Drawing.Color.Black
        Me.Label112.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.RightColor = System.Drawing.Color.Black
        Me.Label112.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Border.TopColor = System.Drawing.Color.Black
        Me.Label112.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label112.Height = 0.1666667!
        Me.Label112.HyperLink = Nothing
        Me.Label112.Left = 2.75!
        Me.Label112.Name = "Label112"
        Me.Label112.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label112.Text = "="
        Me.Label112.Top = 22.69792!
        Me.Label112.Width = 0.1458333!
        '
        'Line35
        '
        Me.Line35.Border.BottomColor = System.Drawing.Color.Black
        Me.Line35.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.LeftColor = System.Drawing.Color.Black
        Me.Line35.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.RightColor = System.Drawing.Color.Black
        Me.Line35.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Border.TopColor = System.Drawing.Color.Black
        Me.Line35.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line35.Height = 0!
        Me.Line35.Left = 2.9375!
        Me.Line35.LineWeight = 1.0!
        Me.Line35.Name = "Line35"
        Me.Line35.Top = 22.76042!
        Me.Line35.Width = 0.9375!
        Me.Line35.X1 = 2.9375!
        Me.Line35.X2 = 3.875!
        Me.Line35.Y1 = 22.76042!
        Me.Line35.Y2 = 22.76042!
        '
        'rptw1Bunbo
        '
        Me.rptw1Bunbo.Border.BottomColor = System.Drawing.Color.Black
        Me.rptw1Bunbo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptw1Bunbo.Border.LeftColor = System.Drawing.Color.Black
        Me.rptw1Bunbo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptw1Bunbo.Border.RightColor = System.Drawing.Color.Black
        Me.rptw1Bunbo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptw1Bunbo.Border.TopColor = System.Drawing.Color.Black
        Me.rptw1Bunbo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptw1Bunbo.Height = 0.15625!
        Me.rptw1Bunbo.HyperLink = Nothing
        Me.rptw1Bunbo.Left = 3.083333!
    End Sub

End Class
