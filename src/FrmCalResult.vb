''' <summary>
''' Shows the results of a four-part safety check held in the shared table valDt, where row 0 holds
''' the figures in CGS units and row 1 holds them in SI units. On load, the shared rdoFlag picks the
''' unit radio button and the matching fill routine, CGSPrint or SIPrint, which writes each figure,
''' unit suffix and pass/fail verdict into the labels. The radio buttons' click handlers rerun a
''' fill routine and store the choice back into rdoFlag. The print button opens dlgTyuusyaku and is
''' enabled only when all four sf values reach their thresholds. Closing the form resets valDt, so
''' the table must be filled again before the form is shown next time.
''' </summary>
Public Class FrmCalResult


    ''**共通定数**
    'COMMON
    Const COMMON_TANI1 As String = "(m)"

    'CGS
    Const CGS_TANI1 As String = "(kg/cm²)"
    Const CGS_TANI2 As String = "(tf)"

    'SI
    Const SI_TANI1 As String = "(N/mm²)"
    Const SI_TANI2 As String = "(kN)"

    ''' <summary>
    ''' Relation symbols placed between a computed safety factor and its threshold: the first when
    ''' the factor meets or exceeds it, the second when it falls short.
    ''' </summary>
    Const REFUGOU1 As String = "≧"
    Const REFUGOU2 As String = "<"

    ''' <summary>
    ''' Verdict texts paired with the symbols above; the fill routines draw the pass text in black
    ''' and the fail text in red.
    ''' </summary>
    Const HANDAN1 As String = "～      OK"
    Const HANDAN2 As String = "～  NOT OK"

    Private Sub FrmCalResult_FormClosing(ByVal sender As Object, _
       ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Reset drops the rows and columns of the shared table, so the Rows(0) and Rows(1) lookups
        ' in Load would fail unless the table is rebuilt before this form opens again.
        valDt.Reset()

    End Sub
    Private Sub FrmCalResult_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Starts disabled and is turned on below only when all four checks pass.
        btnPrint.Enabled = False
        ' Setting Checked from code does not raise the Click handlers, so the matching fill
        ' routine is called directly just after.
        If rdoFlag = True Then
            rdoKgf.Checked = True
        ElseIf rdoFlag = False Then
            rdoKn.Checked = True
        End If

        If rdoKgf.Checked = True Then 'cgs

            CGSPrint()
        Else
            SIPrint()
        End If

        ' Evaluated once per load, not again when the unit is switched. sf1 and sf2 come from row
        ' 0 and sf3 and sf4 from row 1, all compared with thresholds in row 0. And evaluates every
        ' operand, so each cell must hold a value CDec can convert. Example: factors 3.2, 2.0,
        ' 4.1, 3.0 against thresholds 3.0, 2.0, 3.0, 3.0 pass, because equality counts as meeting
        ' the threshold.
        If (CDec(valDt.Rows(0).Item("sf1の値")) >= CDec(valDt.Rows(0).Item("安全率１"))) And (CDec(valDt.Rows(0).Item("sf2の値")) >= CDec(valDt.Rows(0).Item("安全率２"))) And _
            (CDec(valDt.Rows(1).Item("sf3")) >= CDec(valDt.Rows(0).Item("安全率３"))) And (CDec(valDt.Rows(1).Item("sf4")) >= CDec(valDt.Rows(0).Item("安全率４"))) Then
            btnPrint.Enabled = True
        End If

    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        ' Shown modally with this form as owner, so this form stays blocked until the dialog
        ' closes.
        Dim frm As dlgTyuusyaku = New dlgTyuusyaku
        frm.ShowDialog(Me)
    End Sub


    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub

    'CGS単位系クリックイベント
    Private Sub rdoKgf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKgf.Click
        CGSPrint()
        ' Stored so that the next load of this form reselects the CGS button.
        rdoFlag = True

    End Sub

    'SI単位系クリックイベント
    Private Sub rdoKn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoKn.Click

        SIPrint()
        ' Stored so that the next load reselects the SI button.
        rdoFlag = False


    End Sub

    'CGS単位系の計算結果表示(Tip）
    Private Sub CGSPrint()

        '1番目
        lblX.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("xの値"))
        ' The same x value is shown in two labels. This routine displays figures from row 0, the
        ' CGS row, but each pass/fail comparison below takes its threshold from row 1.
        lblShiX.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("xの値"))
        lblT_X.Text = COMMON_TANI1

        ' {0:###0} rounds to a whole number, so 1400.6 shows as 1401. The two-place formats pad,
        ' so 0.5 with {0:####0.00} shows as 0.50.
        lblσc.Text = String.Format("{0:###0}", valDt.Rows(0).Item("柵抗材質の許容曲げ応力"))
        lblT_σc.Text = CGS_TANI1

        lblσ1.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("σ1の値"))
        lblT_σ1.Text = CGS_TANI1


        ' The factor is wrapped in parentheses, so 2.5 is shown as "(= 2.50 )".
        lblsf1.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(0).Item("sf1の値"))).ToString & " )"
        ' A factor exactly equal to its threshold passes and gets the ≧ symbol and the OK verdict.
        If CDec(valDt.Rows(0).Item("sf1の値")) >= CDec(valDt.Rows(1).Item("安全率１")) Then
            Fugou1.Text = REFUGOU1
            lblAnzen1.Text = HANDAN1
            lblAnzen1.ForeColor = Color.Black
        Else
            Fugou1.Text = REFUGOU2
            lblAnzen1.Text = HANDAN2
            lblAnzen1.ForeColor = Color.Red
        End If

        lblAnzenPar1.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("安全率１"))

        '２番目
        lblσ2.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("σ2の値"))
        lblT_σ2.Text = CGS_TANI1

        lblsf2.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(0).Item("sf2の値"))) & " )"
        If CDec(valDt.Rows(0).Item("sf2の値")) >= CDec(valDt.Rows(1).Item("安全率２")) Then
            Fugou2.Text = REFUGOU1
            lblAnzen2.Text = HANDAN1
            lblAnzen2.ForeColor = Color.Black
        Else
            Fugou2.Text = REFUGOU2
            lblAnzen2.Text = HANDAN2
            lblAnzen2.ForeColor = Color.Red
        End If
        lblAnzenPar2.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("安全率２"))

        '３番目 横木の設計
        lblYokogi.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("x(横木の間隔)"))
        lblT_Yokogi.Text = COMMON_TANI1
        lblYokogi2.Text = String.Format("{0:##0.00}", valDt.Rows(0).Item("x(横木の間隔)"))
        lblT_Yokogi2.Text = COMMON_TANI1

        lblTy.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("Tの値"))
        lblT_Ty.Text = CGS_TANI2
        lblWireLope.Text = valDt.Rows(0).Item("ワイヤ情報").ToString
        ' The breaking load is read from dt at the shared intWireIndex rather than from valDt, so
        ' that index must point at an existing row of dt. Format with an empty format string gives
        ' the value's general text form without fixed decimals.
        lblTy1.Text = Format(dt.Rows(intWireIndex).Item("切断荷重_CGS"), "")
        lblT_Ty1.Text = CGS_TANI2

        lblsf3.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(0).Item("sf3"))) & " )"

        If CDec(valDt.Rows(0).Item("sf3")) >= CDec(valDt.Rows(1).Item("安全率３")) Then
            Fugou3.Text = REFUGOU1
            lblAnzen3.Text = HANDAN1
            lblAnzen3.ForeColor = Color.Black
        Else
            Fugou3.Text = REFUGOU2
            lblAnzen3.Text = HANDAN2
            lblAnzen3.ForeColor = Color.Red
        End If
        lblAnzenPar3.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("安全率３"))


        '４番目
        lblHikae.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("根入れ必要深さ t"))
        lblT_Hikae.Text = COMMON_TANI1
        lblHikae1.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("根入れ必要深さ t"))
        lblT_Hikae1.Text = COMMON_TANI1

        lblσc1.Text = String.Format("{0:###0}", valDt.Rows(0).Item("柵抗材質の許容曲げ応力"))
        lblT_σc1.Text = CGS_TANI1

        lblσ3.Text = String.Format("{0:####0.00}", valDt.Rows(0).Item("σ3"))
        lblT_σ3.Text = CGS_TANI1

        lblsf4.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(0).Item("sf4"))) & " )"
        ' Each fill routine sets every label, so switching units leaves no text from the other
        ' system behind.
        If CDec(valDt.Rows(0).Item("sf4")) >= CDec(valDt.Rows(1).Item("安全率４")) Then
            Fugou4.Text = REFUGOU1
            lblAnzen4.Text = HANDAN1
            lblAnzen4.ForeColor = Color.Black
        Else
            Fugou4.Text = REFUGOU2
            lblAnzen4.Text = HANDAN2
            lblAnzen4.ForeColor = Color.Red
        End If
        lblAnzenPar4.Text = String.Format("{0:#0.00}", valDt.Rows(0).Item("安全率４"))

    End Sub

    'SI単位系の計算結果表示(Tip）
    Private Sub SIPrint()

        '1番目
        lblX.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("xの値"))
        ' SIPrint mirrors CGSPrint but reads every figure and threshold from row 1. Stresses and
        ' forces get the SI suffixes, while lengths keep the metre suffix in both systems.
        lblShiX.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("xの値"))
        lblT_X.Text = COMMON_TANI1

        lblσc.Text = String.Format("{0:###0}", valDt.Rows(1).Item("柵抗材質の許容曲げ応力"))
        lblT_σc.Text = SI_TANI1

        lblσ1.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("σ1の値"))
        lblT_σ1.Text = SI_TANI1

        lblsf1.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(1).Item("sf1の値"))) & " )"
        If CDec(valDt.Rows(1).Item("sf1の値")) >= CDec(valDt.Rows(1).Item("安全率１")) Then
            Fugou1.Text = REFUGOU1
            lblAnzen1.Text = HANDAN1
            lblAnzen1.ForeColor = Color.Black
        Else
            Fugou1.Text = REFUGOU2
            lblAnzen1.Text = HANDAN2
            lblAnzen1.ForeColor = Color.Red
        End If

        lblAnzenPar1.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率１"))

        '２番目
        lblσ2.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("σ2の値"))
        lblT_σ2.Text = SI_TANI1

        lblsf2.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(1).Item("sf2の値"))) & " )"
        If CDec(valDt.Rows(1).Item("sf2の値")) >= CDec(valDt.Rows(1).Item("安全率２")) Then
            Fugou2.Text = REFUGOU1
            lblAnzen2.Text = HANDAN1
            lblAnzen2.ForeColor = Color.Black
        Else
            Fugou2.Text = REFUGOU2
            lblAnzen2.Text = HANDAN2
            lblAnzen2.ForeColor = Color.Red
        End If
        lblAnzenPar2.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率２"))

        '３番目 横木の設計
        lblYokogi.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("x(横木の間隔)"))
        lblT_Yokogi.Text = COMMON_TANI1
        lblYokogi2.Text = String.Format("{0:##0.00}", valDt.Rows(1).Item("x(横木の間隔)"))
        lblT_Yokogi2.Text = COMMON_TANI1

        lblTy.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("Tの値"))
        lblT_Ty.Text = SI_TANI2
        lblWireLope.Text = valDt.Rows(1).Item("ワイヤ情報").ToString
        ' Uses the SI breaking-load column of the same dt row chosen by intWireIndex.
        lblTy1.Text = Format(dt.Rows(intWireIndex).Item("切断荷重_SI"), "")
        lblT_Ty1.Text = SI_TANI2

        lblsf3.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(1).Item("sf3"))).ToString & " )"

        If CDec(valDt.Rows(1).Item("sf3")) >= CDec(valDt.Rows(1).Item("安全率３")) Then
            Fugou3.Text = REFUGOU1
            lblAnzen3.Text = HANDAN1
            lblAnzen3.ForeColor = Color.Black
        Else
            Fugou3.Text = REFUGOU2
            lblAnzen3.Text = HANDAN2
            lblAnzen3.ForeColor = Color.Red
        End If
        lblAnzenPar3.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率３"))


        '４番目
        lblHikae.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("根入れ必要深さ t"))
        lblT_Hikae.Text = COMMON_TANI1
        lblHikae1.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("根入れ必要深さ t"))
        lblT_Hikae1.Text = COMMON_TANI1

        lblσc1.Text = String.Format("{0:###0}", valDt.Rows(1).Item("柵抗材質の許容曲げ応力"))
        lblT_σc1.Text = SI_TANI1

        lblσ3.Text = String.Format("{0:####0.00}", valDt.Rows(1).Item("σ3"))
        lblT_σ3.Text = SI_TANI1

        lblsf4.Text = "(= " & (String.Format("{0:####0.00}", valDt.Rows(1).Item("sf4"))).ToString & " )"
        ' Here both the compared threshold and the displayed threshold come from row 1, so the
        ' verdict always matches the number shown beside it.
        If CDec(valDt.Rows(1).Item("sf4")) >= CDec(valDt.Rows(1).Item("安全率４")) Then
            Fugou4.Text = REFUGOU1
            lblAnzen4.Text = HANDAN1
            lblAnzen4.ForeColor = Color.Black
        Else
            Fugou4.Text = REFUGOU2
            lblAnzen4.Text = HANDAN2
            lblAnzen4.ForeColor = Color.Red
        End If
        lblAnzenPar4.Text = String.Format("{0:#0.00}", valDt.Rows(1).Item("安全率４"))

    End Sub

End Class
