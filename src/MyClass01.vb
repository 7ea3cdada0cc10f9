' Shared helper routines for a Windows Forms program. They check numeric input against ranges and
' can clear and refocus a text box, round decimals to a set number of places, convert full-width
' digits, and format dates in the Japanese era calendar. They also count text box lines through
' SendMessage, measure Shift_JIS bytes, reach the DataRow behind a grid row, run a batch of OLE DB
' commands in one transaction, and find maxima or minima in arrays, lists, columns, rows and
' tables. Every member is Shared and no mutable state is kept, so calls can come in any order.
' Input problems reach the user through MessageBoxCust message boxes, while callers get back a
' Boolean or a plain value.
Imports System.Collections
Imports System.Data
Imports System.Data.OleDb
Imports Gslsn08.Win.Forms

Public Class MyClass01

#Region "インポート"
    ''' <summary>
    ''' Win32 SendMessage, declared Auto so the platform picks the character set. Only
    ''' TextBoxRowCount sends through it, passing a window handle and receiving the control's
    ''' integer reply.
    ''' </summary>
    Private Declare Auto Function SendMessage Lib "user32" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

#End Region

#Region "フィールド"
    ''' <summary>
    ''' Edit-control message id that asks for the line count. TextBoxRowCount sends it with both
    ''' wParam and lParam set to zero.
    ''' </summary>
    Private Const EM_GETLINECOUNT As Integer = 186  ' テキストボックス行数取得用

#End Region

#Region "メソッド"

#Region "Boolean型メソッド"

#Region "値の規程チェック"
    ''' <summary>
    ''' 値の規程チェック
    ''' </summary>
    ''' <param name="textBox">チェックするテキストボックス</param>
    ''' <param name="scpStart">規定の範囲始点(~含む)</param>
    ''' <param name="scpEnd">規定の範囲終点(~含む)</param>
    ''' <param name="del">クリアするか否か(デフォルト:False)</param>
    ''' <param name="int">整数ならTrue(デフォルト:False)</param>
    ''' <returns>規定の範囲ならTrueを返す</returns>
    Public Overloads Shared Function CheckValueScope(ByRef textBox As TextBox, ByVal scpStart As String, ByVal scpEnd As String, Optional ByVal del As Boolean = False, Optional ByVal int As Boolean = False) As Boolean
        ' A blank box returns True, so required-field checks must happen elsewhere. If either
        ' bound fails to parse, the result is False with no message, so callers must pass numeric
        ' text. Otherwise the user is told the range when the value falls outside it, and the box
        ' is cleared only when del is set.
        If textBox.Text = "" Then
            Return True
        End If
        ' With int set, the bounds must parse as Integer ("1.5" makes the method return False),
        ' but the box text is still read as Decimal, so 5.5 within 1 to 10 passes.
        If int Then
            Dim ival As Integer  ' 終点
            Dim isc As Integer  ' 始点
            If Not Integer.TryParse(scpStart, isc) OrElse Not Integer.TryParse(scpEnd, ival) Then
                Return False
            End If
            ' The text is not TryParsed here, so it must already be numeric; Decimal.Parse throws
            ' on other text. Both bounds are inclusive: with 1 to 10, 10 passes and 11 fails.
            If isc > Decimal.Parse(textBox.Text) OrElse Decimal.Parse(textBox.Text) > ival Then
                MessageBoxCust.Show("入力値が範囲外です。範囲:" & scpStart.ToString & "～" & scpEnd, "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If del Then
                    textBox.Clear()
                End If
                ' Select gives the box focus and SelectAll highlights its text, so the next
                ' keystroke replaces the rejected value; after a clear this leaves an empty
                ' focused box.
                textBox.Select() : textBox.SelectAll()
                Return False
            End If
        ElseIf Not int Then
            Dim dcp As Decimal  ' 終点
            Dim dcs As Decimal  ' 始点
            ' Decimal mode follows the same flow, but the bounds may carry fractions: with 0.5 to
            ' 2.5, the value 2.5 is accepted and 2.51 is rejected.
            If Not Decimal.TryParse(scpStart, dcs) OrElse Not Decimal.TryParse(scpEnd, dcp) Then
                Return False
            End If
            If dcs > Decimal.Parse(textBox.Text) OrElse Decimal.Parse(textBox.Text) > dcp Then
                MessageBoxCust.Show("入力値が範囲外です。範囲:" & String.Format(scpStart, "0.00") & "～" & String.Format(scpEnd, "0.00"), "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                If del Then
                    textBox.Clear()
                End If
                textBox.Select() : textBox.SelectAll()
                Return False
            End If
        End If
        ' 正常処理終了
        Return True
    End Function

    ''' <summary>
    ''' 値の規程チェック
    ''' </summary>
    ''' <param name="str">チェックする文字列</param>
    ''' <param name="scpStart">規定の範囲始点(~含む)</param>
    ''' <param name="scpEnd">規定の範囲終点(~含む)</param>
    ''' <param name="int">整数ならTrue(デフォルト:False)</param>
    ''' <returns>規定の範囲ならTrueを返す</returns>
    Public Overloads Shared Function CheckValueScope(ByRef str As String, ByVal scpStart As String, ByVal scpEnd As String, Optional ByVal int As Boolean = False) As Boolean
        ' String variant with no control to clear or focus. An empty string passes. Non-numeric
        ' text is reported and rejected before the bounds are read, so unlike the text box
        ' overload this one never throws on bad input text. Although str is ByRef, it is never
        ' reassigned here.
        If str = "" Then
            Return True
        End If
        If int Then
            Dim ival As Integer  ' 終点
            Dim isc As Integer  ' 始点
            Dim ents As Integer  ' プロセス用
            ' In integer mode the text itself must parse as Integer, so "3.5" is rejected here
            ' with a message even when 3 lies in range.
            If Not Integer.TryParse(str, ents) Then
                MessageBoxCust.Show("正の整数のみ入力してください。", "値が正の整数ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            ' Bounds that do not parse give False silently, the same as in the text box overload.
            If Not Integer.TryParse(scpStart, isc) OrElse Not Integer.TryParse(scpEnd, ival) Then
                Return False
            End If
            ' Both ends are inclusive: with bounds 0 and 100, both 0 and 100 pass and 101 fails
            ' with the range message.
            If isc > Integer.Parse(str) OrElse Integer.Parse(str) > ival Then
                MessageBoxCust.Show("入力値が範囲外です。範囲:" & scpStart & "～" & scpEnd, "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        ElseIf Not int Then
            Dim dcp As Decimal  ' 終点
            Dim dcs As Decimal  ' 始点
            Dim dec As Decimal  ' プロセス用
            ' Decimal mode accepts any text that Decimal.TryParse takes under the current culture;
            ' anything else is reported as non-numeric.
            If Not Decimal.TryParse(str, dec) Then
                MessageBoxCust.Show("数値のみ入力してください。", "値が数値ではありません。", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return False
            End If
            If Not Decimal.TryParse(scpStart, dcs) OrElse Not Decimal.TryParse(scpEnd, dcp) Then
                Return False
            End If
            If dcs > Decimal.Parse(str) OrElse Decimal.Parse(str) > dcp Then
                MessageBoxCust.Show("入力値が範囲外です。範囲:" & String.Format(scpStart, "0.00") & "～" & String.Format(scpEnd, "0.00"), "入力値の規定オーバー", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Return False
            End If
        End If
        ' 正常処理終了
        Return True
    End Function

#End Region

#Region "TryParseメソッド"

    ''' <summary>
    ''' NumHalfConvert()を実行し、TryParseメソッドを実行
    ''' </summary>
    ''' <param name="value">変換元文字列</param>
    ''' <param name="bln">NumHalfConvertメソッドを実行するかを設定(デフォルト:False)</param>
    ''' <returns>数値ならTrue</returns>
    Public Shared Function NumberOf(ByVal value As String, Optional ByVal bln As Boolean = False) As Boolean
        ' Only reports whether the text parses as Decimal; the parsed value left in dns is
        ' discarded. With bln set, full-width digits are converted first, so "１２" gives True only
        ' when bln is True.
        Dim dns As Decimal
        If bln Then
            Return Decimal.TryParse(NumHalfConvert(value), dns)
        ElseIf Not bln Then
            Return Decimal.TryParse(value, dns)
        End If
    End Function
#End Region

#End Region

#Region "小数点処理メソッド"

#Region "小数点以下の処理"

    ''' <summary>
    ''' 入力値の小数点より後ろを切上げ
    ''' </summary>
    ''' <param name="Value">切上げる数字</param>
    ''' <param name="DecPoint">小数点位置</param>
    ''' <param name="bln">小数点を切り上げる場合にメッセージを表示するか(デフォルト:False)</param>
    ''' <param name="msg">表示するメッセージ文字列(デフォルト:"")</param>
    ''' <returns>切上げられた値</returns>
    Public Shared Function MyRoundUp(ByVal Value As Decimal, ByVal DecPoint As Integer, Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal
        ' Rounds away from zero at DecPoint decimal places by scaling up, applying Ceiling or
        ' Floor, and scaling back. Example: 1.231 with DecPoint 2 becomes 123.1, Ceiling gives
        ' 124, result 1.24; -1.231 becomes -123.1, Floor gives -124, result -1.24.
        MyRoundUp = Nothing
        Dim temp As Decimal
        temp = CType(10 ^ DecPoint, Decimal)
        If Value > 0 Then
            MyRoundUp = CType(Math.Ceiling(Value * temp) / temp, Decimal)
        Else
            MyRoundUp = CType(Math.Floor(Value * temp) / temp, Decimal)
        End If
        ' The notice appears only when bln is set and DecPointUC finds more decimal places than
        ' DecPoint, so 1.20 with DecPoint 2 stays silent. Caller text in msg goes on its own line
        ' above the notice, which names place DecPoint + 1 as the one being rounded.
        If bln AndAlso MyClass01.DecPointUC(Value) > DecPoint Then
            If msg <> "" Then
                msg &= Environment.NewLine
            End If
            MessageBoxCust.Show(msg & "小数点【第" & DecPoint + 1 & "位】で切り上げられます。", "入力値の切り上げ", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Function

    ''' <summary>
    ''' 入力値の小数点より後ろを切り捨て
    ''' </summary>
    ''' <param name="Value">切り捨てる数値</param>
    ''' <param name="DecPoint">小数点位置</param>
    ''' <param name="bln">小数点を切り捨てる場合にメッセージを表示するか(デフォルト:False)</param>
    ''' <param name="msg">表示するメッセージ文字列(デフォルト:"")</param>
    ''' <returns>切り捨てられた数値を返す</returns>
    Public Shared Function MyRoundDown(ByVal value As Decimal, ByVal DecPoint As Integer, Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal
        ' Truncates toward zero at DecPoint places, using Floor for positive values and Ceiling
        ' for zero and negatives. Example: 1.239 with DecPoint 2 gives 1.23, and -1.239 gives
        ' -1.23.
        MyRoundDown = Nothing
        Dim temp As Decimal
        temp = CType(10 ^ DecPoint, Decimal)
        If value > 0 Then
            MyRoundDown = CType(Math.Floor(value * temp) / temp, Decimal)
        Else
            MyRoundDown = CType(Math.Ceiling(value * temp) / temp, Decimal)
        End If
        ' The same message rule as MyRoundUp applies: it appears only when the input has more
        ' places than DecPoint and bln is True.
        If bln AndAlso MyClass01.DecPointUC(value) > DecPoint Then
            If msg <> "" Then
                msg &= Environment.NewLine
            End If
            MessageBoxCust.Show(msg & "小数点【第" & DecPoint + 1 & "位】以下は切り捨てられます。", "入力値の切り捨て", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Function

    ''' <summary>
    ''' 入力値を指定された位置で四捨五入
    ''' </summary>
    ''' <param name="value">四捨五入する数値</param>
    ''' <param name="DecPoint">小数点位置</param>
    ''' <param name="bln">小数点を四捨五入する場合にメッセージを表示するか(デフォルト:False)</param>
    ''' <param name="msg">表示するメッセージ文字列(デフォルト:"")</param>
    ''' <returns>四捨五入された数値</returns>
    Public Shared Function MyRound(ByVal value As Decimal, ByVal DecPoint As Integer, Optional ByVal bln As Boolean = False, Optional ByVal msg As String = "") As Decimal
        ' Rounds half away from zero by adding 0.5 before Floor, or subtracting it before Ceiling
        ' for non-positive values. Example: 2.345 with DecPoint 2 scales to 234.5, plus 0.5 is
        ' 235, result 2.35; -2.345 scales to -234.5, minus 0.5 is -235, result -2.35.
        MyRound = Nothing
        Dim temp As Decimal
        temp = CType(10 ^ DecPoint, Decimal)
        If value > 0 Then
            MyRound = CType(Math.Floor(value * temp + CType(0.5, Decimal)) / temp, Decimal)
        Else
            MyRound = CType(Math.Ceiling(value * temp - CType(0.5, Decimal)) / temp, Decimal)
        End If
        If bln AndAlso MyClass01.DecPointUC(value) > DecPoint Then
            If msg <> "" Then
                msg &= Environment.NewLine
            End If
            MessageBoxCust.Show(msg & "小数点【第" & DecPoint + 1 & "位】で四捨五入されます。", "入力値の四捨五入", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Function

    ''' <summary>
    ''' 小数点以下の桁数を取得
    ''' </summary>
    ''' <param name="value">チェックする数値</param>
    ''' <returns>Integer</returns>
    Public Shared Function DecPointUC(ByVal value As Decimal) As Integer
        ' Counts decimal places by removing the whole part and measuring the text of the
        ' remainder. That text is a leading 0, one separator character, then the digits, hence the
        ' minus 2. Example: 12.345 leaves 0.345, text length 5, result 3. Decimal keeps its scale,
        ' so 1.50 counts as 2 places.
        Dim int As Integer
        Dim dcm As Decimal
        ' Floor keeps the remainder non-negative for negative input: -1.25 floors to -2 and leaves
        ' 0.75, giving 2. The floor is stored in an Integer, so a value outside the Integer range
        ' throws an OverflowException here.
        int = Math.Floor(value)
        dcm = value - int
        If dcm = 0 Then
            DecPointUC = 0
        Else
            DecPointUC = dcm.ToString.Length - 2
        End If
    End Function

#End Region

#End Region

#Region "文字列操作メソッド"

    ''' <summary>
    ''' 全角"０～９"を半角"0～9"に変換
    ''' </summary>
    ''' <param name="str">変換元文字列</param>
    ''' <returns>全角なしの数値を返す</returns>
    Public Shared Function NumHalfConvert(ByVal str As String) As String
        ' Replaces each full-width digit with its ASCII counterpart and leaves every other
        ' character as it is, including full-width signs and separators. Because Replace is called
        ' on str directly, a Nothing argument throws.
        Return str.Replace("０", "0").Replace("１", "1").Replace("２", "2").Replace("３", "3").Replace("４", "4") _
                  .Replace("４", "4").Replace("５", "5").Replace("６", "6").Replace("７", "7").Replace("８", "8").Replace("９", "9")
    End Function

#End Region

#Region "日付操作"

    ''' <summary>
    ''' 日本の元号を取得(main)
    ''' </summary>
    ''' <returns>現在時刻の元号と年月日を返す</returns>
    Public Shared Function DateTimeJpn() As String
        ' Builds a ja-JP culture whose calendar is swapped for JapaneseCalendar, so "gg" prints
        ' the era name and "yy" the two-digit year within that era rather than the Gregorian year.
        ' The True argument lets the user's system overrides apply.
        Dim ci As New System.Globalization.CultureInfo("ja-JP", True)
        ci.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        ' Example: day 7 of month 3 in year 5 of an era prints the era name followed by "05年3月7日".
        Return DateTime.Now.ToString("ggyy年M月d日", ci)
    End Function

    ''' <summary>
    ''' 日本の元号を取得
    ''' </summary>
    ''' <returns>DateTime型の値の元号と年月日を返す</returns>
    Public Shared Function DateTimeJpn(ByVal dateTime As DateTime) As String
        ' Same formatting as the parameterless overload, applied to the given value instead of the
        ' current local time.
        Dim ci As New System.Globalization.CultureInfo("ja-JP", True)
        ci.DateTimeFormat.Calendar = New System.Globalization.JapaneseCalendar()
        Return dateTime.ToString("ggyy年M月d日", ci)
    End Function
#End Region

#Region "テキストボックス操作メソッド"

    ''' <summary>
    ''' テキストボックス内の行数を取得
    ''' </summary>
    ''' <param name="handle">取得するテキストボックスハンドル</param>
    ''' <returns>行数</returns>
    Public Shared Function TextBoxRowCount(ByVal handle As System.IntPtr) As Integer
        ' Returns the edit control's reply to the line-count message, which counts lines as they
        ' are displayed, so word-wrapped text in a multiline box adds lines. The handle should be
        ' that of an edit control, such as TextBox.Handle.
        Return SendMessage(handle, EM_GETLINECOUNT, 0, 0)
    End Function

#End Region

#Region "文字数表示メソッド"

    ''' <summary>
    ''' 文字列のバイト数を取得
    ''' </summary>
    ''' <param name="str">カウントする文字列</param>
    ''' <returns>文字のバイト数</returns>
    Public Shared Function StringByteReturn(ByVal str As String) As Integer
        ' Counts bytes as Shift_JIS would encode the text: ASCII characters take one byte and
        ' full-width Japanese characters two, so "aあ" gives 3. This is the count OverByteCount
        ' expects.
        Return System.Text.Encoding.GetEncoding("Shift_JIS").GetByteCount(str)
    End Function

    ''' <summary>
    ''' 全角の文字数を取得
    ''' </summary>
    ''' <param name="Maxbyte">表示可能な最大文字数</param>
    ''' <param name="Nowbyte">現在入力されている文字数</param>
    ''' <returns>超えている全角文字数を返す</returns>
    ''' <remarks>戻り値は[Single型]</remarks>
    Public Shared Function OverByteCount(ByVal MaxByte As Integer, ByVal NowByte As Integer) As Single
        ' Converts excess bytes into excess full-width characters by halving, so the result can
        ' end in .5: a limit of 20 with 25 bytes used gives 2.5. At or under the limit it returns
        ' 0, never a negative number.
        If MaxByte < NowByte Then
            Return CType((NowByte - MaxByte) / 2, Single)
        Else
            Return CType(0, Single)
        End If
    End Function
#End Region

#Region "変換メソッド"

#Region "DataGridView操作メソッド"

    ''' <summary>
    ''' Datarow変換
    ''' </summary>
    ''' <param name="dgvRow">変換するDataGridView行</param>
    ''' <returns>DataRow</returns>
    ''' <remarks>Boundされたデータソースを返します</remarks>
    Public Shared Function ConversionFromDgrToDr(ByVal dgvRow As DataGridViewRow) As DataRow
        ' The grid row must be bound through a DataTable or DataView so that its DataBoundItem is
        ' a DataRowView; any other bound object makes the cast throw InvalidCastException. The
        ' result is the DataRow that the view wraps.
        ConversionFromDgrToDr = CType(CType(dgvRow, DataGridViewRow).DataBoundItem, DataRowView).Row
    End Function
#End Region

#Region "DataTable操作メソッド"

    ''' <summary>
    ''' DataRowの状態を調べる
    ''' </summary>
    ''' <param name="dt">調べるDataTable</param>
    ''' <returns>状態の分類ごとのRowStateの型の数を返す</returns>
    ''' <remarks>RowStateの型の返る配列の最大値は3です</remarks>
    Public Shared Function DRowState(ByVal dt As DataTable) As Integer()
        ' state(3) declares four slots, indexes 0 to 3, counting Added, Modified, Deleted and
        ' Unchanged rows in that order. Detached rows are not in Rows and are never counted.
        Dim state(3) As Integer
        Dim dr As DataRow
        For Each dr In dt.Rows
            ' EndEdit commits any pending edit on the row first, so a row still in edit mode is
            ' counted by its state after the edit. The rows passed in are therefore changed by
            ' this call.
            dr.EndEdit()
            If dr.RowState = DataRowState.Added Then
                state(0) += 1
            ElseIf dr.RowState = DataRowState.Modified Then
                state(1) += 1
            ElseIf dr.RowState = DataRowState.Deleted Then
                state(2) += 1
            ElseIf dr.RowState = DataRowState.Unchanged Then
                state(3) += 1
            End If
        Next
        Return state
    End Function

#End Region

    ''' <summary>
    ''' システムでのデータアップデート
    ''' </summary>
    ''' <param name="cnString">データベースパス</param>
    ''' <param name="sqlArray">実行するデータベース命令</param>
    ''' <param name="msg">成功時にメッセージを出す(デフォルト:True)</param>
    ''' <returns>成功ならTrue</returns>
    Public Shared Function DataUpdate(ByVal cnString As String, ByVal sqlArray As ArrayList, Optional ByVal msg As Boolean = True) As Boolean
        ' Runs each SQL text in sqlArray on a new connection built from cnString, all inside one
        ' transaction. Either every command succeeds and they are committed together, or the first
        ' failure rolls back everything already run. The user sees the outcome in message boxes;
        ' the caller gets only True or False.
        Dim oleCn As New OleDbConnection  ' 生成
        oleCn.ConnectionString = cnString  ' メインDBを設定
        Dim oleCm As New OleDbCommand  ' コマンド
        Dim oleTran As OleDbTransaction  ' トランザクション
        ' If opening the connection or starting the transaction fails, it is reported as a
        ' connection error and False is returned before any command runs. The objects created so
        ' far are released here because the later Finally block is not reached.
        Try
            oleCn.Open()
            oleTran = oleCn.BeginTransaction()
        Catch ex As Exception
            MessageBoxCust.Show("接続に失敗しました。", "接続エラー", MessageBoxButtons.OK, MessageBoxIcon.Error)
            oleCn.Close() : oleCn.Dispose() : oleCm.Dispose()
            Return False
        End Try  ' 接続開始
        oleCm.Connection = oleCn  ' コマンドにコネクションを指定
        oleCm.Transaction = oleTran  ' コマンドにトランザクション処理を指定
        Try
            ' Commands run in list order and empty strings are skipped, so a list holding only
            ' empty strings commits an empty transaction and returns True.
            For Each strSQL As String In sqlArray
                If strSQL <> "" Then
                    oleCm.CommandText = strSQL  ' データベース命令をセット
                    oleCm.ExecuteNonQuery()  ' sql実行
                End If
            Next
            ' Commit is reached only after every command has run without an exception.
            oleCm.Transaction.Commit()  ' コミット
        Catch ex As Exception
            ' 例外が発生したときの処理
            oleCm.Transaction.Rollback()  ' ロールバック
            MessageBoxCust.Show("更新処理に失敗しました。ロールバックが実行されます。" & Environment.NewLine & Environment.NewLine & ex.Message, "更新失敗", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        Finally
            ' 常に行う処理
            oleCn.Close() : oleCn.Dispose()  ' コネクションを閉じる
            oleCm.Dispose() : oleTran.Dispose()  ' コマンド、トランザクションを解放
        End Try
        ' The success message comes only after the resources are released and only when msg is
        ' True; failure messages are shown regardless of msg.
        If msg Then
            MessageBoxCust.Show("更新が完了しました。", "更新成功", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return True
    End Function

    ''' <summary>
    ''' 配列内の規定範囲の値から最大値(最小値)を取得する
    ''' </summary>
    ''' <param name="value">検索する配列</param>
    ''' <param name="scopeEnd">規定の範囲終点</param>
    ''' <param name="scopeStart">規定の範囲始点(デフォルト:0)</param>
    ''' <param name="bln">最大値か、最低値か(デフォルト:True)</param>
    ''' <returns>最大値(最小値)を返す</returns>
    Public Shared Function ScopeMaxValue(ByVal value As Decimal(), ByVal scopeEnd As Decimal, Optional ByVal scopeStart As Decimal = 0D, Optional ByVal bln As Boolean = True) As Decimal
        ' With bln True this returns the largest value v where scopeStart <= v < scopeEnd, so the
        ' end is excluded: {1, 5, 9, 10} with scopeEnd 10 gives 9. With bln False it ignores
        ' scopeStart and returns the smallest value at or above scopeEnd, so the same array gives
        ' 10. When nothing qualifies, the result is 0.
        Dim t As Integer = value.GetLength(0)
        Dim minFound As Boolean
        Dim maxValue As Decimal
        Dim minValue As Decimal  ' 比較用
        If bln Then
            For i As Integer = 0 To t - 1
                If scopeStart <= value(i) AndAlso scopeEnd > value(i) Then
                    ' maxValue starts at 0, and Nothing compares as 0 for a Decimal, so this test
                    ' is True whenever the current maximum is zero. The minimum branch uses the
                    ' minFound flag instead.
                    If maxValue = Nothing Then
                        maxValue = value(i)
                    Else
                        If maxValue < value(i) Then
                            maxValue = value(i)
                        End If
                    End If
                End If
            Next
            Return maxValue
        ElseIf Not bln Then
            For i As Integer = 0 To t - 1
                If scopeEnd <= value(i) Then
                    If Not minFound Then
                        minValue = value(i)
                        minFound = True
                    Else
                        If minValue > value(i) Then
                            minValue = value(i)
                        End If
                    End If
                End If
            Next
            Return minValue
        End If
    End Function

    ''' <summary>
    ''' ArrayList内の規定範囲の値から最大値(最小値)を取得する
    ''' </summary>
    ''' <param name="value">検索するArrayList</param>
    ''' <param name="scopeEnd">規定の範囲終点</param>
    ''' <param name="scopeStart">規定の範囲始点(デフォルト:0)</param>
    ''' <param name="bln">最大値か、最低値か(デフォルト:True)</param>
    ''' <returns>最大値(最小値)を返す</returns>
    Public Shared Function ScopeMaxValue(ByVal value As ArrayList, ByVal scopeEnd As Decimal, Optional ByVal scopeStart As Decimal = 0D, Optional ByVal bln As Boolean = True) As Decimal
        ' Same selection rules as the array overload, but each item is converted to text and read
        ' with Decimal.Parse. Every item must therefore be non-Nothing, and its text must be a
        ' number in the current culture, or the call throws.
        Dim t As Integer = value.Count
        Dim minFound As Boolean
        Dim maxValue As Decimal
        Dim minValue As Decimal  ' 比較用
        If bln Then
            For i As Integer = 0 To t - 1
                If scopeStart <= Decimal.Parse(value(i).ToString) AndAlso scopeEnd > Decimal.Parse(value(i).ToString) Then
                    If maxValue = Nothing Then
                        maxValue = Decimal.Parse(value(i).ToString)
                    Else
                        If maxValue < Decimal.Parse(value(i).ToString) Then
                            maxValue = Decimal.Parse(value(i).ToString)
                        End If
                    End If
                End If
            Next
            Return maxValue
        ElseIf Not bln Then
            For i As Integer = 0 To t - 1
                If scopeEnd <= Decimal.Parse(value(i).ToString) Then
                    If Not minFound Then
                        minValue = Decimal.Parse(value(i).ToString)
                        minFound = True
                    Else
                        If minValue > Decimal.Parse(value(i).ToString) Then
                            minValue = Decimal.Parse(value(i).ToString)
                        End If
                    End If
                End If
            Next
            Return minValue
        End If
    End Function

    ''' <summary>
    ''' 指定した列の最大値(最小値)を取得する
    ''' </summary>
    ''' <param name="column">検索する列</param>
    ''' <param name="bln">最大値か、最低値か(デフォルト:True)</param>
    ''' <returns>最大値(最小値)を返す</returns>
    Public Shared Function ScopeMaxValue(ByVal column As DataColumn, Optional ByVal bln As Boolean = True) As Decimal
        ' t is the last row index, so an empty table gives an empty Values array, loops that never
        ' run, and a result of 0. Each cell is read through the column's table by column name.
        Dim t As Integer = column.Table.Rows.Count - 1
        Dim result As Decimal
        Dim Values(t) As Decimal
        For i As Integer = 0 To t
            ' Cells that do not parse, such as DBNull, which becomes empty text, get the value
            ' that always loses the chosen comparison. They can win only when no cell in the
            ' column is numeric, and then the result is Decimal.MinValue or Decimal.MaxValue.
            If Decimal.TryParse(column.Table.Rows(i)(column.ColumnName).ToString, Values(i)) Then
            Else
                If bln Then
                    Values(i) = Decimal.MinValue  ' 数値にならない時は、データベース上で一番下になる値を格納する
                ElseIf Not bln Then
                    Values(i) = Decimal.MaxValue  ' 数値にならない時は、データベース上で一番上になる値を格納する
                End If
            End If
        Next
        ' The first element seeds the result, so all-negative columns are handled; because
        ' comparisons are strict, equal values keep the earlier one.
        If bln Then
            For i As Integer = 0 To t
                If i = 0 Then
                    result = Values(i)
                Else
                    If result < Values(i) Then
                        result = Values(i)
                    End If
                End If
            Next
            Return result
        ElseIf Not bln Then
            Dim result2 As Decimal  ' 比較用
            For i As Integer = 0 To t
                If i = 0 Then
                    result2 = Values(i)
                Else
                    If result2 > Values(i) Then
                        result2 = Values(i)
                    End If
                End If
            Next
            Return result2
        End If
    End Function

    ''' <summary>
    ''' 指定した列の一番大きい値の行のインデックスを取得する
    ''' </summary>
    ''' <param name="column">検索する列</param>
    ''' <param name="bln">最大値か、最低値か</param>
    ''' <returns>最大値(最小値)の行のインデックスを返す</returns>
    Public Shared Function ScopeMaxValueIndex(ByVal column As DataColumn, Optional ByVal bln As Boolean = True) As Integer
        ' Uses the same parsing and losing-value rules as the column overload, but returns the
        ' index in column.Table.Rows of the winning value. Comparisons are strict, so ties go to
        ' the lowest index: values 3, 7, 7 give 1. An empty table returns 0, the same as a one-row
        ' table.
        Dim t As Integer = column.Table.Rows.Count - 1
        Dim result As Decimal
        Dim result2 As Integer
        Dim Values(t) As Decimal
        For i As Integer = 0 To t
            If Decimal.TryParse(column.Table.Rows(i).Item(column.ColumnName).ToString, Values(i)) Then
            Else
                If bln Then
                    Values(i) = Decimal.MinValue  ' 数値にならない時は、データベース上で一番下になる値を格納する
                ElseIf Not bln Then
                    Values(i) = Decimal.MaxValue  ' 数値にならない時は、データベース上で一番上になる値を格納する
                End If
            End If
        Next
        If bln Then
            For i As Integer = 0 To t
                If i = 0 Then
                    result = Values(i)
                    result2 = i
                Else
                    If result < Values(i) Then
                        result = Values(i)
                        result2 = i
                    End If
                End If
            Next
            Return result2
        ElseIf Not bln Then
            Dim result3 As Decimal
            For i As Integer = 0 To t
                If i = 0 Then
                    result3 = Values(i)
                    result2 = i
                Else
                    If result3 > Values(i) Then
                        result3 = Values(i)
                        result2 = i
                    End If
                End If
            Next
            Return result2
        End If
    End Function

    ''' <summary>
    ''' 指定した行の最大値(最小値)を取得する
    ''' </summary>
    ''' <param name="row">検索する行</param>
    ''' <param name="bln">最大値か、最低値か(デフォルト:True)</param>
    ''' <returns>最大値(最小値)を返す</returns>
    Public Shared Function ScopeMaxValue(ByVal row As DataRow, Optional ByVal bln As Boolean = True) As Decimal
        ' Searches every column of the row by position, with the same losing-value rule for
        ' non-numeric cells. Text or date columns therefore never win while at least one column
        ' holds a number.
        Dim t As Integer = row.Table.Columns.Count - 1
        Dim result As Decimal
        Dim Values(t) As Decimal
        For i As Integer = 0 To t
            If Decimal.TryParse(row.Item(i).ToString, Values(i)) Then
            Else
                If bln Then
                    Values(i) = Decimal.MinValue  ' 数値にならない時は、データベース上で一番下になる値を格納する
                ElseIf Not bln Then
                    Values(i) = Decimal.MaxValue  ' 数値にならない時は、データベース上で一番上になる値を格納する
                End If
            End If
        Next
        If bln Then
            For i As Integer = 0 To t
                If i = 0 Then
                    result = Values(i)
                Else
                    If result < Values(i) Then
                        result = Values(i)
                    End If
                End If
            Next
            Return result
        ElseIf Not bln Then
            Dim result2 As Decimal  ' 比較用
            For i As Integer = 0 To t
                If i = 0 Then
                    result2 = Values(i)
                Else
                    If result2 > Values(i) Then
                        result2 = Values(i)
                    End If
                End If
            Next
            Return result2
        End If
    End Function

    ''' <summary>
    ''' 指定したテーブルの最大値(最小値)を取得する
    ''' </summary>
    ''' <param name="table">検索するテーブル</param>
    ''' <param name="bln">最大値か、最低値か(デフォルト:True)</param>
    ''' <returns>最大値(最小値)を返す</returns>
    Public Shared Function ScopeMaxValue(ByVal table As DataTable, Optional ByVal bln As Boolean = True) As Decimal
        ' n and m are the last column and row indexes. Every cell is copied into one flat array
        ' before a single scan over it.
        Dim n As Integer = table.Columns.Count - 1  ' Columns
        Dim m As Integer = table.Rows.Count - 1  ' Rows
        Dim result As Decimal
        ' The cell at row j and column i lands at j * (n + 1) + i, filled row by row: with 3
        ' columns, row 1 column 2 goes to slot 5. With no rows, the upper bound is -1, giving an
        ' empty array and a result of 0.
        Dim Values((n + 1) * (m + 1) - 1) As Decimal
        For j As Integer = 0 To m
            For i As Integer = 0 To n
                If Decimal.TryParse(table.Rows(j).Item(i).ToString, Values(j * (n + 1) + i)) Then
                Else
                    If bln Then
                        Values(j * (n + 1) + i) = Decimal.MinValue  ' 数値にならない時は、データベース上で一番下になる値を格納する
                    ElseIf Not bln Then
                        Values(j * (n + 1) + i) = Decimal.MaxValue  ' 数値にならない時は、データベース上で一番上になる値を格納する
                    End If
                End If
            Next
        Next
        If bln Then
            For k As Integer = 0 To (n + 1) * (m + 1) - 1
                If k = 0 Then
                    result = Values(k)
                Else
                    If result < Values(k) Then
                        result = Values(k)
                    End If
                End If
            Next
            Return result
        ElseIf Not bln Then
            Dim result2 As Decimal  ' 比較用
            For k As Integer = 0 To (n + 1) * (m + 1) - 1
                If k = 0 Then
                    result2 = Values(k)
                Else
                    If result2 > Values(k) Then
                        result2 = Values(k)
                    End If
                End If
            Next
            Return result2
        End If
    End Function

#Region "疑似三項演算子"

    ''' <summary>
    ''' 三項演算子が欲しい時に... 戻り値は[String型]のみ
    ''' </summary>
    ''' <param name="jyouken">三項演算子内の条件式</param>
    ''' <param name="TrueStr">条件式がTrueの時に返される文字列</param>
    ''' <param name="FalseStr">条件式がFalseの時に返される文字列</param>
    ''' <returns>条件式の結果に応じたいずれかの文字列を返す</returns>
    Public Overloads Shared Function MyIIF(ByVal jyouken As Boolean, ByVal TrueStr As String, ByVal FalseStr As String) As String
        ' Returns a typed value rather than Object, but both arguments are still evaluated before
        ' the call, as with any method argument.
        If jyouken Then
            Return TrueStr
        Else
            Return FalseStr
        End If
    End Function

    ''' <summary>
    ''' 三項演算子が欲しい時に... 戻り値は[Integer型]のみ
    ''' </summary>
    ''' <param name="jyouken">三項演算子内の条件式</param>
    ''' <param name="TrueInt">条件式がTrueの時に返される整数</param>
    ''' <param name="FalseInt">条件式がFalseの時に返される整数</param>
    ''' <returns>条件式の結果に応じたいずれかの整数を返す</returns>
    Public Overloads Shared Function MyIIF(ByVal jyouken As Boolean, ByVal TrueInt As Integer, ByVal FalseInt As Integer) As Integer
        ' Integer version of the same choice, picked by overload resolution when both values are
        ' Integer.
        If jyouken Then
            Return TrueInt
        Else
            Return FalseInt
        End If
    End Function

    ''' <summary>
    ''' 三項演算子が欲しい時に... 戻り値は[Decimalのみ]
    ''' </summary>
    ''' <param name="jyouken">三項演算子内の条件式</param>
    ''' <param name="TrueDec">条件式がTrueの時に返される数値</param>
    ''' <param name="FalseDec">条件式がFalseの時に返される数値</param>
    ''' <returns>条件式の結果に応じたいずれかの数値を返す</returns>
    Public Overloads Shared Function MyIIF(ByVal jyouken As Boolean, ByVal TrueDec As Decimal, ByVal FalseDec As Decimal) As Decimal
        ' Decimal version of the same choice; neither value is rounded or converted.
        If jyouken Then
            Return TrueDec
        Else
            Return FalseDec
        End If
    End Function
#End Region

#End Region

#End Region

End Class
