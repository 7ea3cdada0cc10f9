' Keeps public module-level state for wire rope data, calculation results and the unit choice,
' plus two helpers that check text-box input and warn the user through MessageBoxCust dialogs.
Imports Gslsn08.Win.Forms

''' <summary>
''' 共通変数・共通処理
''' </summary>
Module ModuleCommon

#Region "共通変数"
    '計算結果(列は計算時に追加、FrmCalResult終了時にリセット)
    Public valDt As New DataTable

    'ワイヤロープ情報
    Public dt As DataTable
    Public Showndt As DataTable

    '行番号
    Public intGyo As Integer

    '計算時の単位系(True:kgf False:kN)
    Public rdoFlag As Boolean

    '選択中のワイヤロープ
    Public intWireIndex As Integer

    'プログラムを確認なしで終了する
    Public ShiyouKigenFlag As Boolean

    '注釈
    Public Ipbox As String = ""
#End Region

#Region "共通処理"
    ''' <summary>
    ''' 入力文字が数値かどうかチェック
    ''' </summary>
    ''' <returns>数値(または未入力)ならTrue</returns>
    Public Function InputMojiCheck(ByVal txt As TextBox) As Boolean
        Dim dec As Decimal
        ' Blank text passes so optional fields are not flagged; otherwise Decimal.TryParse under
        ' the current culture decides, so "12.5" passes and "abc" fails.
        If txt.Text = "" OrElse Decimal.TryParse(txt.Text, dec) Then
            Return True
        End If
        MessageBoxCust.Show("数値を入力して下さい。", "入力値エラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        ' Focus returns to the offending box with its text selected, ready to be retyped.
        txt.Select() : txt.SelectAll()
        Return False
    End Function

    ''' <summary>
    ''' 未入力項目のメッセージ
    ''' </summary>
    Public Sub MSG_InputCheck(ByVal ctl As Control)
        ' The field name shown in the message comes from the control's Tag.
        MessageBoxCust.Show("「" & Convert.ToString(ctl.Tag) & "」が未入力です。" & Environment.NewLine & "入力後に再度計算して下さい。", _
                            "未入力項目", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Sub
#End Region

End Module
