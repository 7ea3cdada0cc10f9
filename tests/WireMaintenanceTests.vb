''' <summary>
''' Adds a rope through the wire maintenance dialog and follows it into the rope list and then into
''' the calculation.
''' </summary>
<TestFixture>
Public Class WireMaintenanceTests

    <SetUp>
    Public Sub SetUp()
        NewWorkFolder()
        Global.JalvaDor.My.MySettings.Default.Reset()
        WriteWire("ロープA", 2.5D, "ロープB", 5.82D)
    End Sub

    <TearDown>
    Public Sub TearDown()
        CloseMain()
    End Sub

    <Test>
    Public Sub AddedRopeIsListedAndItsBreakingLoadEntersTheCalculation()
        Dim frm As FrmMain = ShowMain()
        Using closer As New DialogCloser()
            ' The dialog is modal, so the row is added from the closer, and save and close are
            ' queued to run from the dialog's own loop.
            closer.OnDialog = Sub(f)
                                  Dim grid = DirectCast(f.Controls.Find("dgvWire", True)(0), DataGridView)
                                  ' 68.65 is 7 × 9.80665 = 68.6466 rounded to two places, matching
                                  ' how WriteWire stores SI loads.
                                  DirectCast(grid.DataSource, DataTable).Rows.Add("ロープC", 7D, 68.65D)
                                  f.BeginInvoke(Sub()
                                                    DirectCast(f.Controls.Find("btnSave", True)(0), Button).PerformClick()
                                                    f.Close()
                                                End Sub)
                              End Sub
            frm.ワイヤロープデータメンテナンスToolStripMenuItem.PerformClick()
        End Using
        Dim combo = Ctl(Of ComboBox)(frm, "cmbWireSyurui")
        Assert.That(combo.Items.Cast(Of Object).Select(Function(o) o.ToString()), [Is].EqualTo({"ロープA", "ロープB", "ロープC"}))

        Fill(frm)
        combo.SelectedIndex = 2
        Dim got As DataTable = Nothing
        Calculate(frm, Sub(r) got = valDt.Copy())
        ' Both rows carry the stored loads unchanged: 7 in CGS and 68.65 in SI.
        Assert.That(CDec(got.Rows(0)("T'切断荷重")), [Is].EqualTo(7D))
        Assert.That(CDec(got.Rows(1)("T'切断荷重")), [Is].EqualTo(68.65D))
    End Sub

End Class
