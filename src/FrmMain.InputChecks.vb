' Checks the main form's fields when they lose focus (txtNagasa2 when it validates). Each handler
' first calls InputMojiCheck and stops if it returns False. It then calls CheckValueScope with a
' fixed or derived lower and upper bound. Only when that passes and the box is not empty is the
' text rewritten in a fixed format: a whole number, or one or two decimals after MyRoundDown. Some
' bounds come from other controls (txtNagasa1, txtHoNaibuKaku, txtChiNaibuKaku, rdoKgf), so those
' controls should be filled first, and many handlers finish by setting a paired label back to
' black.
Imports JalvaDor.ModuleCommon
Imports JalvaDor.ModuleMain
Imports Gslsn08.DB
Imports Gslsn08.Sys
Imports Gslsn08.Sys.Check
Imports Gslsn08.Sys.MathSn
Imports Gslsn08.Sys.UIKit

Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

#Region " メソッド "
    ''' <summary>
    ''' Fills the soil-type combo box, so it should run only once: Items.Add appends, and a second
    ''' call would duplicate every entry.
    ''' </summary>
    Private Sub cmdJibanset()
        '地盤種類プロパティ設定

        Me.cmbDoshitsuKei.ContextMenu = New System.Windows.Forms.ContextMenu
        ' The blank entry at index 0 lets the soil type be left unselected, which puts the four
        ' soil types at indices 1 to 4.
        With Me.cmbDoshitsuKei.Items
            .Add("")
            .Add("甲・普通の土（硬）")
            .Add("甲・普通の土（軟）")
            .Add("乙・流れ砂（土が混じらない）")
            .Add("丙・軟弱土（水分の多い粘土）")
        End With

    End Sub

#End Region

