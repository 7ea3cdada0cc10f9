''' <summary>
''' Checks what the main window does at start: it lists the ropes of Wire.mdb and applies the saved
''' unit setting, and without Wire.mdb it shows one message and closes. SetUp only makes a fresh
''' folder and resets settings, so each test writes the rope file itself or leaves it out.
''' </summary>
<TestFixture>
Public Class StartTests

    <SetUp>
    Public Sub SetUp()
        NewWorkFolder()
        Global.JalvaDor.My.MySettings.Default.Reset()
    End Sub

    <TearDown>
    Public Sub TearDown()
        CloseMain()
    End Sub

    <Test>
    Public Sub MainWindowListsTheRopesAndAppliesTheSavedUnit()
        WriteWire("ロープA", 2.5D, "ロープB", 4D)
        Global.JalvaDor.My.MySettings.Default.tsmTaniTrans = True
        Dim frm As FrmMain = ShowMain()

        Dim combo = Ctl(Of ComboBox)(frm, "cmbWireSyurui")
        Assert.That(combo.Items.Cast(Of Object).Select(Function(o) o.ToString()), [Is].EqualTo({"ロープA", "ロープB"}))
        Assert.That(frm.rdoKn.Checked, [Is].True)
        Assert.That(frm.tsmTaniTrans.Text, [Is].EqualTo("CGS単位系 [ kgf ]に切替"))
        Assert.That(frm.lblTanOuryoku.Text, [Is].EqualTo("[N/mm  ]"))
    End Sub

    <Test>
    Public Sub WithoutWireMdbItClosesWithoutTheExitQuestion()
        Dim frm As FrmMain
        Using closer As New DialogCloser()
            frm = ShowMain()
            Application.DoEvents()
            Assert.That(closer.Captions, [Is].EqualTo({"ファイルなし"}))
        End Using
        ' The window is hidden after the single box, with no exit question asked.
        Assert.That(frm.Visible, [Is].False)
    End Sub

End Class
