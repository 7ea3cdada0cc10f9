<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgWait
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lblFreeText = New System.Windows.Forms.Label
        Me.lblCount = New System.Windows.Forms.Label
        Me.pgbCount = New System.Windows.Forms.ProgressBar
        Me.SuspendLayout()
        '
        'lblFreeText
        '
        Me.lblFreeText.Location = New System.Drawing.Point(12, 14)
        Me.lblFreeText.Name = "lblFreeText"
        Me.lblFreeText.Size = New System.Drawing.Size(296, 16)
        Me.lblFreeText.TabIndex = 0
        Me.lblFreeText.Text = "作成中"
        Me.lblFreeText.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCount
        '
        Me.lblCount.Location = New System.Drawing.Point(12, 38)
        Me.lblCount.Name = "lblCount"
        Me.lblCount.Size = New System.Drawing.Size(296, 16)
        Me.lblCount.TabIndex = 1
        Me.lblCount.Text = "0 / 0 ページ"
        Me.lblCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pgbCount
        '
        Me.pgbCount.Location = New System.Drawing.Point(14, 62)
        Me.pgbCount.Name = "pgbCount"
        Me.pgbCount.Size = New System.Drawing.Size(292, 18)
        Me.pgbCount.TabIndex = 2
        '
        'dlgWait
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(320, 94)
        Me.ControlBox = False
        Me.Controls.Add(Me.pgbCount)
        Me.Controls.Add(Me.lblCount)
        Me.Controls.Add(Me.lblFreeText)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "dlgWait"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "しばらくお待ち下さい"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblFreeText As System.Windows.Forms.Label
    Friend WithEvents lblCount As System.Windows.Forms.Label
    Friend WithEvents pgbCount As System.Windows.Forms.ProgressBar
End Class
