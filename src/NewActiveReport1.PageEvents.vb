' Shows a wait dialog while report pages render: page starts open it on page one and update its
' count, and page ends close it after page five and advance m_nowPage.
Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

#Region "声定的事"

    Private Sub ActiveRpt_PageStart(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageStart
        'wait out
        '初めて事をしるす。
        If m_nowPage = 1 Then
            m_waitDlg = New dlgWait(5)
            m_waitDlg.FreeText = RPT_NAME
            m_waitDlg.Show()
        End If
        m_waitDlg.NowCount(CStr(m_nowPage))

    End Sub
    Private Sub ActiveRpt_PageEnd(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.PageEnd
        'wait out
        If m_nowPage = 5 Then
            m_waitDlg.CloseDlg()
        End If
        ' The increment comes after the page-five check, so the check sees the page that just
        ' ended.
        m_nowPage = m_nowPage + 1

    End Sub

#End Region

End Class