#Region "イベント関数"
    ' テキストボックス入力内容が数字かどうかチェック
    Private Sub CheckTXTtoSUUJI(ByVal str As TextBox)

        ' Tries to parse the text with any number style under the invariant culture, then only
        ' writes the result to the console. It returns nothing and leaves the text box unchanged.
        Dim val As Double
        If (Double.TryParse(str.Text, System.Globalization.NumberStyles.Any, _
            System.Globalization.NumberFormatInfo.InvariantInfo, val)) Then
            Console.WriteLine("{0}は数字です。", str.Text)
        Else
            Console.WriteLine("{0}は数字ではありません。", str.Text)
        End If

    End Sub
    '半径（内角）
    Private Sub txtHoNaibuKaku_LostFocus(sender As Object, e As System.EventArgs) Handles txtHoNaibuKaku.Leave
        '半径（内角）

        If InputMojiCheck(txtHoNaibuKaku) = False Then
            Exit Sub
        End If

        ' Accepts 0 to 50 with a fifth argument of True; angle fields elsewhere in this file pass
        ' the same form.
        If CheckValueScope(txtHoNaibuKaku, "0", "50", , True) Then
            ' The "##0" format shows the value with no decimals, so a value like 12 is shown as
            ' "12", and fractional input is rounded by the format.
            If txtHoNaibuKaku.Text <> "" Then txtHoNaibuKaku.Text = Format(CDec(txtHoNaibuKaku.Text), "##0")
        Else
            Exit Sub
        End If

    End Sub

    '半径（単位重量）
    Private Sub txtHoTaniWeight_LostFocus(sender As Object, e As System.EventArgs) Handles txtHoTaniWeight.Leave
        '半径（単位重量）

        If InputMojiCheck(txtHoTaniWeight) = False Then
            Exit Sub
        End If

        ' Accepted range is 1.00 to 3.00; after MyRoundDown at two places, "##0.00" pads the text,
        ' so "2" becomes "2.00".
        If CheckValueScope(txtHoTaniWeight, "1.00", "3.00") Then
            If txtHoTaniWeight.Text <> "" Then txtHoTaniWeight.Text = Format(MyRoundDown(txtHoTaniWeight.Text, 2), "##0.00")
        Else
            Exit Sub
        End If

    End Sub

    '地盤（内角）
    Private Sub txtChiNaibuKaku_LostFocus(sender As Object, e As System.EventArgs) Handles txtChiNaibuKaku.Leave
        '地盤（内角）

        If InputMojiCheck(txtChiNaibuKaku) = False Then
            Exit Sub
        End If

        ' Same 0 to 50 whole-number rule as txtHoNaibuKaku; txtKakuα later uses this box's text as
        ' its upper bound.
        If CheckValueScope(txtChiNaibuKaku, "0", "50", , True) Then
            If txtChiNaibuKaku.Text <> "" Then txtChiNaibuKaku.Text = Format(CDec(txtChiNaibuKaku.Text), "##0")
        Else
            Exit Sub
        End If

    End Sub
    '地盤（単位重量）
    Private Sub txtChiTaniWeight_LostFocus(sender As Object, e As System.EventArgs) Handles txtChiTaniWeight.Leave
        '地盤（単位重量）

        If InputMojiCheck(txtChiTaniWeight) = False Then
            Exit Sub
        End If

        ' Same 1.00 to 3.00, two-decimal rule as txtHoTaniWeight.
        If CheckValueScope(txtChiTaniWeight, "1.00", "3.00") Then
            If txtChiTaniWeight.Text <> "" Then txtChiTaniWeight.Text = Format(MyRoundDown(txtChiTaniWeight.Text, 2), "##0.00")
        Else
            Exit Sub
        End If
    End Sub
    '直径
    Private Sub txtNagasa1_LostFocus(sender As Object, e As System.EventArgs) Handles txtNagasa1.Leave
        ' txtNagasa1_LostFocus
        If InputMojiCheck(txtNagasa1) = False Then
            Exit Sub
        End If

        ' txtNagasa1 must lie in 0.5 to 3.0. If it fails, lbl_c keeps its colour, but lblh is
        ' still reset below.
        If CheckValueScope(txtNagasa1, "0.5", "3.0") Then

            If txtNagasa1.Text <> "" Then txtNagasa1.Text = Format(MyRoundDown(txtNagasa1.Text, 1), "##0.0")

            If txtNagasa1.Text <> "" Then
                Dim KomaExp As Decimal
                ' The upper bound for txtNagasa2 is two thirds of txtNagasa1. For example, 1.5
                ' gives 1.5 * 2 / 3 = 1.0, which is then passed through MyRoundDown at one place,
                ' so txtNagasa2 is checked against 0.1 to "1.0".
                KomaExp = CDec(txtNagasa1.Text) * 2 / 3
                KomaExp = MyRoundDown(KomaExp, 1)
                ' SDCminをさげてもよい case 実績
                If CheckValueScope(txtNagasa2, "0.1", Format(KomaExp, "##0.0")) Then


                    If txtNagasa2.Text <> "" Then txtNagasa2.Text = Format(MyRoundDown(txtNagasa2.Text, 1), "##0.0")

                Else
                    ' A failing txtNagasa2 leaves early, so neither lbl_c nor lblh is reset to
                    ' black.
                    Exit Sub
                End If
            End If

            lbl_c.ForeColor = Color.Black
        End If

        ' Reached whenever InputMojiCheck passed, unless the txtNagasa2 check above exited early.
        lblh.ForeColor = Color.Black

    End Sub
    '高さ
    Private Sub txtNagasa2_Validating(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles txtNagasa2.Validating
        ' Runs on Validating rather than Leave, so setting e.Cancel below can keep focus in
        ' txtNagasa2 when its value is out of range.
        If InputMojiCheck(txtNagasa2) = False Then
            Exit Sub
        End If

        Dim val As Double
        ' The two-thirds bound is applied only when txtNagasa1 parses as a number under the
        ' invariant culture. When it is empty or not numeric, the box is not range-checked and
        ' lbl_c is simply reset.
        If (Double.TryParse(txtNagasa1.Text, System.Globalization.NumberStyles.Any, _
            System.Globalization.NumberFormatInfo.InvariantInfo, val)) Then


            If txtNagasa1.Text <> "" Then

                Dim KomaExp As Decimal
                ' Same bound as in txtNagasa1_LostFocus, so the limit is the same whichever of the
                ' two boxes is edited last.
                KomaExp = MyRoundDown(CDec(txtNagasa1.Text) * 2 / 3, 1)
                ' SDCminをさげてもよい case 実績
                If CheckValueScope(txtNagasa2, "0.1", Format(KomaExp, "##0.0")) Then

                    If txtNagasa2.Text <> "" Then txtNagasa2.Text = Format(MyRoundDown(txtNagasa2.Text, 1), "##0.0")

                Else
                    ' Cancelling the validation keeps focus here; the early exit also leaves lbl_c
                    ' in its current colour.
                    e.Cancel = True
                    Exit Sub

                End If

                lbl_c.ForeColor = Color.Black

            End If
        Else
            '通常の処理
            lbl_c.ForeColor = Color.Black
        End If

    End Sub
    Private Sub txtKakuI_LostFocus(sender As Object, e As System.EventArgs) Handles txtKakuI.Leave

        If InputMojiCheck(txtKakuI) = False Then
            Exit Sub
        End If


        '鋼管内角
        If txtHoNaibuKaku.Text <> "" Then

            ' The upper bound is whatever txtHoNaibuKaku currently holds, so this check applies
            ' only after that box has a value. lbl_i below is reset whether or not the check
            ' passes.
            If CheckValueScope(txtKakuI, "0", txtHoNaibuKaku.Text, , True) Then
                If txtKakuI.Text <> "" Then txtKakuI.Text = Format(CDec(txtKakuI.Text), "##0")
            End If

        End If
        lbl_i.ForeColor = Color.Black

    End Sub
    Private Sub txtKakuθ_LostFocus(sender As Object, e As System.EventArgs) Handles txtKakuθ.Leave
        '端部角度
        If InputMojiCheck(txtKakuθ) = False Then
            Exit Sub
        End If


        ' Accepts 0 to 90, whole numbers only; lblθ keeps its colour when the value is rejected.
        If CheckValueScope(txtKakuθ, "0", "90", , True) Then
            If txtKakuθ.Text <> "" Then txtKakuθ.Text = Format(CDec(txtKakuθ.Text), "##0")
        Else
            Exit Sub
        End If

        lblθ.ForeColor = Color.Black

    End Sub
    Private Sub txtKakuα_LostFocus(sender As Object, e As System.EventArgs) Handles txtKakuα.Leave

        If InputMojiCheck(txtKakuα) = False Then
            Exit Sub
        End If

        '入力：地盤内角以下（度）
        If txtChiNaibuKaku.Text <> "" Then


            ' Bounded by txtChiNaibuKaku in the same way that txtKakuI is bounded by
            ' txtHoNaibuKaku.
            If CheckValueScope(txtKakuα, "0", txtChiNaibuKaku.Text, , True) Then
                If txtKakuα.Text <> "" Then txtKakuα.Text = Format(CDec(txtKakuα.Text), "##0")
            End If

        End If
        lbl_α.ForeColor = Color.Black

    End Sub
    Private Sub txtNagasa6_LostFocus(sender As Object, e As System.EventArgs) Handles txtNagasa6.Leave
        '幅，高さの小さい方

        If InputMojiCheck(txtNagasa6) = False Then
            Exit Sub
        End If


        ' Accepted range is 5.0 to 30.0, shown with one decimal; txtNagasa7 and txtNagasa9 use the
        ' same range.
        If CheckValueScope(txtNagasa6, "5.0", "30.0") Then

            If txtNagasa6.Text <> "" Then txtNagasa6.Text = Format(MyRoundDown(txtNagasa6.Text, 1), "##0.0")
        Else
            Exit Sub
        End If

        lbl_D.ForeColor = Color.Black

    End Sub
    Private Sub txtNagasa7_LostFocus(sender As Object, e As System.EventArgs) Handles txtNagasa7.Leave
        '幅，高さの大きい方

        If InputMojiCheck(txtNagasa7) = False Then
            Exit Sub
        End If


        If CheckValueScope(txtNagasa7, "5.0", "30.0") Then
            If txtNagasa7.Text <> "" Then txtNagasa7.Text = Format(MyRoundDown(txtNagasa7.Text, 1), "##0.0")
        Else
            Exit Sub
        End If

        lbl_a.ForeColor = Color.Black

    End Sub
    Private Sub txtNagasa8_LostFocus(sender As Object, e As System.EventArgs) Handles txtNagasa8.Leave
        '鋼管長さ
        If InputMojiCheck(txtNagasa8) = False Then
            Exit Sub
        End If


        ' Accepted range is 0.2 to 3.0, shown with one decimal.
        If CheckValueScope(txtNagasa8, "0.2", "3.0") Then
            If txtNagasa8.Text <> "" Then txtNagasa8.Text = Format(MyRoundDown(txtNagasa8.Text, 1), "##0.0")
        Else
            Exit Sub
        End If

        lbl_B1.ForeColor = Color.Black

    End Sub
    Private Sub txtNagasa9_LostFocus(sender As Object, e As System.EventArgs) Handles txtNagasa9.Leave
        '地中梁幅

        If InputMojiCheck(txtNagasa9) = False Then
            Exit Sub
        End If


        If CheckValueScope(txtNagasa9, "5.0", "30.0") Then
            If txtNagasa9.Text <> "" Then txtNagasa9.Text = Format(MyRoundDown(txtNagasa9.Text, 1), "##0.0")
        Else
            Exit Sub
        End If

        lbl_b.ForeColor = Color.Black

    End Sub
    Private Sub txtChiDoshitsu_LostFocus(sender As Object, e As System.EventArgs) Handles txtChiDoshitsu.Leave

        If InputMojiCheck(txtChiDoshitsu) = False Then
            Exit Sub
        End If


        ' The range depends on rdoKgf: 0.10 to 7.00 when it is checked, otherwise 1.00 to 70.00,
        ' which is ten times larger. Switching the radio button does not recheck a value already
        ' entered.
        If rdoKgf.Checked = True Then
            If CheckValueScope(txtChiDoshitsu, "0.10", "7.00") Then
                If txtChiDoshitsu.Text <> "" Then txtChiDoshitsu.Text = Format(MyRoundDown(txtChiDoshitsu.Text, 2), "##0.00")
            End If

        Else

            If CheckValueScope(txtChiDoshitsu, "1.00", "70.00") Then
                If txtChiDoshitsu.Text <> "" Then txtChiDoshitsu.Text = Format(MyRoundDown(txtChiDoshitsu.Text, 2), "##0.00")
            End If
        End If

    End Sub
    Private Sub Anzenpar1_LostFocus(sender As Object, e As System.EventArgs) Handles Anzenpar1.Leave

        If InputMojiCheck(Anzenpar1) = False Then
            Exit Sub
        End If


        ' All four Anzenpar boxes share the range 1.00 to 10.00 with two decimals.
        If CheckValueScope(Anzenpar1, "1.00", "10.00") Then
            If Anzenpar1.Text <> "" Then Anzenpar1.Text = Format(MyRoundDown(Anzenpar1.Text, 2), "##0.00")
        Else
            Exit Sub
        End If

    End Sub
    Private Sub Anzenpar2_LostFocus(sender As Object, e As System.EventArgs) Handles Anzenpar2.Leave

        If InputMojiCheck(Anzenpar2) = False Then
            Exit Sub
        End If


        If CheckValueScope(Anzenpar2, "1.00", "10.00") Then
            If Anzenpar2.Text <> "" Then Anzenpar2.Text = Format(MyRoundDown(Anzenpar2.Text, 2), "##0.00")
        Else
            Exit Sub
        End If

    End Sub
    Private Sub Anzenpar3_LostFocus(sender As Object, e As System.EventArgs) Handles Anzenpar3.Leave

        If InputMojiCheck(Anzenpar3) = False Then
            Exit Sub
        End If


        If CheckValueScope(Anzenpar3, "1.00", "10.00") Then
            If Anzenpar3.Text <> "" Then Anzenpar3.Text = Format(MyRoundDown(Anzenpar3.Text, 2), "##0.00")
        Else
            Exit Sub
        End If

    End Sub
    Private Sub Anzenpar4_LostFocus(sender As Object, e As System.EventArgs) Handles Anzenpar4.Leave

        If InputMojiCheck(Anzenpar4) = False Then
            Exit Sub
        End If


        If CheckValueScope(Anzenpar4, "1.00", "10.00") Then
            If Anzenpar4.Text <> "" Then Anzenpar4.Text = Format(MyRoundDown(Anzenpar4.Text, 2), "##0.00")
        Else
            Exit Sub
        End If

    End Sub
    Private Sub txtMageOuryoku_LostFocus(sender As Object, e As System.EventArgs) Handles txtMageOuryoku.Leave

        If InputMojiCheck(txtMageOuryoku) = False Then
            Exit Sub
        End If


        If rdoKgf.Checked = True Then
            ' With rdoKgf checked, the range is 10 to 3000 under the whole-number form, and the
            ' text is not reformatted afterwards.
            CheckValueScope(txtMageOuryoku, "10", "3000", , True)
        Else

            ' Otherwise the range is one tenth of that, 1.0 to 300.0, and the value is reformatted
            ' to one decimal.
            If CheckValueScope(txtMageOuryoku, "1.0", "300.0") Then
                If txtMageOuryoku.Text <> "" Then txtMageOuryoku.Text = Format(MyRoundDown(txtMageOuryoku.Text, 1), "##0.0")
            End If
        End If

    End Sub

#End Region

End Class
