' Shows a report in the ActiveReports viewer and adds a PDF export button to the viewer's toolbar.
' On load the form sets its icon, size and position, inserts the export button, removes and
' relabels toolbar tools, then runs the report and hands its document to the viewer. A click on a
' tool with Id 1000 calls PdfExport, which runs a separate report instance and writes it to the
' file the user picks. The toolbar index edits rely on the button being inserted before ChangeMenu
' runs.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Toolbar

Imports Gslsn08.Win.Forms
Imports Gslsn08.Sys.FormControl

Public Class FrmActiveReport

    ''' <summary>
    '''  Load イベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub ActRptForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '共通処理
        Call Chusyaku()

        'フォームの初期設定
        Call Setting()

        'メニューツールボタンの追加
        Call AddExportMenu()

        '不要なアイコンの削除
        Call ChangeMenu()

        ' The report runs synchronously here. On failure the error is shown and the viewer gets no
        ' document.
        Dim rpt As New NewActiveReport1
        Try
            rpt.Run()
            Me.Viewer1.Document = rpt.Document
        Catch ex As Exception
            MessageBoxCust.Show(ex.Message, "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            rpt.Dispose()
        End Try
    End Sub

    ''' <summary>
    '''  共通処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Chusyaku()
    End Sub

    ''' <summary>
    ''' フォームの初期設定
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Setting()
        'フォーム
        Me.Icon = My.Resources.icon

        Gslsn08.Sys.FormControl.ChangeFormSize(Me)

        ' Centering comes after the resize, so it uses the form's final size.
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' 範囲指定印刷用のPDFエキスポートボタンの追加
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub AddExportMenu()
        Dim btnPrint As New DataDynamics.ActiveReports.Toolbar.Button
        btnPrint.ImageIndex = 13
        btnPrint.ButtonStyle = ButtonStyle.DropDown
        btnPrint.Caption = "PDFエクスポート"
        ' Viewer1_ToolClick matches this Id, so the two values must stay equal.
        btnPrint.Id = 1000
        btnPrint.ToolTip = "PDFファイルのエクスポートを行います。"
        ' Inserting at 3 shifts every existing tool at index 3 or above up by one, and
        ' ChangeMenu's indices count on that shift.
        Me.Viewer1.Toolbar.Tools.Insert(3, btnPrint)
    End Sub

    ''' <summary>
    ''' メニューイベント用
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub Viewer1_ToolClick(ByVal sender As Object, ByVal e As DataDynamics.ActiveReports.Toolbar.ToolClickEventArgs) Handles Viewer1.ToolClick
        Try
            ' Only Id 1000 is handled here. A click on any other tool does nothing in this
            ' handler.
            Select Case e.Tool.Id
                Case 1000
                    'PDFエクスポート処理
                    Call PdfExport()
            End Select
        Catch ex As Exception
            ' Shows the full exception text, including the stack trace, rather than only the
            ' message.
            MessageBoxCust.Show(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' PDFエクスポート処理
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub PdfExport()
        'SaveFileDialogのインスタンスを作成する
        Dim sfd As New SaveFileDialog
        Dim _PdfExport As New DataDynamics.ActiveReports.Export.Pdf.PdfExport
        Dim rpt As New NewActiveReport1

        Try
            'はじめのファイル名を指定する
            sfd.AddExtension = True
            sfd.DefaultExt = "pdf"
            sfd.Filter = "PDFファイル(*.pdf)|*.pdf"
            Dim filename As String = ""
            filename = "土留めシガラ設計計算検討結果"
            ' The suggested name is the base name followed by today's date as eight digits in
            ' yyyyMMdd form, inside parentheses.
            sfd.FileName = filename & "(" & DateTime.Now.Date.ToString("yyyyMMdd") & ")"

            'ダイアログを表示する
            If sfd.ShowDialog() = DialogResult.OK Then
                ' Exports from a new report instance, separate from the one behind the viewer.
                rpt.Run(True)
                _PdfExport.Export(rpt.Document, sfd.FileName)
            Else
                ' When the dialog is cancelled, Finally still disposes everything, and the success
                ' message is skipped.
                Exit Sub
            End If
        Catch ex As Exception
            MessageBoxCust.Show("PDFのエクスポートに失敗しました。" & vbCrLf & vbCrLf & ex.Message, _
                                "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Leaves before the success message, so that message appears only after an export that
            ' succeeded.
            Exit Sub
        Finally
            sfd.Dispose()
            rpt.Dispose()
            _PdfExport.Dispose()
        End Try

        MessageBoxCust.Show(sfd.FileName & vbCrLf & "に保存しました。" _
        , "PDF Export", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    '''  Viewer1のメニュー変更処理
    ''' </summary>
    ''' <remarks>
    ''' メニューの削除と 名称の変更
    ''' </remarks>
    Private Sub ChangeMenu()
        'メニューの削除
        Me.Viewer1.Toolbar.Tools.RemoveAt(24) 'Help(Info)
        ' Removals go from the highest index down, so each RemoveAt leaves the lower indices still
        ' to be removed in place.
        Me.Viewer1.Toolbar.Tools.RemoveAt(23) 'Help(Spacer1)
        Me.Viewer1.Toolbar.Tools.RemoveAt(22) 'Help(Info) 
        Me.Viewer1.Toolbar.Tools.RemoveAt(21) 'Help(Spacer1)
        Me.Viewer1.Toolbar.Tools.RemoveAt(6) '複数ページ
        Me.Viewer1.Toolbar.Tools.RemoveAt(5) '単一ページ
        Me.Viewer1.Toolbar.Tools.RemoveAt(1) 'Newボタン
        Me.Viewer1.Toolbar.Tools.RemoveAt(0) 'Openボタン

        '名称の変更
        Me.Viewer1.Toolbar.Tools(0).Caption = "印刷"
        ' These indices are positions after the removals. With 0 and 1 gone, the tool formerly at
        ' 2 is now 0, and the export button has moved from 3 to 1.
        Me.Viewer1.Toolbar.Tools(0).ToolTip = "印刷"
        Me.Viewer1.Toolbar.Tools(3).ToolTip = "検索"
        Me.Viewer1.Toolbar.Tools(5).ToolTip = "単一ページ"
        Me.Viewer1.Toolbar.Tools(6).ToolTip = "複数ページ"
        Me.Viewer1.Toolbar.Tools(7).ToolTip = "連続ページ"
        Me.Viewer1.Toolbar.Tools(9).ToolTip = "縮小"
        Me.Viewer1.Toolbar.Tools(10).ToolTip = "拡大"
        Me.Viewer1.Toolbar.Tools(11).ToolTip = "ズーム"
        Me.Viewer1.Toolbar.Tools(13).ToolTip = "前ページ"
        Me.Viewer1.Toolbar.Tools(14).ToolTip = "次ページ"
        Me.Viewer1.Toolbar.Tools(15).ToolTip = "現在のページ番号"
    End Sub

End Class
