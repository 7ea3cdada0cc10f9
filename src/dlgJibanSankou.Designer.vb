<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgJibanSankou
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(dlgJibanSankou))
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.lblDoshitsu = New System.Windows.Forms.Label
        Me.lblDoshitsu1 = New System.Windows.Forms.Label
        Me.lblDoshitsu2 = New System.Windows.Forms.Label
        Me.lblDoshitsu3 = New System.Windows.Forms.Label
        Me.btnQuit = New System.Windows.Forms.Button
        Me.lblDoshitsu4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 13)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(180, 33)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "地　盤"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(19, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 45)
        Me.Label14.TabIndex = 5
        Me.Label14.Text = "乙"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 45)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 45)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "甲"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 133)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 45)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "丙"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(47, 45)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(152, 23)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "普通の土(硬)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(47, 89)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(152, 45)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "流れ砂(土が混じらない)"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(47, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(152, 45)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "軟弱土(水分の多い粘土)"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblDoshitsu
        '
        Me.lblDoshitsu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDoshitsu.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDoshitsu.Location = New System.Drawing.Point(198, 13)
        Me.lblDoshitsu.Name = "lblDoshitsu"
        Me.lblDoshitsu.Size = New System.Drawing.Size(158, 33)
        Me.lblDoshitsu.TabIndex = 3
        Me.lblDoshitsu.Text = "地山土の土質係数(kg/m  )"
        Me.lblDoshitsu.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDoshitsu1
        '
        Me.lblDoshitsu1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDoshitsu1.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDoshitsu1.Location = New System.Drawing.Point(198, 45)
        Me.lblDoshitsu1.Name = "lblDoshitsu1"
        Me.lblDoshitsu1.Size = New System.Drawing.Size(158, 23)
        Me.lblDoshitsu1.TabIndex = 6
        Me.lblDoshitsu1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDoshitsu2
        '
        Me.lblDoshitsu2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDoshitsu2.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDoshitsu2.Location = New System.Drawing.Point(198, 89)
        Me.lblDoshitsu2.Name = "lblDoshitsu2"
        Me.lblDoshitsu2.Size = New System.Drawing.Size(158, 45)
        Me.lblDoshitsu2.TabIndex = 6
        Me.lblDoshitsu2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblDoshitsu3
        '
        Me.lblDoshitsu3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDoshitsu3.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDoshitsu3.Location = New System.Drawing.Point(198, 133)
        Me.lblDoshitsu3.Name = "lblDoshitsu3"
        Me.lblDoshitsu3.Size = New System.Drawing.Size(158, 45)
        Me.lblDoshitsu3.TabIndex = 6
        Me.lblDoshitsu3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'btnQuit
        '
        Me.btnQuit.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.btnQuit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnQuit.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.btnQuit.Location = New System.Drawing.Point(290, 180)
        Me.btnQuit.Name = "btnQuit"
        Me.btnQuit.Size = New System.Drawing.Size(67, 21)
        Me.btnQuit.TabIndex = 53
        Me.btnQuit.Text = "閉じる"
        '
        'lblDoshitsu4
        '
        Me.lblDoshitsu4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblDoshitsu4.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblDoshitsu4.Location = New System.Drawing.Point(198, 67)
        Me.lblDoshitsu4.Name = "lblDoshitsu4"
        Me.lblDoshitsu4.Size = New System.Drawing.Size(158, 23)
        Me.lblDoshitsu4.TabIndex = 6
        Me.lblDoshitsu4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(47, 67)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(152, 23)
        Me.Label7.TabIndex = 6
        Me.Label7.Text = "普通の土(軟)"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(298, 47)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(11, 11)
        Me.Label8.TabIndex = 54
        Me.Label8.Text = "6"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(298, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(11, 11)
        Me.Label9.TabIndex = 54
        Me.Label9.Text = "6"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(298, 145)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(11, 11)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "6"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(298, 101)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(11, 11)
        Me.Label11.TabIndex = 54
        Me.Label11.Text = "6"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("ＭＳ ゴシック", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(334, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(6, 8)
        Me.Label12.TabIndex = 54
        Me.Label12.Text = "4"
        '
        'dlgJibanSankou
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(375, 204)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnQuit)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblDoshitsu3)
        Me.Controls.Add(Me.lblDoshitsu2)
        Me.Controls.Add(Me.lblDoshitsu4)
        Me.Controls.Add(Me.lblDoshitsu1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.lblDoshitsu)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "dlgJibanSankou"
        Me.Text = "地山の土質係数参考値一覧"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lblDoshitsu As System.Windows.Forms.Label
    Friend WithEvents lblDoshitsu1 As System.Windows.Forms.Label
    Friend WithEvents lblDoshitsu2 As System.Windows.Forms.Label
    Friend WithEvents lblDoshitsu3 As System.Windows.Forms.Label
    Friend WithEvents btnQuit As System.Windows.Forms.Button
    Friend WithEvents lblDoshitsu4 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
End Class
