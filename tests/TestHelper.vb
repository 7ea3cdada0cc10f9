' Helpers for driving the program's forms under Mono: a fresh working folder with its own
' C:/PLCData/Wire.mdb, the main window created as the program creates it (My.Forms), and a
' closer that answers the modal dialogs a test causes.
<Assembly: Apartment(Threading.ApartmentState.STA)>

Public Module TestHelper

    ''' <summary>
    ''' A fresh working folder for a test, so C:/PLCData/Wire.mdb is the test's own.
    ''' </summary>
    Public Sub NewWorkFolder()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "jalvador-test-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Environment.CurrentDirectory = folder
    End Sub

    Public Sub WriteWire(ByVal ParamArray ropes() As Object)
        Dim table As New DataTable("Wire")
        table.Columns.Add("合成種別名", GetType(String))
        table.Columns.Add("切断荷重_CGS", GetType(Decimal))
        table.Columns.Add("切断荷重_SI", GetType(Decimal))
        For i As Integer = 0 To ropes.Length - 1 Step 2
            table.Rows.Add(ropes(i), ropes(i + 1), Math.Round(CDec(ropes(i + 1)) * 9.80665D, 2))
        Next
        Directory.CreateDirectory("C:/PLCData")
        table.WriteXml("C:/PLCData/Wire.mdb", XmlWriteMode.WriteSchema)
    End Sub

    ''' <summary>
    ''' The main window as My.Application makes it: My.Forms' default instance, shown.
    ''' </summary>
    Public Function ShowMain() As FrmMain
        Global.JalvaDor.My.MyProject.Forms.FrmMain = Nothing
        Dim frm As FrmMain = Global.JalvaDor.My.MyProject.Forms.FrmMain
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Closes the main window without the exit question.
    ''' </summary>
    Public Sub CloseMain()
        Dim frm As FrmMain = Global.JalvaDor.My.MyProject.Forms.m_FrmMain
        If frm IsNot Nothing AndAlso Not frm.IsDisposed Then
            ShiyouKigenFlag = True
            frm.Close()
            frm.Dispose()
        End If
        ShiyouKigenFlag = False
        Global.JalvaDor.My.MyProject.Forms.FrmMain = Nothing
        valDt.Reset()
    End Sub

    Public Function Ctl(Of T As Control)(ByVal frm As Control, ByVal name As String) As T
        Return DirectCast(frm.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' Types text into a field and leaves it: its Leave and Validating handlers run.
    ''' </summary>
    Public Sub TypeInto(ByVal frm As Form, ByVal name As String, ByVal text As String)
        Dim box As Control = frm.Controls.Find(name, True)(0)
        box.Text = text
        Raise(box, "OnLeave", EventArgs.Empty)
        Raise(box, "OnValidating", New ComponentModel.CancelEventArgs())
    End Sub

    ''' <summary>
    ''' Raises a control's event through its protected On... method.
    ''' </summary>
    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal e As EventArgs)
        Dim m = target.GetType().GetMethod(method, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Public, Nothing, {e.GetType()}, Nothing)
        m.Invoke(target, {e})
    End Sub

End Module

''' <summary>
''' Answers every modal dialog that opens while it runs: message boxes with the answers given in
''' turn (OK when none is left), other dialogs through the action given. Captions are recorded.
''' </summary>
Public Class DialogCloser
    Implements IDisposable

    Private WithEvents timer As New Timer With {.Interval = 100}
    Private ReadOnly answers As Queue(Of DialogResult)
    Public ReadOnly Captions As New List(Of String)
    Public OnDialog As Action(Of Form)
    Private ReadOnly seen As New HashSet(Of Form)

    Public Sub New(ByVal ParamArray answers() As DialogResult)
        Me.answers = New Queue(Of DialogResult)(answers)
        timer.Start()
    End Sub

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timer.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If Not f.Visible OrElse Not f.Modal OrElse seen.Contains(f) Then Continue For
            seen.Add(f)
            Captions.Add(f.Text)
            If f.GetType().FullName.Contains("MessageBox") Then
                f.DialogResult = If(answers.Count > 0, answers.Dequeue(), DialogResult.OK)
            ElseIf OnDialog IsNot Nothing Then
                OnDialog(f)
            Else
                f.Close()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        timer.Stop()
        timer.Dispose()
    End Sub
End Class

''' <summary>
''' One input set typed into the main window, as a user fills it.
''' </summary>
Public Module Inputs

    Public Sub Fill(ByVal frm As FrmMain, Optional ByVal anzen3 As String = "4.00")
        Dim kgf As Boolean = frm.rdoKgf.Checked
        Dim texts As New Dictionary(Of String, String) From {
            {"txtTettoNo", "A-1"}, {"txtHoNaibuKaku", "30"}, {"txtHoTaniWeight", "1.80"}, {"txtChiNaibuKaku", "30"},
            {"txtChiTaniWeight", "1.80"}, {"txtChiDoshitsu", If(kgf, "4.00", "39.23")}, {"txtMageOuryoku", If(kgf, "135", "13.2")},
            {"txtNagasa1", "2.0"}, {"txtNagasa2", "0.5"}, {"txtKakuI", "0"}, {"txtKakuθ", "30"}, {"txtKakuα", "0"},
            {"txtNagasa6", "10.0"}, {"txtNagasa7", "15.0"}, {"txtNagasa8", "1.0"}, {"txtNagasa9", "15.0"},
            {"Anzenpar1", "1.00"}, {"Anzenpar2", "1.00"}, {"Anzenpar3", anzen3}, {"Anzenpar4", "1.00"}}
        For Each pair In texts
            frm.Controls.Find(pair.Key, True)(0).Text = pair.Value
        Next
        Ctl(Of ComboBox)(frm, "cmbDoshitsuKei").SelectedIndex = 1
        Ctl(Of ComboBox)(frm, "cmbZaishi").SelectedIndex = 1
        Ctl(Of ComboBox)(frm, "cmbWireSyurui").SelectedIndex = 1
    End Sub

    ''' <summary>
    ''' Presses 計算; while the result window is open, onResult sees it (valDt is still filled).
    ''' </summary>
    Public Function Calculate(ByVal frm As FrmMain, ByVal onResult As Action(Of FrmCalResult)) As DialogCloser
        Dim closer As New DialogCloser()
        closer.OnDialog = Sub(f)
                              If TypeOf f Is FrmCalResult Then onResult(DirectCast(f, FrmCalResult))
                              f.Close()
                          End Sub
        frm.btnKeisan.PerformClick()
        closer.Dispose()
        Return closer
    End Function

End Module
