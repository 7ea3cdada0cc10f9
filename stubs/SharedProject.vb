' Stand-in for the maker's shared library SharedProject, which can't be had.
' No Jet/Access engine runs here, so the wire-rope "database" C:/PLCData/Wire.mdb is kept as a
' DataTable XML file with its schema (columns 合成種別名, 切断荷重_CGS in tf, 切断荷重_SI in kN).
Namespace SharedProject

    Public Module FileCheck

        ''' <summary>
        ''' True when folder & file exists; otherwise tells the user which file is missing.
        ''' </summary>
        Public Function FileIsNotFound(ByVal folder As String, ByVal file As String) As Boolean
            If System.IO.File.Exists(folder & file) Then
                Return True
            End If
            MessageBox.Show(folder & file & " が見つかりません。" & Environment.NewLine & "プログラムを終了します。", _
                            "ファイルなし", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Function

    End Module

    Public Class ClsDB

        Public Const WirePath As String = "C:/PLCData/Wire.mdb"

        ''' <summary>
        ''' The wire-rope table read from C:/PLCData/Wire.mdb.
        ''' </summary>
        Public Shared Function GetDtWire() As DataTable
            Dim table As New DataTable("Wire")
            Using stream As Stream = File.OpenRead(WirePath)
                table.ReadXml(stream)
            End Using
            Return table
        End Function

    End Class

End Namespace
