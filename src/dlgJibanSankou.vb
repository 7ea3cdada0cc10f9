''' <summary>
''' Dialog that lists reference soil coefficients for natural ground in the unit system chosen on
''' the main form. On load it picks kgf or N labels from the main form's radio buttons. On closing,
''' by any route including the Quit button, it re-enables the owner's menu item.
''' </summary>
Public Class dlgJibanSankou

    '閉じる時イベント
    Private Sub dlgJibanSankou_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The owner must be a FrmMain, since any other owner makes this cast throw.
        DirectCast(Me.Owner, FrmMain).tsmJiyamadoshitsu.Enabled = True
    End Sub

    'ロード時イベント
    Private Sub dlgJibanSankou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If neither radio button is checked, the labels keep their designer text.
        If FrmMain.rdoKgf.Checked = True Then
            Me.lblDoshitsu.Text = "地山土の土質係数 (kg/m  )"
            Me.lblDoshitsu1.Text = "4.0 × 10         "
            Me.lblDoshitsu4.Text = "3.0 × 10         "
            Me.lblDoshitsu2.Text = "2.0 × 10         "
            Me.lblDoshitsu3.Text = "0.8 × 10         "
        ElseIf FrmMain.rdoKn.Checked = True Then
            Me.lblDoshitsu.Text = "地山土の土質係数 (N/m  )"
            ' Each N value is the kgf value times 9.80665, for example 4.0 × 9.80665 = 39.2266,
            ' which the format shows as 39.2.
            Me.lblDoshitsu1.Text = Format(39.2266, "##0.0") & " × 10         "
            Me.lblDoshitsu4.Text = Format(29.41995, "##0.0") & " × 10         "
            Me.lblDoshitsu2.Text = Format(19.6133, "##0.0") & " × 10         "
            Me.lblDoshitsu3.Text = Format(7.84532, "##0.0") & " × 10         "
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub
End Class
