' Shows a fixed table of wood allowable stress values in the unit picked by the main form's radio
' buttons, and re-enables the main form's tsmJibanSyogen menu item when the dialog closes.
Option Explicit On

Imports System

Public Class dlgMokuzaiKyoyou

    Private Sub dlgMokuzaiKyoyou_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The dialog must be shown with a FrmMain as its Owner, or this line throws.
        CType(Owner, FrmMain).tsmJibanSyogen.Enabled = True
    End Sub

    Private Sub dlgMokuzaiKyoyou_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Icon = My.Resources.icon

        ' If neither unit button is checked, the labels keep their designer text.
        If FrmMain.rdoKgf.Checked Then

            lblKyoyoudoTani.Text = "許容応力度種別 (kg/c㎡)"

            lblMageShin1.Text = "135"
            lblMageShin2.Text = "105"
            lblMageKou1.Text = "195"
            lblMageKou2.Text = "150"

            lblSenShin1.Text = "15.5"
            lblSenShin2.Text = "11.5"
            lblSenKou1.Text = "31.5"
            lblSenKou2.Text = "22.5"

            lblShiatsuShin1.Text = "25"
            lblShiatsuShin2.Text = "20"
            lblShiatsuKou1.Text = "45"
            lblShiatsuKou2.Text = "35"
        ElseIf FrmMain.rdoKn.Checked Then

            lblKyoyoudoTani.Text = "許容応力度種別 (N/m㎡)"

            ' Each N/mm² value is the kg/cm² value times 0.0980665; for example, 135 becomes
            ' 13.2389775, which the two-decimal format shows as 13.24.
            lblMageShin1.Text = Format(13.2389775D, "###0.00")
            lblMageShin2.Text = Format(10.2969825D, "###0.00")
            lblMageKou1.Text = Format(19.1229675D, "###0.00")
            lblMageKou2.Text = Format(14.709975D, "###0.00")

            lblSenShin1.Text = Format(1.52003075, "###0.00")
            lblSenShin2.Text = Format(1.12776475, "###0.00")
            lblSenKou1.Text = Format(3.08909475, "###0.00")
            lblSenKou2.Text = Format(2.20649625, "###0.00")

            lblShiatsuShin1.Text = Format(2.4516625D, "###0.00")
            lblShiatsuShin2.Text = Format(1.96133D, "###0.00")
            lblShiatsuKou1.Text = Format(4.4129925D, "###0.00")
            lblShiatsuKou2.Text = Format(3.4323275D, "###0.00")
        End If

    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        ' Closing raises FormClosing, so the menu item is re-enabled on this path too.
        Close()
    End Sub
End Class
