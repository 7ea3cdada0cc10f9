''' <summary>
''' Drives the main window through a full calculation and checks what it produces: the values
''' written to valDt for the CGS row and the SI row, the pass/fail verdicts and print button of the
''' result window, the stop on an empty field, and the annotation that reaches the report. SetUp
''' gives each test a fresh folder, default settings, a two-rope Wire.mdb and a newly shown main
''' window, and TearDown closes it and resets valDt. Calculate answers the result window and copies
''' valDt while that window is open.
''' </summary>
<TestFixture>
Public Class CalculationTests

    Private frm As FrmMain

    <SetUp>
    Public Sub SetUp()
        NewWorkFolder()
        Global.JalvaDor.My.MySettings.Default.Reset()
        ' Fill selects index 1, so ロープB with 5.82 tf is the rope used; WriteWire stores its SI
        ' load as 5.82 × 9.80665 = 57.0747, rounded to 57.07.
        WriteWire("ロープA", 2.5D, "ロープB", 5.82D)
        frm = ShowMain()
    End Sub

    <TearDown>
    Public Sub TearDown()
        CloseMain()
    End Sub

    ''' <summary>
    ''' Row 0 holds the CGS result and row 1 the SI result; the column name goes into each failure
    ''' message so a mismatch says which value and which row.
    ''' </summary>
    Private Shared Sub AssertRows(ByVal dt As DataTable, ByVal column As String, ByVal cgs As Decimal, ByVal si As Decimal)
        Assert.That(CDec(dt.Rows(0)(column)), [Is].EqualTo(cgs), column & " (CGS)")
        Assert.That(CDec(dt.Rows(1)(column)), [Is].EqualTo(si), column & " (SI)")
    End Sub

    ' Worked out from the formulas of FrmMain.Calculation.vb for φ1 = φ2 = 30°, γ1 = γ2 = 1.80 t/m3, K' = 4.00,
    ' σc = 135 kg/cm2, h = 2.0, c = 0.5, i = 0, θ = 30, α = 0, D = 10, a = 15, B1 = 1.0, b = 15 and a
    ' rope of 5.82 tf (57.07 kN): ka = cos30 / (1 + √(2 sin30 sin30 / cos0))² = 0.30, P1 = γ1 h B1 ka,
    ' y = 0.08 h, h' = h - c + y, Ra = P1 h / 2 (2h/3 - c) / h', Kp = 3.00, x = √(1.5 Ra 2 / (γ2 Kp 3 a / 100)),
    ' p' = γ1 (c + h') B1 ka, Rb = (c + h')² p' / 6h', T = Rb / cos θ, t = ∛(24 T 1000 / (b 0.01 K')).
    <Test>
    Public Sub CalculationFillsBothRowsOfValDtAsTheFormulasGive()
        Fill(frm)
        Dim got As DataTable = Nothing
        Calculate(frm, Sub(r) got = valDt.Copy())
        Assert.That(got, [Is].Not.Null, "the result window did not open")
        AssertRows(got, "主働土圧係数 ka", 0.3D, 0.3D)
        ' SI values follow from the CGS ones times 9.80665, rounded to two places: P1 = 1.80 × 2.0
        ' × 1.0 × 0.30 = 1.08, and 1.08 × 9.80665 = 10.59.
        AssertRows(got, "主働土圧 P1", 1.08D, 10.59D)
        AssertRows(got, "yの値", 0.16D, 0.16D)
        AssertRows(got, "h'の値", 1.66D, 1.66D)
        AssertRows(got, "Raの値", 0.54D, 5.32D)
        AssertRows(got, "kpの値", 3D, 3D)
        AssertRows(got, "xの値", 0.82D, 0.82D)
        AssertRows(got, "Rbの値", 0.55D, 5.36D)
        AssertRows(got, "Tの値", 0.64D, 6.19D)
        AssertRows(got, "T'切断荷重", 5.82D, 57.07D)
        AssertRows(got, "sf1の値", 1.8D, 1.81D)
        AssertRows(got, "sf2の値", 25.57D, 26.38D)
        AssertRows(got, "sf3", 9.09D, 9.22D)
        AssertRows(got, "sf4", 3.62D, 3.67D)
        AssertRows(got, "根入れ必要深さ t", 0.29D, 0.29D)
    End Sub

    <Test>
    Public Sub AFractionalAngleIsCalculatedAsItStands()
        Fill(frm)
        ' Text is set directly, so the Leave handler that shows 30.6 as 31 in MainWindowTests
        ' never runs; ka of 0.29 instead of 0.30 shows the half degree is used as typed.
        Ctl(Of TextBox)(frm, "txtHoNaibuKaku").Text = "30.5"
        Dim got As DataTable = Nothing
        Calculate(frm, Sub(r) got = valDt.Copy())
        AssertRows(got, "主働土圧係数 ka", 0.29D, 0.29D)
    End Sub

    <Test>
    Public Sub ResultWindowGivesTheVerdictsAndPrintOnlyWhenAllPass()
        ' sf3 is 9.09 in CGS and 9.22 in SI, so 4.00 passes while 10.00 fails only the third
        ' verdict, and the print button is then expected to stay off.
        For Each anzen3 In {"4.00", "10.00"}
            Fill(frm, anzen3)
            Dim verdicts As String() = Nothing
            Dim print As Boolean
            Calculate(frm, Sub(r)
                               verdicts = {r.lblAnzen1.Text, r.lblAnzen2.Text, r.lblAnzen3.Text, r.lblAnzen4.Text}
                               print = r.btnPrint.Enabled
                           End Sub)
            If anzen3 = "4.00" Then
                Assert.That(verdicts, [Is].All.EqualTo("～      OK"))
                Assert.That(print, [Is].True)
            Else
                Assert.That(verdicts, [Is].EqualTo({"～      OK", "～      OK", "～  NOT OK", "～      OK"}))
                Assert.That(print, [Is].False)
            End If
        Next
    End Sub

    <Test>
    Public Sub AnEmptyFieldStopsTheCalculationWithTheMessage()
        Fill(frm)
        ' The closer answers the message box with OK; the test then expects focus on the emptied
        ' field and valDt left without columns.
        Ctl(Of TextBox)(frm, "txtNagasa8").Text = ""
        ' Calculate returns the disposed closer so the captions it recorded can still be read.
        Dim closer = Calculate(frm, Sub(r) Assert.Fail("the result window opened"))
        Assert.That(closer.Captions, [Is].EqualTo({"未入力項目"}))
        Assert.That(frm.ActiveControl, [Is].SameAs(Ctl(Of TextBox)(frm, "txtNagasa8")))
        Assert.That(valDt.Columns.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub TheAnnotationReachesTheReport()
        Fill(frm)
        Dim opened As New List(Of String)
        ' One closer handles the three windows in turn: the result window prints, the annotation
        ' dialog gets text and OK, and anything else, the report window here, is closed.
        Using closer As New DialogCloser()
            closer.OnDialog = Sub(f)
                                  opened.Add(f.Name)
                                  If TypeOf f Is FrmCalResult Then
                                      ' The clicks are queued with BeginInvoke so they run from
                                      ' the dialog's own message loop after the timer tick has
                                      ' returned.
                                      f.BeginInvoke(Sub()
                                                        DirectCast(f, FrmCalResult).btnPrint.PerformClick()
                                                        f.Close()
                                                    End Sub)
                                  ElseIf TypeOf f Is dlgTyuusyaku Then
                                      Dim dlg = DirectCast(f, dlgTyuusyaku)
                                      dlg.txtTyuusyaku.Text = "仮設計画図による"
                                      f.BeginInvoke(Sub() dlg.btnOK.PerformClick())
                                  Else
                                      f.Close()
                                  End If
                              End Sub
            ' Run in the main window's own message loop, as My.Application runs it.
            frm.BeginInvoke(Sub()
                                ' PerformClick returns only once the modal windows have closed;
                                ' CloseMain then closes the main form, and closing it ends
                                ' Application.Run.
                                frm.btnKeisan.PerformClick()
                                CloseMain()
                            End Sub)
            Application.Run(New ApplicationContext(frm))
        End Using
        ' The order shows the annotation dialog opens from the print button, before the report
        ' window.
        Assert.That(opened, [Is].EqualTo({"FrmCalResult", "dlgTyuusyaku", "FrmActiveReport"}))
        Assert.That(Ipbox, [Is].EqualTo("仮設計画図による"))
    End Sub

End Class
