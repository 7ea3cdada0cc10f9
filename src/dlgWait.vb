''' <summary>
''' Shows progress while a report is built: New fixes the page total as the bar's maximum, NowCount
''' shows page / total and sets the bar to the page capped at that total, and CloseDlg closes and
''' disposes the window.
''' </summary>
Public Class dlgWait

    '全ページ数
    Private _PageMax As Integer

    Public Sub New(ByVal pageMax As Integer)
        InitializeComponent()
        _PageMax = pageMax
        pgbCount.Maximum = pageMax
    End Sub

    '表示する帳票名
    Public Property FreeText() As String
        Get
            Return lblFreeText.Text
        End Get
        Set(ByVal value As String)
            lblFreeText.Text = value & " 作成中"
        End Set
    End Property

    '作成中のページを表示
    Public Sub NowCount(ByVal page As String)
        lblCount.Text = page & " / " & _PageMax & " ページ"
        pgbCount.Value = Math.Min(CInt(page), _PageMax)
        Me.Refresh()
    End Sub

    Public Sub CloseDlg()
        Me.Close()
        Me.Dispose()
    End Sub
End Class
