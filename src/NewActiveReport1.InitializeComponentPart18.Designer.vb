Option Strict Off
Option Explicit On

Imports ActiveReports.Document
Imports ShiGaraSconobserver.CnfCtlClass
Imports ShiGaraSConstant
Partial Public Class NewActiveReport1

	Inherits DataDynamics.ActiveReports.ActiveReport3

	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart18()
		Me.Line73.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line73.Border.RightColor = System.Drawing.Color.Black
		Me.Line73.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line73.Border.TopColor = System.Drawing.Color.Black
		Me.Line73.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line73.Height = 0.05554962!
		Me.Line73.Left = 2.921607!
		Me.Line73.LineWeight = 1.0!
		Me.Line73.Name = "Line73"
		Me.Line73.Top = 11.07433!
		Me.Line73.Width = 0.02951407!
		Me.Line73.X1 = 2.921607!
		Me.Line73.X2 = 2.951121!
		Me.Line73.Y1 = 11.07433!
		Me.Line73.Y2 = 11.12988!
		Me.Line74.Border.BottomColor = System.Drawing.Color.Black
		Me.Line74.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line74.Border.LeftColor = System.Drawing.Color.Black
		Me.Line74.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line74.Border.RightColor = System.Drawing.Color.Black
		Me.Line74.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line74.Border.TopColor = System.Drawing.Color.Black
		Me.Line74.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line74.Height = 0.05148983!
		Me.Line74.Left = 2.889155!
		Me.Line74.LineWeight = 1.0!
		Me.Line74.Name = "Line74"
		Me.Line74.Top = 11.07959!
		Me.Line74.Width = 0.03347802!
		Me.Line74.X1 = 2.889155!
		Me.Line74.X2 = 2.922633!
		Me.Line74.Y1 = 11.13108!
		Me.Line74.Y2 = 11.07959!
		Me.lblkp1.Border.BottomColor = System.Drawing.Color.Black
		Me.lblkp1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp1.Border.LeftColor = System.Drawing.Color.Black
		Me.lblkp1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp1.Border.RightColor = System.Drawing.Color.Black
		Me.lblkp1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp1.Border.TopColor = System.Drawing.Color.Black
		Me.lblkp1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp1.Height = 0.1666667!
		Me.lblkp1.HyperLink = Nothing
		Me.lblkp1.Left = 2.776329!
		Me.lblkp1.Name = "lblkp1"
		Me.lblkp1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.lblkp1.Text = "cosα"
		Me.lblkp1.Top = 17.23729!
		Me.lblkp1.Width = 0.46875!
		Me.Label350.Border.BottomColor = System.Drawing.Color.Black
		Me.Label350.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label350.Border.LeftColor = System.Drawing.Color.Black
		Me.Label350.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label350.Border.RightColor = System.Drawing.Color.Black
		Me.Label350.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label350.Border.TopColor = System.Drawing.Color.Black
		Me.Label350.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label350.Height = 0.1666667!
		Me.Label350.HyperLink = Nothing
		Me.Label350.Left = 3.422162!
		Me.Label350.Name = "Label350"
		Me.Label350.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.Label350.Text = "cos"
		Me.Label350.Top = 17.23729!
		Me.Label350.Width = 0.2395833!
		Me.Label351.Border.BottomColor = System.Drawing.Color.Black
		Me.Label351.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label351.Border.LeftColor = System.Drawing.Color.Black
		Me.Label351.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label351.Border.RightColor = System.Drawing.Color.Black
		Me.Label351.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label351.Border.TopColor = System.Drawing.Color.Black
		Me.Label351.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label351.Height = 0.1666667!
		Me.Label351.HyperLink = Nothing
		Me.Label351.Left = 4.109663!
		Me.Label351.Name = "Label351"
		Me.Label351.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.Label351.Text = "cos"
		Me.Label351.Top = 17.24771!
		Me.Label351.Width = 0.2395833!
		Me.lblkp2.Border.BottomColor = System.Drawing.Color.Black
		Me.lblkp2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp2.Border.LeftColor = System.Drawing.Color.Black
		Me.lblkp2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp2.Border.RightColor = System.Drawing.Color.Black
		Me.lblkp2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp2.Border.TopColor = System.Drawing.Color.Black
		Me.lblkp2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblkp2.Height = 0.15625!
		Me.lblkp2.HyperLink = Nothing
		Me.lblkp2.Left = 2.770833!
		Me.lblkp2.Name = "lblkp2"
		Me.lblkp2.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.lblkp2.Text = "cosα"
		Me.lblkp2.Top = 17.46875!
		Me.lblkp2.Width = 0.4791667!
		Me.Label353.Border.BottomColor = System.Drawing.Color.Black
		Me.Label353.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label353.Border.LeftColor = System.Drawing.Color.Black
		Me.Label353.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label353.Border.RightColor = System.Drawing.Color.Black
		Me.Label353.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label353.Border.TopColor = System.Drawing.Color.Black
		Me.Label353.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label353.Height = 0.15625!
		Me.Label353.HyperLink = Nothing
		Me.Label353.Left = 3.25!
		Me.Label353.Name = "Label353"
		Me.Label353.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.Label353.Text = "-"
		Me.Label353.Top = 17.46875!
		Me.Label353.Width = 0.09375!
		Me.Label354.Border.BottomColor = System.Drawing.Color.Black
		Me.Label354.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label354.Border.LeftColor = System.Drawing.Color.Black
		Me.Label354.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label354.Border.RightColor = System.Drawing.Color.Black
		Me.Label354.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label354.Border.TopColor = System.Drawing.Color.Black
		Me.Label354.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label354.Height = 0.15625!
		Me.Label354.HyperLink = Nothing
		Me.Label354.Left = 4.099246!
		Me.Label354.Name = "Label354"
		Me.Label354.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.Label354.Text = "cos"
		Me.Label354.Top = 17.47687!
		Me.Label354.Width = 0.2395833!
		Me.Label355.Border.BottomColor = System.Drawing.Color.Black
		Me.Label355.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label355.Border.LeftColor = System.Drawing.Color.Black
		Me.Label355.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label355.Border.RightColor = System.Drawing.Color.Black
		Me.Label355.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label355.Border.TopColor = System.Drawing.Color.Black
		Me.Label355.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label355.Height = 0.1458334!
		Me.Label355.HyperLink = Nothing
		Me.Label355.Left = 3.422162!
		Me.Label355.Name = "Label355"
		Me.Label355.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.Label355.Text = "cos"
		Me.Label355.Top = 17.47687!
		Me.Label355.Width = 0.2395833!
		Me.Label77.Border.BottomColor = System.Drawing.Color.Black
		Me.Label77.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label77.Border.LeftColor = System.Drawing.Color.Black
		Me.Label77.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label77.Border.RightColor = System.Drawing.Color.Black
		Me.Label77.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label77.Border.TopColor = System.Drawing.Color.Black
		Me.Label77.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label77.Height = 0.1458333!
		Me.Label77.HyperLink = Nothing
		Me.Label77.Left = 4.010417!
		Me.Label77.Name = "Label77"
		Me.Label77.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.Label77.Text = "-"
		Me.Label77.Top = 17.26042!
		Me.Label77.Width = 0.09375!
		Me.Label349.Border.BottomColor = System.Drawing.Color.Black
		Me.Label349.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label349.Border.LeftColor = System.Drawing.Color.Black
		Me.Label349.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label349.Border.RightColor = System.Drawing.Color.Black
		Me.Label349.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label349.Border.TopColor = System.Drawing.Color.Black
		Me.Label349.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label349.Height = 0.1458333!
		Me.Label349.HyperLink = Nothing
		Me.Label349.Left = 4.0!
		Me.Label349.Name = "Label349"
		Me.Label349.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.Label349.Text = "-"
		Me.Label349.Top = 17.48959!
		Me.Label349.Width = 0.09375!
		Me.Label352.Border.BottomColor = System.Drawing.Color.Black
		Me.Label352.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label352.Border.LeftColor = System.Drawing.Color.Black
		Me.Label352.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label352.Border.RightColor = System.Drawing.Color.Black
		Me.Label352.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label352.Border.TopColor = System.Drawing.Color.Black
		Me.Label352.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label352.Height = 0.1875!
		Me.Label352.HyperLink = Nothing
		Me.Label352.Left = 5.135417!
		Me.Label352.Name = "Label352"
		Me.Label352.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
		Me.Label352.Text = "(B点の主動土圧)"
		Me.Label352.Top = 22.29167!
		Me.Label352.Width = 1.6875!
		Me.Label356.Border.BottomColor = System.Drawing.Color.Black
		Me.Label356.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label356.Border.LeftColor = System.Drawing.Color.Black
		Me.Label356.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label356.Border.RightColor = System.Drawing.Color.Black
		Me.Label356.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label356.Border.TopColor = System.Drawing.Color.Black
		Me.Label356.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label356.Height = 0.1875!
		Me.Label356.HyperLink = Nothing
		Me.Label356.Left = 5.135417!
		Me.Label356.Name = "Label356"
		Me.Label356.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
		Me.Label356.Text = "(B～E間の平均主動土圧)"
		Me.Label356.Top = 22.65625!
		Me.Label356.Width = 1.6875!
		Me.Label357.Border.BottomColor = System.Drawing.Color.Black
		Me.Label357.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label357.Border.LeftColor = System.Drawing.Color.Black
		Me.Label357.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label357.Border.RightColor = System.Drawing.Color.Black
		Me.Label357.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label357.Border.TopColor = System.Drawing.Color.Black
		Me.Label357.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label357.Height = 0.1875!
		Me.Label357.HyperLink = Nothing
		Me.Label357.Left = 5.135417!
		Me.Label357.Name = "Label357"
		Me.Label357.Style = "ddo-char-set: 1; text-align: left; font-family: ＭＳ 明朝; "
		Me.Label357.Text = "(A～B間の平均主動土圧)"
		Me.Label357.Top = 24.0625!
		Me.Label357.Width = 1.6875!
		Me.Label358.Border.BottomColor = System.Drawing.Color.Black
		Me.Label358.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label358.Border.LeftColor = System.Drawing.Color.Black
		Me.Label358.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label358.Border.RightColor = System.Drawing.Color.Black
		Me.Label358.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label358.Border.TopColor = System.Drawing.Color.Black
		Me.Label358.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Label358.Height = 0.1145833!
		Me.Label358.HyperLink = Nothing
		Me.Label358.Left = 2.614316!
		Me.Label358.Name = "Label358"
		Me.Label358.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
		Me.Label358.Text = "4"
		Me.Label358.Top = 36.82358!
		Me.Label358.Width = 0.07291666!
		Me.lblTyusyaku.Border.BottomColor = System.Drawing.Color.Black
		Me.lblTyusyaku.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblTyusyaku.Border.LeftColor = System.Drawing.Color.Black
		Me.lblTyusyaku.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblTyusyaku.Border.RightColor = System.Drawing.Color.Black
		Me.lblTyusyaku.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblTyusyaku.Border.TopColor = System.Drawing.Color.Black
		Me.lblTyusyaku.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.lblTyusyaku.Height = 0.1875!
		Me.lblTyusyaku.HyperLink = Nothing
		Me.lblTyusyaku.Left = 0.4828577!
		Me.lblTyusyaku.Name = "lblTyusyaku"
		Me.lblTyusyaku.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
		Me.lblTyusyaku.Text = "注釈"
		Me.lblTyusyaku.Top = 0.8010995!
		Me.lblTyusyaku.Width = 6.520833!
		Me.Line96.Border.BottomColor = System.Drawing.Color.Black
		Me.Line96.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line96.Border.LeftColor = System.Drawing.Color.Black
		Me.Line96.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line96.Border.RightColor = System.Drawing.Color.Black
		Me.Line96.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line96.Border.TopColor = System.Drawing.Color.Black
		Me.Line96.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.Line96.Height = 0.4891777!
		Me.Line96.Left = 2.424495!
		Me.Line96.LineWeight = 1.0!
		Me.Line96.Name = "Line96"
		Me.Line96.Top = 37.12506!
		Me.Line96.Width = 0.2099941!
		Me.Line96.X1 = 2.634489!
		Me.Line96.X2 = 2.424495!
		Me.Line96.Y1 = 37.12506!
		Me.Line96.Y2 = 37.61424!
		Me.PageFooter.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.txtPageNo, Me.TextBox134, Me.TextBox136})
		Me.PageFooter.Height = 0.25!
		Me.PageFooter.Name = "PageFooter"
		Me.txtPageNo.Border.BottomColor = System.Drawing.Color.Black
		Me.txtPageNo.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtPageNo.Border.LeftColor = System.Drawing.Color.Black
		Me.txtPageNo.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtPageNo.Border.RightColor = System.Drawing.Color.Black
		Me.txtPageNo.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtPageNo.Border.TopColor = System.Drawing.Color.Black
		Me.txtPageNo.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.txtPageNo.CanGrow = False
		Me.txtPageNo.Height = 0.1940104!
		Me.txtPageNo.Left = 3.84375!
		Me.txtPageNo.Name = "txtPageNo"
		Me.txtPageNo.Style = "text-align: left; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: middle;" & " " & ""
		Me.txtPageNo.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
		Me.txtPageNo.Text = "PageNo"
		Me.txtPageNo.Top = 0.02083333!
		Me.txtPageNo.Width = 1.099702!
		Me.TextBox134.Border.BottomColor = System.Drawing.Color.Black
		Me.TextBox134.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox134.Border.LeftColor = System.Drawing.Color.Black
		Me.TextBox134.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox134.Border.RightColor = System.Drawing.Color.Black
		Me.TextBox134.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox134.Border.TopColor = System.Drawing.Color.Black
		Me.TextBox134.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox134.CanGrow = False
		Me.TextBox134.Height = 0.1940104!
		Me.TextBox134.Left = 2.416667!
		Me.TextBox134.Name = "TextBox134"
		Me.TextBox134.Style = "text-align: right; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & "le; "
		Me.TextBox134.SummaryRunning = DataDynamics.ActiveReports.SummaryRunning.All
		Me.TextBox134.SummaryType = DataDynamics.ActiveReports.SummaryType.PageCount
		Me.TextBox134.Text = "PageNo"
		Me.TextBox134.Top = 0.02083333!
		Me.TextBox134.Width = 1.183035!
		Me.TextBox136.Border.BottomColor = System.Drawing.Color.Black
		Me.TextBox136.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox136.Border.LeftColor = System.Drawing.Color.Black
		Me.TextBox136.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox136.Border.RightColor = System.Drawing.Color.Black
		Me.TextBox136.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox136.Border.TopColor = System.Drawing.Color.Black
		Me.TextBox136.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
		Me.TextBox136.CanGrow = False
		Me.TextBox136.Height = 0.1940104!
		Me.TextBox136.Left = 3.625!
		Me.TextBox136.Name = "TextBox136"
		Me.TextBox136.Style = "text-align: center; font-size: 9.75pt; font-family: ＭＳ 明朝; vertical-align: midd" & "le; "
		Me.TextBox136.Text = "/"
		Me.TextBox136.Top = 0.02083333!
		Me.TextBox136.Width = 0.1994043!
		Me.MasterReport = False
		Me.PageSettings.DefaultPaperSize = False
		Me.PageSettings.Margins.Bottom = 0.393937!
		Me.PageSettings.Margins.Left = 0.393937!
		Me.PageSettings.Margins.Right = 0.393937!
		Me.PageSettings.Margins.Top = 0.393937!
		Me.PageSettings.Orientation = DataDynamics.ActiveReports.Document.PageOrientation.Portrait
		Me.PageSettings.PaperHeight = 11.69291!
		Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
		Me.PageSettings.PaperWidth = 8.267716!
		Me.PrintWidth = 7.135418!
		Me.Sections.Add(Me.PageHeader)
		Me.Sections.Add(Me.Detail)
		Me.Sections.Add(Me.PageFooter)
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-style: normal; text-decoration: none; font-weight: normal; font-size: 10pt" & _
					"; color: Black; font-family: ""ＭＳ 明朝""; ddo-char-set: 204; ", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 16pt; font-weight: bold; ", "Heading1", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 14pt; font-weight: bold; ", "Heading2", "Normal"))
		Me.StyleSheet.Add(New DDCssLib.StyleSheetRule("font-size: 13pt; font-weight: bold; ", "Heading3", "Normal"))
		CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label78, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Picture1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblTettoNum, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label5, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label6, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label7, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label8, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label9, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label10, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptφ1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptγ1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptθ2_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptγ2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptK1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTaniC1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTaniγ1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTaniθ, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTaniγ2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTaniK1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label12, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label13, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label14, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label15, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label16, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label17, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label18, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label19, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.P11Shiki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptP1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label22, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label23, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label24, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptkaBunShi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptkaBunbo1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label27, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptka, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label25, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label26, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label28, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label29, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label30, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label31, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label32, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label33, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label34, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label35, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label36, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label37, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label38, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptY, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptH1shiki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label39, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label40, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label41, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label42, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label43, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label44, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label45, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label46, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label47, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label48, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_p1_h, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label50, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label51, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label52, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptH1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label53, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label54, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label55, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_hHc, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptRa, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label58, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label59, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label61, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label62, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.XBunCng, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label64, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label65, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label66, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label67, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label68, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label69, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label70, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label71, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label72, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label73, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label74, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label75, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label76, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblkp3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label80, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label81, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label82, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label83, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptφ2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptα, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptα_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptφ2_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptKp, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label85, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label86, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label87, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptxBunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptxBunbo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptx, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label88, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptx_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label89, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label90, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.P1Shiki, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptP1_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label94, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label95, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label96, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label97, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label98, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label99, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label100, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label101, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label102, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label103, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptRbBunbo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptRbBunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label105, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label106, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label107, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label108, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label109, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label110, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptP11Bunbo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptP11Bunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label111, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label112, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptw1Bunbo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptw1Bunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label113, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptP11, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptW1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label114, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label115, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label116, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label117, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label118, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label119, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label120, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label121, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptM1maxBunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblM1Jyu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblM1jyou, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label125, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label126, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label127, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label128, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label129, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label130, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label131, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label132, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label133, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptP11_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label134, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptw2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label135, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label136, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label137, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label138, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label139, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label140, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label141, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label142, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptM2maxBunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblM2jyu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.lblM2jyou, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label146, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label147, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptM2max, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label148, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpta_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label149, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label150, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label151, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label152, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label153, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label154, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_Z_Bunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label156, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label155, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptz, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptM1max, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label158, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label159, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label160, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label161, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label162, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptσc, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptσ1_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label163, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptsf1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label164, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label165, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label166, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label167, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label168, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptM1max_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptZ_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label171, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label169, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label170, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label172, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label173, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label174, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptM2max_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptz_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label177, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptσ2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptσ1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label175, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label176, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label178, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label179, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label180, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptσc_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptσ2_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label183, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptsf2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label181, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label182, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label184, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTani_q, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label185, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTani_YokoMage, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label186, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label187, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTani_YokomageDoatsu, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label188, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label189, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label190, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label191, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label192, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label193, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label194, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label195, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_x_BunboA, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_x_BunboB, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_x_Bunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label196, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label197, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptx_2, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptx_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label203, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label204, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_Rb_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label205, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_θ, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label206, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label207, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label208, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label209, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label210, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label211, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_θ_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptRb_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_T, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label213, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label212, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptKindOfRope, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label215, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_T1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label218, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label219, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label220, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label221, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_T_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_T1_1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label216, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_sf3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label222, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label223, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label224, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label225, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label226, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label227, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label228, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label229, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_b, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label231, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_K1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rptTani_k1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label233, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label234, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label235, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_P, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label236, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label237, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label239, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label240, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label241, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label242, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label243, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_t_Bunbo, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_t_Bunshi, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label245, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_t_3, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label247, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.rpt_t_4, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label249, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label250, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label251, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label252, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label253, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me.Label254, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

End Class
