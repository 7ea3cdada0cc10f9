Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは Active Reports デザイナで必要です。
    'デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart14()
        Me.rptσ3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ3.Border.LeftColor = System.Drawing.Color.Black
        Me.rptσ3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ3.Border.RightColor = System.Drawing.Color.Black
        Me.rptσ3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ3.Border.TopColor = System.Drawing.Color.Black
        Me.rptσ3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptσ3.Height = 0.1875!
        Me.rptσ3.HyperLink = Nothing
        Me.rptσ3.Left = 3.798879!
        Me.rptσ3.Name = "rptσ3"
        Me.rptσ3.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptσ3.Text = "@@@@@@@@"
        Me.rptσ3.Top = 40.25159!
        Me.rptσ3.Width = 0.6209939!
        '
        'rpt_sf4
        '
        Me.rpt_sf4.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_sf4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_sf4.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_sf4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_sf4.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_sf4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_sf4.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_sf4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_sf4.Height = 0.1875!
        Me.rpt_sf4.HyperLink = Nothing
        Me.rpt_sf4.Left = 3.413461!
        Me.rpt_sf4.Name = "rpt_sf4"
        Me.rpt_sf4.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rpt_sf4.Text = "@@@@@@@"
        Me.rpt_sf4.Top = 41.2082!
        Me.rpt_sf4.Width = 0.625!
        '
        'rpt_Tani_p1_1
        '
        Me.rpt_Tani_p1_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_Tani_p1_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Tani_p1_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_Tani_p1_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Tani_p1_1.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_Tani_p1_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Tani_p1_1.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_Tani_p1_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_Tani_p1_1.Height = 0.1875!
        Me.rpt_Tani_p1_1.HyperLink = Nothing
        Me.rpt_Tani_p1_1.Left = 3.135416!
        Me.rpt_Tani_p1_1.Name = "rpt_Tani_p1_1"
        Me.rpt_Tani_p1_1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rpt_Tani_p1_1.Text = ""
        Me.rpt_Tani_p1_1.Top = 9.270833!
        Me.rpt_Tani_p1_1.Width = 0.5625!
        '
        'Label199
        '
        Me.Label199.Border.BottomColor = System.Drawing.Color.Black
        Me.Label199.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.LeftColor = System.Drawing.Color.Black
        Me.Label199.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.RightColor = System.Drawing.Color.Black
        Me.Label199.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Border.TopColor = System.Drawing.Color.Black
        Me.Label199.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label199.Height = 0.1875!
        Me.Label199.HyperLink = Nothing
        Me.Label199.Left = 4.833333!
        Me.Label199.Name = "Label199"
        Me.Label199.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label199.Text = "--------------　O.K。"
        Me.Label199.Top = 27.17709!
        Me.Label199.Width = 1.50634!
        '
        'Label92
        '
        Me.Label92.Border.BottomColor = System.Drawing.Color.Black
        Me.Label92.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.LeftColor = System.Drawing.Color.Black
        Me.Label92.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.RightColor = System.Drawing.Color.Black
        Me.Label92.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Border.TopColor = System.Drawing.Color.Black
        Me.Label92.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label92.Height = 0.1875!
        Me.Label92.HyperLink = Nothing
        Me.Label92.Left = 4.820198!
        Me.Label92.Name = "Label92"
        Me.Label92.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label92.Text = "--------------　O.K。"
        Me.Label92.Top = 28.52084!
        Me.Label92.Width = 1.540308!
        '
        'rpt_c
        '
        Me.rpt_c.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_c.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_c.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_c.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_c.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c.Height = 0.15625!
        Me.rpt_c.HyperLink = Nothing
        Me.rpt_c.Left = 0.3020833!
        Me.rpt_c.Name = "rpt_c"
        Me.rpt_c.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック;" & _
            " vertical-align: middle; "
        Me.rpt_c.Text = ""
        Me.rpt_c.Top = 6.125!
        Me.rpt_c.Width = 0.625!
        '
        'rpt_h
        '
        Me.rpt_h.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_h.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_h.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_h.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_h.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h.Height = 0.1666667!
        Me.rpt_h.HyperLink = Nothing
        Me.rpt_h.Left = 0.0!
        Me.rpt_h.Name = "rpt_h"
        Me.rpt_h.Style = "ddo-char-set: 128; text-align: left; font-size: 9pt; font-family: ＭＳ ゴシック; v" & _
            "ertical-align: middle; "
        Me.rpt_h.Text = ""
        Me.rpt_h.Top = 6.604167!
        Me.rpt_h.Width = 0.625!
        '
        'rpt_i
        '
        Me.rpt_i.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_i.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_i.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_i.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_i.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_i.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_i.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_i.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_i.Height = 0.1666667!
        Me.rpt_i.HyperLink = Nothing
        Me.rpt_i.Left = 2.229167!
        Me.rpt_i.Name = "rpt_i"
        Me.rpt_i.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; vertical-align: mid" & _
            "dle; "
        Me.rpt_i.Text = ""
        Me.rpt_i.Top = 5.75!
        Me.rpt_i.Width = 0.625!
        '
        'rptθ
        '
        Me.rptθ.Border.BottomColor = System.Drawing.Color.Black
        Me.rptθ.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Border.LeftColor = System.Drawing.Color.Black
        Me.rptθ.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Border.RightColor = System.Drawing.Color.Black
        Me.rptθ.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Border.TopColor = System.Drawing.Color.Black
        Me.rptθ.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ.Height = 0.1666667!
        Me.rptθ.HyperLink = Nothing
        Me.rptθ.Left = 1.833334!
        Me.rptθ.Name = "rptθ"
        Me.rptθ.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; vertical-align: mid" & _
            "dle; "
        Me.rptθ.Text = ""
        Me.rptθ.Top = 6.59375!
        Me.rptθ.Width = 0.625!
        '
        'rpt_α
        '
        Me.rpt_α.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_α.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_α.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_α.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_α.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_α.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_α.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_α.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_α.Height = 0.1354167!
        Me.rpt_α.HyperLink = Nothing
        Me.rpt_α.Left = 2.583333!
        Me.rpt_α.Name = "rpt_α"
        Me.rpt_α.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.rpt_α.Text = ""
        Me.rpt_α.Top = 7.395833!
        Me.rpt_α.Width = 0.625!
        '
        'rpt_b_3
        '
        Me.rpt_b_3.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_b_3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_3.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_b_3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_3.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_b_3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_3.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_b_3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_b_3.Height = 0.15625!
        Me.rpt_b_3.HyperLink = Nothing
        Me.rpt_b_3.Left = 3.270834!
        Me.rpt_b_3.Name = "rpt_b_3"
        Me.rpt_b_3.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.rpt_b_3.Text = ""
        Me.rpt_b_3.Top = 7.90625!
        Me.rpt_b_3.Width = 0.78125!
        '
        'rpt_D
        '
        Me.rpt_D.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_D.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_D.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_D.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_D.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_D.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_D.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_D.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_D.Height = 0.1875!
        Me.rpt_D.HyperLink = Nothing
        Me.rpt_D.Left = 5.25!
        Me.rpt_D.Name = "rpt_D"
        Me.rpt_D.Style = "ddo-char-set: 128; text-align: left; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.rpt_D.Text = ""
        Me.rpt_D.Top = 5.520833!
        Me.rpt_D.Width = 0.7395833!
        '
        'rpt_a
        '
        Me.rpt_a.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_a.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_a.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_a.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_a.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_a.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_a.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_a.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_a.Height = 0.1666667!
        Me.rpt_a.HyperLink = Nothing
        Me.rpt_a.Left = 5.0!
        Me.rpt_a.Name = "rpt_a"
        Me.rpt_a.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.rpt_a.Text = ""
        Me.rpt_a.Top = 6.40625!
        Me.rpt_a.Width = 0.7395834!
        '
        'rpt_B1
        '
        Me.rpt_B1.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_B1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_B1.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_B1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_B1.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_B1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_B1.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_B1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_B1.Height = 0.1875!
        Me.rpt_B1.HyperLink = Nothing
        Me.rpt_B1.Left = 5.041667!
        Me.rpt_B1.Name = "rpt_B1"
        Me.rpt_B1.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック;" & _
            " vertical-align: middle; "
        Me.rpt_B1.Text = ""
        Me.rpt_B1.Top = 8.09375!
        Me.rpt_B1.Width = 0.71875!
        '
        'rpt_h_1
        '
        Me.rpt_h_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_h_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_h_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h_1.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_h_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h_1.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_h_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_h_1.Height = 0.1875!
        Me.rpt_h_1.HyperLink = Nothing
        Me.rpt_h_1.Left = 0.6892362!
        Me.rpt_h_1.Name = "rpt_h_1"
        Me.rpt_h_1.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック;" & _
            " vertical-align: middle; "
        Me.rpt_h_1.Text = ""
        Me.rpt_h_1.Top = 43.30207!
        Me.rpt_h_1.Width = 0.625!
        '
        'rpt_c_1
        '
        Me.rpt_c_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rpt_c_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rpt_c_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c_1.Border.RightColor = System.Drawing.Color.Black
        Me.rpt_c_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c_1.Border.TopColor = System.Drawing.Color.Black
        Me.rpt_c_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rpt_c_1.Height = 0.1875!
        Me.rpt_c_1.HyperLink = Nothing
        Me.rpt_c_1.Left = 1.229166!
        Me.rpt_c_1.Name = "rpt_c_1"
        Me.rpt_c_1.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック;" & _
            " vertical-align: middle; "
        Me.rpt_c_1.Text = ""
        Me.rpt_c_1.Top = 42.65625!
        Me.rpt_c_1.Width = 0.625!
        '
        'Label201
        '
        Me.Label201.Border.BottomColor = System.Drawing.Color.Black
        Me.Label201.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.LeftColor = System.Drawing.Color.Black
        Me.Label201.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.RightColor = System.Drawing.Color.Black
        Me.Label201.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Border.TopColor = System.Drawing.Color.Black
        Me.Label201.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label201.Height = 0.1041667!
        Me.Label201.HyperLink = Nothing
        Me.Label201.Left = 4.063709!
        Me.Label201.Name = "Label201"
        Me.Label201.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label201.Text = "3"
        Me.Label201.Top = 29.98385!
        Me.Label201.Width = 0.1041667!
        '
        'Label202
        '
        Me.Label202.Border.BottomColor = System.Drawing.Color.Black
        Me.Label202.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.LeftColor = System.Drawing.Color.Black
        Me.Label202.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.RightColor = System.Drawing.Color.Black
        Me.Label202.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Border.TopColor = System.Drawing.Color.Black
        Me.Label202.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label202.Height = 0.1145833!
        Me.Label202.HyperLink = Nothing
        Me.Label202.Left = 3.413195!
        Me.Label202.Name = "Label202"
        Me.Label202.Style = "ddo-char-set: 1; font-size: 7pt; font-family: ＭＳ 明朝; "
        Me.Label202.Text = "2"
        Me.Label202.Top = 30.28125!
        Me.Label202.Width = 0.08333334!
        '
        'Label214
        '
        Me.Label214.Border.BottomColor = System.Drawing.Color.Black
        Me.Label214.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.LeftColor = System.Drawing.Color.Black
        Me.Label214.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.RightColor = System.Drawing.Color.Black
        Me.Label214.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Border.TopColor = System.Drawing.Color.Black
        Me.Label214.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label214.Height = 0.1666667!
        Me.Label214.HyperLink = Nothing
        Me.Label214.Left = 2.114583!
        Me.Label214.Name = "Label214"
        Me.Label214.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label214.Text = "G.L'"
        Me.Label214.Top = 5.59375!
        Me.Label214.Width = 0.3229167!
        '
        'Label217
        '
        Me.Label217.Border.BottomColor = System.Drawing.Color.Black
        Me.Label217.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.LeftColor = System.Drawing.Color.Black
        Me.Label217.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.RightColor = System.Drawing.Color.Black
        Me.Label217.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Border.TopColor = System.Drawing.Color.Black
        Me.Label217.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label217.Height = 0.1354167!
        Me.Label217.HyperLink = Nothing
        Me.Label217.Left = 0.8645837!
        Me.Label217.Name = "Label217"
        Me.Label217.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label217.Text = "A"
        Me.Label217.Top = 5.625!
        Me.Label217.Width = 0.1145833!
        '
        'Label248
        '
        Me.Label248.Border.BottomColor = System.Drawing.Color.Black
        Me.Label248.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.LeftColor = System.Drawing.Color.Black
        Me.Label248.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.RightColor = System.Drawing.Color.Black
        Me.Label248.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Border.TopColor = System.Drawing.Color.Black
        Me.Label248.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label248.Height = 0.1458334!
        Me.Label248.HyperLink = Nothing
        Me.Label248.Left = 0.8645837!
        Me.Label248.Name = "Label248"
        Me.Label248.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label248.Text = "B"
        Me.Label248.Top = 6.34375!
        Me.Label248.Width = 0.09375!
        '
        'Label274
        '
        Me.Label274.Border.BottomColor = System.Drawing.Color.Black
        Me.Label274.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.LeftColor = System.Drawing.Color.Black
        Me.Label274.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.RightColor = System.Drawing.Color.Black
        Me.Label274.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Border.TopColor = System.Drawing.Color.Black
        Me.Label274.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label274.Height = 0.1354167!
        Me.Label274.HyperLink = Nothing
        Me.Label274.Left = 0.8645837!
        Me.Label274.Name = "Label274"
        Me.Label274.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label274.Text = "C"
        Me.Label274.Top = 7.333333!
        Me.Label274.Width = 0.1041667!
        '
        'Label284
        '
        Me.Label284.Border.BottomColor = System.Drawing.Color.Black
        Me.Label284.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.LeftColor = System.Drawing.Color.Black
        Me.Label284.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.RightColor = System.Drawing.Color.Black
        Me.Label284.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Border.TopColor = System.Drawing.Color.Black
        Me.Label284.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label284.Height = 0.1354167!
        Me.Label284.HyperLink = Nothing
        Me.Label284.Left = 0.8645837!
        Me.Label284.Name = "Label284"
        Me.Label284.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label284.Text = "D"
        Me.Label284.Top = 7.854167!
        Me.Label284.Width = 0.1041667!
        '
        'Label294
        '
        Me.Label294.Border.BottomColor = System.Drawing.Color.Black
        Me.Label294.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Border.LeftColor = System.Drawing.Color.Black
        Me.Label294.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Border.RightColor = System.Drawing.Color.Black
        Me.Label294.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Border.TopColor = System.Drawing.Color.Black
        Me.Label294.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label294.Height = 0.1666667!
        Me.Label294.HyperLink = Nothing
        Me.Label294.Left = 1.25!
        Me.Label294.Name = "Label294"
        Me.Label294.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label294.Text = "柵杭"
        Me.Label294.Top = 7.65625!
        Me.Label294.Width = 0.3125!
        '
        'Label295
        '
        Me.Label295.Border.BottomColor = System.Drawing.Color.Black
        Me.Label295.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Border.LeftColor = System.Drawing.Color.Black
        Me.Label295.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Border.RightColor = System.Drawing.Color.Black
        Me.Label295.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Border.TopColor = System.Drawing.Color.Black
        Me.Label295.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label295.Height = 0.1666667!
        Me.Label295.HyperLink = Nothing
        Me.Label295.Left = 3.260417!
        Me.Label295.Name = "Label295"
        Me.Label295.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label295.Text = "控杭"
        Me.Label295.Top = 7.625!
        Me.Label295.Width = 0.34375!
        '
        'Label296
        '
        Me.Label296.Border.BottomColor = System.Drawing.Color.Black
        Me.Label296.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Border.LeftColor = System.Drawing.Color.Black
        Me.Label296.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Border.RightColor = System.Drawing.Color.Black
        Me.Label296.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Border.TopColor = System.Drawing.Color.Black
        Me.Label296.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label296.Height = 0.1354167!
        Me.Label296.HyperLink = Nothing
        Me.Label296.Left = 2.0625!
        Me.Label296.Name = "Label296"
        Me.Label296.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label296.Text = "G.L"
        Me.Label296.Top = 7.25!
        Me.Label296.Width = 0.25!
        '
        'Label297
        '
        Me.Label297.Border.BottomColor = System.Drawing.Color.Black
        Me.Label297.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Border.LeftColor = System.Drawing.Color.Black
        Me.Label297.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Border.RightColor = System.Drawing.Color.Black
        Me.Label297.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Border.TopColor = System.Drawing.Color.Black
        Me.Label297.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label297.Height = 0.1354167!
        Me.Label297.HyperLink = Nothing
        Me.Label297.Left = 2.625!
        Me.Label297.Name = "Label297"
        Me.Label297.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label297.Text = "支線ワイヤ"
        Me.Label297.Top = 6.65625!
        Me.Label297.Width = 0.7604167!
        '
        'Label298
        '
        Me.Label298.Border.BottomColor = System.Drawing.Color.Black
        Me.Label298.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Border.LeftColor = System.Drawing.Color.Black
        Me.Label298.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Border.RightColor = System.Drawing.Color.Black
        Me.Label298.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Border.TopColor = System.Drawing.Color.Black
        Me.Label298.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label298.Height = 0.15625!
        Me.Label298.HyperLink = Nothing
        Me.Label298.Left = 6.40625!
        Me.Label298.Name = "Label298"
        Me.Label298.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label298.Text = "横木"
        Me.Label298.Top = 6.0!
        Me.Label298.Width = 0.3125!
        '
        'Label299
        '
        Me.Label299.Border.BottomColor = System.Drawing.Color.Black
        Me.Label299.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Border.LeftColor = System.Drawing.Color.Black
        Me.Label299.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Border.RightColor = System.Drawing.Color.Black
        Me.Label299.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Border.TopColor = System.Drawing.Color.Black
        Me.Label299.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label299.Height = 0.1666667!
        Me.Label299.HyperLink = Nothing
        Me.Label299.Left = 5.072917!
        Me.Label299.Name = "Label299"
        Me.Label299.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label299.Text = "柵杭"
        Me.Label299.Top = 7.385417!
        Me.Label299.Width = 0.3125!
        '
        'Label300
        '
        Me.Label300.Border.BottomColor = System.Drawing.Color.Black
        Me.Label300.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Border.LeftColor = System.Drawing.Color.Black
        Me.Label300.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Border.RightColor = System.Drawing.Color.Black
        Me.Label300.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Border.TopColor = System.Drawing.Color.Black
        Me.Label300.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label300.Height = 0.1354167!
        Me.Label300.HyperLink = Nothing
        Me.Label300.Left = 6.489583!
        Me.Label300.Name = "Label300"
        Me.Label300.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label300.Text = "G.L"
        Me.Label300.Top = 7.625!
        Me.Label300.Width = 0.21875!
        '
        'Label301
        '
        Me.Label301.Border.BottomColor = System.Drawing.Color.Black
        Me.Label301.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Border.LeftColor = System.Drawing.Color.Black
        Me.Label301.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Border.RightColor = System.Drawing.Color.Black
        Me.Label301.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Border.TopColor = System.Drawing.Color.Black
        Me.Label301.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label301.Height = 0.1875!
        Me.Label301.HyperLink = Nothing
        Me.Label301.Left = 0.2395833!
        Me.Label301.Name = "Label301"
        Me.Label301.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label301.Text = "G.L:地山面"
        Me.Label301.Top = 8.098557!
        Me.Label301.Width = 0.7916667!
        '
        'Label302
        '
        Me.Label302.Border.BottomColor = System.Drawing.Color.Black
        Me.Label302.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Border.LeftColor = System.Drawing.Color.Black
        Me.Label302.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Border.RightColor = System.Drawing.Color.Black
        Me.Label302.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Border.TopColor = System.Drawing.Color.Black
        Me.Label302.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label302.Height = 0.1875!
        Me.Label302.HyperLink = Nothing
        Me.Label302.Left = 1.172276!
        Me.Label302.Name = "Label302"
        Me.Label302.Style = "ddo-char-set: 128; text-align: center; font-size: 9pt; font-family: ＭＳ ゴシック;" & _
            " "
        Me.Label302.Text = "G.L':積載土面"
        Me.Label302.Top = 8.098557!
        Me.Label302.Width = 0.9927885!
        '
        'Label303
        '
        Me.Label303.Border.BottomColor = System.Drawing.Color.Black
        Me.Label303.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Border.LeftColor = System.Drawing.Color.Black
        Me.Label303.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Border.RightColor = System.Drawing.Color.Black
        Me.Label303.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Border.TopColor = System.Drawing.Color.Black
        Me.Label303.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label303.Height = 0.1354167!
        Me.Label303.HyperLink = Nothing
        Me.Label303.Left = 1.770833!
        Me.Label303.Name = "Label303"
        Me.Label303.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label303.Text = "A"
        Me.Label303.Top = 42.0625!
        Me.Label303.Width = 0.1145833!
        '
        'Label304
        '
        Me.Label304.Border.BottomColor = System.Drawing.Color.Black
        Me.Label304.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Border.LeftColor = System.Drawing.Color.Black
        Me.Label304.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Border.RightColor = System.Drawing.Color.Black
        Me.Label304.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Border.TopColor = System.Drawing.Color.Black
        Me.Label304.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label304.Height = 0.1458334!
        Me.Label304.HyperLink = Nothing
        Me.Label304.Left = 1.770833!
        Me.Label304.Name = "Label304"
        Me.Label304.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label304.Text = "B"
        Me.Label304.Top = 43.06251!
        Me.Label304.Width = 0.09375!
        '
        'Label305
        '
        Me.Label305.Border.BottomColor = System.Drawing.Color.Black
        Me.Label305.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Border.LeftColor = System.Drawing.Color.Black
        Me.Label305.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Border.RightColor = System.Drawing.Color.Black
        Me.Label305.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Border.TopColor = System.Drawing.Color.Black
        Me.Label305.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label305.Height = 0.1354167!
        Me.Label305.HyperLink = Nothing
        Me.Label305.Left = 1.760416!
        Me.Label305.Name = "Label305"
        Me.Label305.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label305.Text = "C"
        Me.Label305.Top = 44.32291!
        Me.Label305.Width = 0.1041667!
        '
        'Label306
        '
        Me.Label306.Border.BottomColor = System.Drawing.Color.Black
        Me.Label306.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Border.LeftColor = System.Drawing.Color.Black
        Me.Label306.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Border.RightColor = System.Drawing.Color.Black
        Me.Label306.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Border.TopColor = System.Drawing.Color.Black
        Me.Label306.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label306.Height = 0.1354167!
        Me.Label306.HyperLink = Nothing
        Me.Label306.Left = 1.770833!
        Me.Label306.Name = "Label306"
        Me.Label306.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label306.Text = "D"
        Me.Label306.Top = 45.01042!
        Me.Label306.Width = 0.1041667!
        '
        'Label307
        '
        Me.Label307.Border.BottomColor = System.Drawing.Color.Black
        Me.Label307.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Border.LeftColor = System.Drawing.Color.Black
        Me.Label307.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Border.RightColor = System.Drawing.Color.Black
        Me.Label307.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Border.TopColor = System.Drawing.Color.Black
        Me.Label307.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label307.Height = 0.1354167!
        Me.Label307.HyperLink = Nothing
        Me.Label307.Left = 3.583333!
        Me.Label307.Name = "Label307"
        Me.Label307.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label307.Text = "A"
        Me.Label307.Top = 42.0625!
        Me.Label307.Width = 0.1145833!
        '
        'Label308
        '
        Me.Label308.Border.BottomColor = System.Drawing.Color.Black
        Me.Label308.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Border.LeftColor = System.Drawing.Color.Black
        Me.Label308.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Border.RightColor = System.Drawing.Color.Black
        Me.Label308.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Border.TopColor = System.Drawing.Color.Black
        Me.Label308.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label308.Height = 0.1458334!
        Me.Label308.HyperLink = Nothing
        Me.Label308.Left = 3.583334!
        Me.Label308.Name = "Label308"
        Me.Label308.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label308.Text = "B"
        Me.Label308.Top = 43.06251!
        Me.Label308.Width = 0.09375!
        '
        'Label309
        '
        Me.Label309.Border.BottomColor = System.Drawing.Color.Black
        Me.Label309.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Border.LeftColor = System.Drawing.Color.Black
        Me.Label309.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Border.RightColor = System.Drawing.Color.Black
        Me.Label309.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Border.TopColor = System.Drawing.Color.Black
        Me.Label309.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label309.Height = 0.1354167!
        Me.Label309.HyperLink = Nothing
        Me.Label309.Left = 3.59375!
        Me.Label309.Name = "Label309"
        Me.Label309.Style = "ddo-char-set: 128; font-size: 9pt; font-family: ＭＳ ゴシック; "
        Me.Label309.Text = "C"
        Me.Label309.Top = 44.32291!
        Me.Label309.Width = 0.1041667!
        '
        'Label310
        '
        Me.Label310.Border.BottomColor = System.Drawing.Color.Black
        Me.Label310.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Border.LeftColor = System.Drawing.Color.Black
        Me.Label310.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label310.Border.RightColor = System.Drawing.Color.Black
    End Sub

End Class
