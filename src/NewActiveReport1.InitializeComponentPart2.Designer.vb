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

#End Region

End Class
