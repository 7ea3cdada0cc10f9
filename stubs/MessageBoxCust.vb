' Stand-in for the maker's message box Gslsn08.Win.Forms.MessageBoxCust, which can't be had:
' it shows a plain Windows Forms MessageBox and returns the user's answer.
Namespace Gslsn08.Win.Forms

    Public NotInheritable Class MessageBoxCust

        Public Shared Function Show(ByVal text As String) As DialogResult
            Return MessageBox.Show(text)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon)
        End Function

        Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
            Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
        End Function

    End Class

End Namespace
