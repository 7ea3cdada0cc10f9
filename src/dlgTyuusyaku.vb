''' <summary>
''' Edits the Ipbox text: load fills the box from it, OK stores the edit back before showing
''' FrmActiveReport modally over this dialog and then closes, and Cancel closes leaving Ipbox
''' unchanged.
''' </summary>
Public Class dlgTyuusyaku

    'ロード時イベント
    Private Sub dlgTyuusyaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtTyuusyaku.Text = Ipbox
    End Sub

    'OK：注釈を保持して印刷プレビューを表示
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Ipbox = txtTyuusyaku.Text
        Using frm As New FrmActiveReport
            frm.ShowDialog(Me)
        End Using
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub
End Class
