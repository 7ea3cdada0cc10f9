Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region " ActiveReports デザイナで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        CType(Me.rpt_Rb_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label205, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_θ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label206, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label207, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label208, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label209, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label210, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label211, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_θ_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptRb_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_T, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label213, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label212, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptKindOfRope, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label215, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label218, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label219, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label220, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label221, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_T_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_T1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label216, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_sf3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label222, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label223, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label224, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label225, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label226, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label227, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label228, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label229, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label231, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_K1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTani_k1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label233, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label234, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label235, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_P, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label236, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label237, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label239, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label240, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label241, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label242, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label243, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_t_Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_t_Bunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label245, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_t_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label247, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_t_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label249, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label250, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label251, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label252, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label253, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label254, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PageHeader.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.rptDateTime})
        Me.PageHeader.Height = 0.25!
        Me.PageHeader.Name = "PageHeader"
        Me.rptDateTime.Border.BottomColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.LeftColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.RightColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Border.TopColor = System.Drawing.Color.Black
        Me.rptDateTime.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptDateTime.Height = 0.1875!
        Me.rptDateTime.Left = 4.90625!
        Me.rptDateTime.Name = "rptDateTime"
        Me.rptDateTime.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptDateTime.Text = ""
        Me.rptDateTime.Top = 0.03125!
        Me.rptDateTime.Width = 2.229167!
        Me.Detail.Controls.AddRange(New DataDynamics.ActiveReports.ARControl() {Me.Label78, Me.Picture3, Me.Picture1, Me.Line1, Me.Line2, Me.Label1, Me.Label2, Me.lblTettoNum, _
            Me.Label3, Me.Label4, Me.Label5, Me.Label6, Me.Label7, Me.Label8, Me.Label9, Me.Label10, _
            Me.rptφ1, Me.rptγ1, Me.rptθ2_1, Me.rptγ2, Me.rptK1, Me.rptTaniC1, Me.rptTaniγ1, Me.rptTaniθ, _
            Me.rptTaniγ2, Me.rptTaniK1, Me.Label11, Me.Label12, Me.Label13, Me.Label14, Me.Label15, Me.PageBreak1, _
            Me.Label16, Me.Label17, Me.Label18, Me.Label19, Me.P11Shiki, Me.rptP1, Me.Label22, Me.Line3, _
            Me.Label23, Me.Label24, Me.rptkaBunShi, Me.rptkaBunbo1, Me.Line4, Me.Label27, Me.rptka, Me.Label25, _
            Me.Label26, Me.Label28, Me.Label29, Me.Line7, Me.Line8, Me.Line9, Me.Line10, Me.Line11, _
            Me.Line12, Me.Line13, Me.Label30, Me.Label31, Me.Label32, Me.Label33, Me.Label34, Me.Label35, _
            Me.Label36, Me.Label37, Me.Label38, Me.rptY, Me.rptH1shiki, Me.Label39, Me.Label40, Me.Label41, _
            Me.Line14, Me.Label42, Me.Label43, Me.Label44, Me.Line15, Me.Label45, Me.Label46, Me.Label47, _
            Me.Line16, Me.Label48, Me.rpt_p1_h, Me.Line17, Me.Label50, Me.Label51, Me.Label52, Me.Line18, _
            Me.rptH1, Me.Label53, Me.Line19, Me.Label54, Me.Label55, Me.rpt_hHc, Me.rptRa, Me.Label58, _
            Me.Label59, Me.Label61, Me.Line20, Me.Label62, Me.XBunCng, Me.Label64, Me.Label65, Me.rptB, _
            Me.Label66, Me.Label67, Me.Label68, Me.Label69, Me.Line21, Me.Label70, Me.Label71, Me.Label72, _
            Me.Label73, Me.Label74, Me.Label75, Me.Label76, Me.lblkp3, Me.Line24, Me.Label80, Me.Label81, _
            Me.Label82, Me.Label83, Me.rptφ2, Me.rptα, Me.rptα_1, Me.rptφ2_1, Me.rptKp, Me.Label85, _
            Me.Label86, Me.Line26, Me.Label87, Me.rptxBunshi, Me.rptxBunbo, Me.rptx, Me.Label88, Me.rptx_1, _
            Me.PageBreak2, Me.Label89, Me.Label90, Me.P1Shiki, Me.rptP1_1, Me.Label94, Me.Label95, Me.Line27, _
            Me.Label96, Me.Label97, Me.Label98, Me.Line28, Me.Label99, Me.Label100, Me.Line29, Me.Label101, _
            Me.Label102, Me.Label103, Me.rptRbBunbo, Me.rptRbBunshi, Me.Label105, Me.Label106, Me.Line31, Me.Label107, _
            Me.Label108, Me.Line32, Me.Label109, Me.Label110, Me.Line33, Me.rptP11Bunbo, Me.rptP11Bunshi, Me.Label111, _
            Me.Label112, Me.Line35, Me.rptw1Bunbo, Me.rptw1Bunshi, Me.Label113, Me.rptP11, Me.rptW1, Me.Label114, _
            Me.Line34, Me.Label115, Me.Label116, Me.Label117, Me.Label118, Me.Label119, Me.Label120, Me.Line36, _
            Me.Label121, Me.rptM1maxBunshi, Me.lblM1Jyu, Me.lblM1jyou, Me.Label125, Me.Label126, Me.Label127, Me.Label128, _
            Me.Line37, Me.Label129, Me.Label130, Me.Label131, Me.Line38, Me.Label132, Me.Label133, Me.rptP11_1, _
            Me.Label134, Me.rptw2, Me.Label135, Me.Line39, Me.Label136, Me.Label137, Me.Label138, Me.Label139, _
            Me.Label140, Me.Label141, Me.Line40, Me.Label142, Me.rptM2maxBunshi, Me.lblM2jyu, Me.lblM2jyou, Me.Label146, _
            Me.Label147, Me.rptM2max, Me.Label148, Me.rpta_1, Me.Label149, Me.Line41, Me.Label150, Me.Label151, _
            Me.Label152, Me.Label153, Me.Line42, Me.Label154, Me.rpt_Z_Bunshi, Me.Label156, Me.Label155, Me.rptz, _
            Me.rptM1max, Me.Label158, Me.Label159, Me.Line43, Me.Label160, Me.Label161, Me.Label162, Me.Line44, _
            Me.rptσc, Me.rptσ1_1, Me.Label163, Me.rptsf1, Me.Label164, Me.Label165, Me.Line45, Me.Label166, _
            Me.Label167, Me.Label168, Me.Line46, Me.rptM1max_1, Me.rptZ_1, Me.Label171, Me.Label169, Me.Label170, _
            Me.Line47, Me.Label172, Me.Label173, Me.Label174, Me.rptM2max_1, Me.rptz_3, Me.Label177, Me.rptσ2, _
            Me.rptσ1, Me.Label175, Me.Label176, Me.Label178, Me.Line49, Me.Label179, Me.Label180, Me.Line50, _
            Me.rptσc_2, Me.rptσ2_1, Me.Label183, Me.rptsf2, Me.PageBreak3, Me.Label181, Me.Label182, Me.Label184, _
            Me.rptTani_q, Me.Label185, Me.rptTani_YokoMage, Me.Label186, Me.Label187, Me.rptTani_YokomageDoatsu, Me.Label188, Me.Label189, _
            Me.Label190, Me.Line51, Me.Label191, Me.Label192, Me.Label193, Me.Label194, Me.Label195, Me.Line52, _
            Me.rpt_x_BunboA, Me.rpt_x_BunboB, Me.rpt_x_Bunshi, Me.Label196, Me.Label197, Me.rptx_2, Me.rptx_3, Me.Label203, _
            Me.Label204, Me.rpt_Rb_1, Me.Label205, Me.rpt_θ, Me.Label206, Me.Label207, Me.Line53, Me.Label208, _
            Me.Label209, Me.Label210, Me.Line54, Me.Label211, Me.rpt_θ_1, Me.rptRb_1, Me.rpt_T, Me.Label213, _
            Me.Label212, Me.rptKindOfRope, Me.Label215, Me.rpt_T1, Me.Label218, Me.Line55, Me.Label219, Me.Label220, _
            Me.Label221, Me.Line56, Me.rpt_T_1, Me.rpt_T1_1, Me.Label216, Me.rpt_sf3, Me.Label222, Me.Label223, _
            Me.Label224, Me.Label225, Me.Label226, Me.Label227, Me.Label228, Me.Label229, Me.rpt_b, Me.Label231, _
            Me.rpt_K1, Me.rptTani_k1, Me.Label233, Me.Label234, Me.Label235, Me.rpt_P, Me.Label236, Me.Label237, _
            Me.Line57, Me.Label239, Me.Label240, Me.Label241, Me.Label242, Me.Label243, Me.Line58, Me.rpt_t_Bunbo, _
            Me.rpt_t_Bunshi, Me.Label245, Me.rpt_t_3, Me.Label247, Me.rpt_t_4, Me.PageBreak4, Me.Label249, Me.Label250, _
            Me.Label251, Me.Line59, Me.Label252, Me.Label253, Me.Label254, Me.rptP_1, Me.lblMhjyu, Me.Label257, _
            Me.Line60, Me.Label258, Me.Label259, Me.Label260, Me.rpt_t_5, Me.lblMhhyaku, Me.rpt_Mhmax, Me.Label262, _
            Me.rpt_b_1, Me.Label263, Me.Label264, Me.Line61, Me.Label265, Me.Label266, Me.Label267, Me.Label268, _
            Me.Label269, Me.rpt_b_2, Me.Line62, Me.Label270, Me.lblMhjyou, Me.Label272, Me.rptZh, Me.Label276, _
            Me.Line63, Me.Label278, Me.Label279, Me.Label280, Me.Label281, Me.Line64, Me.rpt_σc_2, Me.rpt_σ3, _
            Me.Label282, Me.Picture2, Me.Label283, Me.Label285, Me.Label288, Me.rpt_σ, Me.rptZaishitsu, Me.Label286, _
            Me.Label287, Me.rpt_Tani_σ, Me.rptKindOfWire, Me.Label289, Me.Label291, Me.Label292, Me.Label49, Me.rptkaBunbo2, _
            Me.Label290, Me.Label293, Me.Label57, Me.Label56, Me.rptRbBunshi_2, Me.rptRb, Me.Line30, Me.Label84, _
            Me.Label104, Me.lblXjyou, Me.lblK1Jyou, Me.Label157, Me.Label198, Me.Label200, Me.Label230, Me.Line67, _
            Me.Label246, Me.Label255, Me.Label273, Me.Line68, Me.rpt_Mhmax1, Me.rptZh1, Me.Label275, Me.rptσ3, _
            Me.rpt_sf4, Me.rpt_Tani_p1_1, Me.Label199, Me.Label92, Me.rpt_c, Me.rpt_h, Me.rpt_i, Me.rptθ, _
            Me.rpt_α, Me.rpt_b_3, Me.rpt_D, Me.rpt_a, Me.rpt_B1, Me.rpt_h_1, Me.rpt_c_1, Me.Label201, _
            Me.Label202, Me.Label214, Me.Label217, Me.Label248, Me.Label274, Me.Label284, Me.Label294, Me.Label295, _
            Me.Label296, Me.Label297, Me.Label298, Me.Label299, Me.Label300, Me.Label301, Me.Label302, Me.Label303, _
            Me.Label304, Me.Label305, Me.Label306, Me.Label307, Me.Label308, Me.Label309, Me.Label310, Me.Label311, _
            Me.Label312, Me.Label313, Me.Label314, Me.Label315, Me.Label316, Me.Label317, Me.Label318, Me.Label319, _
            Me.Label320, Me.Label321, Me.Label322, Me.Label323, Me.Label324, Me.Label325, Me.Label326, Me.Line71, _
            Me.Line48, Me.Line25, Me.Line22, Me.Line23, Me.Line65, Me.Line66, Me.Line75, Me.Line76, _
            Me.Line77, Me.Line78, Me.Line79, Me.Line80, Me.Line81, Me.Line82, Me.Line83, Me.Line84, _
            Me.Line85, Me.Line86, Me.Line87, Me.Line88, Me.Line89, Me.Label328, Me.Line5, Me.Line6, _
            Me.Line69, Me.Line70, Me.Line90, Me.Line91, Me.Line92, Me.Line93, Me.Line94, Me.Line95, _
            Me.Line97, Me.Line98, Me.Line99, Me.Label60, Me.Label327, Me.Label93, Me.rptAnzenPar1, Me.rptAnzenPar2, _
            Me.Label332, Me.Label333, Me.Label232, Me.Line100, Me.Line101, Me.Line102, Me.Line103, Me.Label238, _
            Me.Label244, Me.Label335, Me.Label336, Me.Label334, Me.Label337, Me.Label338, Me.Label339, Me.Label340, _
            Me.Label341, Me.Label342, Me.T_Z, Me.Label343, Me.T_σ1, Me.Tani_σ2, Me.Label345, Me.TaniZh, _
            Me.Label344, Me.Tani_σ3, Me.Label347, Me.lblshiguma1jyu, Me.lblShiguma1Jyou, Me.lblShiguma2jyu, Me.lblShiguma2jyou, Me.σ3jyu, _
            Me.lblσ3jyou, Me.Label122, Me.Label123, Me.rptAnzen3, Me.rptAnzen4, Me.Label124, Me.Line104, Me.Line105, _
            Me.rptkaBunbo3, Me.Label144, Me.Label145, Me.Line106, Me.Label256, Me.Label261, Me.Line107, Me.Label271, _
            Me.Label277, Me.rptxBunbo1, Me.Label143, Me.Line108, Me.γ11, Me.γ21, Me.γ12, Me.Label329, _
            Me.Label331, Me.Label346, Me.Label348, Me.Line72, Me.Line73, Me.Line74, Me.lblkp1, Me.Label350, _
            Me.Label351, Me.lblkp2, Me.Label353, Me.Label354, Me.Label355, Me.Label77, Me.Label349, Me.Label352, _
            Me.Label356, Me.Label357, Me.Label358, Me.lblTyusyaku, Me.Line96})
        Me.Detail.Height = 45.63542!
        Me.Detail.Name = "Detail"
    End Sub

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(NewActiveReport1))
        Me.Picture3.Border.BottomColor = System.Drawing.Color.Black
        Me.Picture3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture3.Border.LeftColor = System.Drawing.Color.Black
        Me.Picture3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture3.Border.RightColor = System.Drawing.Color.Black
        Me.Picture3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture3.Border.TopColor = System.Drawing.Color.Black
        Me.Picture3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture3.Height = 3.041667!
        Me.Picture3.Image = CType(resources.GetObject("Picture3.Image"), System.Drawing.Image)
        Me.Picture3.Left = 0!
        Me.Picture3.LineWeight = 0.0!
        Me.Picture3.Name = "Picture3"
        Me.Picture3.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture3.Top = 5.25!
        Me.Picture3.Width = 4.09375!
        Me.Picture1.Border.BottomColor = System.Drawing.Color.Black
        Me.Picture1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Border.LeftColor = System.Drawing.Color.Black
        Me.Picture1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Border.RightColor = System.Drawing.Color.Black
        Me.Picture1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Border.TopColor = System.Drawing.Color.Black
        Me.Picture1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Picture1.Height = 3.041667!
        Me.Picture1.Image = CType(resources.GetObject("Picture1.Image"), System.Drawing.Image)
        Me.Picture1.Left = 4.302083!
        Me.Picture1.LineWeight = 0.0!
        Me.Picture1.Name = "Picture1"
        Me.Picture1.SizeMode = DataDynamics.ActiveReports.SizeModes.Zoom
        Me.Picture1.Top = 5.25!
        Me.Picture1.Width = 2.833333!
        Me.Line1.Border.BottomColor = System.Drawing.Color.Black
        Me.Line1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.LeftColor = System.Drawing.Color.Black
        Me.Line1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.RightColor = System.Drawing.Color.Black
        Me.Line1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Border.TopColor = System.Drawing.Color.Black
        Me.Line1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line1.Height = 0!
        Me.Line1.Left = 1.8125!
        Me.Line1.LineWeight = 1.0!
        Me.Line1.Name = "Line1"
        Me.Line1.Top = 0.34375!
        Me.Line1.Width = 3.510417!
        Me.Line1.X1 = 1.8125!
        Me.Line1.X2 = 5.322917!
        Me.Line1.Y1 = 0.34375!
        Me.Line1.Y2 = 0.34375!
        Me.Line2.Border.BottomColor = System.Drawing.Color.Black
        Me.Line2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.LeftColor = System.Drawing.Color.Black
        Me.Line2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.RightColor = System.Drawing.Color.Black
        Me.Line2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Border.TopColor = System.Drawing.Color.Black
        Me.Line2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line2.Height = 0!
        Me.Line2.Left = 2.447917!
        Me.Line2.LineWeight = 1.0!
        Me.Line2.Name = "Line2"
        Me.Line2.Top = 10.74479!
        Me.Line2.Width = 3.5!
        Me.Line2.X1 = 2.447917!
        Me.Line2.X2 = 5.947917!
        Me.Line2.Y1 = 10.74479!
        Me.Line2.Y2 = 10.74479!
        Me.Line3.Border.BottomColor = System.Drawing.Color.Black
        Me.Line3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.LeftColor = System.Drawing.Color.Black
        Me.Line3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.RightColor = System.Drawing.Color.Black
        Me.Line3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Border.TopColor = System.Drawing.Color.Black
        Me.Line3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line3.Height = 0!
        Me.Line3.Left = 2.552083!
        Me.Line3.LineWeight = 1.0!
        Me.Line3.Name = "Line3"
        Me.Line3.Top = 9.994792!
        Me.Line3.Width = 3.395834!
        Me.Line3.X1 = 2.552083!
        Me.Line3.X2 = 5.947917!
        Me.Line3.Y1 = 9.994792!
        Me.Line3.Y2 = 9.994792!
        Me.Line4.Border.BottomColor = System.Drawing.Color.Black
        Me.Line4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.LeftColor = System.Drawing.Color.Black
        Me.Line4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.RightColor = System.Drawing.Color.Black
        Me.Line4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Border.TopColor = System.Drawing.Color.Black
        Me.Line4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Line4.Height = 0!
        Me.Line4.Left = 3.4375!
        Me.Line4.LineWeight = 1.0!
        Me.Line4.Name = "Line4"
        Me.Line4.Top = 10.98958!
        Me.Line4.Width = 2.083333!
        Me.Line4.X1 = 3.4375!
        Me.Line4.X2 = 5.520833!
        Me.Line4.Y1 = 10.98958!
        Me.Line4.Y2 = 10.98958!
        Me.Label78.Border.BottomColor = System.Drawing.Color.Black
        Me.Label78.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.LeftColor = System.Drawing.Color.Black
        Me.Label78.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.RightColor = System.Drawing.Color.Black
        Me.Label78.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Border.TopColor = System.Drawing.Color.Black
        Me.Label78.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label78.Height = 0.3125!
        Me.Label78.HyperLink = Nothing
        Me.Label78.Left = 0!
        Me.Label78.Name = "Label78"
        Me.Label78.Style = "ddo-char-set: 128; text-align: center; font-weight: bold; font-size: 16pt; font-family: ＭＳ 明朝; "
        Me.Label78.Text = "土留めシガラ設計計算検討結果"
        Me.Label78.Top = 0!
        Me.Label78.Width = 7.135418!
        Me.Label1.Border.BottomColor = System.Drawing.Color.Black
        Me.Label1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.LeftColor = System.Drawing.Color.Black
        Me.Label1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.RightColor = System.Drawing.Color.Black
        Me.Label1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Border.TopColor = System.Drawing.Color.Black
        Me.Label1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label1.Height = 0.1875!
        Me.Label1.HyperLink = Nothing
        Me.Label1.Left = 0.4828577!
        Me.Label1.Name = "Label1"
        Me.Label1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label1.Text = "鉄塔No."
        Me.Label1.Top = 0.5!
        Me.Label1.Width = 0.75!
        Me.lblTettoNum.Border.BottomColor = System.Drawing.Color.Black
        Me.lblTettoNum.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTettoNum.Border.LeftColor = System.Drawing.Color.Black
        Me.lblTettoNum.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTettoNum.Border.RightColor = System.Drawing.Color.Black
        Me.lblTettoNum.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTettoNum.Border.TopColor = System.Drawing.Color.Black
        Me.lblTettoNum.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.lblTettoNum.Height = 0.1875!
        Me.lblTettoNum.HyperLink = Nothing
        Me.lblTettoNum.Left = 1.25!
        Me.lblTettoNum.Name = "lblTettoNum"
        Me.lblTettoNum.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.lblTettoNum.Text = ""
        Me.lblTettoNum.Top = 0.5!
        Me.lblTettoNum.Width = 1.5!
        Me.Label2.Border.BottomColor = System.Drawing.Color.Black
        Me.Label2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.LeftColor = System.Drawing.Color.Black
        Me.Label2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.RightColor = System.Drawing.Color.Black
        Me.Label2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Border.TopColor = System.Drawing.Color.Black
        Me.Label2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label2.Height = 0.1979167!
        Me.Label2.HyperLink = Nothing
        Me.Label2.Left = 0.4828577!
        Me.Label2.Name = "Label2"
        Me.Label2.Style = "ddo-char-set: 1; font-weight: bold; font-size: 11pt; font-family: ＭＳ 明朝; "
        Me.Label2.Text = "1. 設計条件"
        Me.Label2.Top = 1.177083!
        Me.Label2.Width = 2.5!
        Me.Label3.Border.BottomColor = System.Drawing.Color.Black
        Me.Label3.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.LeftColor = System.Drawing.Color.Black
        Me.Label3.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.RightColor = System.Drawing.Color.Black
        Me.Label3.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Border.TopColor = System.Drawing.Color.Black
        Me.Label3.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label3.Height = 0.1875!
        Me.Label3.HyperLink = Nothing
        Me.Label3.Left = 0.7769849!
        Me.Label3.Name = "Label3"
        Me.Label3.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label3.Text = "掘削土の内部摩擦角　　　　　φ1"
        Me.Label3.Top = 1.557292!
        Me.Label3.Width = 3.75!
        Me.Label4.Border.BottomColor = System.Drawing.Color.Black
        Me.Label4.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Border.LeftColor = System.Drawing.Color.Black
        Me.Label4.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Border.RightColor = System.Drawing.Color.Black
        Me.Label4.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Border.TopColor = System.Drawing.Color.Black
        Me.Label4.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label4.Height = 0.1875!
        Me.Label4.HyperLink = Nothing
        Me.Label4.Left = 0.7769849!
        Me.Label4.Name = "Label4"
        Me.Label4.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label4.Text = "掘削土の単位重量　　　　　　γ1"
        Me.Label4.Top = 1.895833!
        Me.Label4.Width = 3.75!
        Me.Label5.Border.BottomColor = System.Drawing.Color.Black
        Me.Label5.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Border.LeftColor = System.Drawing.Color.Black
        Me.Label5.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Border.RightColor = System.Drawing.Color.Black
        Me.Label5.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Border.TopColor = System.Drawing.Color.Black
        Me.Label5.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label5.Height = 0.1875!
        Me.Label5.HyperLink = Nothing
        Me.Label5.Left = 0.7769849!
        Me.Label5.Name = "Label5"
        Me.Label5.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label5.Text = "地山土の内部摩擦角　　　　　φ2"
        Me.Label5.Top = 2.234375!
        Me.Label5.Width = 3.75!
        Me.Label6.Border.BottomColor = System.Drawing.Color.Black
        Me.Label6.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Border.LeftColor = System.Drawing.Color.Black
        Me.Label6.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Border.RightColor = System.Drawing.Color.Black
        Me.Label6.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Border.TopColor = System.Drawing.Color.Black
        Me.Label6.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label6.Height = 0.1875!
        Me.Label6.HyperLink = Nothing
        Me.Label6.Left = 0.7769849!
        Me.Label6.Name = "Label6"
        Me.Label6.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label6.Text = "地山土の単位重量　　　　　　γ2"
        Me.Label6.Top = 2.572917!
        Me.Label6.Width = 3.75!
        Me.Label7.Border.BottomColor = System.Drawing.Color.Black
        Me.Label7.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Border.LeftColor = System.Drawing.Color.Black
        Me.Label7.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Border.RightColor = System.Drawing.Color.Black
        Me.Label7.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Border.TopColor = System.Drawing.Color.Black
        Me.Label7.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label7.Height = 0.1875!
        Me.Label7.HyperLink = Nothing
        Me.Label7.Left = 0.7769849!
        Me.Label7.Name = "Label7"
        Me.Label7.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label7.Text = "地山の土質係数　　　　　　　K'"
        Me.Label7.Top = 2.90625!
        Me.Label7.Width = 3.75!
        Me.Label8.Border.BottomColor = System.Drawing.Color.Black
        Me.Label8.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.LeftColor = System.Drawing.Color.Black
        Me.Label8.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.RightColor = System.Drawing.Color.Black
        Me.Label8.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Border.TopColor = System.Drawing.Color.Black
        Me.Label8.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label8.Height = 0.1875!
        Me.Label8.HyperLink = Nothing
        Me.Label8.Left = 0.7769849!
        Me.Label8.Name = "Label8"
        Me.Label8.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label8.Text = "柵杭材質"
        Me.Label8.Top = 3.489583!
        Me.Label8.Width = 3.75!
        Me.Label9.Border.BottomColor = System.Drawing.Color.Black
        Me.Label9.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.LeftColor = System.Drawing.Color.Black
        Me.Label9.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.RightColor = System.Drawing.Color.Black
        Me.Label9.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Border.TopColor = System.Drawing.Color.Black
        Me.Label9.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label9.Height = 0.1875!
        Me.Label9.HyperLink = Nothing
        Me.Label9.Left = 0.7769849!
        Me.Label9.Name = "Label9"
        Me.Label9.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label9.Text = "柵杭・控杭の寸法"
        Me.Label9.Top = 3.770833!
        Me.Label9.Width = 3.75!
        Me.Label10.Border.BottomColor = System.Drawing.Color.Black
        Me.Label10.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Border.LeftColor = System.Drawing.Color.Black
        Me.Label10.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Border.RightColor = System.Drawing.Color.Black
        Me.Label10.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Border.TopColor = System.Drawing.Color.Black
        Me.Label10.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label10.Height = 0.1875!
        Me.Label10.HyperLink = Nothing
        Me.Label10.Left = 0.7769849!
        Me.Label10.Name = "Label10"
        Me.Label10.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label10.Text = "柵杭材の許容曲げ応力度　　　σc"
        Me.Label10.Top = 4.052083!
        Me.Label10.Width = 3.75!
        Me.rptφ1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptφ1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptφ1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ1.Border.RightColor = System.Drawing.Color.Black
        Me.rptφ1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ1.Border.TopColor = System.Drawing.Color.Black
        Me.rptφ1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptφ1.Height = 0.1875!
        Me.rptφ1.HyperLink = Nothing
        Me.rptφ1.Left = 4.729167!
        Me.rptφ1.Name = "rptφ1"
        Me.rptφ1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptφ1.Text = ""
        Me.rptφ1.Top = 1.557292!
        Me.rptφ1.Width = 0.7395833!
        Me.rptγ1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptγ1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptγ1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ1.Border.RightColor = System.Drawing.Color.Black
        Me.rptγ1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ1.Border.TopColor = System.Drawing.Color.Black
        Me.rptγ1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ1.Height = 0.1875!
        Me.rptγ1.HyperLink = Nothing
        Me.rptγ1.Left = 4.729167!
        Me.rptγ1.Name = "rptγ1"
        Me.rptγ1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptγ1.Text = ""
        Me.rptγ1.Top = 1.895833!
        Me.rptγ1.Width = 0.7395833!
        Me.rptθ2_1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptθ2_1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ2_1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptθ2_1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ2_1.Border.RightColor = System.Drawing.Color.Black
        Me.rptθ2_1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ2_1.Border.TopColor = System.Drawing.Color.Black
        Me.rptθ2_1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptθ2_1.Height = 0.1875!
        Me.rptθ2_1.HyperLink = Nothing
        Me.rptθ2_1.Left = 4.729167!
        Me.rptθ2_1.Name = "rptθ2_1"
        Me.rptθ2_1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptθ2_1.Text = ""
        Me.rptθ2_1.Top = 2.234375!
        Me.rptθ2_1.Width = 0.7395833!
        Me.rptγ2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptγ2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptγ2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ2.Border.RightColor = System.Drawing.Color.Black
        Me.rptγ2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ2.Border.TopColor = System.Drawing.Color.Black
        Me.rptγ2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptγ2.Height = 0.1875!
        Me.rptγ2.HyperLink = Nothing
        Me.rptγ2.Left = 4.729167!
        Me.rptγ2.Name = "rptγ2"
        Me.rptγ2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptγ2.Text = ""
        Me.rptγ2.Top = 2.572917!
        Me.rptγ2.Width = 0.7395833!
        Me.rptK1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptK1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptK1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptK1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptK1.Border.RightColor = System.Drawing.Color.Black
        Me.rptK1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptK1.Border.TopColor = System.Drawing.Color.Black
        Me.rptK1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptK1.Height = 0.1875!
        Me.rptK1.HyperLink = Nothing
        Me.rptK1.Left = 4.59375!
        Me.rptK1.Name = "rptK1"
        Me.rptK1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptK1.Text = ""
        Me.rptK1.Top = 2.90625!
        Me.rptK1.Width = 0.5416667!
        Me.rptTaniC1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniC1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniC1.Height = 0.1875!
        Me.rptTaniC1.HyperLink = Nothing
        Me.rptTaniC1.Left = 5.46875!
        Me.rptTaniC1.Name = "rptTaniC1"
        Me.rptTaniC1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniC1.Text = "(°)"
        Me.rptTaniC1.Top = 1.557292!
        Me.rptTaniC1.Width = 0.65625!
        Me.rptTaniγ1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniγ1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniγ1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ1.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniγ1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ1.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniγ1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ1.Height = 0.1875!
        Me.rptTaniγ1.HyperLink = Nothing
        Me.rptTaniγ1.Left = 5.46875!
        Me.rptTaniγ1.Name = "rptTaniγ1"
        Me.rptTaniγ1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniγ1.Text = ""
        Me.rptTaniγ1.Top = 1.895833!
        Me.rptTaniγ1.Width = 0.65625!
        Me.rptTaniθ.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniθ.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniθ.Height = 0.1875!
        Me.rptTaniθ.HyperLink = Nothing
        Me.rptTaniθ.Left = 5.46875!
        Me.rptTaniθ.Name = "rptTaniθ"
        Me.rptTaniθ.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniθ.Text = "(°)"
        Me.rptTaniθ.Top = 2.234375!
        Me.rptTaniθ.Width = 0.65625!
        Me.rptTaniγ2.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniγ2.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ2.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniγ2.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ2.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniγ2.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ2.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniγ2.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniγ2.Height = 0.1875!
        Me.rptTaniγ2.HyperLink = Nothing
        Me.rptTaniγ2.Left = 5.46875!
        Me.rptTaniγ2.Name = "rptTaniγ2"
        Me.rptTaniγ2.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniγ2.Text = ""
        Me.rptTaniγ2.Top = 2.572917!
        Me.rptTaniγ2.Width = 0.65625!
        Me.rptTaniK1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptTaniK1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniK1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptTaniK1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniK1.Border.RightColor = System.Drawing.Color.Black
        Me.rptTaniK1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniK1.Border.TopColor = System.Drawing.Color.Black
        Me.rptTaniK1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptTaniK1.Height = 0.1875!
        Me.rptTaniK1.HyperLink = Nothing
        Me.rptTaniK1.Left = 5.604167!
        Me.rptTaniK1.Name = "rptTaniK1"
        Me.rptTaniK1.Style = "ddo-char-set: 1; text-align: right; font-family: ＭＳ 明朝; "
        Me.rptTaniK1.Text = ""
        Me.rptTaniK1.Top = 2.90625!
        Me.rptTaniK1.Width = 0.5208333!
        Me.Label11.Border.BottomColor = System.Drawing.Color.Black
        Me.Label11.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Border.LeftColor = System.Drawing.Color.Black
        Me.Label11.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Border.RightColor = System.Drawing.Color.Black
        Me.Label11.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Border.TopColor = System.Drawing.Color.Black
        Me.Label11.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label11.Height = 0.1875!
        Me.Label11.HyperLink = Nothing
        Me.Label11.Left = 0.7769849!
        Me.Label11.Name = "Label11"
        Me.Label11.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label11.Text = "支線ワイヤロープ"
        Me.Label11.Top = 4.614583!
        Me.Label11.Width = 3.5!
        Me.Label12.Border.BottomColor = System.Drawing.Color.Black
        Me.Label12.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Border.LeftColor = System.Drawing.Color.Black
        Me.Label12.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Border.RightColor = System.Drawing.Color.Black
        Me.Label12.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Border.TopColor = System.Drawing.Color.Black
        Me.Label12.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label12.Height = 0.1979167!
        Me.Label12.HyperLink = Nothing
        Me.Label12.Left = 0.4828577!
        Me.Label12.Name = "Label12"
        Me.Label12.Style = "ddo-char-set: 1; font-weight: bold; font-size: 11pt; font-family: ＭＳ 明朝; "
        Me.Label12.Text = "参考図"
        Me.Label12.Top = 4.947917!
        Me.Label12.Width = 1!
        Me.Label13.Border.BottomColor = System.Drawing.Color.Black
        Me.Label13.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Border.LeftColor = System.Drawing.Color.Black
        Me.Label13.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Border.RightColor = System.Drawing.Color.Black
        Me.Label13.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Border.TopColor = System.Drawing.Color.Black
        Me.Label13.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label13.Height = 0.1875!
        Me.Label13.HyperLink = Nothing
        Me.Label13.Left = 1.5!
        Me.Label13.Name = "Label13"
        Me.Label13.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label13.Text = "（側面図）"
        Me.Label13.Top = 4.947917!
        Me.Label13.Width = 1!
        Me.Label14.Border.BottomColor = System.Drawing.Color.Black
        Me.Label14.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Border.LeftColor = System.Drawing.Color.Black
        Me.Label14.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Border.RightColor = System.Drawing.Color.Black
        Me.Label14.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Border.TopColor = System.Drawing.Color.Black
        Me.Label14.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label14.Height = 0.1875!
        Me.Label14.HyperLink = Nothing
        Me.Label14.Left = 5.208333!
        Me.Label14.Name = "Label14"
        Me.Label14.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label14.Text = "（正面図）"
        Me.Label14.Top = 4.947917!
        Me.Label14.Width = 1!
        Me.Label15.Border.BottomColor = System.Drawing.Color.Black
        Me.Label15.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.LeftColor = System.Drawing.Color.Black
        Me.Label15.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.RightColor = System.Drawing.Color.Black
        Me.Label15.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Border.TopColor = System.Drawing.Color.Black
        Me.Label15.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label15.Height = 0.1979167!
        Me.Label15.HyperLink = Nothing
        Me.Label15.Left = 0.4828577!
        Me.Label15.Name = "Label15"
        Me.Label15.Style = "ddo-char-set: 1; font-weight: bold; font-size: 11pt; font-family: ＭＳ 明朝; "
        Me.Label15.Text = "2. 設計計算"
        Me.Label15.Top = 8.552083!
        Me.Label15.Width = 2.5!
        Me.Label16.Border.BottomColor = System.Drawing.Color.Black
        Me.Label16.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.LeftColor = System.Drawing.Color.Black
        Me.Label16.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.RightColor = System.Drawing.Color.Black
        Me.Label16.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Border.TopColor = System.Drawing.Color.Black
        Me.Label16.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label16.Height = 0.1875!
        Me.Label16.HyperLink = Nothing
        Me.Label16.Left = 0.6328577!
        Me.Label16.Name = "Label16"
        Me.Label16.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label16.Text = "(1) 主働土圧"
        Me.Label16.Top = 8.84375!
        Me.Label16.Width = 2.5!
        Me.Label17.Border.BottomColor = System.Drawing.Color.Black
        Me.Label17.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.LeftColor = System.Drawing.Color.Black
        Me.Label17.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.RightColor = System.Drawing.Color.Black
        Me.Label17.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Border.TopColor = System.Drawing.Color.Black
        Me.Label17.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label17.Height = 0.1875!
        Me.Label17.HyperLink = Nothing
        Me.Label17.Left = 0.7769849!
        Me.Label17.Name = "Label17"
        Me.Label17.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label17.Text = "単位幅当たりの主働土圧 P1 は、"
        Me.Label17.Top = 9.0625!
        Me.Label17.Width = 3!
        Me.Label18.Border.BottomColor = System.Drawing.Color.Black
        Me.Label18.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.LeftColor = System.Drawing.Color.Black
        Me.Label18.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.RightColor = System.Drawing.Color.Black
        Me.Label18.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Border.TopColor = System.Drawing.Color.Black
        Me.Label18.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label18.Height = 0.1875!
        Me.Label18.HyperLink = Nothing
        Me.Label18.Left = 0.7769849!
        Me.Label18.Name = "Label18"
        Me.Label18.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label18.Text = "="
        Me.Label18.Top = 9.520833!
        Me.Label18.Width = 0.1875!
        Me.Label19.Border.BottomColor = System.Drawing.Color.Black
        Me.Label19.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.LeftColor = System.Drawing.Color.Black
        Me.Label19.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.RightColor = System.Drawing.Color.Black
        Me.Label19.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Border.TopColor = System.Drawing.Color.Black
        Me.Label19.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label19.Height = 0.1875!
        Me.Label19.HyperLink = Nothing
        Me.Label19.Left = 0.6328577!
        Me.Label19.Name = "Label19"
        Me.Label19.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label19.Text = "(2) 主働土圧係数"
        Me.Label19.Top = 9.770833!
        Me.Label19.Width = 1.5!
        Me.P11Shiki.Border.BottomColor = System.Drawing.Color.Black
        Me.P11Shiki.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P11Shiki.Border.LeftColor = System.Drawing.Color.Black
        Me.P11Shiki.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P11Shiki.Border.RightColor = System.Drawing.Color.Black
        Me.P11Shiki.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P11Shiki.Border.TopColor = System.Drawing.Color.Black
        Me.P11Shiki.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.P11Shiki.Height = 0.1875!
        Me.P11Shiki.HyperLink = Nothing
        Me.P11Shiki.Left = 0.7769849!
        Me.P11Shiki.Name = "P11Shiki"
        Me.P11Shiki.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.P11Shiki.Text = ""
        Me.P11Shiki.Top = 9.270833!
        Me.P11Shiki.Width = 2.354167!
        Me.rptP1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptP1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptP1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1.Border.RightColor = System.Drawing.Color.Black
        Me.rptP1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1.Border.TopColor = System.Drawing.Color.Black
        Me.rptP1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptP1.Height = 0.1875!
        Me.rptP1.HyperLink = Nothing
        Me.rptP1.Left = 0.9791667!
        Me.rptP1.Name = "rptP1"
        Me.rptP1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptP1.Text = ""
        Me.rptP1.Top = 9.520833!
        Me.rptP1.Width = 4.5!
        Me.Label22.Border.BottomColor = System.Drawing.Color.Black
        Me.Label22.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.LeftColor = System.Drawing.Color.Black
        Me.Label22.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.RightColor = System.Drawing.Color.Black
        Me.Label22.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Border.TopColor = System.Drawing.Color.Black
        Me.Label22.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label22.Height = 0.1666667!
        Me.Label22.HyperLink = Nothing
        Me.Label22.Left = 3.697917!
        Me.Label22.Name = "Label22"
        Me.Label22.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label22.Text = "cosφ1"
        Me.Label22.Top = 9.802083!
        Me.Label22.Width = 0.7!
        Me.Label23.Border.BottomColor = System.Drawing.Color.Black
        Me.Label23.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Border.LeftColor = System.Drawing.Color.Black
        Me.Label23.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Border.RightColor = System.Drawing.Color.Black
        Me.Label23.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Border.TopColor = System.Drawing.Color.Black
        Me.Label23.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label23.Height = 0.1875!
        Me.Label23.HyperLink = Nothing
        Me.Label23.Left = 3.260417!
        Me.Label23.Name = "Label23"
        Me.Label23.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label23.Text = "2・sinφ1・sin(φ1-i)"
        Me.Label23.Top = 10.10417!
        Me.Label23.Width = 1.927083!
        Me.Label24.Border.BottomColor = System.Drawing.Color.Black
        Me.Label24.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.LeftColor = System.Drawing.Color.Black
        Me.Label24.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.RightColor = System.Drawing.Color.Black
        Me.Label24.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Border.TopColor = System.Drawing.Color.Black
        Me.Label24.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label24.Height = 0.1875!
        Me.Label24.HyperLink = Nothing
        Me.Label24.Left = 1.75!
        Me.Label24.Name = "Label24"
        Me.Label24.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label24.Text = "Ka ="
        Me.Label24.Top = 10.10417!
        Me.Label24.Width = 0.5!
        Me.rptkaBunShi.Border.BottomColor = System.Drawing.Color.Black
        Me.rptkaBunShi.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunShi.Border.LeftColor = System.Drawing.Color.Black
        Me.rptkaBunShi.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunShi.Border.RightColor = System.Drawing.Color.Black
        Me.rptkaBunShi.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunShi.Border.TopColor = System.Drawing.Color.Black
        Me.rptkaBunShi.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunShi.Height = 0.1666666!
        Me.rptkaBunShi.HyperLink = Nothing
        Me.rptkaBunShi.Left = 4.15625!
        Me.rptkaBunShi.Name = "rptkaBunShi"
        Me.rptkaBunShi.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptkaBunShi.Text = ""
        Me.rptkaBunShi.Top = 10.5625!
        Me.rptkaBunShi.Width = 0.6!
        Me.rptkaBunbo1.Border.BottomColor = System.Drawing.Color.Black
        Me.rptkaBunbo1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunbo1.Border.LeftColor = System.Drawing.Color.Black
        Me.rptkaBunbo1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunbo1.Border.RightColor = System.Drawing.Color.Black
        Me.rptkaBunbo1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunbo1.Border.TopColor = System.Drawing.Color.Black
        Me.rptkaBunbo1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptkaBunbo1.Height = 0.1666667!
        Me.rptkaBunbo1.HyperLink = Nothing
        Me.rptkaBunbo1.Left = 3.09375!
        Me.rptkaBunbo1.Name = "rptkaBunbo1"
        Me.rptkaBunbo1.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptkaBunbo1.Text = "2×"
        Me.rptkaBunbo1.Top = 10.89583!
        Me.rptkaBunbo1.Width = 0.34375!
        Me.Label27.Border.BottomColor = System.Drawing.Color.Black
        Me.Label27.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.LeftColor = System.Drawing.Color.Black
        Me.Label27.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.RightColor = System.Drawing.Color.Black
        Me.Label27.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Border.TopColor = System.Drawing.Color.Black
        Me.Label27.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label27.Height = 0.1875!
        Me.Label27.HyperLink = Nothing
        Me.Label27.Left = 0.6328577!
        Me.Label27.Name = "Label27"
        Me.Label27.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label27.Text = "(3) 仮想支点の位置"
        Me.Label27.Top = 11.90625!
        Me.Label27.Width = 2.5!
        Me.rptka.Border.BottomColor = System.Drawing.Color.Black
        Me.rptka.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptka.Border.LeftColor = System.Drawing.Color.Black
        Me.rptka.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptka.Border.RightColor = System.Drawing.Color.Black
        Me.rptka.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptka.Border.TopColor = System.Drawing.Color.Black
        Me.rptka.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.rptka.Height = 0.1875!
        Me.rptka.HyperLink = Nothing
        Me.rptka.Left = 6.263889!
        Me.rptka.Name = "rptka"
        Me.rptka.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.rptka.Text = ""
        Me.rptka.Top = 10.65624!
        Me.rptka.Width = 0.75!
        Me.Label25.Border.BottomColor = System.Drawing.Color.Black
        Me.Label25.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Border.LeftColor = System.Drawing.Color.Black
        Me.Label25.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Border.RightColor = System.Drawing.Color.Black
        Me.Label25.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Border.TopColor = System.Drawing.Color.Black
        Me.Label25.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label25.Height = 0.1875!
        Me.Label25.HyperLink = Nothing
        Me.Label25.Left = 1.3125!
        Me.Label25.Name = "Label25"
        Me.Label25.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label25.Text = "φ1：掘削土の内部摩擦角"
        Me.Label25.Top = 11.16667!
        Me.Label25.Width = 2!
        Me.Label26.Border.BottomColor = System.Drawing.Color.Black
        Me.Label26.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.LeftColor = System.Drawing.Color.Black
        Me.Label26.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.RightColor = System.Drawing.Color.Black
        Me.Label26.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Border.TopColor = System.Drawing.Color.Black
        Me.Label26.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label26.Height = 0.1875!
        Me.Label26.HyperLink = Nothing
        Me.Label26.Left = 3.4375!
        Me.Label26.Name = "Label26"
        Me.Label26.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label26.Text = "i ：水平面と積載土面とのなす角"
        Me.Label26.Top = 11.16667!
        Me.Label26.Width = 2.75!
        Me.Label28.Border.BottomColor = System.Drawing.Color.Black
        Me.Label28.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Border.LeftColor = System.Drawing.Color.Black
        Me.Label28.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Border.RightColor = System.Drawing.Color.Black
        Me.Label28.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Border.TopColor = System.Drawing.Color.Black
        Me.Label28.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label28.Height = 0.1875!
        Me.Label28.HyperLink = Nothing
        Me.Label28.Left = 0.8541667!
        Me.Label28.Name = "Label28"
        Me.Label28.Style = "ddo-char-set: 1; text-align: center; font-family: ＭＳ 明朝; "
        Me.Label28.Text = "φ2"
        Me.Label28.Top = 12.22916!
        Me.Label28.Width = 1.364583!
        Me.Label29.Border.BottomColor = System.Drawing.Color.Black
        Me.Label29.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.LeftColor = System.Drawing.Color.Black
        Me.Label29.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.RightColor = System.Drawing.Color.Black
        Me.Label29.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Border.TopColor = System.Drawing.Color.Black
        Me.Label29.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.Label29.Height = 0.1875!
        Me.Label29.HyperLink = Nothing
        Me.Label29.Left = 0.7769849!
        Me.Label29.Name = "Label29"
        Me.Label29.Style = "ddo-char-set: 1; font-family: ＭＳ 明朝; "
        Me.Label29.Text = "ここに、"
        Me.Label29.Top = 11.16667!
        Me.Label29.Width = 0.5625!
        Me.PageBreak1.Border.BottomColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.BottomStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.LeftColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.LeftStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.RightColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.RightStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Border.TopColor = System.Drawing.Color.Black
        Me.PageBreak1.Border.TopStyle = DataDynamics.ActiveReports.BorderLineStyle.None
        Me.PageBreak1.Height = 0.0625!
        Me.PageBreak1.Left = 0!
        Me.PageBreak1.Name = "PageBreak1"
        Me.PageBreak1.Size = New System.Drawing.SizeF(6.5!, 0.0625!)
        Me.PageBreak1.Top = 11.39583!
        Me.PageBreak1.Width = 6.5!
    End Sub

#End Region

End Class
