''' <summary>
''' Checks the main window's own behaviour outside the calculation: K' filled from the ground
''' choice, switching unit systems with its confirmation, clearing all inputs, the clipboard menu,
''' the reference dialogs, saving settings, and the range and format rules of input fields. Each
''' test starts from a fresh folder, default settings, a one-rope Wire.mdb and a newly shown main
''' window, and TearDown closes it without the exit question. SwitchTo and DialogCloser answer the
''' message boxes so no test blocks on a modal window.
''' </summary>
<TestFixture>
Public Class MainWindowTests

    Private frm As FrmMain

    <SetUp>
    Public Sub SetUp()
        NewWorkFolder()
        Global.JalvaDor.My.MySettings.Default.Reset()
        WriteWire("ロープA", 2.5D)
        frm = ShowMain()
    End Sub

    <TearDown>
    Public Sub TearDown()
        CloseMain()
    End Sub

    ''' <summary>
    ''' Looks the control up by name through all nested containers; a missing name throws instead of
    ''' returning an empty string.
    ''' </summary>
    Private Function Text(ByVal name As String) As String
        Return frm.Controls.Find(name, True)(0).Text
    End Function

    ''' <summary>
    ''' The closer gives the box the answer passed in, and exactly one box with the
    ''' switch-confirmation caption is expected.
    ''' </summary>
    Private Sub SwitchTo(ByVal radio As RadioButton, ByVal answer As DialogResult)
        Using closer As New DialogCloser(answer)
            radio.Checked = True
            radio.PerformClick()
            Assert.That(closer.Captions, [Is].EqualTo({"単位系の切り替え確認"}))
        End Using
    End Sub

    <Test>
    Public Sub GroundChoiceFillsKDashInEachUnitSystem()
        ' tsmSankouRendou is checked first, and the K' fill is tested with it on.
        frm.tsmSankouRendou.Checked = True
        Dim ground = Ctl(Of ComboBox)(frm, "cmbDoshitsuKei")
        ground.SelectedIndex = 1
        Assert.That(Text("txtChiDoshitsu"), [Is].EqualTo("4.00"))
        ground.SelectedIndex = 4
        Assert.That(Text("txtChiDoshitsu"), [Is].EqualTo("0.80"))
        ground.SelectedIndex = 0
        ' Index 0 empties the field instead of keeping the previous 0.80.
        Assert.That(Text("txtChiDoshitsu"), [Is].EqualTo(""))

        SwitchTo(frm.rdoKn, DialogResult.Yes)
        ground.SelectedIndex = 2
        ' After the switch, K' is filled in SI units; Fill likewise enters the CGS 4.00 as 39.23
        ' (4.00 × 9.80665 = 39.2266).
        Assert.That(Text("txtChiDoshitsu"), [Is].EqualTo("29.42"))
        ground.SelectedIndex = 3
        Assert.That(Text("txtChiDoshitsu"), [Is].EqualTo("19.61"))
    End Sub

    <Test>
    Public Sub UnitSwitchYesResetsAndRelabelsNoPutsTheRadioBack()
        Ctl(Of TextBox)(frm, "txtMageOuryoku").Text = "135"
        Ctl(Of TextBox)(frm, "txtChiDoshitsu").Text = "4.00"
        Ctl(Of TextBox)(frm, "txtNagasa1").Text = "2.0"

        ' Yes clears the unit-dependent fields (bending stress and K') but keeps lengths such as
        ' txtNagasa1; it also relabels the stress unit, flips the menu text and stores the choice
        ' in the tsmTaniTrans setting.
        SwitchTo(frm.rdoKn, DialogResult.Yes)
        Assert.That(Text("txtMageOuryoku"), [Is].EqualTo(""))
        Assert.That(Text("txtChiDoshitsu"), [Is].EqualTo(""))
        Assert.That(Text("txtNagasa1"), [Is].EqualTo("2.0"))
        Assert.That(frm.lblTanOuryoku.Text, [Is].EqualTo("[N/mm  ]"))
        Assert.That(frm.tsmTaniTrans.Text, [Is].EqualTo("CGS単位系 [ kgf ]に切替"))
        Assert.That(Global.JalvaDor.My.MySettings.Default.tsmTaniTrans, [Is].True)

        Ctl(Of TextBox)(frm, "txtMageOuryoku").Text = "13.2"
        ' No must undo the radio change, leaving kN checked, the SI value as typed and the SI
        ' label in place.
        SwitchTo(frm.rdoKgf, DialogResult.No)
        Assert.That(frm.rdoKn.Checked, [Is].True)
        Assert.That(frm.rdoKgf.Checked, [Is].False)
        Assert.That(Text("txtMageOuryoku"), [Is].EqualTo("13.2"))
        Assert.That(frm.lblTanOuryoku.Text, [Is].EqualTo("[N/mm  ]"))
    End Sub

    <Test>
    Public Sub ClearAllEmptiesTheFields()
        Ctl(Of TextBox)(frm, "txtTettoNo").Text = "A-1"
        Ctl(Of TextBox)(frm, "Anzenpar3").Text = "4.00"
        Ctl(Of ComboBox)(frm, "cmbZaishi").SelectedIndex = 3
        Ctl(Of ComboBox)(frm, "cmbWireSyurui").SelectedIndex = 0
        frm.tsmAllInputClear.PerformClick()
        Assert.That(Text("txtTettoNo"), [Is].EqualTo(""))
        Assert.That(Text("Anzenpar3"), [Is].EqualTo(""))
        ' cmbZaishi returns to index 0, while cmbWireSyurui drops to no selection at all (-1).
        Assert.That(Ctl(Of ComboBox)(frm, "cmbZaishi").SelectedIndex, [Is].EqualTo(0))
        Assert.That(Ctl(Of ComboBox)(frm, "cmbWireSyurui").SelectedIndex, [Is].EqualTo(-1))
    End Sub

    <Test>
    Public Sub CutCopyPasteGoThroughTheClipboard()
        Dim tetto = Ctl(Of TextBox)(frm, "txtTettoNo")
        Dim nagasa = Ctl(Of TextBox)(frm, "txtNagasa8")
        tetto.Text = "AB12"
        ' The menu items act on the active control's selection, so each step sets ActiveControl
        ' and selects all first; the STA apartment set in TestHelper lets the real clipboard be
        ' used.
        frm.ActiveControl = tetto
        tetto.SelectAll()
        frm.tsmStrCut.PerformClick()
        Assert.That(tetto.Text, [Is].EqualTo(""))
        Assert.That(Clipboard.GetText(), [Is].EqualTo("AB12"))

        nagasa.Text = "1.5"
        frm.ActiveControl = nagasa
        nagasa.SelectAll()
        frm.tsmStrCopy.PerformClick()
        Assert.That(Clipboard.GetText(), [Is].EqualTo("1.5"))

        frm.ActiveControl = tetto
        ' Paste puts the 1.5 copied from txtNagasa8 into the field that Cut emptied.
        frm.tsmStrPaste.PerformClick()
        Assert.That(tetto.Text, [Is].EqualTo("1.5"))
    End Sub

    <Test>
    Public Sub ReferenceDialogsShowTheirUnitsFiguresAndGiveTheMenuBack()
        ' Each tuple holds the menu item, the control to read, and the expected text in CGS and in
        ' SI; empty expectations mark the unit conversion dialog, which is driven instead of read.
        ' 135 kgf/cm² shows as 13.24 N/mm² (135 × 9.80665 / 100 = 13.239).
        Dim dialogs = {Tuple.Create(frm.tsmJibanSyogen, "lblMageShin1", "135", "13.24"),
                       Tuple.Create(frm.tsmJiyamadoshitsu, "lblDoshitsu1", "4.0 × 10         ", "39.2 × 10         "),
                       Tuple.Create(frm.tsmTaniTransCalc, "btmDo", "", "")}
        For Each unit In {0, 1}
            If unit = 1 Then SwitchTo(frm.rdoKn, DialogResult.Yes)
            For Each d In dialogs
                d.Item1.PerformClick()
                ' DoEvents lets the dialog show; PerformClick has already returned with it open,
                ' and its menu item must stay disabled until it closes.
                Application.DoEvents()
                Assert.That(d.Item1.Enabled, [Is].False)
                ' Single fails if the item opened no dialog or if more than one owned form is
                ' open.
                Dim dlg As Form = frm.OwnedForms.Single()
                If d.Item3 <> "" Then
                    Assert.That(dlg.Controls.Find(d.Item2, True)(0).Text, [Is].EqualTo(If(unit = 0, d.Item3, d.Item4)))
                Else
                    Dim conv = DirectCast(dlg, dlgUnitChange)
                    ' 10 kg·cm is 10 × 9.80665 N × 10 mm = 980.665 N·mm = 0.980665 kN·mm; the SI
                    ' pass converts that back to 10.0, with the index of cmb3 choosing the
                    ' direction.
                    conv.txtVal3.Text = If(unit = 0, "10", "0.980665")
                    conv.cmb3.SelectedIndex = unit
                    conv.btmDo.PerformClick()
                    Assert.That(conv.txtChange3.Text, [Is].EqualTo(If(unit = 0, "0.980665 [kN・mm]", "10.0 [kg・cm]")))
                End If
                dlg.Close()
                Assert.That(d.Item1.Enabled, [Is].True)
            Next
        Next
    End Sub

    <Test>
    Public Sub SavedSettingIsThereInANewSettingsInstance()
        frm.tsmSankouRendou.Checked = True
        frm.tsmAutoSaveSetting.Checked = True
        frm.tsmSaveSetting.PerformClick()
        ' A new instance reads the stored values, so this shows Save wrote them; tsmTaniTrans
        ' stays False because the unit was never switched after Reset.
        Dim fresh As New Global.JalvaDor.My.MySettings()
        Assert.That(fresh.SankouchiRendou, [Is].True)
        Assert.That(fresh.AutoSave, [Is].True)
        Assert.That(fresh.tsmTaniTrans, [Is].False)
    End Sub

    <Test>
    Public Sub DecimalFieldRefusesOutOfRangeAndFormatsInRange()
        Using closer As New DialogCloser()
            ' 9.9 is refused with one message but stays in the field; an empty entry brings no
            ' message, as the final count of one shows.
            TypeInto(frm, "txtNagasa1", "9.9")
            Assert.That(closer.Captions, [Is].EqualTo({"入力値の規定オーバー"}))
            Assert.That(Text("txtNagasa1"), [Is].EqualTo("9.9"))
            TypeInto(frm, "txtNagasa1", "2.25")
            ' Lengths show one decimal, and 2.25 comes out as 2.2; safety factors show two
            ' decimals; the angle shows whole degrees, 30.6 becoming 31.
            Assert.That(Text("txtNagasa1"), [Is].EqualTo("2.2"))
            TypeInto(frm, "txtNagasa1", "")
            TypeInto(frm, "Anzenpar1", "1.5")
            Assert.That(Text("Anzenpar1"), [Is].EqualTo("1.50"))
            TypeInto(frm, "txtHoNaibuKaku", "30.6")
            Assert.That(Text("txtHoNaibuKaku"), [Is].EqualTo("31"))
            Assert.That(closer.Captions.Count, [Is].EqualTo(1))
        End Using
    End Sub

End Class
