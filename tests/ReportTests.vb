''' <summary>
''' Checks the printed report built from a real calculation: its five pages, its header texts and
''' values in each unit system, and the PDF written through the viewer's export tool. SetUp runs the
''' main window's calculation once, keeps a copy of valDt and sets Ipbox, the annotation the report
''' shows. rdoFlag chooses the unit system the report prints in.
''' </summary>
<TestFixture>
Public Class ReportTests

    Private calculated As DataTable

    <SetUp>
    Public Sub SetUp()
        NewWorkFolder()
        Global.JalvaDor.My.MySettings.Default.Reset()
        WriteWire("ロープA", 2.5D, "ロープB", 5.82D)
        Dim frm As FrmMain = ShowMain()
        Fill(frm)
        Calculate(frm, Sub(r) calculated = valDt.Copy())
        CloseMain()
        ' CloseMain resets valDt, so the copy taken while the result window was open is put back
        ' for the report.
        valDt = calculated.Copy()
        Ipbox = "注釈A"
    End Sub

    <TearDown>
    Public Sub TearDown()
        valDt.Reset()
    End Sub

    <Test>
    Public Sub ReportWritesTheValuesInEachUnitSystemOnFivePages()
        For Each cgs In {True, False}
            ' True prints CGS values and False SI values, for example K' as 4.00 against 39.23.
            rdoFlag = cgs
            Using rpt As New NewActiveReport1
                rpt.Run()
                Assert.That(rpt.Document.Pages.Count, [Is].EqualTo(5))
                Assert.That(rpt.lblTettoNum.Text, [Is].EqualTo("A-1"))
                Assert.That(rpt.lblTyusyaku.Text, [Is].EqualTo("注釈A"))
                Assert.That(rpt.rptφ1.Text, [Is].EqualTo("30"))
                Assert.That(rpt.rptka.Text, [Is].EqualTo("0.30"))
                If cgs Then
                    Assert.That(rpt.rptK1.Text, [Is].EqualTo("4.00"))
                    Assert.That(rpt.rpt_σ.Text, [Is].EqualTo("135"))
                    Assert.That(rpt.rptP1.Text, [Does].EndWith("=1.08(t/m)"))
                Else
                    Assert.That(rpt.rptK1.Text, [Is].EqualTo("39.23"))
                    Assert.That(rpt.rpt_σ.Text, [Is].EqualTo("13.24"))
                    Assert.That(rpt.rptP1.Text, [Does].EndWith("=10.59(kN/m)"))
                End If
            End Using
        Next
    End Sub

    <Test>
    Public Sub PdfExportToolWritesTheFileTheSaveDialogNames()
        rdoFlag = True
        Dim file As String = Path.Combine(Environment.CurrentDirectory, "sheet.pdf")
        Dim frm As New FrmActiveReport
        frm.Show()
        Application.DoEvents()
        Dim tool = frm.Viewer1.Controls.OfType(Of ToolStrip)().Single().Items.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "PDFエクスポート")
        Using closer As New DialogCloser()
            closer.OnDialog = Sub(f)
                                  ' The save dialog is found by its file-name combo box, whose
                                  ' text starts with the default report name; the full path
                                  ' replaces it, and the accept button is queued to run after the
                                  ' timer tick.
                                  Dim name = AllControls(f).OfType(Of ComboBox)().FirstOrDefault(Function(c) c.Text.StartsWith("土留めシガラ設計計算検討結果"))
                                  name.Text = file
                                  f.BeginInvoke(Sub() DirectCast(f.AcceptButton, Button).PerformClick())
                              End Sub
            tool.PerformClick()
            Assert.That(closer.Captions.Last(), [Is].EqualTo("PDF Export"))
        End Using
        frm.Dispose()
        Dim pdf As String = IO.File.ReadAllText(file, Text.Encoding.ASCII)
        Assert.That(pdf, [Does].StartWith("%PDF-"))
        ' The trailing " /" counts page objects only and leaves out "/Type /Pages", so five
        ' matches means five pages.
        Assert.That(Text.RegularExpressions.Regex.Matches(pdf, "/Type /Page /").Count, [Is].EqualTo(5))
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Flattens the control tree depth first, each control before its children.
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

End Class
