' Declares the fields of an ActiveReports report class that inherits ActiveReport3: unit caption
' strings, a report-title string, a page-count constant, a wait-dialog reference, and the handles
' for the report's labels, lines, page breaks and text boxes. None of these members holds logic.
' The constants are Private compile-time values, so only code inside NewActiveReport1 can read
' them. The control fields are Friend and WithEvents, so code in the same assembly can set their
' text, and event handlers can bind to them with Handles clauses. Each control field has no
' initializer, so it is Nothing until a control instance is assigned to it.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "メンバー定数"
    ''' <summary>
    ''' The unit captions come in two forms. METORU and SENCHI wrap the unit in round brackets,
    ''' while METORU2 and SENCHI2 hold the bare unit, so choosing the wrong constant adds or drops
    ''' the brackets in the printed text.
    ''' </summary>
    Private Const METORU As String = "(m)"
    Private Const METORU2 As String = "m"
    ''' <summary>
    ''' RIPPOUSENCHI is "(cm )", with a space before the closing bracket, and SENCHI is "(cm)". They
    ''' differ only by that space, so trimming or whitespace-insensitive comparison makes them
    ''' equal. Keep the space if the value is edited.
    ''' </summary>
    Private Const RIPPOUSENCHI As String = "(cm )"
    Private Const SENCHI As String = "(cm)"
    Private Const SENCHI2 As String = "cm"
    ''' <summary>
    ''' KAKUDO is just the degree sign with no brackets, unlike the bracketed constants around it,
    ''' so it can be appended straight after a number.
    ''' </summary>
    Private Const KAKUDO As String = "°"
    ''' <summary>
    ''' There are seven CGS_TANI and seven SI_TANI constants. Several keep a space before the
    ''' closing bracket: "(t/m )", "(kg/m )" and "(kg/cm )" here, and "(kN/m )", "(N/m )", "(N/mm )"
    ''' and "(kN/mm )" in the SI set. That space is part of the value and must survive edits.
    ''' </summary>
    Private Const CGS_TANI1 As String = "(t/m )"
    Private Const CGS_TANI2 As String = "(kg/m )"
    Private Const CGS_TANI3 As String = "(t/m)"
    Private Const CGS_TANI4 As String = "(tf)"
    Private Const CGS_TANI5 As String = "(kg/cm )"
    ''' <summary>
    ''' CGS_TANI6 and SI_TANI6 join their unit parts with the full-width middle dot "・", not an
    ''' ASCII character. Retyping the value on a keyboard without that character changes the printed
    ''' caption.
    ''' </summary>
    Private Const CGS_TANI6 As String = "(kg・cm)"
    ''' <summary>
    ''' CGS_TANI7 holds the same text as CGS_TANI4, "(tf)". In the SI set, SI_TANI5 is "(kN)" and
    ''' SI_TANI7 is "(kN/mm )". So selecting by suffix number gives identical CGS captions for 4 and
    ''' 7 but different SI captions.
    ''' </summary>
    Private Const CGS_TANI7 As String = "(tf)"
    Private Const SI_TANI1 As String = "(kN/m )"
    Private Const SI_TANI2 As String = "(N/mm )"
    Private Const SI_TANI3 As String = "(N/m )"
    Private Const SI_TANI4 As String = "(kN/m)"
    Private Const SI_TANI5 As String = "(kN)"
    Private Const SI_TANI6 As String = "(kN・m)"
    Private Const SI_TANI7 As String = "(kN/mm )"
#End Region

#Region "メンバー変数"
    ''' <summary>
    ''' m_waitDlg is Private and not declared WithEvents, so no Handles clause can bind to the
    ''' dialog's events. It starts as Nothing, and any use before an instance is assigned throws a
    ''' NullReferenceException.
    ''' </summary>
    Private m_waitDlg As dlgWait
    ''' <summary>
    ''' As a Const, PAGE_NUM's value 5 is substituted at each use inside the class, so changing it
    ''' takes effect on rebuild without touching the places that read it.
    ''' </summary>
    Private Const PAGE_NUM As Integer = 5     '全部で何枚

#End Region

#Region "帳票名"
    '帳票名（土留めシガラ設計計算検討結果）
    Private Const RPT_NAME As String = "土留めシガラ設計計算検討結果"
