' Stand-in for the maker's form helper Gslsn08.Sys.FormControl, which can't be had.
Namespace Gslsn08.Sys

    Public NotInheritable Class FormControl

        ''' <summary>
        ''' Fits the form to the working area of its screen.
        ''' </summary>
        Public Shared Sub ChangeFormSize(ByVal form As Form)
            form.Size = Screen.FromControl(form).WorkingArea.Size
        End Sub

    End Class

End Namespace
