' Computes earth-pressure coefficients, member bending stresses, wire tension, embedment depth and
' their safety ratios when the calculate button or menu item is clicked, then opens FrmCalResult
' modally. Every input and result is a column of the shared table valDt, which holds two parallel
' rows: row 0 pairs with the wire table's 切断荷重_CGS load and row 1 with its 切断荷重_SI load. Each
' formula reads earlier columns of its own row, so columns must be added in the order shown. The
' kgf/kN radio choice sets how the typed values are converted with 9.80665 for the two rows.
' Besides valDt, the handler uses the wire table dt and the field intWireIndex, and sets intGyo,
' FlagCal and rdoFlag for the rest of FrmMain.
Imports JalvaDor.ModuleCommon
Imports Gslsn08.Sys

Partial Public Class FrmMain
	Inherits System.Windows.Forms.Form

#Region "イベント"

#Region "検査"
	''' <summary>
	''' 検査ボタンを押す
	''' </summary>
	Private Sub btnKeisan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles tsmCalc.Click, btnKeisan.Click
		'行番号を初期化する
		intGyo = 0

		' テキストボックスの数値がNULLチェック
		If CheckTextNULL() = False Then
			' Returns before valDt is touched when CheckTextNULL fails, so the table and flags
			' keep their previous contents.
			Exit Sub
		End If

		' Only DivideByZeroException is caught below, and only Decimal division raises it. Double
		' division by zero yields infinity or NaN instead, and any other exception, such as a
		' parse failure, leaves this handler with valDt partly built.
		Try
			'計算の値をデータテーブルに入れる
			valDt.Rows.Add()
			' Two empty rows are appended and then addressed as Rows(0) and Rows(1), so valDt must
			' start with no rows and none of the column names added here; Columns.Add throws on a
			' duplicate name.
			valDt.Rows.Add()

			'単位が「kgf」の場合の確認
			If rdoKgf.Checked Then
				' In kgf mode row 0 keeps the typed values, and row 1 gets unit weights, bending
				' stress and k' multiplied by 9.80665. The kN branch keeps the same column layout.
				valDt.Columns.Add("鉄塔No", Type.GetType("System.String"))
				valDt.Rows(0)("鉄塔No") = txtTettoNo.Text
				valDt.Rows(1)("鉄塔No") = txtTettoNo.Text
				' ▼Excel計算書で常に1行目に値が入るため、行がずれ込まないようにする　2012/12/17
				intGyo = intGyo + 1
				' ▲ここまで

				valDt.Columns.Add("掘削土の内部摩擦角", Type.GetType("System.Decimal"))
				' Friction angles are stored exactly as parsed in both rows; the radian conversion
				' further down reads the text boxes again rather than these cells.
				valDt.Rows(0)("掘削土の内部摩擦角") = Decimal.Parse(txtHoNaibuKaku.Text)
				valDt.Rows(1)("掘削土の内部摩擦角") = Decimal.Parse(txtHoNaibuKaku.Text)
				
				valDt.Columns.Add("掘削土の単位重量", Type.GetType("System.Decimal"))
				' Example: a typed unit weight of 1.8 goes to row 0 through MyRoundDown with two
				' digits, and row 1 receives 1.8 × 9.80665 = 17.65197 passed to MathSn.MyRound
				' with two digits.
				valDt.Rows(0)("掘削土の単位重量") = MyRoundDown(Decimal.Parse(Me.txtHoTaniWeight.Text), 2)
				valDt.Rows(1)("掘削土の単位重量") = MathSn.MyRound(Decimal.Parse(Me.txtHoTaniWeight.Text) * 9.80665D, 2, False, "")

				valDt.Columns.Add("地山土の内部摩擦角", Type.GetType("System.Decimal"))
				valDt.Rows(0)("地山土の内部摩擦角") = Decimal.Parse(txtChiNaibuKaku.Text)
				valDt.Rows(1)("地山土の内部摩擦角") = Decimal.Parse(txtChiNaibuKaku.Text)

				valDt.Columns.Add("地山土の単位重量", Type.GetType("System.Decimal"))
				valDt.Rows(0)("地山土の単位重量") = MyRoundDown(Decimal.Parse(Me.txtChiTaniWeight.Text), 2)
				valDt.Rows(1)("地山土の単位重量") = MathSn.MyRound(Decimal.Parse(Me.txtChiTaniWeight.Text) * 9.80665D, 2, False, "")

				valDt.Columns.Add("柵抗材質の許容曲げ応力", Type.GetType("System.Decimal"))
				valDt.Rows(0)("柵抗材質の許容曲げ応力") = MyRoundDown(Decimal.Parse(txtMageOuryoku.Text), 2)
				valDt.Rows(1)("柵抗材質の許容曲げ応力") = MathSn.MyRound(Decimal.Parse(txtMageOuryoku.Text) * 9.80665D, 2, False, "")

				valDt.Columns.Add("@1(h)", Type.GetType("System.Decimal"))
				' Lengths go through MyRoundDown with one digit and are identical in both rows;
				' the angles @3 to @5 are stored unrounded.
				valDt.Rows(0)("@1(h)") = MyRoundDown(Decimal.Parse(txtNagasa1.Text), 1)
				valDt.Rows(1)("@1(h)") = MyRoundDown(Decimal.Parse(txtNagasa1.Text), 1)

				valDt.Columns.Add("@2(c)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@2(c)") = MyRoundDown(Decimal.Parse(txtNagasa2.Text), 1)
				valDt.Rows(1)("@2(c)") = MyRoundDown(Decimal.Parse(txtNagasa2.Text), 1)

				valDt.Columns.Add("@3(i)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@3(i)") = Decimal.Parse(txtKakuI.Text)
				valDt.Rows(1)("@3(i)") = Decimal.Parse(txtKakuI.Text)

				valDt.Columns.Add("@4(θ)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@4(θ)") = Decimal.Parse(txtKakuθ.Text)
				valDt.Rows(1)("@4(θ)") = Decimal.Parse(txtKakuθ.Text)

				valDt.Columns.Add("@5(α)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@5(α)") = Decimal.Parse(txtKakuα.Text)
				valDt.Rows(1)("@5(α)") = Decimal.Parse(txtKakuα.Text)

				valDt.Columns.Add("@6(D)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@6(D)") = MyRoundDown(Decimal.Parse(txtNagasa6.Text), 1)
				valDt.Rows(1)("@6(D)") = MyRoundDown(Decimal.Parse(txtNagasa6.Text), 1)

				valDt.Columns.Add("@7(a)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@7(a)") = MyRoundDown(Decimal.Parse(txtNagasa7.Text), 1)
				valDt.Rows(1)("@7(a)") = MyRoundDown(Decimal.Parse(txtNagasa7.Text), 1)

				valDt.Columns.Add("@8(B1)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@8(B1)") = MyRoundDown(Decimal.Parse(txtNagasa8.Text), 1)
				valDt.Rows(1)("@8(B1)") = MyRoundDown(Decimal.Parse(txtNagasa8.Text), 1)

				valDt.Columns.Add("@9(b)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@9(b)") = MyRoundDown(Decimal.Parse(txtNagasa9.Text), 1)
				valDt.Rows(1)("@9(b)") = MyRoundDown(Decimal.Parse(txtNagasa9.Text), 1)


				valDt.Columns.Add("k'", Type.GetType("System.Decimal"))
				' The Double product is stored in the Decimal column. Example: 0.5 gives 500000 in
				' row 0 and 4903325 in row 1.
				valDt.Rows(0)("k'") = Decimal.Parse(txtChiDoshitsu.Text) * 1000000.0
				valDt.Rows(1)("k'") = Decimal.Parse(txtChiDoshitsu.Text) * 1000000.0 * 9.80665

				valDt.Columns.Add("材質", Type.GetType("System.String"))
				' SelectedItem is Nothing when a combo box has no selection, and ToString then
				' fails outside the caught exception type.
				valDt.Rows(0)("材質") = Me.cmbZaishi.SelectedItem.ToString
				valDt.Rows(1)("材質") = Me.cmbZaishi.SelectedItem.ToString

				valDt.Columns.Add("ワイヤ情報", Type.GetType("System.String"))
				valDt.Rows(0)("ワイヤ情報") = Me.cmbWireSyurui.SelectedItem.ToString
				valDt.Rows(1)("ワイヤ情報") = Me.cmbWireSyurui.SelectedItem.ToString

				' Only the kgf branch adds 土の種類, so a table built in kN mode has no such column.
				valDt.Columns.Add("土の種類", Type.GetType("System.String"))
				valDt.Rows(0)("土の種類") = Me.cmbDoshitsuKei.SelectedItem.ToString
				valDt.Rows(1)("土の種類") = Me.cmbDoshitsuKei.SelectedItem.ToString

				'単位が「kN」の場合の確認
			Else
				' In kN mode unit weights are converted exactly as in the kgf branch. The bending
				' stress and k' are taken as entered for row 1 and divided by 9.80665 for row 0.
				valDt.Columns.Add("鉄塔No", Type.GetType("System.String"))
				valDt.Rows(0)("鉄塔No") = txtTettoNo.Text
				valDt.Rows(1)("鉄塔No") = txtTettoNo.Text

				valDt.Columns.Add("掘削土の内部摩擦角", Type.GetType("System.Decimal"))
				valDt.Rows(0)("掘削土の内部摩擦角") = Decimal.Parse(txtHoNaibuKaku.Text)
				valDt.Rows(1)("掘削土の内部摩擦角") = Decimal.Parse(txtHoNaibuKaku.Text)

				valDt.Columns.Add("掘削土の単位重量", Type.GetType("System.Decimal"))
				valDt.Rows(0)("掘削土の単位重量") = MyRoundDown(Decimal.Parse(Me.txtHoTaniWeight.Text), 2)
				valDt.Rows(1)("掘削土の単位重量") = MathSn.MyRound(Decimal.Parse(Me.txtHoTaniWeight.Text) * 9.80665D, 2, False, "")

				valDt.Columns.Add("地山土の内部摩擦角", Type.GetType("System.Decimal"))
				valDt.Rows(0)("地山土の内部摩擦角") = Decimal.Parse(txtChiNaibuKaku.Text)
				valDt.Rows(1)("地山土の内部摩擦角") = Decimal.Parse(txtChiNaibuKaku.Text)

				valDt.Columns.Add("地山土の単位重量", Type.GetType("System.Decimal"))
				valDt.Rows(0)("地山土の単位重量") = MyRoundDown(Decimal.Parse(Me.txtChiTaniWeight.Text), 2)
				valDt.Rows(1)("地山土の単位重量") = MathSn.MyRound(Decimal.Parse(Me.txtChiTaniWeight.Text) * 9.80665D, 2, False, "")

				valDt.Columns.Add("柵抗材質の許容曲げ応力", Type.GetType("System.Decimal"))
				' The typed stress is multiplied by 100 for both rows. Example: 2.0 gives 200 in
				' row 1 and 200 / 9.80665 ≈ 20.394 for row 0, passed to MyRound with two digits.
				valDt.Rows(0)("柵抗材質の許容曲げ応力") = MathSn.MyRound((Decimal.Parse(txtMageOuryoku.Text) * 100) / 9.80665D, 2, False, "")
				valDt.Rows(1)("柵抗材質の許容曲げ応力") = MyRoundDown(Decimal.Parse(txtMageOuryoku.Text) * 100, 2)

				valDt.Columns.Add("@1(h)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@1(h)") = MyRoundDown(Decimal.Parse(txtNagasa1.Text), 1)
				valDt.Rows(1)("@1(h)") = MyRoundDown(Decimal.Parse(txtNagasa1.Text), 1)

				valDt.Columns.Add("@2(c)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@2(c)") = MyRoundDown(Decimal.Parse(txtNagasa2.Text), 1)
				valDt.Rows(1)("@2(c)") = MyRoundDown(Decimal.Parse(txtNagasa2.Text), 1)

				valDt.Columns.Add("@3(i)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@3(i)") = Decimal.Parse(txtKakuI.Text)
				valDt.Rows(1)("@3(i)") = Decimal.Parse(txtKakuI.Text)

				valDt.Columns.Add("@4(θ)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@4(θ)") = Decimal.Parse(txtKakuθ.Text)
				valDt.Rows(1)("@4(θ)") = Decimal.Parse(txtKakuθ.Text)

				valDt.Columns.Add("@5(α)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@5(α)") = Decimal.Parse(txtKakuα.Text)
				valDt.Rows(1)("@5(α)") = Decimal.Parse(txtKakuα.Text)

				valDt.Columns.Add("@6(D)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@6(D)") = MyRoundDown(Decimal.Parse(txtNagasa6.Text), 1)
				valDt.Rows(1)("@6(D)") = MyRoundDown(Decimal.Parse(txtNagasa6.Text), 1)

				valDt.Columns.Add("@7(a)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@7(a)") = MyRoundDown(Decimal.Parse(txtNagasa7.Text), 1)
				valDt.Rows(1)("@7(a)") = MyRoundDown(Decimal.Parse(txtNagasa7.Text), 1)

				' ▼Excel計算書で常に1行目に値が入るため、行がずれ込まないようにする　2012/12/17
				intGyo = intGyo + 1
				' ▲ここまで
				valDt.Columns.Add("@8(B1)", Type.GetType("System.Decimal"))
				valDt.Rows(0)("@8(B1)") = MyRoundDown(Decimal.Parse(txtNagasa8.Text), 1)
				valDt.Rows(1)("@8(B1)") = MyRoundDown(Decimal.Parse(txtNagasa8.Text), 1)

				' ▼Excel計算書で常に1行目に値が入るため、行がずれ込まないようにする　2012/12/17
				intGyo = intGyo + 1
				' ▲ここまで
				valDt.Columns.Add("@9(b)", Type.GetType("System.Decimal"))
				' After this second increment intGyo is 2 in kN mode, against 1 at the end of the
				' kgf branch.
				valDt.Rows(0)("@9(b)") = MyRoundDown(Decimal.Parse(txtNagasa9.Text), 1)
				valDt.Rows(1)("@9(b)") = MyRoundDown(Decimal.Parse(txtNagasa9.Text), 1)

				valDt.Columns.Add("k'", Type.GetType("System.Decimal"))
				' Example: 4.9 typed gives 4,900,000 in row 1 and 4,900,000 / 9.80665 ≈ 499,661 in
				' row 0.
				valDt.Rows(0)("k'") = Decimal.Parse(txtChiDoshitsu.Text) * 1000000.0 / 9.80665
				valDt.Rows(1)("k'") = Decimal.Parse(txtChiDoshitsu.Text) * 1000000.0

				valDt.Columns.Add("材質", Type.GetType("System.String"))
				valDt.Rows(0)("材質") = Me.cmbZaishi.SelectedItem.ToString
				valDt.Rows(1)("材質") = Me.cmbZaishi.SelectedItem.ToString

				valDt.Columns.Add("ワイヤ情報", Type.GetType("System.String"))
				valDt.Rows(0)("ワイヤ情報") = Me.cmbWireSyurui.SelectedItem.ToString
				valDt.Rows(1)("ワイヤ情報") = Me.cmbWireSyurui.SelectedItem.ToString

			End If

			' Both unit modes share the formulas from here on; each result is written for row 0
			' and row 1 from that row's own cells unless stated otherwise.
			Dim naibuKaku, takiNaibuKaku, ikaku, θkaku, αkaku As Double
			' Degrees become radians with pi taken as 3.14159, for example 30 becomes 0.5236.
			' The text is parsed with Decimal.Parse, the same as above.
			naibuKaku = (Decimal.Parse(txtHoNaibuKaku.Text) * 3.14159D) / 180		'掘削土の内部摩擦角(rad)
			takiNaibuKaku = (Decimal.Parse(txtChiNaibuKaku.Text) * 3.14159D) / 180  '地山土の内部摩擦角(rad)
			ikaku = (Decimal.Parse(txtKakuI.Text) * 3.14159D) / 180					'i？(rad)
			θkaku = (Decimal.Parse(txtKakuθ.Text) * 3.14159D) / 180					'θ(rad)
			αkaku = (Decimal.Parse(txtKakuα.Text) * 3.14159D) / 180					'α(rad)

			valDt.Columns.Add("主働土圧係数 ka", Type.GetType("System.Decimal"))
			' ka = cos φ / (1 + √(2 sin φ sin(φ − i) / cos i))² with φ the excavated-soil angle.
			' Example: φ 30 and i 0 give 0.8660 / (1 + √0.5)² = 0.8660 / 2.9142 ≈ 0.30. It depends
			' only on angles, so both rows match; when i exceeds φ the root's argument is negative
			' and the result is NaN.
			valDt.Rows(0)("主働土圧係数 ka") = Math.Round(Math.Cos(naibuKaku) / ((1 + (((2 * Math.Sin(naibuKaku) * Math.Sin(naibuKaku - ikaku)) / Math.Cos(ikaku)) ^ 0.5)) ^ 2), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("主働土圧係数 ka") = Math.Round(Math.Cos(naibuKaku) / ((1 + (((2 * Math.Sin(naibuKaku) * Math.Sin(naibuKaku - ikaku)) / Math.Cos(ikaku)) ^ 0.5)) ^ 2), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("主働土圧 P1", Type.GetType("System.Decimal"))
			' P1 = unit weight × h × B1 × ka in Decimal; row 1 differs from row 0 only through the
			' 9.80665 factor in its unit weight.
			valDt.Rows(0)("主働土圧 P1") = Math.Round(CDec(valDt.Rows(0)("掘削土の単位重量")) * CDec(valDt.Rows(0)("@1(h)")) * CDec(valDt.Rows(0)("@8(B1)")) * CDec(valDt.Rows(0)("主働土圧係数 ka")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("主働土圧 P1") = Math.Round(CDec(valDt.Rows(1)("掘削土の単位重量")) * CDec(valDt.Rows(1)("@1(h)")) * CDec(valDt.Rows(1)("@8(B1)")) * CDec(valDt.Rows(1)("主働土圧係数 ka")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("yの値", Type.GetType("System.Decimal"))
			' The coefficient for y follows the natural-ground angle: up to 20 gives 0.25, above
			' 20 up to 25 gives 0.16, above 25 up to 30 gives 0.08, and above 30 gives 0.035. y is
			' that coefficient × h, so an angle of 28 with h 2.0 gives y = 0.16.
			If CDec(valDt.Rows(1)("地山土の内部摩擦角")) <= 20 Then
				valDt.Columns.Add("yの式", Type.GetType("System.Decimal"))
				valDt.Rows(0)("yの式") = 0.25
				valDt.Rows(0)("yの値") = Math.Round(0.25 * CDec(valDt.Rows(0)("@1(h)")), 2, MidpointRounding.AwayFromZero)
				valDt.Rows(1)("yの値") = Math.Round(0.25 * CDec(valDt.Rows(1)("@1(h)")), 2, MidpointRounding.AwayFromZero)
			ElseIf CDec(valDt.Rows(1)("地山土の内部摩擦角")) > 20 And CDec(valDt.Rows(1)("地山土の内部摩擦角")) <= 25 Then
				valDt.Columns.Add("yの式", Type.GetType("System.Decimal"))
				valDt.Rows(0)("yの式") = 0.16
				valDt.Rows(0)("yの値") = Math.Round(0.16 * CDec(valDt.Rows(0)("@1(h)")), 2, MidpointRounding.AwayFromZero)
				valDt.Rows(1)("yの値") = Math.Round(0.16 * CDec(valDt.Rows(1)("@1(h)")), 2, MidpointRounding.AwayFromZero)
			ElseIf CDec(valDt.Rows(1)("地山土の内部摩擦角")) > 25 And CDec(valDt.Rows(1)("地山土の内部摩擦角")) <= 30 Then
				valDt.Columns.Add("yの式", Type.GetType("System.Decimal"))
				valDt.Rows(0)("yの式") = 0.08
				valDt.Rows(0)("yの値") = Math.Round(0.08 * CDec(valDt.Rows(0)("@1(h)")), 2, MidpointRounding.AwayFromZero)
				valDt.Rows(1)("yの値") = Math.Round(0.08 * CDec(valDt.Rows(1)("@1(h)")), 2, MidpointRounding.AwayFromZero)
			ElseIf CDec(valDt.Rows(1)("地山土の内部摩擦角")) > 30 Then
				valDt.Columns.Add("yの式", Type.GetType("System.Decimal"))
				valDt.Rows(0)("yの式") = 0.035
				valDt.Rows(1)("yの式") = 0.035
				valDt.Rows(0)("yの値") = Math.Round(0.035 * CDec(valDt.Rows(0)("@1(h)")), 2, MidpointRounding.AwayFromZero)
				valDt.Rows(1)("yの値") = Math.Round(0.035 * CDec(valDt.Rows(1)("@1(h)")), 2, MidpointRounding.AwayFromZero)
			End If

			valDt.Columns.Add("h'の値", Type.GetType("System.Decimal"))
			' h' = h − c + y, so h 2.0, c 0.5 and y 0.16 give 1.66. h, c and y match in both rows,
			' so h' does too. A zero h' stops the run at the Ra division with the caught
			' DivideByZeroException.
			valDt.Rows(0)("h'の値") = Math.Round(CDec(valDt.Rows(0)("@1(h)")) - CDec(valDt.Rows(0)("@2(c)")) + CDec(valDt.Rows(0)("yの値")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("h'の値") = Math.Round(CDec(valDt.Rows(1)("@1(h)")) - CDec(valDt.Rows(1)("@2(c)")) + CDec(valDt.Rows(1)("yの値")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("h1'の値", Type.GetType("System.Decimal"))
			' h1' = 2h/3 − c; with h 2.0 and c 0.5 that is 1.3333 − 0.5 ≈ 0.83.
			valDt.Rows(0)("h1'の値") = Math.Round((CDec(valDt.Rows(0)("@1(h)")) * 2 / 3) - CDec(valDt.Rows(0)("@2(c)")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("h1'の値") = Math.Round((CDec(valDt.Rows(1)("@1(h)")) * 2 / 3) - CDec(valDt.Rows(1)("@2(c)")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("Raの値", Type.GetType("System.Decimal"))
			' Ra = (P1 × h / 2) × (2h/3 − c) / h'. Writing the fraction as 2D / 3D keeps the
			' expression in Decimal, which is what lets a zero h' raise the caught exception.
			valDt.Rows(0)("Raの値") = Math.Round(((CDec(valDt.Rows(0)("主働土圧 P1")) * CDec(valDt.Rows(0)("@1(h)")) * 1) / 2) * ((2D / 3D) * CDec(valDt.Rows(0)("@1(h)")) - CDec(valDt.Rows(0)("@2(c)"))) / CDec(valDt.Rows(0)("h'の値")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("Raの値") = Math.Round(((CDec(valDt.Rows(1)("主働土圧 P1")) * CDec(valDt.Rows(1)("@1(h)")) * 1) / 2) * ((2D / 3D) * CDec(valDt.Rows(1)("@1(h)")) - CDec(valDt.Rows(1)("@2(c)"))) / CDec(valDt.Rows(1)("h'の値")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("kpの値", Type.GetType("System.Decimal"))
			' kp = cos α (cos α + √(cos²α − cos²φ)) / (cos α − √(cos²α − cos²φ)) with φ the
			' natural-ground angle. Example: α 0 and φ 30 give a root of √0.25 = 0.5, so kp = 1.5
			' / 0.5 = 3.0. An α larger than φ makes the root's argument negative and yields NaN.
			valDt.Rows(0)("kpの値") = Math.Round((Math.Cos(αkaku) * (Math.Cos(αkaku) + ((((Math.Cos(αkaku)) ^ 2) - ((Math.Cos(takiNaibuKaku)) ^ 2)) ^ 0.5))) / (Math.Cos(αkaku) - ((((Math.Cos(αkaku)) ^ 2) - ((Math.Cos(takiNaibuKaku)) ^ 2)) ^ 0.5)), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("kpの値") = Math.Round((Math.Cos(αkaku) * (Math.Cos(αkaku) + ((((Math.Cos(αkaku)) ^ 2) - ((Math.Cos(takiNaibuKaku)) ^ 2)) ^ 0.5))) / (Math.Cos(αkaku) - ((((Math.Cos(αkaku)) ^ 2) - ((Math.Cos(takiNaibuKaku)) ^ 2)) ^ 0.5)), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("xの値", Type.GetType("System.Decimal"))
			' x = √(1.5 × Ra × 2 / (γ × kp × 3 × a / 100)) with γ the natural-ground unit weight.
			' Math.Sqrt in row 0 and ^ 0.5 in row 1 agree for non-negative arguments. The 1.5
			' literal makes this Double, so a zero denominator gives infinity or NaN instead of
			' the caught exception.
			valDt.Rows(0)("xの値") = Math.Round(Math.Sqrt(1.5 * CDec(valDt.Rows(0)("Raの値")) * 2 / ((CDec(valDt.Rows(0)("地山土の単位重量")) * CDec(valDt.Rows(0)("kpの値")) * 3) * CDec(valDt.Rows(0)("@7(a)")) / 100)), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("xの値") = Math.Round((1.5 * CDec(valDt.Rows(1)("Raの値")) * 2 / ((CDec(valDt.Rows(1)("地山土の単位重量")) * CDec(valDt.Rows(1)("kpの値")) * 3) * CDec(valDt.Rows(1)("@7(a)")) / 100)) ^ 0.5, 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("p'の値", Type.GetType("System.Decimal"))
			' p' = excavated-soil unit weight × (c + h') × B1 × ka, computed in Decimal.
			valDt.Rows(0)("p'の値") = Math.Round(CDec(valDt.Rows(0)("掘削土の単位重量")) * (CDec(valDt.Rows(0)("@2(c)")) + CDec(valDt.Rows(0)("h'の値"))) * CDec(valDt.Rows(0)("@8(B1)")) * CDec(valDt.Rows(0)("主働土圧係数 ka")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("p'の値") = Math.Round(CDec(valDt.Rows(1)("掘削土の単位重量")) * (CDec(valDt.Rows(1)("@2(c)")) + CDec(valDt.Rows(1)("h'の値"))) * CDec(valDt.Rows(1)("@8(B1)")) * CDec(valDt.Rows(1)("主働土圧係数 ka")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("Rbの値", Type.GetType("System.Decimal"))
			' Rb = (c + h')² × p' / (6 h'). The ^ operator returns Double, so this expression is
			' Double even though its inputs are Decimal.
			valDt.Rows(0)("Rbの値") = Math.Round((((CDec(valDt.Rows(0)("@2(c)")) + CDec(valDt.Rows(0)("h'の値"))) ^ 2) * CDec(valDt.Rows(0)("p'の値"))) / (6 * CDec(valDt.Rows(0)("h'の値"))), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("Rbの値") = Math.Round((((CDec(valDt.Rows(1)("@2(c)")) + CDec(valDt.Rows(1)("h'の値"))) ^ 2) * CDec(valDt.Rows(1)("p'の値"))) / (6 * CDec(valDt.Rows(1)("h'の値"))), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("P''の値", Type.GetType("System.Decimal"))
			' P'' = p' × c / (c + h') in Decimal. Row 1 divides by row 0's h', which holds the
			' same value as its own.
			valDt.Rows(0)("P''の値") = Math.Round(CDec(valDt.Rows(0)("p'の値")) * CDec(valDt.Rows(0)("@2(c)")) / (CDec(valDt.Rows(0)("@2(c)")) + CDec(valDt.Rows(0)("h'の値"))), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("P''の値") = Math.Round(CDec(valDt.Rows(1)("p'の値")) * CDec(valDt.Rows(1)("@2(c)")) / (CDec(valDt.Rows(1)("@2(c)")) + CDec(valDt.Rows(0)("h'の値"))), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("w1の値", Type.GetType("System.Decimal"))
			' w1 is the mean of p' and P''. The name p''の値 differs from the added P''の値 only in
			' case, and DataColumnCollection name lookup ignores case, so both refer to the same
			' column.
			valDt.Rows(0)("w1の値") = Math.Round((CDec(valDt.Rows(0)("p'の値")) + CDec(valDt.Rows(0)("p''の値"))) / 2, 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("w1の値") = Math.Round((CDec(valDt.Rows(1)("p'の値")) + CDec(valDt.Rows(1)("p''の値"))) / 2, 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("M1maxの値", Type.GetType("System.Decimal"))
			' M1max = w1 × h'² / 8 × 100000 in Double; row 0 reads h' from row 1, which equals its
			' own. Example: w1 1.0 and h' 1.66 give 2.7556 / 8 × 100000 = 34445.
			valDt.Rows(0)("M1maxの値") = Math.Round(CDec(valDt.Rows(0)("w1の値")) * (CDec(valDt.Rows(1)("h'の値")) ^ 2) / 8 * 100000, 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("M1maxの値") = Math.Round(CDec(valDt.Rows(1)("w1の値")) * (CDec(valDt.Rows(1)("h'の値")) ^ 2) / 8 * 100000, 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("w2の値", Type.GetType("System.Decimal"))
			' w2 is half of P''; the leading 0 + leaves the value unchanged.
			valDt.Rows(0)("w2の値") = Math.Round(0 + (CDec(valDt.Rows(0)("P''の値")) / 2), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("w2の値") = Math.Round(0 + (CDec(valDt.Rows(1)("P''の値")) / 2), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("M2maxの値", Type.GetType("System.Decimal"))
			' M2max = w2 × c² / 2 × 100000, scaled by the same 100000 as M1max.
			valDt.Rows(0)("M2maxの値") = Math.Round(CDec(valDt.Rows(0)("w2の値")) * (CDec(valDt.Rows(0)("@2(c)")) ^ 2) / 2 * 100000, 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("M2maxの値") = Math.Round(CDec(valDt.Rows(1)("w2の値")) * (CDec(valDt.Rows(1)("@2(c)")) ^ 2) / 2 * 100000, 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("Zの値", Type.GetType("System.Decimal"))
			' Z = π a³ / 32, the section modulus of a solid circle of diameter a, with π as
			' 3.14159. Example: a 5.0 gives 3.14159 × 125 / 32 ≈ 12.27.
			valDt.Rows(0)("Zの値") = Math.Round(3.14159 * (CDec(valDt.Rows(0)("@7(a)")) ^ 3) / 32, 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("Zの値") = Math.Round(3.14159 * (CDec(valDt.Rows(1)("@7(a)")) ^ 3) / 32, 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("σ1の値", Type.GetType("System.Decimal"))
			' σ1 = M1max / Z in Decimal. An a of 0.3 or less rounds Z to 0.00, and that raises the
			' caught exception.
			valDt.Rows(0)("σ1の値") = Math.Round(CDec(valDt.Rows(0)("M1maxの値")) / CDec(valDt.Rows(0)("Zの値")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("σ1の値") = Math.Round(CDec(valDt.Rows(1)("M1maxの値")) / CDec(valDt.Rows(1)("Zの値")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("sf1の値", Type.GetType("System.Decimal"))
			' sf1 = allowable bending stress / σ1; a σ1 that rounded to 0.00 raises the caught
			' exception.
			valDt.Rows(0)("sf1の値") = Math.Round(CDec(valDt.Rows(0)("柵抗材質の許容曲げ応力")) / CDec(valDt.Rows(0)("σ1の値")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("sf1の値") = Math.Round(CDec(valDt.Rows(1)("柵抗材質の許容曲げ応力")) / CDec(valDt.Rows(1)("σ1の値")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("σ2の値", Type.GetType("System.Decimal"))
			' σ2 and sf2 repeat the σ1 and sf1 steps using M2max.
			valDt.Rows(0)("σ2の値") = Math.Round(CDec(valDt.Rows(0)("M2maxの値")) / CDec(valDt.Rows(0)("Zの値")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("σ2の値") = Math.Round(CDec(valDt.Rows(1)("M2maxの値")) / CDec(valDt.Rows(1)("Zの値")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("sf2の値", Type.GetType("System.Decimal"))
			valDt.Rows(0)("sf2の値") = Math.Round(CDec(valDt.Rows(0)("柵抗材質の許容曲げ応力")) / CDec(valDt.Rows(0)("σ2の値")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("sf2の値") = Math.Round(CDec(valDt.Rows(1)("柵抗材質の許容曲げ応力")) / CDec(valDt.Rows(1)("σ2の値")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("x(横木の間隔)", Type.GetType("System.Decimal"))
			' The spacing is allowable stress × π × D³ / (4 × w1 × B1² × 100000). The ^ operators
			' make this Double, so a zero w1 or B1 gives infinity instead of the caught exception.
			valDt.Rows(0)("x(横木の間隔)") = Math.Round(((CDec(valDt.Rows(0)("柵抗材質の許容曲げ応力")) * 3.14159D) * (CDec(valDt.Rows(0)("@6(D)")) ^ 3)) / ((4 * CDec(valDt.Rows(0)("w1の値"))) * (CDec(valDt.Rows(0)("@8(B1)")) ^ 2) * 100000), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("x(横木の間隔)") = Math.Round(((CDec(valDt.Rows(1)("柵抗材質の許容曲げ応力")) * 3.14159D) * (CDec(valDt.Rows(1)("@6(D)")) ^ 3)) / ((4 * CDec(valDt.Rows(1)("w1の値"))) * (CDec(valDt.Rows(1)("@8(B1)")) ^ 2) * 100000), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("Tの値", Type.GetType("System.Decimal"))
			' T = Rb / cos θ, so Rb 1.0 and θ 30 give 1.0 / 0.8660 ≈ 1.15. With π truncated, θ 90
			' leaves cos θ slightly above zero and yields a very large T rather than an error.
			valDt.Rows(0)("Tの値") = Math.Round(CDec(valDt.Rows(0)("Rbの値")) / Math.Cos(θkaku), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("Tの値") = Math.Round(CDec(valDt.Rows(1)("Rbの値")) / Math.Cos(θkaku), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("T'切断荷重", Type.GetType("System.Decimal"))
			' Breaking loads come from dt at the wire combo box's current index, CGS for row 0 and
			' SI for row 1, so dt's rows must follow the combo's item order.
			valDt.Rows(0)("T'切断荷重") = dt.Rows(cmbWireSyurui.SelectedIndex)("切断荷重_CGS")
			valDt.Rows(1)("T'切断荷重") = dt.Rows(cmbWireSyurui.SelectedIndex)("切断荷重_SI")

			valDt.Columns.Add("sf3", Type.GetType("System.Decimal"))
			' sf3 = breaking load / T, with the dt row chosen by the field intWireIndex. The
			' Decimal division raises the caught exception when T rounds to 0.00.
			valDt.Rows(0)("sf3") = Math.Round(CDec(dt.Rows(intWireIndex)("切断荷重_CGS")) / CDec(valDt.Rows(0)("Tの値")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("sf3") = Math.Round(CDec(dt.Rows(intWireIndex)("切断荷重_SI")) / CDec(valDt.Rows(1)("Tの値")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("根入れ必要深さ t", Type.GetType("System.Decimal"))
			' t = (24 × T × 1000 / (b × 0.01 × k'))^(1/3); VB's / makes 1 / 3 a Double, so this is
			' a true cube root. Example: T 1.15, b 10 and k' 500000 give 27600 / 50000 = 0.552,
			' whose cube root is about 0.82.
			valDt.Rows(0)("根入れ必要深さ t") = Math.Round((((6 * 4 * CDec(valDt.Rows(0)("Tの値"))) * 1000.0) / (CDec(valDt.Rows(0)("@9(b)")) * 0.01 * CDec(valDt.Rows(0)("k'")))) ^ (1 / 3), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("根入れ必要深さ t") = Math.Round((((6 * 4 * CDec(valDt.Rows(1)("Tの値"))) * 1000.0) / (CDec(valDt.Rows(1)("@9(b)")) * 0.01 * CDec(valDt.Rows(1)("k'")))) ^ (1 / 3), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("Mhmax", Type.GetType("System.Decimal"))
			' Mhmax = T × 1000 × 2/3 × t × 100. Example: T 1.15 and t 0.82 give 1150 × 2 / 3 ×
			' 0.82 × 100 ≈ 62866.67.
			valDt.Rows(0)("Mhmax") = Math.Round((CDec(valDt.Rows(0)("Tの値")) * 1000.0) * 2 / 3 * CDec(valDt.Rows(0)("根入れ必要深さ t")) * 100, 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("Mhmax") = Math.Round((CDec(valDt.Rows(1)("Tの値")) * 1000.0) * 2 / 3 * CDec(valDt.Rows(1)("根入れ必要深さ t")) * 100, 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("zh", Type.GetType("System.Decimal"))
			' zh = π b³ / 32, computed like Z but from b; both rows read b from row 1, where it
			' equals row 0's.
			valDt.Rows(0)("zh") = Math.Round(3.14159 * (CDec(valDt.Rows(1)("@9(b)")) ^ 3) / 32, 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("zh") = Math.Round(3.14159 * (CDec(valDt.Rows(1)("@9(b)")) ^ 3) / 32, 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("σ3", Type.GetType("System.Decimal"))
			' σ3 = Mhmax / zh in Decimal; sf4 below divides the allowable stress by it in the same
			' way as sf1.
			valDt.Rows(0)("σ3") = Math.Round(CDec(valDt.Rows(0)("Mhmax")) / CDec(valDt.Rows(0)("zh")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("σ3") = Math.Round(CDec(valDt.Rows(1)("Mhmax")) / CDec(valDt.Rows(1)("zh")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("sf4", Type.GetType("System.Decimal"))
			valDt.Rows(0)("sf4") = Math.Round(CDec(valDt.Rows(0)("柵抗材質の許容曲げ応力")) / CDec(valDt.Rows(0)("σ3")), 2, MidpointRounding.AwayFromZero)
			valDt.Rows(1)("sf4") = Math.Round(CDec(valDt.Rows(1)("柵抗材質の許容曲げ応力")) / CDec(valDt.Rows(1)("σ3")), 2, MidpointRounding.AwayFromZero)

			valDt.Columns.Add("安全率1", Type.GetType("System.Decimal"))
			' The safety factors are copied as entered with CType. It follows the current culture
			' and throws InvalidCastException on unreadable text, which this handler does not
			' catch.
			valDt.Rows(0)("安全率1") = CType(Anzenpar1.Text, Decimal)
			valDt.Rows(1)("安全率1") = CType(Anzenpar1.Text, Decimal)

			valDt.Columns.Add("安全率2", Type.GetType("System.Decimal"))
			valDt.Rows(0)("安全率2") = CType(Anzenpar2.Text, Decimal)
			valDt.Rows(1)("安全率2") = CType(Anzenpar2.Text, Decimal)

			valDt.Columns.Add("安全率3", Type.GetType("System.Decimal"))
			valDt.Rows(0)("安全率3") = CType(Anzenpar3.Text, Decimal)
			valDt.Rows(1)("安全率3") = CType(Anzenpar3.Text, Decimal)

			valDt.Columns.Add("安全率4", Type.GetType("System.Decimal"))
			valDt.Rows(0)("安全率4") = CType(Anzenpar4.Text, Decimal)
			valDt.Rows(1)("安全率4") = CType(Anzenpar4.Text, Decimal)

			'計算済
			FlagCal = True

		Catch exp As System.DivideByZeroException
			' FlagCal must be True for the report to open: it is set when the calculation
			' completes and cleared on division by zero.
			FlagCal = False
			MsgBox("0除算が発生しています。入力データを確認して下さい。", MsgBoxStyle.Exclamation)
			' Reset removes valDt's rows and columns, so the next click can add the same column
			' names again.
			valDt.Reset()
			Exit Sub
		End Try

		'保持する子フォームを全て消去する
		For Each frm As Windows.Forms.Form In OwnedForms
			' Any form owned by FrmMain is closed before the new result form is shown.
			frm.Close()
		Next

		'結果判定(レポート)表示
		If (rdoKgf.Checked) Then
			' rdoFlag records the unit choice: True for kgf, False for kN, and unchanged if
			' neither button is checked.
			rdoFlag = True
		ElseIf (rdoKn.Checked) Then
			rdoFlag = False
		End If

		'############## レポートをダイアログモードにする ####################
		'2013/08/14 追加
		If (FlagCal) Then
			' ShowDialog blocks this handler until the result form closes, and the Using block
			' then disposes it.
			Using frm As New FrmCalResult
				frm.ShowInTaskbar = False
				frm.ShowDialog()
			End Using
		End If
		'##################################################################

	End Sub
#End Region

#End Region


End Class