#End Region

    ''' <summary>
    ''' From here on, every control is declared Friend WithEvents with no initializer. Each field is
    ''' Nothing until a control is assigned, and reading a property such as Text before then throws.
    ''' Assigning a new instance to a WithEvents field moves any Handles-based event bindings to
    ''' that new instance.
    ''' </summary>
    Friend WithEvents Line1 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line2 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label2 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' lblTettoNum breaks the numbered LabelN pattern. Searches for this report's controls must
    ''' cover descriptive names as well as numbered ones, because the numbers have gaps and are not
    ''' in order.
    ''' </summary>
    Friend WithEvents lblTettoNum As DataDynamics.ActiveReports.Label
    Friend WithEvents Label3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label4 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label5 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label6 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label7 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label8 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label9 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label10 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Visual Basic allows Unicode letters in identifiers, so names such as rptφ1, rptγ1 and
    ''' rptθ2_1 are valid. Renaming one means updating every reference and Handles clause that uses
    ''' the exact character, because φ, γ and θ are distinct from their Latin look-alikes.
    ''' </summary>
    Friend WithEvents rptφ1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptγ1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptθ2_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptγ2 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptK1 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' The rptTani fields are separate labels from the value labels rptγ1, rptK1 and so on. Setting
    ''' a value label never changes its unit label, so the two must be updated together when the
    ''' unit system changes.
    ''' </summary>
    Friend WithEvents rptTaniC1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniγ1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniθ As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniγ2 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptTaniK1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label11 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label13 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label14 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label15 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' PageBreak1 is a PageBreak control rather than a Label or Line. The report's pages are split
    ''' by controls like this one, so removing it merges the content that the break separates.
    ''' </summary>
    Friend WithEvents PageBreak1 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents Label16 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label17 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label18 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label19 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' P11Shiki and P1Shiki further down are distinct identifiers that differ only by one digit.
    ''' Check the exact name before editing either.
    ''' </summary>
    Friend WithEvents P11Shiki As DataDynamics.ActiveReports.Label
    Friend WithEvents rptP1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label22 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line3 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label23 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label24 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' rptkaBunShi uses a capital S while rptxBunshi and rptRbBunshi use a lower-case s. Visual
    ''' Basic identifiers are case-insensitive, so a new field that differs from an existing one
    ''' only by letter case is a duplicate declaration and will not compile.
    ''' </summary>
    Friend WithEvents rptkaBunShi As DataDynamics.ActiveReports.Label
    Friend WithEvents rptkaBunbo1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line4 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label27 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptka As DataDynamics.ActiveReports.Label
    Friend WithEvents Label25 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label26 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label28 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label29 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line7 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line8 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line9 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line10 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line11 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line12 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line13 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label30 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label31 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label32 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label33 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label34 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label35 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label36 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label37 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label38 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' rptY and rptH1shiki follow the rpt prefix but mix cases freely. Because lookup by name in
    ''' Visual Basic ignores case, rptH1Shiki in code refers to this same field.
    ''' </summary>
    Friend WithEvents rptY As DataDynamics.ActiveReports.Label
    Friend WithEvents rptH1shiki As DataDynamics.ActiveReports.Label
    Friend WithEvents Label39 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label40 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label41 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line14 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label42 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label43 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label44 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line15 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label45 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label46 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label47 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line16 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label48 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' rpt_p1_h, rpt_hHc and rpta_1 insert underscores after the prefix, unlike rptP1 and rptH1.
    ''' These are different fields, and underscore placement is part of the name, so rpt_p1_h is not
    ''' the same identifier as rptP1_h.
    ''' </summary>
    Friend WithEvents rpt_p1_h As DataDynamics.ActiveReports.Label
    Friend WithEvents Line17 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label50 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label51 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label52 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptH1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label53 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line19 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label54 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label55 As DataDynamics.ActiveReports.Label
    Friend WithEvents rpt_hHc As DataDynamics.ActiveReports.Label
    Friend WithEvents rptRa As DataDynamics.ActiveReports.Label
    Friend WithEvents Label58 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label59 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label61 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line20 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label62 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' XBunCng has neither the rpt nor the lbl prefix. It is still a Label like its neighbours,
    ''' with no special type.
    ''' </summary>
    Friend WithEvents XBunCng As DataDynamics.ActiveReports.Label
    Friend WithEvents Label64 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label65 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptB As DataDynamics.ActiveReports.Label
    Friend WithEvents Label66 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label67 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label68 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label69 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line21 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label70 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label71 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label72 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label73 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label74 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label75 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label76 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' lblkp3 is declared here, while lblkp1 and lblkp2 are declared near the end of the list.
    ''' Declaration order has no effect on the controls, so the three belong together despite their
    ''' spread.
    ''' </summary>
    Friend WithEvents lblkp3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line24 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label78 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line25 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label80 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label81 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label82 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label83 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' rptφ2 and rptφ2_1, like rptα and rptα_1, are pairs of independent labels. Setting one member
    ''' of a pair does not set the other, so both must be written when the value changes.
    ''' </summary>
    Friend WithEvents rptφ2 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptα As DataDynamics.ActiveReports.Label
    Friend WithEvents rptα_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptφ2_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptKp As DataDynamics.ActiveReports.Label
    Friend WithEvents Label85 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label86 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line26 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label87 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptxBunshi As DataDynamics.ActiveReports.Label
    Friend WithEvents rptxBunbo As DataDynamics.ActiveReports.Label
    Friend WithEvents rptx As DataDynamics.ActiveReports.Label
    Friend WithEvents Label88 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptx_1 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' PageBreak2 is the second page-break control, alongside PageBreak1. Both are plain WithEvents
    ''' fields and are not tied to PAGE_NUM in any way shown here.
    ''' </summary>
    Friend WithEvents PageBreak2 As DataDynamics.ActiveReports.PageBreak
    Friend WithEvents Label89 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label90 As DataDynamics.ActiveReports.Label
    Friend WithEvents P1Shiki As DataDynamics.ActiveReports.Label
    Friend WithEvents rptP1_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label94 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label95 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line27 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label96 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label97 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label98 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line28 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label99 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label100 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line29 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label101 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label102 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label103 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' rptRbBunbo is declared before rptRbBunshi, the reverse of the rptkaBunShi/rptkaBunbo1 and
    ''' rptxBunshi/rptxBunbo pairs. Field order carries no meaning, so match pairs by name, not by
    ''' position.
    ''' </summary>
    Friend WithEvents rptRbBunbo As DataDynamics.ActiveReports.Label
    Friend WithEvents rptRbBunshi As DataDynamics.ActiveReports.Label
    Friend WithEvents Label105 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label106 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line31 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label107 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line102 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line103 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label238 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label244 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label335 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label336 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label334 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label337 As DataDynamics.ActiveReports.Label
    Friend WithEvents rpta_1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label338 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label339 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label340 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label341 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label342 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' T_Z, T_σ1, Tani_σ2, Tani_σ3 and TaniZh use three different prefix styles. A search for any
    ''' single prefix misses the rest.
    ''' </summary>
    Friend WithEvents T_Z As DataDynamics.ActiveReports.Label
    Friend WithEvents Label343 As DataDynamics.ActiveReports.Label
    Friend WithEvents T_σ1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tani_σ2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label345 As DataDynamics.ActiveReports.Label
    Friend WithEvents TaniZh As DataDynamics.ActiveReports.Label
    Friend WithEvents Label344 As DataDynamics.ActiveReports.Label
    Friend WithEvents Tani_σ3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label347 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' lblshiguma1jyu, lblShiguma1Jyou, lblShiguma2jyu and lblShiguma2jyou are told apart by "jyu"
    ''' versus "jyou", not by letter case. Because identifiers ignore case, adding lblShiguma1Jyu
    ''' would collide with lblshiguma1jyu.
    ''' </summary>
    Friend WithEvents lblshiguma1jyu As DataDynamics.ActiveReports.Label
    Friend WithEvents lblShiguma1Jyou As DataDynamics.ActiveReports.Label
    Friend WithEvents lblShiguma2jyu As DataDynamics.ActiveReports.Label
    Friend WithEvents lblShiguma2jyou As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' σ3jyu has no lbl prefix, while its partner lblσ3jyou does. Both are Labels despite the
    ''' mismatch.
    ''' </summary>
    Friend WithEvents σ3jyu As DataDynamics.ActiveReports.Label
    Friend WithEvents lblσ3jyou As DataDynamics.ActiveReports.Label
    Friend WithEvents Label122 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label123 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptAnzen3 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptAnzen4 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' txtPageNo, TextBox134 and TextBox136 are TextBox controls, not Labels. Code that sets report
    ''' text through these fields must use the TextBox type.
    ''' </summary>
    Friend WithEvents txtPageNo As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox134 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents TextBox136 As DataDynamics.ActiveReports.TextBox
    Friend WithEvents Label124 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line104 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line105 As DataDynamics.ActiveReports.Line
    Friend WithEvents rptkaBunbo3 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label144 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label145 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line106 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label256 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label261 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line107 As DataDynamics.ActiveReports.Line
    Friend WithEvents Label271 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label277 As DataDynamics.ActiveReports.Label
    Friend WithEvents rptxBunbo1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label143 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line108 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' γ11, γ21 and γ12 are bare Greek-led identifiers with no prefix. They can be mistaken for the
    ''' rptγ1 and rptγ2 labels, but each is a separate field.
    ''' </summary>
    Friend WithEvents γ11 As DataDynamics.ActiveReports.Label
    Friend WithEvents γ21 As DataDynamics.ActiveReports.Label
    Friend WithEvents γ12 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label329 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label331 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label346 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label348 As DataDynamics.ActiveReports.Label
    Friend WithEvents Line72 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line73 As DataDynamics.ActiveReports.Line
    Friend WithEvents Line74 As DataDynamics.ActiveReports.Line
    ''' <summary>
    ''' lblkp1 and lblkp2 complete the set with lblkp3 above. All three are independent Label
    ''' fields.
    ''' </summary>
    Friend WithEvents lblkp1 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label350 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label351 As DataDynamics.ActiveReports.Label
    Friend WithEvents lblkp2 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label353 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label354 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label355 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label77 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label349 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label352 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label356 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label357 As DataDynamics.ActiveReports.Label
    Friend WithEvents Label358 As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' lblTyusyaku is the last Label in the class. Like every field here it is Nothing until a
    ''' control is assigned to it.
    ''' </summary>
    Friend WithEvents lblTyusyaku As DataDynamics.ActiveReports.Label
    ''' <summary>
    ''' Line96 is a Line control, numbered out of sequence with the other LineN fields. Because the
    ''' numbers have gaps, a LineN name does not indicate how many lines the report has or where
    ''' this one sits.
    ''' </summary>
    Friend WithEvents Line96 As DataDynamics.ActiveReports.Line
End Class
