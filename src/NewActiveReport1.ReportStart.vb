' Fills the text of a two-mode calculation-sheet report just before it renders. A single
' ReportStart handler reads precomputed rows of valDt and the breaking load from dt at
' intWireIndex. ModuleCommon.rdoFlag picks the unit branch, and the branch writes each equation
' fragment from formatted cell values with constant unit labels. After the branch, shared
' dimension labels, the required safety factors and a date are written the same way for both
' sheets. valDt, dt, intWireIndex, Ipbox, rdoFlag and the label constants must all be set before
' the report runs, because nothing here computes or validates them.
Option Strict Off
Option Explicit On
Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' Fills every field of the calculation sheet once, when the report starts. valDt must hold at
    ''' least two rows, because row 1 is read in both unit modes. Row 0 carries the results shown
    ''' with gravitational labels (tf, kg・cm) and row 1 those shown with SI labels. Every value is
    ''' computed before this point and only formatted here, so changing a format string changes what
    ''' is printed, never the results.
    ''' </summary>
    Private Sub NewActiveReport1_ReportStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ReportStart

        ' The Ipbox text is copied unchanged before the branch, so it is the same on both sheets.
        lblTyusyaku.Text = Ipbox

        ' True selects the gravitational sheet, filled from row 0 with CGS_TANI labels. Otherwise
        ' the SI sheet is filled, mostly from row 1 with SI_TANI labels.
        If ModuleCommon.rdoFlag = True Then

            ' ToString is used instead of a numeric format, so the tower number prints exactly as
            ' stored, with no rounding or padding.
            lblTettoNum.Text = valDt.Rows(0).Item("鉄塔No").ToString
            ' "##0" prints whole degrees, e.g. 30.4 prints as 30, and the final 0 placeholder
            ' keeps a 0 for values below 0.5.
            rptφ1.Text = String.Format("{0:##0}", valDt.Rows(0).Item("掘削土の内部摩擦角"))
            ' Two decimals here, e.g. 1.8 prints as 1.80, so a unit weight entered with one
            ' decimal still lines up with the other values.
            rptγ1.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("掘削土の単位重量"))
            ' The unit text comes from a constant and not from the row, so the label follows the
            ' branch taken, not the data.
            rptTaniγ1.Text = CGS_TANI1
            rptθ2_1.Text = String.Format("{0:##0}", valDt.Rows(0).Item("地山土の内部摩擦角"))
            rptγ2.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("地山土の単位重量"))
            rptTaniγ2.Text = CGS_TANI1
            ' This is the first CDec conversion. A null cell passed straight to String.Format
            ' prints as blank, but CDec throws on DBNull, so k', a, b, the moments and the
            ' stresses must always be filled. k' is shown divided by 1,000,000, e.g. 3500000
            ' prints as 3.50. rpt_K1 and rpt_t_Bunbo apply the same scaling, so keep all three in
            ' step.
            rptK1.Text = String.Format("{0:##0.00}", (CDec(valDt.Rows(0).Item("k'")) / 1000000.0))
            ' k' uses CGS_TANI2 here and SI_TANI3 on the other sheet, so a label change must be
            ' made in both branches.
            rptTaniK1.Text = CGS_TANI2
            ' The material name is plain text, so it is shown through ToString without formatting.
            rptZaishitsu.Text = valDt.Rows(0).Item("材質").ToString
            ' "####0" prints the allowable stress as a whole number, e.g. 1400.6 prints as 1401,
            ' unlike the two-decimal SI version.
            rpt_σ.Text = String.Format("{0:####0}", valDt.Rows(0).Item("柵抗材質の許容曲げ応力"))
            rpt_Tani_σ.Text = CGS_TANI5
            ' The wire description is written again to rptKindOfRope further down from the same
            ' column, so both places show the same text.
            rptKindOfWire.Text = valDt.Rows(0).Item("ワイヤ情報").ToString

            ' The headline formula is fixed text; only rptP1 carries numbers from the row.
            P11Shiki.Text = "P1 = γ1・h・B1・Ka "
            rpt_Tani_p1_1.Text = CGS_TANI3
            ' Each operand is rounded by its own format. The unit weight gets one decimal here
            ' while rptγ1 shows two, e.g. 1.76 appears as 1.76 above but as 1.8 in this equation.
            ' The result printed is the stored P1, so the rounded operands need not multiply out
            ' to it exactly. The same holds for every equation on the sheet.
            rptP1.Text = String.Format("{0:###0.0}", valDt.Rows(0).Item("掘削土の単位重量")) & "×" & _
                        String.Format("{0:##0.0}", valDt.Rows(0).Item("@1(h)")) & "×" & _
                        String.Format("{0:##0.0}", valDt.Rows(0).Item("@8(B1)")) & "×" & _
                        String.Format("{0:#####0.00}", valDt.Rows(0).Item("主働土圧係数 ka")) & "=" & _
                        String.Format("{0:#####0.00}", valDt.Rows(0).Item("主働土圧 P1")) & CGS_TANI3

            ' The ka fraction is split across several controls; this one holds the excavated-soil
            ' angle with a degree sign, e.g. 30 prints as "30°".
            rptkaBunShi.Text = String.Format("{0:##0}", valDt.Rows(0).Item("掘削土の内部摩擦角")) & "°"
            ' Builds the text "sinφ°×sin(φ°-i°)" from φ1 and i, e.g. φ1 = 30 and i = 10 give
            ' "sin30°×sin(30°-10°)".
            rptkaBunbo2.Text = "sin" & String.Format("{0:##0}", valDt.Rows(0).Item("掘削土の内部摩擦角")) & "°×sin(" _
                            & String.Format("{0:##0}", valDt.Rows(0).Item("掘削土の内部摩擦角")) & "°-" _
                            & String.Format("{0:##0}", valDt.Rows(0).Item("@3(i)")) & "°)"
            rptkaBunbo3.Text = "cos" & String.Format("{0:##0}", valDt.Rows(1).Item("@3(i)")) & "°"
            ' ka uses the same "#####0.00" pattern as in rptP1, so the coefficient shown alone
            ' matches the one inside the P1 equation.
            rptka.Text = String.Format("{0:#####0.00}", valDt.Rows(0).Item("主働土圧係数 ka"))
            ' "#0.00#" shows two or three decimals, so 0.125 keeps its third digit while 0.5
            ' prints as 0.50.
            rptY.Text = "φ2=" & String.Format("{0:##0.0}", valDt.Rows(0).Item("地山土の内部摩擦角")) & _
                        "°より y =" & String.Format("{0:#0.00#}", valDt.Rows(0).Item("yの式")) & _
                        "・h=" & String.Format("{0:#0.00#}", valDt.Rows(0).Item("yの式")) & _
                        "×" & String.Format("{0:##0.00}", valDt.Rows(0).Item("@1(h)")) & _
                        "=" & String.Format("{0:###0.00}", valDt.Rows(0).Item("yの値")) & METORU

            ' The h' line prints h − c + y with the stored h'の値 as result, e.g. h = 2.0, c = 0.5,
            ' y = 0.30 shows "2.0-0.5＋0.30=1.80". The result is not recomputed from the printed
            ' operands.
            rptH1shiki.Text = "h' = h - c + y =" & String.Format("{0:##0.0}", valDt.Rows(0).Item("@1(h)")) & _
                            "-" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)")) & _
                            "＋" & String.Format("{0:###0.00}", valDt.Rows(0).Item("yの値")) & _
                            "=" & String.Format("{0:#0.00}", valDt.Rows(0).Item("h'の値")) & METORU

            ' The trailing "×" leaves this expression open; the Ra result itself is printed by
            ' rptRa.
            rpt_p1_h.Text = String.Format("{0:#####0.00}", valDt.Rows(0).Item("主働土圧 P1")) & _
                            "×" & String.Format("{0:##0.0}", valDt.Rows(0).Item("@1(h)")) & "×"
            ' h and c each get one decimal here, the same pattern as in rptH1shiki.
            rpt_hHc.Text = String.Format("{0:##0.0}", valDt.Rows(0).Item("@1(h)")) & _
                            "-" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)"))

            rptH1.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("h'の値"))
            ' The gravitational Ra unit is the literal "(tf)", while the SI sheet appends
            ' SI_TANI5.
            rptRa.Text = "= " & String.Format("{0:#0.00}", valDt.Rows(0).Item("Raの値")) & "(tf)"

            ' The headline uses γ2 without a prime; the SI branch switches it to γ2'.
            XBunCng.Text = "γ2・Kp・B"
            ' a is stored in cm (see rpta_1), so this prints 3a in metres: a = 15 cm gives 0.45.
            rptB.Text = String.Format("{0:###0.00}", (CDec(valDt.Rows(0).Item("@7(a)")) / 100) * 3)
            ' α and φ2 are each written to two controls. Give both copies the same format, or the
            ' sheet will show two different roundings of one input.
            rptα.Text = String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)")) & "°"
            rptα_1.Text = String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)")) & "°"
            rptφ2.Text = String.Format("{0:##0}", valDt.Rows(0).Item("地山土の内部摩擦角"))
            rptφ2_1.Text = String.Format("{0:##0}", valDt.Rows(0).Item("地山土の内部摩擦角"))
            ' These labels print "cos" and the whole-degree α without a degree sign; only lblkp3
            ' adds a trailing "×".
            lblkp1.Text = "cos" & String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)"))
            lblkp2.Text = "cos" & String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)"))
            lblkp3.Text = "cos" & String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)")) & "×"
            ' Kp is prefixed with "=" and shown with two decimals, the same pattern used for Kp
            ' inside rptxBunbo.
            rptKp.Text = "=" & String.Format("{0:##0.00}", valDt.Rows(0).Item("kpの値"))
            ' The constants 1.5 and 2 are printed text only. The x result shown below is the
            ' stored xの値.
            rptxBunshi.Text = "1.5 ×" & String.Format("{0:#0.00}", valDt.Rows(0).Item("Raの値")) & "× 2"
            ' The denominator reads "γ2 × Kp × 3 ×". Here γ2 has one decimal although rptγ2 above
            ' shows two.
            rptxBunbo.Text = String.Format("{0:##0.0}", valDt.Rows(0).Item("地山土の単位重量")) & "×" & _
                            String.Format("{0:##0.00}", valDt.Rows(0).Item("kpの値")) & "× 3 ×"
            ' a is printed in cm with one decimal, e.g. 15 prints as 15.0, while rptB shows 3a
            ' converted to metres.
            rptxBunbo1.Text = String.Format("{0:##0.0}", valDt.Rows(0).Item("@7(a)"))
            ' The same xの値 appears twice: once as the result and once inside the closing
            ' instruction sentence in rptx_1.
            rptx.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("xの値"))
            rptx_1.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("xの値")) & "(m)以上で施工する。』"
            ' "##0" prints the end diameter as whole centimetres, e.g. 15.0 prints as 15.
            rpta_1.Text = " (末口径 a = " & String.Format("{0:##0}", valDt.Rows(0).Item("@7(a)")) & " cm )"

            ' Fixed headline for the active pressure at point E; the numbers follow in rptP1_1.
            P1Shiki.Text = "P' = γ1・(c+h')・B1・Ka　(E点の主働土圧)"

            ' Prints γ1 × (c + h') × B1 × ka with the stored p'の値 as result and the literal
            ' "(t/m)" unit, e.g. "=1.8×(0.5+1.80) ×2.0×0.33= 2.73   (t/m)".
            rptP1_1.Text = " =" & String.Format("{0:#0.0}", valDt.Rows(0).Item("掘削土の単位重量")) & "×(" & _
                           String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)")) & "+" & _
                           String.Format("{0:#0.00}", valDt.Rows(0).Item("h'の値")) & ") ×" & _
                           String.Format("{0:#0.0}", valDt.Rows(0).Item("@8(B1)")) & "×" & _
                           String.Format("{0:###0.00}", valDt.Rows(0).Item("主働土圧係数 ka")) & "= " & _
                           String.Format("{0:#0.00}", valDt.Rows(0).Item("p'の値")) & "   (t/m)"

            ' The Rb fraction is split into numerator "(c+h')", the multiplier "× p'" and
            ' denominator "6 × h'". e.g. c = 0.5, h' = 1.80, p' = 0.90 shows (0.5+1.80)×0.90 over
            ' 6 × 1.80.
            rptRbBunshi.Text = "(" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)")) & "+" & _
                               String.Format("{0:#0.00}", valDt.Rows(0).Item("h'の値")) & ")"
            rptRbBunshi_2.Text = "×" & String.Format("{0:#0.00}", valDt.Rows(0).Item("p'の値"))
            rptRbBunbo.Text = "6 × " & String.Format("{0:#0.00}", valDt.Rows(0).Item("h'の値"))
            ' The printed Rb is the stored Rbの値, followed by a literal "(tf)".
            rptRb.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("Rbの値")) & "   (tf)"

            ' The P'' fraction has numerator p' × c and denominator c + h', with the stored P''の値
            ' as result in rptP11.
            rptP11Bunshi.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("p'の値")) & "×" & _
                                String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)"))

            rptP11Bunbo.Text = String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)")) & "+" & _
                               String.Format("{0:#0.00}", valDt.Rows(0).Item("h'の値"))
            rptP11.Text = "=  " & String.Format("{0:#0.00}", valDt.Rows(0).Item("P''の値")) & "   (t/m)"

            ' The w1 numerator is p' + P''. The w1 result comes from w1の値, not from adding the
            ' printed values.
            rptw1Bunshi.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("p'の値")) & "+" & _
                               String.Format("{0:#0.00}", valDt.Rows(0).Item("P''の値"))
            rptW1.Text = "=  " & String.Format("{0:#0.00}", valDt.Rows(0).Item("w1の値")) & "   (t/m)"

            ' The M1max numerator is w1 × h'. The result below is in kg・cm here but is divided by
            ' 100000 on the SI sheet.
            rptM1maxBunshi.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("w1の値")) & "×" & _
                                   String.Format("{0:#0.00}", valDt.Rows(0).Item("h'の値"))

            ' The leading # signs do not cap the width: a larger moment still prints all of its
            ' integer digits.
            rptM1max.Text = String.Format("{0:#######0.00}", valDt.Rows(0).Item("M1maxの値")) & "   (kg・cm)"
            rptP11_1.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("P''の値"))
            rptw2.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("w2の値")) & "   (t/m)"
            ' The M2max numerator is w2 × c. In the SI branch c gets one decimal instead of two.
            rptM2maxBunshi.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("w2の値")) & "×" & _
                                  String.Format("{0:#0.00}", valDt.Rows(0).Item("@2(c)"))
            rptM2max.Text = String.Format("{0:#######0.00}", valDt.Rows(0).Item("M2maxの値")) & "   (kg・cm)"

            ' The section-modulus numerator shows π and a in cm with one decimal. Z is printed
            ' from the stored Zの値.
            rpt_Z_Bunshi.Text = "π ×" & String.Format("{0:##0.0}", valDt.Rows(0).Item("@7(a)"))
            rptz.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("Zの値"))
            ' RIPPOUSENCHI labels Z in both modes; Z itself is never scaled.
            T_Z.Text = RIPPOUSENCHI
            ' M1max and Z are repeated here as the operands of σ1 = M1max / Z, so their formats
            ' must match rptM1max and rptz.
            rptM1max_1.Text = String.Format("{0:#######0.00}", valDt.Rows(0).Item("M1maxの値"))
            rptZ_1.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("Zの値"))
            rptσ1.Text = String.Format("{0:#####0.00}", valDt.Rows(0).Item("σ1の値"))
            T_σ1.Text = CGS_TANI5
            ' The allowable stress appears four times on this sheet (rpt_σ, rptσc, rptσc_2,
            ' rpt_σc_2 and inside rpt_x_Bunshi). All copies print it as a whole number.
            rptσc.Text = String.Format("{0:#####0}", valDt.Rows(0).Item("柵抗材質の許容曲げ応力"))
            rptσ1_1.Text = String.Format("{0:#####0.00}", valDt.Rows(0).Item("σ1の値"))
            ' sf1 is printed from the stored sf1の値, not divided out from the displayed σ values.
            rptsf1.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("sf1の値"))
            rptM2max_1.Text = String.Format("{0:#######0.00}", valDt.Rows(0).Item("M2maxの値"))
            rptz_3.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("Zの値"))
            ' σ2 uses "####0.00" while σ1 uses "#####0.00"; the output is the same, because
            ' leading # signs add no padding.
            rptσ2.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("σ2の値"))
            Tani_σ2.Text = CGS_TANI5
            rptσc_2.Text = String.Format("{0:#####0}", valDt.Rows(0).Item("柵抗材質の許容曲げ応力"))
            rptσ2_1.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("σ2の値"))
            rptsf2.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("sf2の値"))
            ' These three unit labels switch together: CGS_TANI3 and CGS_TANI6 here, SI_TANI4 and
            ' SI_TANI6 on the SI sheet.
            rptTani_q.Text = CGS_TANI3
            rptTani_YokoMage.Text = CGS_TANI6
            rptTani_YokomageDoatsu.Text = CGS_TANI6
            ' The spacing numerator is allowable stress × π × D. The stress is a whole number here
            ' but stress / 100 with two decimals on the SI sheet.
            rpt_x_Bunshi.Text = String.Format("{0:#####0}", valDt.Rows(0).Item("柵抗材質の許容曲げ応力")) & "× π ×" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@6(D)"))
            ' The denominator is 4 × w1 × B1, using the same w1 format as rptW1.
            rpt_x_BunboA.Text = "4 ×" & String.Format("{0:#0.00}", valDt.Rows(0).Item("w1の値")) & "×" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@8(B1)"))

            ' The unit here is the literal "   (m)", while the SI branch appends METORU.
            rptx_2.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("x(横木の間隔)")) & "   (m)"
            ' The spacing x(横木の間隔) is stated as an upper limit (以下), whereas xの値 and t are stated
            ' as lower limits (以上). Swapping these texts would invert the construction
            ' instruction.
            rptx_3.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("x(横木の間隔)")) & "(m)　以下で施工する。』"
            ' Rb and θ are repeated here as the inputs of the wire tension T, which is printed
            ' from the stored Tの値.
            rpt_Rb_1.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("Rbの値")) & "(tf)"
            rpt_θ.Text = String.Format("{0:##0}", valDt.Rows(0).Item("@4(θ)"))
            rptRb_1.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("Rbの値"))
            rpt_θ_1.Text = String.Format("{0:##0}", valDt.Rows(0).Item("@4(θ)")) & "°"
            rpt_T.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("Tの値")) & "   (tf)"
            ' The breaking load comes from dt, not valDt, so intWireIndex must be a valid row of
            ' dt. The gravitational sheet reads the _CGS column and the SI sheet the _SI column of
            ' the same row.
            rpt_T1.Text = String.Format("{0:#0.00}", dt.Rows(intWireIndex).Item("切断荷重_CGS")) & "(tf)　)とすると"
            ' This reads the same column as rptKindOfWire above.
            rptKindOfRope.Text = valDt.Rows(0).Item("ワイヤ情報").ToString
            rpt_T1_1.Text = String.Format("{0:#0.00}", dt.Rows(intWireIndex).Item("切断荷重_CGS"))
            ' rpt_T1_1 and rpt_T_1 are the two operands of sf3; the printed sf3 is the stored
            ' value.
            rpt_T_1.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("Tの値"))
            rpt_sf3.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("sf3"))
            ' b is stored in cm and printed in metres, e.g. 20 becomes 0.20.
            rpt_b.Text = "(=" & _
            String.Format("{0:###0.00}", (CDec(valDt.Rows(0).Item("@9(b)")) / 100)) & "(m))"
            ' The text ends with "× 10", so the power of ten that undoes the division is not part
            ' of this string. The divisor must stay equal to the ones in rptK1 and rpt_t_Bunbo.
            rpt_K1.Text = "(  =" & _
            String.Format("{0:###0.00}", (CDec(valDt.Rows(0).Item("k'")) / 1000000)) & "× 10"
            rptTani_k1.Text = CGS_TANI2

            ' T is written twice (rpt_P and rptP_1) as the load used in the embedment-depth
            ' equation.
            rpt_P.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("Tの値")) & "   (tf)"
            ' The numerator text is "24 × T × 10"; the depth t printed below is the stored 根入れ必要深さ
            ' t.
            rpt_t_Bunshi.Text = "24 ×" & String.Format("{0:##0.00}", valDt.Rows(0).Item("Tの値")) & "× 10"
            ' "0.00" forces a leading zero, e.g. b = 20 prints as 0.20 and k' = 3500000 as 3.50.
            rpt_t_Bunbo.Text = String.Format("{0:0.00}", (CDec(valDt.Rows(0).Item("@9(b)")) / 100)) & "×" & String.Format("{0:0.00}", (CDec(valDt.Rows(0).Item("k'")) / 1000000)) & "× 10"
            rpt_t_3.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("根入れ必要深さ t")) & "   (m)"
            ' The depth is stated as a minimum, like xの値; rpt_t_3 shows the result and rpt_t_4 the
            ' instruction sentence.
            rpt_t_4.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("根入れ必要深さ t")) & "(m)以上で施工する。』"
            rptP_1.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("Tの値"))
            rpt_t_5.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("根入れ必要深さ t"))
            ' Mhmax is a whole number in kg・cm on this sheet. The SI sheet divides it by 100000
            ' and shows two decimals.
            rpt_Mhmax.Text = "=  " & String.Format("{0:######0}", valDt.Rows(0).Item("Mhmax")) & "   (kg・cm)"
            ' b is printed raw in cm, here with two decimals and in rpt_b_2 with one; rpt_b shows
            ' the metre conversion.
            rpt_b_1.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("@9(b)"))
            rpt_b_2.Text = String.Format("{0:##0.0}", valDt.Rows(0).Item("@9(b)"))
            rptZh.Text = String.Format("{0:###0#.00}", valDt.Rows(0).Item("zh"))
            ' zh shares the RIPPOUSENCHI label with Z.
            TaniZh.Text = RIPPOUSENCHI
            rpt_Mhmax1.Text = String.Format("{0:######0}", valDt.Rows(0).Item("Mhmax"))
            rptZh1.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("zh"))
            ' σ3, with the allowable stress and the stored sf4, completes the third stress check,
            ' in the same layout as σ1 and σ2.
            rptσ3.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("σ3"))
            Tani_σ3.Text = CGS_TANI5
            rpt_σc_2.Text = String.Format("{0:####0}", valDt.Rows(0).Item("柵抗材質の許容曲げ応力"))
            rpt_σ3.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("σ3"))
            rpt_sf4.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("sf4"))

            γ11.Text = ""
            γ21.Text = ""
            γ12.Text = ""

        Else

            ' The SI branch reads row 1 for values whose number changes with the unit system.
            lblTettoNum.Text = valDt.Rows(1).Item("鉄塔No").ToString
            ' Every angle on this sheet comes from row 1, formatted like its gravitational
            ' counterpart.
            rptφ1.Text = String.Format("{0:##0}", valDt.Rows(1).Item("掘削土の内部摩擦角"))
            ' The input unit weights come from row 0 and keep the CGS_TANI1 label even on the SI
            ' sheet. The SI equations below use γ1' and γ2' from row 1, which the footnotes define
            ' as γ × 9.81, e.g. 1.80 becomes 17.66.
            rptγ1.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("掘削土の単位重量"))
            rptTaniγ1.Text = CGS_TANI1
            rptθ2_1.Text = String.Format("{0:##0}", valDt.Rows(1).Item("地山土の内部摩擦角"))
            rptγ2.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("地山土の単位重量"))
            rptTaniγ2.Text = CGS_TANI1
            ' k' uses the same /1,000,000 scaling as on the gravitational sheet, here with the
            ' SI_TANI3 label.
            rptK1.Text = String.Format("{0:##0.00}", (CDec(valDt.Rows(1).Item("k'")) / 1000000.0))
            rptTaniK1.Text = SI_TANI3
            rptZaishitsu.Text = valDt.Rows(1).Item("材質").ToString
            ' On the SI sheet the allowable stress and σ1, σ2 and σ3 are all divided by 100, which
            ' keeps the allowable and working stresses on one scale. Change one divisor and the
            ' others must change with it. sf1 to sf4 are ratios, so they are printed undivided.
            rpt_σ.Text = String.Format("{0:###0.00}", CDec(valDt.Rows(1).Item("柵抗材質の許容曲げ応力")) / _
                                        100)
            ' SI_TANI2 labels each scaled stress on this sheet (also in T_σ1, Tani_σ2 and
            ' Tani_σ3).
            rpt_Tani_σ.Text = SI_TANI2
            rptKindOfWire.Text = valDt.Rows(1).Item("ワイヤ情報").ToString

            ' The primed γ1' in the headline matches the row-1 unit weight printed in rptP1, which
            ' the γ11 footnote defines.
            P11Shiki.Text = "P1 = γ1'・h・B1・Ka "
            rpt_Tani_p1_1.Text = SI_TANI4
            ' Row-1 unit weights get two decimals, e.g. 17.66, because one decimal would drop
            ' visible digits after the 9.81 factor.
            rptP1.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("掘削土の単位重量")) & "×" & _
                        String.Format("{0:##0.00}", valDt.Rows(1).Item("@1(h)")) & "×" & _
                        String.Format("{0:#0.00}", valDt.Rows(1).Item("@8(B1)")) & "×" & _
                        String.Format("{0:#####0.00}", valDt.Rows(1).Item("主働土圧係数 ka")) & "=" & _
                        String.Format("{0:#####0.00}", valDt.Rows(1).Item("主働土圧 P1")) & SI_TANI4

            ' The ka fraction is built exactly as on the other sheet, but from row 1.
            rptkaBunShi.Text = String.Format("{0:##0}", valDt.Rows(1).Item("掘削土の内部摩擦角")) & "°"
            rptkaBunbo2.Text = "sin" & String.Format("{0:##0}", valDt.Rows(1).Item("掘削土の内部摩擦角")) & "°×sin(" _
                            & String.Format("{0:##0}", valDt.Rows(1).Item("掘削土の内部摩擦角")) & "°-" _
                            & String.Format("{0:##0}", valDt.Rows(1).Item("@3(i)")) & "°)"
            rptkaBunbo3.Text = "cos" & String.Format("{0:##0}", valDt.Rows(1).Item("@3(i)")) & "°"
            rptka.Text = String.Format("{0:#####0.00}", valDt.Rows(1).Item("主働土圧係数 ka"))
            ' The y formula is built from row 1 with the same patterns as the other sheet.
            rptY.Text = "φ2=" & String.Format("{0:##0.0}", valDt.Rows(1).Item("地山土の内部摩擦角")) & _
                        "°より y =" & String.Format("{0:#0.00#}", valDt.Rows(1).Item("yの式")) & _
                        "・h=" & String.Format("{0:#0.00#}", valDt.Rows(1).Item("yの式")) & _
                        "×" & String.Format("{0:##0.00}", valDt.Rows(1).Item("@1(h)")) & _
                        "=" & String.Format("{0:###0.00}", valDt.Rows(1).Item("yの値")) & METORU

            ' h has two decimals here but one decimal in the gravitational version of this line.
            rptH1shiki.Text = "h' = h - c + y =" & String.Format("{0:##0.00}", valDt.Rows(1).Item("@1(h)")) & _
                            "-" & String.Format("{0:#0.0}", valDt.Rows(1).Item("@2(c)")) & _
                            "＋" & String.Format("{0:###0.00}", valDt.Rows(1).Item("yの値")) & _
                            "=" & String.Format("{0:#0.00}", valDt.Rows(1).Item("h'の値")) & METORU

            rpt_p1_h.Text = String.Format("{0:#####0.00}", valDt.Rows(1).Item("主働土圧 P1")) & _
                            "×" & String.Format("{0:##0.0}", valDt.Rows(1).Item("@1(h)")) & "×"
            rpt_hHc.Text = String.Format("{0:##0.0}", valDt.Rows(1).Item("@1(h)")) & _
                            "-" & String.Format("{0:#0.0}", valDt.Rows(1).Item("@2(c)"))

            rptH1.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("h'の値"))
            ' Ra takes its unit from SI_TANI5 instead of the literal "(tf)".
            rptRa.Text = "= " & String.Format("{0:#0.00}", valDt.Rows(1).Item("Raの値")) & SI_TANI5


            XBunCng.Text = "γ2'・Kp・B"

            ' 3a is converted from cm to metres as on the other sheet, e.g. a = 15 gives 0.45.
            rptB.Text = String.Format("{0:###0.00}", (CDec(valDt.Rows(1).Item("@7(a)")) / 100) * 3)
            rptα.Text = String.Format("{0:##0}", valDt.Rows(1).Item("@5(α)")) & "°"
            rptα_1.Text = String.Format("{0:##0}", valDt.Rows(1).Item("@5(α)")) & "°"
            rptφ2.Text = String.Format("{0:##0}", valDt.Rows(1).Item("地山土の内部摩擦角"))
            rptφ2_1.Text = String.Format("{0:##0}", valDt.Rows(1).Item("地山土の内部摩擦角"))
            lblkp1.Text = "cos" & String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)"))
            lblkp2.Text = "cos" & String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)"))
            lblkp3.Text = "cos" & String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)")) & "×"
            rptKp.Text = "=" & String.Format("{0:##0.00}", valDt.Rows(1).Item("kpの値"))
            rptxBunshi.Text = "1.5 ×" & String.Format("{0:#0.00}", valDt.Rows(1).Item("Raの値")) & "× 2"
            ' γ2' gets two decimals here, against one decimal for γ2 on the gravitational sheet.
            rptxBunbo.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("地山土の単位重量")) & "×" & _
                            String.Format("{0:##0.00}", valDt.Rows(1).Item("kpの値")) & "× 3 ×"
            rptxBunbo1.Text = String.Format("{0:##0.0}", valDt.Rows(1).Item("@7(a)"))
            rptx.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("xの値"))
            rptx_1.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("xの値")) & "(m)以上で施工する。』"
            rpta_1.Text = " (末口径 a = " & String.Format("{0:##0}", valDt.Rows(1).Item("@7(a)")) & " cm )"

            P1Shiki.Text = "P' = γ1'・(c+h')・B1・Ka　(E点の主働土圧)"

            ' p' takes the SI_TANI4 unit, the same constant used for P1, P'', w1 and w2 on this
            ' sheet.
            rptP1_1.Text = " =" & String.Format("{0:#0.00}", valDt.Rows(1).Item("掘削土の単位重量")) & "×(" & _
                           String.Format("{0:#0.0}", valDt.Rows(1).Item("@2(c)")) & "+" & _
                           String.Format("{0:#0.00}", valDt.Rows(1).Item("h'の値")) & ") ×" & _
                           String.Format("{0:#0.0}", valDt.Rows(1).Item("@8(B1)")) & "×" & _
                           String.Format("{0:###0.00}", valDt.Rows(1).Item("主働土圧係数 ka")) & "=" & _
                           String.Format("{0:#0.00}", valDt.Rows(1).Item("p'の値")) & SI_TANI4

            rptRbBunshi.Text = "(" & String.Format("{0:#0.0}", valDt.Rows(1).Item("@2(c)")) & "+" & _
                               String.Format("{0:#0.00}", valDt.Rows(1).Item("h'の値")) & ")"
            rptRbBunshi_2.Text = "×" & String.Format("{0:#0.00}", valDt.Rows(1).Item("p'の値"))
            rptRbBunbo.Text = "6 × " & String.Format("{0:#0.00}", valDt.Rows(1).Item("h'の値"))
            ' Rb is labelled with SI_TANI5, the same constant as Ra.
            rptRb.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("Rbの値")) & SI_TANI5

            rptP11Bunshi.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("p'の値")) & "×" & _
                                String.Format("{0:#0.0}", valDt.Rows(1).Item("@2(c)"))

            rptP11Bunbo.Text = String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)")) & "+" & _
                               String.Format("{0:#0.00}", valDt.Rows(1).Item("h'の値"))
            rptP11.Text = "=  " & String.Format("{0:#0.00}", valDt.Rows(1).Item("P''の値")) & SI_TANI4

            rptw1Bunshi.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("p'の値")) & "+" & _
                               String.Format("{0:#0.00}", valDt.Rows(1).Item("P''の値"))
            rptW1.Text = "=  " & String.Format("{0:#0.00}", valDt.Rows(1).Item("w1の値")) & SI_TANI4

            rptM1maxBunshi.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("w1の値")) & "×" & _
                                   String.Format("{0:#0.00}", valDt.Rows(1).Item("h'の値"))

            ' The /100000 matches the kN・m label printed with Mhmax when row 1 holds moments in
            ' N・cm, since 1 kN・m = 100,000 N・cm; for example 250000 prints as 2.50. Z and zh keep
            ' the same value and RIPPOUSENCHI label in both modes.
            rptM1max.Text = String.Format("{0:#######0.00}", (CDec(valDt.Rows(1).Item("M1maxの値")) / 100000)) & SI_TANI6
            ' P'' is repeated as a plain number for the w2 step, as on the other sheet.
            rptP11_1.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("P''の値"))
            rptw2.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("w2の値")) & SI_TANI4

            rptM2maxBunshi.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("w2の値")) & "×" & _
                                  String.Format("{0:#0.0}", valDt.Rows(1).Item("@2(c)"))
            ' M2max uses the same /100000 divisor and SI_TANI6 label as M1max.
            rptM2max.Text = String.Format("{0:#######0.00}", (CDec(valDt.Rows(1).Item("M2maxの値")) / 100000)) & SI_TANI6

            rpt_Z_Bunshi.Text = "π ×" & String.Format("{0:##0.0}", valDt.Rows(1).Item("@7(a)"))
            ' Z is printed unscaled in cm³-style units in both modes, so only the moments and
            ' stresses change scale.
            rptz.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("Zの値"))
            T_Z.Text = RIPPOUSENCHI
            ' This repeat of M1max must use the same divisor as rptM1max, or the σ1 operands would
            ' disagree with the result line.
            rptM1max_1.Text = String.Format("{0:#######0.00}", (CDec(valDt.Rows(1).Item("M1maxの値")) / 100000))
            rptZ_1.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("Zの値"))

            ' σ1 is divided by 100, e.g. 1400 prints as 14.00, on the same scale as the allowable
            ' stress beside it.
            rptσ1.Text = String.Format("{0:#####0.00}", (CDec(valDt.Rows(1).Item("σ1の値")) / 100))
            T_σ1.Text = SI_TANI2
            rptσc.Text = String.Format("{0:#####0.00}", (CDec(valDt.Rows(1).Item("柵抗材質の許容曲げ応力")) / 100))
            rptσ1_1.Text = String.Format("{0:#####0.00}", (CDec(valDt.Rows(1).Item("σ1の値")) / 100))

            ' "##0.00" and "#0.00" print the same digits, so sf1 looks identical on both sheets.
            rptsf1.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("sf1の値"))
            rptM2max_1.Text = String.Format("{0:#######0.00}", (CDec(valDt.Rows(1).Item("M2maxの値")) / 100000))

            rptz_3.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("Zの値"))
            rptσ2.Text = String.Format("{0:####0.00}", (CDec(valDt.Rows(1).Item("σ2の値")) / 100))
            Tani_σ2.Text = SI_TANI2
            rptσc_2.Text = String.Format("{0:#####0.00}", CDec(valDt.Rows(1).Item("柵抗材質の許容曲げ応力")) / 100)
            rptσ2_1.Text = String.Format("{0:####0.00}", CDec(valDt.Rows(1).Item("σ2の値")) / 100)

            rptsf2.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("sf2の値"))
            rptTani_q.Text = SI_TANI4
            rptTani_YokoMage.Text = SI_TANI6
            rptTani_YokomageDoatsu.Text = SI_TANI6

            ' The allowable stress in this numerator is scaled by 100, like every other copy on
            ' this sheet.
            rpt_x_Bunshi.Text = String.Format("{0:#####0.00}", (CDec(valDt.Rows(1).Item("柵抗材質の許容曲げ応力")) / 100)) & "× π ×" & String.Format("{0:#0.0}", valDt.Rows(1).Item("@6(D)"))
            rpt_x_BunboA.Text = "4 ×" & String.Format("{0:#0.00}", valDt.Rows(1).Item("w1の値")) & "×" & String.Format("{0:#0.0}", valDt.Rows(1).Item("@8(B1)"))

            ' The spacing unit comes from METORU here instead of a literal.
            rptx_2.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("x(横木の間隔)")) & METORU
            rptx_3.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("x(横木の間隔)")) & "(m)以下で施工する。』"
            ' Rb and T carry literal kN text here, while Ra and Rb above use SI_TANI5.
            rpt_Rb_1.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("Rbの値")) & " kN"
            rpt_θ.Text = String.Format("{0:##0}", valDt.Rows(1).Item("@4(θ)"))
            rptRb_1.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("Rbの値"))
            rpt_θ_1.Text = String.Format("{0:##0}", valDt.Rows(1).Item("@4(θ)")) & "°"
            rpt_T.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("Tの値")) & "  (kN)"
            ' Same wire row as the gravitational sheet but the _SI column, so both columns must be
            ' filled for the selected wire.
            rpt_T1.Text = String.Format("{0:#0.00}", dt.Rows(intWireIndex).Item("切断荷重_SI")) & " (kN)　)とすると"
            rptKindOfRope.Text = valDt.Rows(1).Item("ワイヤ情報").ToString
            rpt_T1_1.Text = String.Format("{0:#0.00}", dt.Rows(intWireIndex).Item("切断荷重_SI"))
            rpt_T_1.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("Tの値"))
            rpt_sf3.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("sf3"))
            ' b is converted from cm to metres exactly as on the other sheet.
            rpt_b.Text = "(=" & _
            String.Format("{0:###0.00}", (CDec(valDt.Rows(1).Item("@9(b)")) / 100)) & "(m))"
            rpt_K1.Text = "(  =" & _
            String.Format("{0:###0.00}", (CDec(valDt.Rows(1).Item("k'")) / 1000000)) & "× 10"
            rptTani_k1.Text = SI_TANI3

            rpt_P.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("Tの値")) & "   (kN)"
            rpt_t_Bunshi.Text = "24 ×" & String.Format("{0:##0.00}", valDt.Rows(1).Item("Tの値")) & "× 10"
            ' Same structure as the gravitational rpt_t_Bunbo, but from row 1; the divisors are
            ' shared with rpt_b and rpt_K1.
            rpt_t_Bunbo.Text = String.Format("{0:0.00}", (CDec(valDt.Rows(1).Item("@9(b)")) / 100)) & "×" & String.Format("{0:0.00}", (CDec(valDt.Rows(1).Item("k'")) / 1000000)) & "× 10"
            rpt_t_3.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("根入れ必要深さ t")) & "   (m)"
            rpt_t_4.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("根入れ必要深さ t")) & "(m)以上で施工する。』"
            rptP_1.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("Tの値"))
            rpt_t_5.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("根入れ必要深さ t"))

            ' Unlike the gravitational sheet's whole-number Mhmax, this prints two decimals after
            ' scaling.
            rpt_Mhmax.Text = "=  " & String.Format("{0:#####0.00}", (CDec(valDt.Rows(1).Item("Mhmax")) / 100000)) & "   (kN・m)"
            rpt_b_1.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("@9(b)"))
            rpt_b_2.Text = String.Format("{0:##0.0}", valDt.Rows(1).Item("@9(b)"))
            rptZh.Text = String.Format("{0:###0#.00}", valDt.Rows(1).Item("zh"))
            TaniZh.Text = RIPPOUSENCHI
            ' rpt_Mhmax1 must use the same divisor as rpt_Mhmax, since both show the same moment.
            rpt_Mhmax1.Text = String.Format("{0:######0.00}", (CDec(valDt.Rows(1).Item("Mhmax")) / 100000))
            rptZh1.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("zh"))
            ' σ3 and its allowable stress are both divided by 100, as for σ1 and σ2.
            rptσ3.Text = String.Format("{0:####0.00}", (CDec(valDt.Rows(1).Item("σ3")) / 100))
            Tani_σ3.Text = SI_TANI2
            rpt_σc_2.Text = String.Format("{0:####0.00}", (CDec(valDt.Rows(1).Item("柵抗材質の許容曲げ応力")) / 100))
            rpt_σ3.Text = String.Format("{0:####0.00}", (CDec(valDt.Rows(1).Item("σ3")) / 100))
            ' sf4 is a ratio and is printed without scaling.
            rpt_sf4.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("sf4"))

            ' The gravitational branch never sets these Visible flags or lblXjyou. That sheet
            ' therefore shows whatever the designer values are, so those defaults must be the
            ' gravitational state.
            lblM1Jyu.Visible = False
            ' Each jyu label is switched together with its jyou partner: the M1, M2 and Mh pairs
            ' are hidden and the σ1, σ2 and σ3 pairs are shown.
            lblM1jyou.Visible = False
            lblM2jyu.Visible = False
            lblM2jyou.Visible = False
            lblshiguma1jyu.Visible = True
            lblShiguma1Jyou.Visible = True
            lblShiguma2jyu.Visible = True
            lblShiguma2jyou.Visible = True
            ' This is the only place lblXjyou gets text on this sheet.
            lblXjyou.Text = "3"
            lblMhjyu.Visible = False
            lblMhjyou.Visible = False
            lblMhhyaku.Visible = False
            σ3jyu.Visible = True
            lblσ3jyou.Visible = True

            γ11.Text = "※　γ1' = γ1 × 9.81"
            γ21.Text = "※  γ2' = γ2 × 9.81"
            γ12.Text = "※  γ1' = γ1 × 9.81"

        End If


        ' These dimension labels read row 0 whatever rdoFlag says. They carry m, ° or SENCHI2
        ' labels, which are the same on both sheets.
        rpt_h.Text = "h=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@1(h)")) & "m"
        ' Dimensions h and c get one decimal with a literal "m", e.g. 2 prints as "h=2.0m".
        rpt_c.Text = "c=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)")) & "m"
        ' "#0" prints i as whole degrees.
        rpt_i.Text = "i=" & String.Format("{0:#0}", valDt.Rows(0).Item("@3(i)")) & "°"
        rptθ.Text = "θ=" & String.Format("{0:##0}", valDt.Rows(0).Item("@4(θ)")) & "°"
        rpt_α.Text = "α=" & String.Format("{0:##0}", valDt.Rows(0).Item("@5(α)")) & "°"
        ' b, D and a are printed in their stored cm values with the SENCHI2 label, unlike rpt_b,
        ' which converts b to metres.
        rpt_b_3.Text = "b=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@9(b)")) & SENCHI2
        rpt_D.Text = "D=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@6(D)")) & SENCHI2
        rpt_a.Text = "a=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@7(a)")) & SENCHI2
        rpt_B1.Text = "B1=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@8(B1)")) & "m"

        ' c and h are written a second time for another spot on the sheet; keep their formats
        ' identical to rpt_c and rpt_h.
        rpt_c_1.Text = "c=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@2(c)")) & "m"

        rpt_h_1.Text = "h=" & String.Format("{0:#0.0}", valDt.Rows(0).Item("@1(h)")) & "m"

        ' The required safety factors are always read from row 1, whatever rdoFlag says. Being
        ' ratios, they need no unit conversion.
        rptAnzenPar1.Text = "≧   " & String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率１")).ToString
        ' Each required factor is printed with two decimals after "≧", so it can be read against
        ' the computed sf values.
        rptAnzenPar2.Text = "≧   " & String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率２")).ToString
        rptAnzen3.Text = "≧   " & String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率３")).ToString
        rptAnzen4.Text = "≧   " & String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率４")).ToString

        ' The date text comes from DateTimeJpn and is written after all calculation fields.
        rptDateTime.Text = DateTimeJpn()


    End Sub

End Class
