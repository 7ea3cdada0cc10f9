Option Strict Off
Option Explicit On
Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    'メモ: 以下のプロシージャは ActiveReports ﾃﾞｻﾞｲﾅで必要です。
    'ActiveReports ﾃﾞｻﾞｲﾅを使用して変更できます。
    '　ｺｰﾄﾞ ｴﾃﾞｨﾀを使用して変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.PageHeader = New DataDynamics.ActiveReports.PageHeader
        Me.rptDateTime = New DataDynamics.ActiveReports.TextBox
        Me.Detail = New DataDynamics.ActiveReports.Detail
        Me.Label78 = New DataDynamics.ActiveReports.Label
        Me.Picture3 = New DataDynamics.ActiveReports.Picture
        Me.Picture1 = New DataDynamics.ActiveReports.Picture
        Me.Line1 = New DataDynamics.ActiveReports.Line
        Me.Line2 = New DataDynamics.ActiveReports.Line
        Me.Label1 = New DataDynamics.ActiveReports.Label
        Me.Label2 = New DataDynamics.ActiveReports.Label
        Me.lblTettoNum = New DataDynamics.ActiveReports.Label
        Me.Label3 = New DataDynamics.ActiveReports.Label
        Me.Label4 = New DataDynamics.ActiveReports.Label
        Me.Label5 = New DataDynamics.ActiveReports.Label
        Me.Label6 = New DataDynamics.ActiveReports.Label
        Me.Label7 = New DataDynamics.ActiveReports.Label
        Me.Label8 = New DataDynamics.ActiveReports.Label
        Me.Label9 = New DataDynamics.ActiveReports.Label
        Me.Label10 = New DataDynamics.ActiveReports.Label
        Me.rptφ1 = New DataDynamics.ActiveReports.Label
        Me.rptγ1 = New DataDynamics.ActiveReports.Label
        Me.rptθ2_1 = New DataDynamics.ActiveReports.Label
        Me.rptγ2 = New DataDynamics.ActiveReports.Label
        Me.rptK1 = New DataDynamics.ActiveReports.Label
        Me.rptTaniC1 = New DataDynamics.ActiveReports.Label
        Me.rptTaniγ1 = New DataDynamics.ActiveReports.Label
        Me.rptTaniθ = New DataDynamics.ActiveReports.Label
        Me.rptTaniγ2 = New DataDynamics.ActiveReports.Label
        Me.rptTaniK1 = New DataDynamics.ActiveReports.Label
        Me.Label11 = New DataDynamics.ActiveReports.Label
        Me.Label12 = New DataDynamics.ActiveReports.Label
        Me.Label13 = New DataDynamics.ActiveReports.Label
        Me.Label14 = New DataDynamics.ActiveReports.Label
        Me.Label15 = New DataDynamics.ActiveReports.Label
        Me.PageBreak1 = New DataDynamics.ActiveReports.PageBreak
        Me.Label16 = New DataDynamics.ActiveReports.Label
        Me.Label17 = New DataDynamics.ActiveReports.Label
        Me.Label18 = New DataDynamics.ActiveReports.Label
        Me.Label19 = New DataDynamics.ActiveReports.Label
        Me.P11Shiki = New DataDynamics.ActiveReports.Label
        Me.rptP1 = New DataDynamics.ActiveReports.Label
        Me.Label22 = New DataDynamics.ActiveReports.Label
        Me.Line3 = New DataDynamics.ActiveReports.Line
        Me.Label23 = New DataDynamics.ActiveReports.Label
        Me.Label24 = New DataDynamics.ActiveReports.Label
        Me.rptkaBunShi = New DataDynamics.ActiveReports.Label
        Me.rptkaBunbo1 = New DataDynamics.ActiveReports.Label
        Me.Line4 = New DataDynamics.ActiveReports.Line
        Me.Label27 = New DataDynamics.ActiveReports.Label
        Me.rptka = New DataDynamics.ActiveReports.Label
        Me.Label25 = New DataDynamics.ActiveReports.Label
        Me.Label26 = New DataDynamics.ActiveReports.Label
        Me.Label28 = New DataDynamics.ActiveReports.Label
        Me.Label29 = New DataDynamics.ActiveReports.Label
        Me.Line7 = New DataDynamics.ActiveReports.Line
        Me.Line8 = New DataDynamics.ActiveReports.Line
        Me.Line9 = New DataDynamics.ActiveReports.Line
        Me.Line10 = New DataDynamics.ActiveReports.Line
        Me.Line11 = New DataDynamics.ActiveReports.Line
        Me.Line12 = New DataDynamics.ActiveReports.Line
        Me.Line13 = New DataDynamics.ActiveReports.Line
        Me.Label30 = New DataDynamics.ActiveReports.Label
        Me.Label31 = New DataDynamics.ActiveReports.Label
        Me.Label32 = New DataDynamics.ActiveReports.Label
        Me.Label33 = New DataDynamics.ActiveReports.Label
        Me.Label34 = New DataDynamics.ActiveReports.Label
        Me.Label35 = New DataDynamics.ActiveReports.Label
        Me.Label36 = New DataDynamics.ActiveReports.Label
        Me.Label37 = New DataDynamics.ActiveReports.Label
        Me.Label38 = New DataDynamics.ActiveReports.Label
        Me.rptY = New DataDynamics.ActiveReports.Label
        Me.rptH1shiki = New DataDynamics.ActiveReports.Label
        Me.Label39 = New DataDynamics.ActiveReports.Label
        Me.Label40 = New DataDynamics.ActiveReports.Label
        Me.Label41 = New DataDynamics.ActiveReports.Label
        Me.Line14 = New DataDynamics.ActiveReports.Line
        Me.Label42 = New DataDynamics.ActiveReports.Label
        Me.Label43 = New DataDynamics.ActiveReports.Label
        Me.Label44 = New DataDynamics.ActiveReports.Label
        Me.Line15 = New DataDynamics.ActiveReports.Line
        Me.Label45 = New DataDynamics.ActiveReports.Label
        Me.Label46 = New DataDynamics.ActiveReports.Label
        Me.Label47 = New DataDynamics.ActiveReports.Label
        Me.Line16 = New DataDynamics.ActiveReports.Line
        Me.Label48 = New DataDynamics.ActiveReports.Label
        Me.rpt_p1_h = New DataDynamics.ActiveReports.Label
        Me.Line17 = New DataDynamics.ActiveReports.Line
        Me.Label50 = New DataDynamics.ActiveReports.Label
        Me.Label51 = New DataDynamics.ActiveReports.Label
        Me.Label52 = New DataDynamics.ActiveReports.Label
        Me.Line18 = New DataDynamics.ActiveReports.Line
        Me.rptH1 = New DataDynamics.ActiveReports.Label
        Me.Label53 = New DataDynamics.ActiveReports.Label
        Me.Line19 = New DataDynamics.ActiveReports.Line
        Me.Label54 = New DataDynamics.ActiveReports.Label
        Me.Label55 = New DataDynamics.ActiveReports.Label
        Me.rpt_hHc = New DataDynamics.ActiveReports.Label
        Me.rptRa = New DataDynamics.ActiveReports.Label
        Me.Label58 = New DataDynamics.ActiveReports.Label
        Me.Label59 = New DataDynamics.ActiveReports.Label
        Me.Label61 = New DataDynamics.ActiveReports.Label
        Me.Line20 = New DataDynamics.ActiveReports.Line
        Me.Label62 = New DataDynamics.ActiveReports.Label
        Me.XBunCng = New DataDynamics.ActiveReports.Label
        Me.Label64 = New DataDynamics.ActiveReports.Label
        Me.Label65 = New DataDynamics.ActiveReports.Label
        Me.rptB = New DataDynamics.ActiveReports.Label
        Me.Label66 = New DataDynamics.ActiveReports.Label
        Me.Label67 = New DataDynamics.ActiveReports.Label
        Me.Label68 = New DataDynamics.ActiveReports.Label
        Me.Label69 = New DataDynamics.ActiveReports.Label
        Me.Line21 = New DataDynamics.ActiveReports.Line
        Me.Label70 = New DataDynamics.ActiveReports.Label
        Me.Label71 = New DataDynamics.ActiveReports.Label
        Me.Label72 = New DataDynamics.ActiveReports.Label
        Me.Label73 = New DataDynamics.ActiveReports.Label
        Me.Label74 = New DataDynamics.ActiveReports.Label
        Me.Label75 = New DataDynamics.ActiveReports.Label
        Me.Label76 = New DataDynamics.ActiveReports.Label
        Me.lblkp3 = New DataDynamics.ActiveReports.Label
        Me.Line24 = New DataDynamics.ActiveReports.Line
        Me.Label80 = New DataDynamics.ActiveReports.Label
        Me.Label81 = New DataDynamics.ActiveReports.Label
        Me.Label82 = New DataDynamics.ActiveReports.Label
        Me.Label83 = New DataDynamics.ActiveReports.Label
        Me.rptφ2 = New DataDynamics.ActiveReports.Label
        Me.rptα = New DataDynamics.ActiveReports.Label
        Me.rptα_1 = New DataDynamics.ActiveReports.Label
        Me.rptφ2_1 = New DataDynamics.ActiveReports.Label
        Me.rptKp = New DataDynamics.ActiveReports.Label
        Me.Label85 = New DataDynamics.ActiveReports.Label
        Me.Label86 = New DataDynamics.ActiveReports.Label
        Me.Line26 = New DataDynamics.ActiveReports.Line
        Me.Label87 = New DataDynamics.ActiveReports.Label
        Me.rptxBunshi = New DataDynamics.ActiveReports.Label
        Me.rptxBunbo = New DataDynamics.ActiveReports.Label
        Me.rptx = New DataDynamics.ActiveReports.Label
        Me.Label88 = New DataDynamics.ActiveReports.Label
        Me.rptx_1 = New DataDynamics.ActiveReports.Label
        Me.PageBreak2 = New DataDynamics.ActiveReports.PageBreak
        Me.Label89 = New DataDynamics.ActiveReports.Label
        Me.Label90 = New DataDynamics.ActiveReports.Label
        Me.P1Shiki = New DataDynamics.ActiveReports.Label
        Me.rptP1_1 = New DataDynamics.ActiveReports.Label
        Me.Label94 = New DataDynamics.ActiveReports.Label
        Me.Label95 = New DataDynamics.ActiveReports.Label
        Me.Line27 = New DataDynamics.ActiveReports.Line
        Me.Label96 = New DataDynamics.ActiveReports.Label
        Me.Label97 = New DataDynamics.ActiveReports.Label
        Me.Label98 = New DataDynamics.ActiveReports.Label
        Me.Line28 = New DataDynamics.ActiveReports.Line
        Me.Label99 = New DataDynamics.ActiveReports.Label
        Me.Label100 = New DataDynamics.ActiveReports.Label
        Me.Line29 = New DataDynamics.ActiveReports.Line
        Me.Label101 = New DataDynamics.ActiveReports.Label
        Me.Label102 = New DataDynamics.ActiveReports.Label
        Me.Label103 = New DataDynamics.ActiveReports.Label
        Me.rptRbBunbo = New DataDynamics.ActiveReports.Label
        Me.rptRbBunshi = New DataDynamics.ActiveReports.Label
        Me.Label105 = New DataDynamics.ActiveReports.Label
        Me.Label106 = New DataDynamics.ActiveReports.Label
        Me.Line31 = New DataDynamics.ActiveReports.Line
        Me.Label107 = New DataDynamics.ActiveReports.Label
        Me.Label108 = New DataDynamics.ActiveReports.Label
        Me.Line32 = New DataDynamics.ActiveReports.Line
        Me.Label109 = New DataDynamics.ActiveReports.Label
        Me.Label110 = New DataDynamics.ActiveReports.Label
        Me.Line33 = New DataDynamics.ActiveReports.Line
        Me.rptP11Bunbo = New DataDynamics.ActiveReports.Label
        Me.rptP11Bunshi = New DataDynamics.ActiveReports.Label
        Me.Label111 = New DataDynamics.ActiveReports.Label
        Me.Label112 = New DataDynamics.ActiveReports.Label
        Me.Line35 = New DataDynamics.ActiveReports.Line
        Me.rptw1Bunbo = New DataDynamics.ActiveReports.Label
        Me.rptw1Bunshi = New DataDynamics.ActiveReports.Label
        Me.Label113 = New DataDynamics.ActiveReports.Label
        Me.rptP11 = New DataDynamics.ActiveReports.Label
        Me.rptW1 = New DataDynamics.ActiveReports.Label
        Me.Label114 = New DataDynamics.ActiveReports.Label
        Me.Line34 = New DataDynamics.ActiveReports.Line
        Me.Label115 = New DataDynamics.ActiveReports.Label
        Me.Label116 = New DataDynamics.ActiveReports.Label
        Me.Label117 = New DataDynamics.ActiveReports.Label
        Me.Label118 = New DataDynamics.ActiveReports.Label
        Me.Label119 = New DataDynamics.ActiveReports.Label
        Me.Label120 = New DataDynamics.ActiveReports.Label
        Me.Line36 = New DataDynamics.ActiveReports.Line
        Me.Label121 = New DataDynamics.ActiveReports.Label
        Me.rptM1maxBunshi = New DataDynamics.ActiveReports.Label
        Me.lblM1Jyu = New DataDynamics.ActiveReports.Label
        Me.lblM1jyou = New DataDynamics.ActiveReports.Label
        Me.Label125 = New DataDynamics.ActiveReports.Label
        Me.Label126 = New DataDynamics.ActiveReports.Label
        Me.Label127 = New DataDynamics.ActiveReports.Label
        Me.Label128 = New DataDynamics.ActiveReports.Label
        Me.Line37 = New DataDynamics.ActiveReports.Line
        Me.Label129 = New DataDynamics.ActiveReports.Label
        Me.Label130 = New DataDynamics.ActiveReports.Label
        Me.Label131 = New DataDynamics.ActiveReports.Label
        Me.Line38 = New DataDynamics.ActiveReports.Line
        Me.Label132 = New DataDynamics.ActiveReports.Label
        Me.Label133 = New DataDynamics.ActiveReports.Label
        Me.rptP11_1 = New DataDynamics.ActiveReports.Label
        Me.Label134 = New DataDynamics.ActiveReports.Label
        Me.rptw2 = New DataDynamics.ActiveReports.Label
        Me.Label135 = New DataDynamics.ActiveReports.Label
        Me.Line39 = New DataDynamics.ActiveReports.Line
        Me.Label136 = New DataDynamics.ActiveReports.Label
        Me.Label137 = New DataDynamics.ActiveReports.Label
        Me.Label138 = New DataDynamics.ActiveReports.Label
        Me.Label139 = New DataDynamics.ActiveReports.Label
        Me.Label140 = New DataDynamics.ActiveReports.Label
        Me.Label141 = New DataDynamics.ActiveReports.Label
        Me.Line40 = New DataDynamics.ActiveReports.Line
        Me.Label142 = New DataDynamics.ActiveReports.Label
        Me.rptM2maxBunshi = New DataDynamics.ActiveReports.Label
        Me.lblM2jyu = New DataDynamics.ActiveReports.Label
        Me.lblM2jyou = New DataDynamics.ActiveReports.Label
        Me.Label146 = New DataDynamics.ActiveReports.Label
        Me.Label147 = New DataDynamics.ActiveReports.Label
        Me.rptM2max = New DataDynamics.ActiveReports.Label
        Me.Label148 = New DataDynamics.ActiveReports.Label
        Me.rpta_1 = New DataDynamics.ActiveReports.Label
        Me.Label149 = New DataDynamics.ActiveReports.Label
        Me.Line41 = New DataDynamics.ActiveReports.Line
        Me.Label150 = New DataDynamics.ActiveReports.Label
        Me.Label151 = New DataDynamics.ActiveReports.Label
        Me.Label152 = New DataDynamics.ActiveReports.Label
        Me.Label153 = New DataDynamics.ActiveReports.Label
        Me.Line42 = New DataDynamics.ActiveReports.Line
        Me.Label154 = New DataDynamics.ActiveReports.Label
        Me.rpt_Z_Bunshi = New DataDynamics.ActiveReports.Label
        Me.Label156 = New DataDynamics.ActiveReports.Label
        Me.Label155 = New DataDynamics.ActiveReports.Label
        Me.rptz = New DataDynamics.ActiveReports.Label
        Me.rptM1max = New DataDynamics.ActiveReports.Label
        Me.Label158 = New DataDynamics.ActiveReports.Label
        Me.Label159 = New DataDynamics.ActiveReports.Label
        Me.Line43 = New DataDynamics.ActiveReports.Line
        Me.Label160 = New DataDynamics.ActiveReports.Label
        Me.Label161 = New DataDynamics.ActiveReports.Label
        Me.Label162 = New DataDynamics.ActiveReports.Label
        Me.Line44 = New DataDynamics.ActiveReports.Line
        Me.rptσc = New DataDynamics.ActiveReports.Label
        Me.rptσ1_1 = New DataDynamics.ActiveReports.Label
        Me.Label163 = New DataDynamics.ActiveReports.Label
        Me.rptsf1 = New DataDynamics.ActiveReports.Label
        Me.Label164 = New DataDynamics.ActiveReports.Label
        Me.Label165 = New DataDynamics.ActiveReports.Label
        Me.Line45 = New DataDynamics.ActiveReports.Line
        Me.Label166 = New DataDynamics.ActiveReports.Label
        Me.Label167 = New DataDynamics.ActiveReports.Label
        Me.Label168 = New DataDynamics.ActiveReports.Label
        Me.Line46 = New DataDynamics.ActiveReports.Line
        Me.rptM1max_1 = New DataDynamics.ActiveReports.Label
        Me.rptZ_1 = New DataDynamics.ActiveReports.Label
        Me.Label171 = New DataDynamics.ActiveReports.Label
        Me.Label169 = New DataDynamics.ActiveReports.Label
        Me.Label170 = New DataDynamics.ActiveReports.Label
        Me.Line47 = New DataDynamics.ActiveReports.Line
        Me.Label172 = New DataDynamics.ActiveReports.Label
        Me.Label173 = New DataDynamics.ActiveReports.Label
        Me.Label174 = New DataDynamics.ActiveReports.Label
        Me.rptM2max_1 = New DataDynamics.ActiveReports.Label
        Me.rptz_3 = New DataDynamics.ActiveReports.Label
        Me.Label177 = New DataDynamics.ActiveReports.Label
        Me.rptσ2 = New DataDynamics.ActiveReports.Label
        Me.rptσ1 = New DataDynamics.ActiveReports.Label
        Me.Label175 = New DataDynamics.ActiveReports.Label
        Me.Label176 = New DataDynamics.ActiveReports.Label
        Me.Label178 = New DataDynamics.ActiveReports.Label
        Me.Line49 = New DataDynamics.ActiveReports.Line
        Me.Label179 = New DataDynamics.ActiveReports.Label
        Me.Label180 = New DataDynamics.ActiveReports.Label
        Me.Line50 = New DataDynamics.ActiveReports.Line
        Me.rptσc_2 = New DataDynamics.ActiveReports.Label
        Me.rptσ2_1 = New DataDynamics.ActiveReports.Label
        Me.Label183 = New DataDynamics.ActiveReports.Label
        Me.rptsf2 = New DataDynamics.ActiveReports.Label
        Me.PageBreak3 = New DataDynamics.ActiveReports.PageBreak
        Me.Label181 = New DataDynamics.ActiveReports.Label
        Me.Label182 = New DataDynamics.ActiveReports.Label
        Me.Label184 = New DataDynamics.ActiveReports.Label
        Me.rptTani_q = New DataDynamics.ActiveReports.Label
        Me.Label185 = New DataDynamics.ActiveReports.Label
        Me.rptTani_YokoMage = New DataDynamics.ActiveReports.Label
        Me.Label186 = New DataDynamics.ActiveReports.Label
        Me.Label187 = New DataDynamics.ActiveReports.Label
        Me.rptTani_YokomageDoatsu = New DataDynamics.ActiveReports.Label
        Me.Label188 = New DataDynamics.ActiveReports.Label
        Me.Label189 = New DataDynamics.ActiveReports.Label
        Me.Label190 = New DataDynamics.ActiveReports.Label
        Me.Line51 = New DataDynamics.ActiveReports.Line
        Me.Label191 = New DataDynamics.ActiveReports.Label
        Me.Label192 = New DataDynamics.ActiveReports.Label
        Me.Label193 = New DataDynamics.ActiveReports.Label
        Me.Label194 = New DataDynamics.ActiveReports.Label
        Me.Label195 = New DataDynamics.ActiveReports.Label
        Me.Line52 = New DataDynamics.ActiveReports.Line
        Me.rpt_x_BunboA = New DataDynamics.ActiveReports.Label
        Me.rpt_x_BunboB = New DataDynamics.ActiveReports.Label
        Me.rpt_x_Bunshi = New DataDynamics.ActiveReports.Label
        Me.Label196 = New DataDynamics.ActiveReports.Label
        Me.Label197 = New DataDynamics.ActiveReports.Label
        Me.rptx_2 = New DataDynamics.ActiveReports.Label
        Me.rptx_3 = New DataDynamics.ActiveReports.Label
        Me.Label203 = New DataDynamics.ActiveReports.Label
        Me.Label204 = New DataDynamics.ActiveReports.Label
        Me.rpt_Rb_1 = New DataDynamics.ActiveReports.Label
        Me.Label205 = New DataDynamics.ActiveReports.Label
        Me.rpt_θ = New DataDynamics.ActiveReports.Label
        Me.Label206 = New DataDynamics.ActiveReports.Label
        Me.Label207 = New DataDynamics.ActiveReports.Label
        Me.Line53 = New DataDynamics.ActiveReports.Line
        Me.Label208 = New DataDynamics.ActiveReports.Label
        Me.Label209 = New DataDynamics.ActiveReports.Label
        Me.Label210 = New DataDynamics.ActiveReports.Label
        Me.Line54 = New DataDynamics.ActiveReports.Line
        Me.Label211 = New DataDynamics.ActiveReports.Label
        Me.rpt_θ_1 = New DataDynamics.ActiveReports.Label
        Me.rptRb_1 = New DataDynamics.ActiveReports.Label
        Me.rpt_T = New DataDynamics.ActiveReports.Label
        Me.Label213 = New DataDynamics.ActiveReports.Label
        Me.Label212 = New DataDynamics.ActiveReports.Label
        Me.rptKindOfRope = New DataDynamics.ActiveReports.Label
        Me.Label215 = New DataDynamics.ActiveReports.Label
        Me.rpt_T1 = New DataDynamics.ActiveReports.Label
        Me.Label218 = New DataDynamics.ActiveReports.Label
        Me.Line55 = New DataDynamics.ActiveReports.Line
        Me.Label219 = New DataDynamics.ActiveReports.Label
        Me.Label220 = New DataDynamics.ActiveReports.Label
        Me.Label221 = New DataDynamics.ActiveReports.Label
        Me.Line56 = New DataDynamics.ActiveReports.Line
        Me.rpt_T_1 = New DataDynamics.ActiveReports.Label
        Me.rpt_T1_1 = New DataDynamics.ActiveReports.Label
        Me.Label216 = New DataDynamics.ActiveReports.Label
        Me.rpt_sf3 = New DataDynamics.ActiveReports.Label
        Me.Label222 = New DataDynamics.ActiveReports.Label
        Me.Label223 = New DataDynamics.ActiveReports.Label
        Me.Label224 = New DataDynamics.ActiveReports.Label
        Me.Label225 = New DataDynamics.ActiveReports.Label
        Me.Label226 = New DataDynamics.ActiveReports.Label
        Me.Label227 = New DataDynamics.ActiveReports.Label
        Me.Label228 = New DataDynamics.ActiveReports.Label
        Me.Label229 = New DataDynamics.ActiveReports.Label
        Me.rpt_b = New DataDynamics.ActiveReports.Label
        Me.Label231 = New DataDynamics.ActiveReports.Label
        Me.rpt_K1 = New DataDynamics.ActiveReports.Label
        Me.rptTani_k1 = New DataDynamics.ActiveReports.Label
        Me.Label233 = New DataDynamics.ActiveReports.Label
        Me.Label234 = New DataDynamics.ActiveReports.Label
        Me.Label235 = New DataDynamics.ActiveReports.Label
        Me.rpt_P = New DataDynamics.ActiveReports.Label
        Me.Label236 = New DataDynamics.ActiveReports.Label
        Me.Label237 = New DataDynamics.ActiveReports.Label
        Me.Line57 = New DataDynamics.ActiveReports.Line
        Me.Label239 = New DataDynamics.ActiveReports.Label
        Me.Label240 = New DataDynamics.ActiveReports.Label
        Me.Label241 = New DataDynamics.ActiveReports.Label
        Me.Label242 = New DataDynamics.ActiveReports.Label
        Me.Label243 = New DataDynamics.ActiveReports.Label
        Me.Line58 = New DataDynamics.ActiveReports.Line
        Me.rpt_t_Bunbo = New DataDynamics.ActiveReports.Label
        Me.rpt_t_Bunshi = New DataDynamics.ActiveReports.Label
        Me.Label245 = New DataDynamics.ActiveReports.Label
        Me.rpt_t_3 = New DataDynamics.ActiveReports.Label
        Me.Label247 = New DataDynamics.ActiveReports.Label
        Me.rpt_t_4 = New DataDynamics.ActiveReports.Label
        Me.PageBreak4 = New DataDynamics.ActiveReports.PageBreak
        Me.Label249 = New DataDynamics.ActiveReports.Label
        Me.Label250 = New DataDynamics.ActiveReports.Label
        Me.Label251 = New DataDynamics.ActiveReports.Label
        Me.Line59 = New DataDynamics.ActiveReports.Line
        Me.Label252 = New DataDynamics.ActiveReports.Label
        Me.Label253 = New DataDynamics.ActiveReports.Label
        Me.Label254 = New DataDynamics.ActiveReports.Label
        Me.rptP_1 = New DataDynamics.ActiveReports.Label
        Me.lblMhjyu = New DataDynamics.ActiveReports.Label
        Me.Label257 = New DataDynamics.ActiveReports.Label
        Me.Line60 = New DataDynamics.ActiveReports.Line
        Me.Label258 = New DataDynamics.ActiveReports.Label
        Me.Label259 = New DataDynamics.ActiveReports.Label
        Me.Label260 = New DataDynamics.ActiveReports.Label
        Me.rpt_t_5 = New DataDynamics.ActiveReports.Label
        Me.lblMhhyaku = New DataDynamics.ActiveReports.Label
        Me.rpt_Mhmax = New DataDynamics.ActiveReports.Label
        Me.Label262 = New DataDynamics.ActiveReports.Label
        Me.rpt_b_1 = New DataDynamics.ActiveReports.Label
        Me.Label263 = New DataDynamics.ActiveReports.Label
        Me.Label264 = New DataDynamics.ActiveReports.Label
        Me.Line61 = New DataDynamics.ActiveReports.Line
        Me.Label265 = New DataDynamics.ActiveReports.Label
        Me.Label266 = New DataDynamics.ActiveReports.Label
        Me.Label267 = New DataDynamics.ActiveReports.Label
        Me.Label268 = New DataDynamics.ActiveReports.Label
        Me.Label269 = New DataDynamics.ActiveReports.Label
        Me.rpt_b_2 = New DataDynamics.ActiveReports.Label
        Me.Line62 = New DataDynamics.ActiveReports.Line
        Me.Label270 = New DataDynamics.ActiveReports.Label
        Me.lblMhjyou = New DataDynamics.ActiveReports.Label
        Me.Label272 = New DataDynamics.ActiveReports.Label
        Me.rptZh = New DataDynamics.ActiveReports.Label
        Me.Label276 = New DataDynamics.ActiveReports.Label
        Me.Line63 = New DataDynamics.ActiveReports.Line
        Me.Label278 = New DataDynamics.ActiveReports.Label
        Me.Label279 = New DataDynamics.ActiveReports.Label
        Me.Label280 = New DataDynamics.ActiveReports.Label
        Me.Label281 = New DataDynamics.ActiveReports.Label
        Me.Line64 = New DataDynamics.ActiveReports.Line
        Me.rpt_σc_2 = New DataDynamics.ActiveReports.Label
        Me.rpt_σ3 = New DataDynamics.ActiveReports.Label
        Me.Label282 = New DataDynamics.ActiveReports.Label
        Me.Picture2 = New DataDynamics.ActiveReports.Picture
        Me.Label283 = New DataDynamics.ActiveReports.Label
        Me.Label285 = New DataDynamics.ActiveReports.Label
        Me.Label288 = New DataDynamics.ActiveReports.Label
        Me.rpt_σ = New DataDynamics.ActiveReports.Label
        Me.rptZaishitsu = New DataDynamics.ActiveReports.Label
        Me.Label286 = New DataDynamics.ActiveReports.Label
        Me.Label287 = New DataDynamics.ActiveReports.Label
        Me.rpt_Tani_σ = New DataDynamics.ActiveReports.Label
        Me.rptKindOfWire = New DataDynamics.ActiveReports.Label
        Me.Label289 = New DataDynamics.ActiveReports.Label
        Me.Label291 = New DataDynamics.ActiveReports.Label
        Me.Label292 = New DataDynamics.ActiveReports.Label
        Me.Label49 = New DataDynamics.ActiveReports.Label
        Me.rptkaBunbo2 = New DataDynamics.ActiveReports.Label
        Me.Label290 = New DataDynamics.ActiveReports.Label
        Me.Label293 = New DataDynamics.ActiveReports.Label
        Me.Label57 = New DataDynamics.ActiveReports.Label
        Me.Label56 = New DataDynamics.ActiveReports.Label
        Me.rptRbBunshi_2 = New DataDynamics.ActiveReports.Label
        Me.rptRb = New DataDynamics.ActiveReports.Label
        Me.Line30 = New DataDynamics.ActiveReports.Line
        Me.Label84 = New DataDynamics.ActiveReports.Label
        Me.Label104 = New DataDynamics.ActiveReports.Label
        Me.lblXjyou = New DataDynamics.ActiveReports.Label
        Me.lblK1Jyou = New DataDynamics.ActiveReports.Label
        Me.Label157 = New DataDynamics.ActiveReports.Label
        Me.Label198 = New DataDynamics.ActiveReports.Label
        Me.Label200 = New DataDynamics.ActiveReports.Label
        Me.Label230 = New DataDynamics.ActiveReports.Label
        Me.Line67 = New DataDynamics.ActiveReports.Line
        Me.Label246 = New DataDynamics.ActiveReports.Label
        Me.Label255 = New DataDynamics.ActiveReports.Label
        Me.Label273 = New DataDynamics.ActiveReports.Label
        Me.Line68 = New DataDynamics.ActiveReports.Line
        Me.rpt_Mhmax1 = New DataDynamics.ActiveReports.Label
        Me.rptZh1 = New DataDynamics.ActiveReports.Label
        Me.Label275 = New DataDynamics.ActiveReports.Label
        Me.rptσ3 = New DataDynamics.ActiveReports.Label
        Me.rpt_sf4 = New DataDynamics.ActiveReports.Label
        Me.rpt_Tani_p1_1 = New DataDynamics.ActiveReports.Label
        Me.Label199 = New DataDynamics.ActiveReports.Label
        Me.Label92 = New DataDynamics.ActiveReports.Label
        Me.rpt_c = New DataDynamics.ActiveReports.Label
        Me.rpt_h = New DataDynamics.ActiveReports.Label
        Me.rpt_i = New DataDynamics.ActiveReports.Label
        Me.rptθ = New DataDynamics.ActiveReports.Label
        Me.rpt_α = New DataDynamics.ActiveReports.Label
        Me.rpt_b_3 = New DataDynamics.ActiveReports.Label
        Me.rpt_D = New DataDynamics.ActiveReports.Label
        Me.rpt_a = New DataDynamics.ActiveReports.Label
        Me.rpt_B1 = New DataDynamics.ActiveReports.Label
        Me.rpt_h_1 = New DataDynamics.ActiveReports.Label
        Me.rpt_c_1 = New DataDynamics.ActiveReports.Label
        Me.Label201 = New DataDynamics.ActiveReports.Label
        Me.Label202 = New DataDynamics.ActiveReports.Label
        Me.Label214 = New DataDynamics.ActiveReports.Label
        Me.Label217 = New DataDynamics.ActiveReports.Label
        Me.Label248 = New DataDynamics.ActiveReports.Label
        Me.Label274 = New DataDynamics.ActiveReports.Label
        Me.Label284 = New DataDynamics.ActiveReports.Label
        Me.Label294 = New DataDynamics.ActiveReports.Label
        Me.Label295 = New DataDynamics.ActiveReports.Label
        Me.Label296 = New DataDynamics.ActiveReports.Label
        Me.Label297 = New DataDynamics.ActiveReports.Label
        Me.Label298 = New DataDynamics.ActiveReports.Label
        Me.Label299 = New DataDynamics.ActiveReports.Label
        Me.Label300 = New DataDynamics.ActiveReports.Label
        Me.Label301 = New DataDynamics.ActiveReports.Label
        Me.Label302 = New DataDynamics.ActiveReports.Label
        Me.Label303 = New DataDynamics.ActiveReports.Label
        Me.Label304 = New DataDynamics.ActiveReports.Label
        Me.Label305 = New DataDynamics.ActiveReports.Label
        Me.Label306 = New DataDynamics.ActiveReports.Label
        Me.Label307 = New DataDynamics.ActiveReports.Label
        Me.Label308 = New DataDynamics.ActiveReports.Label
        Me.Label309 = New DataDynamics.ActiveReports.Label
        Me.Label310 = New DataDynamics.ActiveReports.Label
        Me.Label311 = New DataDynamics.ActiveReports.Label
        Me.Label312 = New DataDynamics.ActiveReports.Label
        Me.Label313 = New DataDynamics.ActiveReports.Label
        Me.Label314 = New DataDynamics.ActiveReports.Label
        Me.Label315 = New DataDynamics.ActiveReports.Label
        Me.Label316 = New DataDynamics.ActiveReports.Label
        Me.Label317 = New DataDynamics.ActiveReports.Label
        Me.Label318 = New DataDynamics.ActiveReports.Label
        Me.Label319 = New DataDynamics.ActiveReports.Label
        Me.Label320 = New DataDynamics.ActiveReports.Label
        Me.Label321 = New DataDynamics.ActiveReports.Label
        Me.Label322 = New DataDynamics.ActiveReports.Label
        Me.Label323 = New DataDynamics.ActiveReports.Label
        Me.Label324 = New DataDynamics.ActiveReports.Label
        Me.Label325 = New DataDynamics.ActiveReports.Label
        Me.Label326 = New DataDynamics.ActiveReports.Label
        Me.Line71 = New DataDynamics.ActiveReports.Line
        Me.Line48 = New DataDynamics.ActiveReports.Line
        Me.Line25 = New DataDynamics.ActiveReports.Line
        Me.Line22 = New DataDynamics.ActiveReports.Line
        Me.Line23 = New DataDynamics.ActiveReports.Line
        Me.Line65 = New DataDynamics.ActiveReports.Line
        Me.Line66 = New DataDynamics.ActiveReports.Line
        Me.Line75 = New DataDynamics.ActiveReports.Line
        Me.Line76 = New DataDynamics.ActiveReports.Line
        Me.Line77 = New DataDynamics.ActiveReports.Line
        Me.Line78 = New DataDynamics.ActiveReports.Line
        Me.Line79 = New DataDynamics.ActiveReports.Line
        Me.Line80 = New DataDynamics.ActiveReports.Line
        Me.Line81 = New DataDynamics.ActiveReports.Line
        Me.Line82 = New DataDynamics.ActiveReports.Line
        Me.Line83 = New DataDynamics.ActiveReports.Line
        Me.Line84 = New DataDynamics.ActiveReports.Line
        Me.Line85 = New DataDynamics.ActiveReports.Line
        Me.Line86 = New DataDynamics.ActiveReports.Line
        Me.Line87 = New DataDynamics.ActiveReports.Line
        Me.Line88 = New DataDynamics.ActiveReports.Line
        Me.Line89 = New DataDynamics.ActiveReports.Line
        Me.Label328 = New DataDynamics.ActiveReports.Label
        Me.Line5 = New DataDynamics.ActiveReports.Line
        Me.Line6 = New DataDynamics.ActiveReports.Line
        Me.Line69 = New DataDynamics.ActiveReports.Line
        Me.Line70 = New DataDynamics.ActiveReports.Line
        Me.Line90 = New DataDynamics.ActiveReports.Line
        Me.Line91 = New DataDynamics.ActiveReports.Line
        Me.Line92 = New DataDynamics.ActiveReports.Line
        Me.Line93 = New DataDynamics.ActiveReports.Line
        Me.Line94 = New DataDynamics.ActiveReports.Line
        Me.Line95 = New DataDynamics.ActiveReports.Line
        Me.Line97 = New DataDynamics.ActiveReports.Line
        Me.Line98 = New DataDynamics.ActiveReports.Line
        Me.Line99 = New DataDynamics.ActiveReports.Line
        Me.Label60 = New DataDynamics.ActiveReports.Label
        Me.Label327 = New DataDynamics.ActiveReports.Label
        Me.Label93 = New DataDynamics.ActiveReports.Label
        Me.rptAnzenPar1 = New DataDynamics.ActiveReports.Label
        Me.rptAnzenPar2 = New DataDynamics.ActiveReports.Label
        Me.Label332 = New DataDynamics.ActiveReports.Label
        Me.Label333 = New DataDynamics.ActiveReports.Label
        Me.Label232 = New DataDynamics.ActiveReports.Label
        Me.Line100 = New DataDynamics.ActiveReports.Line
        Me.Line101 = New DataDynamics.ActiveReports.Line
        Me.Line102 = New DataDynamics.ActiveReports.Line
        Me.Line103 = New DataDynamics.ActiveReports.Line
        Me.Label238 = New DataDynamics.ActiveReports.Label
        Me.Label244 = New DataDynamics.ActiveReports.Label
        Me.Label335 = New DataDynamics.ActiveReports.Label
        Me.Label336 = New DataDynamics.ActiveReports.Label
        Me.Label334 = New DataDynamics.ActiveReports.Label
        Me.Label337 = New DataDynamics.ActiveReports.Label
        Me.Label338 = New DataDynamics.ActiveReports.Label
        Me.Label339 = New DataDynamics.ActiveReports.Label
        Me.Label340 = New DataDynamics.ActiveReports.Label
        Me.Label341 = New DataDynamics.ActiveReports.Label
        Me.Label342 = New DataDynamics.ActiveReports.Label
        Me.T_Z = New DataDynamics.ActiveReports.Label
        Me.Label343 = New DataDynamics.ActiveReports.Label
        Me.T_σ1 = New DataDynamics.ActiveReports.Label
        Me.Tani_σ2 = New DataDynamics.ActiveReports.Label
        Me.Label345 = New DataDynamics.ActiveReports.Label
        Me.TaniZh = New DataDynamics.ActiveReports.Label
        Me.Label344 = New DataDynamics.ActiveReports.Label
        Me.Tani_σ3 = New DataDynamics.ActiveReports.Label
        Me.Label347 = New DataDynamics.ActiveReports.Label
        Me.lblshiguma1jyu = New DataDynamics.ActiveReports.Label
        Me.lblShiguma1Jyou = New DataDynamics.ActiveReports.Label
        Me.lblShiguma2jyu = New DataDynamics.ActiveReports.Label
        Me.lblShiguma2jyou = New DataDynamics.ActiveReports.Label
        Me.σ3jyu = New DataDynamics.ActiveReports.Label
        Me.lblσ3jyou = New DataDynamics.ActiveReports.Label
        Me.Label122 = New DataDynamics.ActiveReports.Label
        Me.Label123 = New DataDynamics.ActiveReports.Label
        Me.rptAnzen3 = New DataDynamics.ActiveReports.Label
        Me.rptAnzen4 = New DataDynamics.ActiveReports.Label
        Me.Label124 = New DataDynamics.ActiveReports.Label
        Me.Line104 = New DataDynamics.ActiveReports.Line
        Me.Line105 = New DataDynamics.ActiveReports.Line
        Me.rptkaBunbo3 = New DataDynamics.ActiveReports.Label
        Me.Label144 = New DataDynamics.ActiveReports.Label
        Me.Label145 = New DataDynamics.ActiveReports.Label
        Me.Line106 = New DataDynamics.ActiveReports.Line
        Me.Label256 = New DataDynamics.ActiveReports.Label
        Me.Label261 = New DataDynamics.ActiveReports.Label
        Me.Line107 = New DataDynamics.ActiveReports.Line
        Me.Label271 = New DataDynamics.ActiveReports.Label
        Me.Label277 = New DataDynamics.ActiveReports.Label
        Me.rptxBunbo1 = New DataDynamics.ActiveReports.Label
        Me.Label143 = New DataDynamics.ActiveReports.Label
        Me.Line108 = New DataDynamics.ActiveReports.Line
        Me.γ11 = New DataDynamics.ActiveReports.Label
        Me.γ21 = New DataDynamics.ActiveReports.Label
        Me.γ12 = New DataDynamics.ActiveReports.Label
        Me.Label329 = New DataDynamics.ActiveReports.Label
        Me.Label331 = New DataDynamics.ActiveReports.Label
        Me.Label346 = New DataDynamics.ActiveReports.Label
        Me.Label348 = New DataDynamics.ActiveReports.Label
        Me.Line72 = New DataDynamics.ActiveReports.Line
        Me.Line73 = New DataDynamics.ActiveReports.Line
        Me.Line74 = New DataDynamics.ActiveReports.Line
        Me.lblkp1 = New DataDynamics.ActiveReports.Label
        Me.Label350 = New DataDynamics.ActiveReports.Label
        Me.Label351 = New DataDynamics.ActiveReports.Label
        Me.lblkp2 = New DataDynamics.ActiveReports.Label
        Me.Label353 = New DataDynamics.ActiveReports.Label
        Me.Label354 = New DataDynamics.ActiveReports.Label
        Me.Label355 = New DataDynamics.ActiveReports.Label
        Me.Label77 = New DataDynamics.ActiveReports.Label
        Me.Label349 = New DataDynamics.ActiveReports.Label
        Me.Label352 = New DataDynamics.ActiveReports.Label
        Me.Label356 = New DataDynamics.ActiveReports.Label
        Me.Label357 = New DataDynamics.ActiveReports.Label
        Me.Label358 = New DataDynamics.ActiveReports.Label
        Me.lblTyusyaku = New DataDynamics.ActiveReports.Label
        Me.Line96 = New DataDynamics.ActiveReports.Line
        Me.PageFooter = New DataDynamics.ActiveReports.PageFooter
        Me.txtPageNo = New DataDynamics.ActiveReports.TextBox
        Me.TextBox134 = New DataDynamics.ActiveReports.TextBox
        Me.TextBox136 = New DataDynamics.ActiveReports.TextBox
        CType(Me.rptDateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label78, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picture1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTettoNum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptφ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptγ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptθ2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptγ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniγ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniθ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniγ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTaniK1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P11Shiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptP1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptkaBunShi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptkaBunbo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptka, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptY, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptH1shiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_p1_h, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptH1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_hHc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptRa, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label61, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label62, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XBunCng, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label64, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label65, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label66, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label67, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label68, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label69, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label70, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label71, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label72, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label73, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label74, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label75, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label76, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblkp3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label80, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label81, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label82, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label83, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptφ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptα, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptα_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptφ2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptKp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label85, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label86, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label87, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptxBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptxBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label88, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptx_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label89, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label90, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.P1Shiki, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptP1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label94, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label95, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label96, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label97, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label98, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label100, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label101, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label102, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label103, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptRbBunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptRbBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label105, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label106, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label107, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label108, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label109, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label110, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptP11Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptP11Bunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label111, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label112, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptw1Bunbo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptw1Bunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label113, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptP11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptW1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label114, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label115, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label116, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label117, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label118, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label119, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label120, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label121, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptM1maxBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblM1Jyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblM1jyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label125, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label126, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label127, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label128, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label129, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label130, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label131, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label132, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label133, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptP11_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label134, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptw2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label135, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label136, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label137, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label138, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label139, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label140, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label141, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label142, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptM2maxBunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblM2jyu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblM2jyou, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label146, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label147, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptM2max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label148, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpta_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label149, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label150, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label151, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label152, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label153, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label154, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_Z_Bunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label156, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label155, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptz, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptM1max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label158, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label159, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label160, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label161, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label162, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptσc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptσ1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label163, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptsf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label164, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label165, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label166, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label167, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label168, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptM1max_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptZ_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label171, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label169, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label170, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label172, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label173, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label174, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptM2max_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptz_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label177, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptσ2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptσ1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label175, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label176, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label178, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label179, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label180, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptσc_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptσ2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label183, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptsf2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label181, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label182, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label184, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTani_q, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label185, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTani_YokoMage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label186, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label187, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptTani_YokomageDoatsu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label188, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label189, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label190, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label191, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label192, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label193, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label194, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label195, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_x_BunboA, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_x_BunboB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rpt_x_Bunshi, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label196, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label197, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptx_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rptx_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label203, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Label204, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()
        Me.InitializeComponentPart6()
        Me.InitializeComponentPart7()
        Me.InitializeComponentPart8()
        Me.InitializeComponentPart9()
        Me.InitializeComponentPart10()
        Me.InitializeComponentPart11()
        Me.InitializeComponentPart12()
        Me.InitializeComponentPart13()
        Me.InitializeComponentPart14()
        Me.InitializeComponentPart15()
        Me.InitializeComponentPart16()
        Me.InitializeComponentPart17()
        Me.InitializeComponentPart18()
        Me.InitializeComponentPart19()
    End Sub
End Class
