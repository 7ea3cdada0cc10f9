<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgMokuzaiKyoyou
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgMokuzaiKyoyou))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblMageShin1 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.lblMageShin2 = New System.Windows.Forms.Label
        Me.lblSenShin1 = New System.Windows.Forms.Label
        Me.lblSenShin2 = New System.Windows.Forms.Label
        Me.lblShiatsuShin1 = New System.Windows.Forms.Label
        Me.lblShiatsuShin2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblMageKou1 = New System.Windows.Forms.Label
        Me.lblMageKou2 = New System.Windows.Forms.Label
        Me.lblSenKou1 = New System.Windows.Forms.Label
        Me.lblSenKou2 = New System.Windows.Forms.Label
        Me.lblShiatsuKou1 = New System.Windows.Forms.Label
        Me.lblShiatsuKou2 = New System.Windows.Forms.Label
        Me.btnQuit = New System.Windows.Forms.Button
        Me.lblKyoyoudoTani = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(54, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(199, 46)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "あかまつ、くろまつ、からまつ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "つが、ひば、ひのき、べいまつ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "べいひ"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(26, 77)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 91)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "針葉樹"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(54, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(199, 46)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "すぎ、もみ、えぞまつ、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "とどまつ、べいすぎ、べいつが"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(252, 52)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(114, 26)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "曲げ"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMageShin1
        '
        Me.lblMageShin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMageShin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMageShin1.Location = New System.Drawing.Point(252, 77)
        Me.lblMageShin1.Name = "lblMageShin1"
        Me.lblMageShin1.Size = New System.Drawing.Size(114, 46)
        Me.lblMageShin1.TabIndex = 0
        Me.lblMageShin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(365, 52)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(114, 26)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "せん断"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(478, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 26)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "支圧"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMageShin2
        '
        Me.lblMageShin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMageShin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMageShin2.Location = New System.Drawing.Point(252, 122)
        Me.lblMageShin2.Name = "lblMageShin2"
        Me.lblMageShin2.Size = New System.Drawing.Size(114, 46)
        Me.lblMageShin2.TabIndex = 0
        Me.lblMageShin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSenShin1
        '
        Me.lblSenShin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSenShin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenShin1.Location = New System.Drawing.Point(365, 77)
        Me.lblSenShin1.Name = "lblSenShin1"
        Me.lblSenShin1.Size = New System.Drawing.Size(114, 46)
        Me.lblSenShin1.TabIndex = 0
        Me.lblSenShin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSenShin2
        '
        Me.lblSenShin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSenShin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenShin2.Location = New System.Drawing.Point(365, 122)
        Me.lblSenShin2.Name = "lblSenShin2"
        Me.lblSenShin2.Size = New System.Drawing.Size(114, 46)
        Me.lblSenShin2.TabIndex = 0
        Me.lblSenShin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShiatsuShin1
        '
        Me.lblShiatsuShin1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShiatsuShin1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiatsuShin1.Location = New System.Drawing.Point(478, 77)
        Me.lblShiatsuShin1.Name = "lblShiatsuShin1"
        Me.lblShiatsuShin1.Size = New System.Drawing.Size(114, 46)
        Me.lblShiatsuShin1.TabIndex = 0
        Me.lblShiatsuShin1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShiatsuShin2
        '
        Me.lblShiatsuShin2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShiatsuShin2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiatsuShin2.Location = New System.Drawing.Point(478, 122)
        Me.lblShiatsuShin2.Name = "lblShiatsuShin2"
        Me.lblShiatsuShin2.Size = New System.Drawing.Size(114, 46)
        Me.lblShiatsuShin2.TabIndex = 0
        Me.lblShiatsuShin2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(26, 167)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 91)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "広葉樹"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label15
        '
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(54, 167)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(199, 46)
        Me.Label15.TabIndex = 4
        Me.Label15.Text = "かし"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label16
        '
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(54, 212)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(199, 46)
        Me.Label16.TabIndex = 4
        Me.Label16.Text = "くり、なら、ぶな、けやき"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblMageKou1
        '
        Me.lblMageKou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMageKou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMageKou1.Location = New System.Drawing.Point(252, 167)
        Me.lblMageKou1.Name = "lblMageKou1"
        Me.lblMageKou1.Size = New System.Drawing.Size(114, 46)
        Me.lblMageKou1.TabIndex = 0
        Me.lblMageKou1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMageKou2
        '
        Me.lblMageKou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMageKou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblMageKou2.Location = New System.Drawing.Point(252, 212)
        Me.lblMageKou2.Name = "lblMageKou2"
        Me.lblMageKou2.Size = New System.Drawing.Size(114, 46)
        Me.lblMageKou2.TabIndex = 0
        Me.lblMageKou2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSenKou1
        '
        Me.lblSenKou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSenKou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenKou1.Location = New System.Drawing.Point(365, 167)
        Me.lblSenKou1.Name = "lblSenKou1"
        Me.lblSenKou1.Size = New System.Drawing.Size(114, 46)
        Me.lblSenKou1.TabIndex = 0
        Me.lblSenKou1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSenKou2
        '
        Me.lblSenKou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblSenKou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblSenKou2.Location = New System.Drawing.Point(365, 212)
        Me.lblSenKou2.Name = "lblSenKou2"
        Me.lblSenKou2.Size = New System.Drawing.Size(114, 46)
        Me.lblSenKou2.TabIndex = 0
        Me.lblSenKou2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShiatsuKou1
        '
        Me.lblShiatsuKou1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShiatsuKou1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiatsuKou1.Location = New System.Drawing.Point(478, 167)
        Me.lblShiatsuKou1.Name = "lblShiatsuKou1"
        Me.lblShiatsuKou1.Size = New System.Drawing.Size(114, 46)
        Me.lblShiatsuKou1.TabIndex = 0
        Me.lblShiatsuKou1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblShiatsuKou2
        '
        Me.lblShiatsuKou2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblShiatsuKou2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblShiatsuKou2.Location = New System.Drawing.Point(478, 212)
        Me.lblShiatsuKou2.Name = "lblShiatsuKou2"
        Me.lblShiatsuKou2.Size = New System.Drawing.Size(114, 46)
        Me.lblShiatsuKou2.TabIndex = 0
        Me.lblShiatsuKou2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnQuit
        '
        Me.btnQuit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuit.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnQuit.Location = New System.Drawing.Point(525, 264)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(67, 21)
        Me.btnQuit.TabIndex = 52
        Me.btnQuit.Text = "閉じる"
        '
        'lblKyoyoudoTani
        '
        Me.lblKyoyoudoTani.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblKyoyoudoTani.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblKyoyoudoTani.Location = New System.Drawing.Point(252, 27)
        Me.lblKyoyoudoTani.Name = "lblKyoyoudoTani"
        Me.lblKyoyoudoTani.Size = New System.Drawing.Size(340, 26)
        Me.lblKyoyoudoTani.TabIndex = 0
        Me.lblKyoyoudoTani.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(26, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(227, 51)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "木材の種類"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dlgMokuzaiKyoyou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(621, 290)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblShiatsuKou2)
        Me.Controls.Add(Me.lblSenKou2)
        Me.Controls.Add(Me.lblMageKou2)
        Me.Controls.Add(Me.lblShiatsuKou1)
        Me.Controls.Add(Me.lblSenKou1)
        Me.Controls.Add(Me.lblMageKou1)
        Me.Controls.Add(Me.lblMageShin2)
        Me.Controls.Add(Me.lblShiatsuShin2)
        Me.Controls.Add(Me.lblSenShin2)
        Me.Controls.Add(Me.lblShiatsuShin1)
        Me.Controls.Add(Me.lblSenShin1)
        Me.Controls.Add(Me.lblMageShin1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblKyoyoudoTani)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "dlgMokuzaiKyoyou"
        Me.Text = "木材許容応力度一覧"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMageShin1 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblMageShin2 As System.Windows.Forms.Label
    Friend WithEvents lblSenShin1 As System.Windows.Forms.Label
    Friend WithEvents lblSenShin2 As System.Windows.Forms.Label
    Friend WithEvents lblShiatsuShin1 As System.Windows.Forms.Label
    Friend WithEvents lblShiatsuShin2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblMageKou1 As System.Windows.Forms.Label
    Friend WithEvents lblMageKou2 As System.Windows.Forms.Label
    Friend WithEvents lblSenKou1 As System.Windows.Forms.Label
    Friend WithEvents lblSenKou2 As System.Windows.Forms.Label
    Friend WithEvents lblShiatsuKou1 As System.Windows.Forms.Label
    Friend WithEvents lblShiatsuKou2 As System.Windows.Forms.Label
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents lblKyoyoudoTani As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
