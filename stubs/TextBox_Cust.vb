' Stand-in for the maker's text box Gslsn08.Win.Forms.TextBox_Cust, which can't be had:
' a plain TextBox with the Memo and Name2 properties that the designer sets.
Namespace Gslsn08.Win.Forms

    Public Class TextBox_Cust
        Inherits TextBox

        Public Property Memo As String

        Public Property Name2 As String

    End Class

End Namespace
