' Stand-in for the maker's wire-rope maintenance module DMWire, which can't be had: a window that
' lists the ropes of C:/PLCData/Wire.mdb (the stand-in storage that SharedProject.ClsDB reads), where
' ropes are added, edited and deleted, and saved back to that file. Closing without saving changes
' nothing.
Namespace DMWire

    Public Class FrmWire
        Inherits Form

        Private ReadOnly table As DataTable = SharedProject.ClsDB.GetDtWire()
        Private ReadOnly grid As New DataGridView With {.Name = "dgvWire", .Dock = DockStyle.Fill, .DataSource = table, .ReadOnly = True,
                                                       .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .MultiSelect = False,
                                                       .SelectionMode = DataGridViewSelectionMode.FullRowSelect,
                                                       .AutoSizeColumnsMode = DataGridViewAutoSizeColumnsMode.Fill}
        Private ReadOnly txtName As New TextBox With {.Name = "txtName", .Width = 200}
        Private ReadOnly txtCgs As New TextBox With {.Name = "txtCgs", .Width = 80}
        Private ReadOnly txtSi As New TextBox With {.Name = "txtSi", .Width = 80}

        Public Sub New()
            Font = New Font("ＭＳ ゴシック", 9.0!)
            Text = "ワイヤ・ロープデータメンテナンス"
            ClientSize = New Size(560, 360)
            StartPosition = FormStartPosition.CenterParent
            Dim inputs As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 34}
            inputs.Controls.AddRange({New Label With {.Text = "合成種別名", .AutoSize = True, .Margin = New Padding(3, 8, 0, 0)}, txtName,
                                      New Label With {.Text = "切断荷重 tf", .AutoSize = True, .Margin = New Padding(3, 8, 0, 0)}, txtCgs,
                                      New Label With {.Text = "kN", .AutoSize = True, .Margin = New Padding(3, 8, 0, 0)}, txtSi})
            Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 40, .FlowDirection = FlowDirection.RightToLeft}
            Dim actions As New List(Of Button)
            For Each pair In {Tuple.Create("btnClose", "閉じる", CType(Sub() Close(), Action)), Tuple.Create("btnSave", "保存", CType(AddressOf Save, Action)),
                              Tuple.Create("btnDelete", "削除", CType(AddressOf DeleteRope, Action)), Tuple.Create("btnEdit", "変更", CType(Sub() PutRope(CurrentRow()), Action)),
                              Tuple.Create("btnAdd", "追加", CType(Sub() PutRope(Nothing), Action))}
                Dim b As New Button With {.Name = pair.Item1, .Text = pair.Item2, .Size = New Size(80, 28)}
                Dim act As Action = pair.Item3
                AddHandler b.Click, Sub() act()
                actions.Add(b)
            Next
            buttons.Controls.AddRange(actions.ToArray())
            AddHandler grid.SelectionChanged, Sub()
                                                  Dim row As DataRow = CurrentRow()
                                                  If row Is Nothing Then Return
                                                  txtName.Text = row("合成種別名").ToString()
                                                  txtCgs.Text = row("切断荷重_CGS").ToString()
                                                  txtSi.Text = row("切断荷重_SI").ToString()
                                              End Sub
            Controls.Add(grid)
            Controls.Add(inputs)
            Controls.Add(buttons)
        End Sub

        Private Function CurrentRow() As DataRow
            If grid.CurrentRow Is Nothing OrElse grid.CurrentRow.DataBoundItem Is Nothing Then Return Nothing
            Return DirectCast(grid.CurrentRow.DataBoundItem, DataRowView).Row
        End Function

        ''' <summary>
        ''' Writes the typed rope into the given row, or into a new row when row is Nothing.
        ''' </summary>
        Private Sub PutRope(ByVal row As DataRow)
            Dim cgs, si As Decimal
            If txtName.Text = "" OrElse Not Decimal.TryParse(txtCgs.Text, cgs) OrElse Not Decimal.TryParse(txtSi.Text, si) Then
                MessageBox.Show("合成種別名と切断荷重(tf, kN)を入力して下さい。", Text, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return
            End If
            If row Is Nothing Then
                table.Rows.Add(txtName.Text, cgs, si)
            Else
                row("合成種別名") = txtName.Text
                row("切断荷重_CGS") = cgs
                row("切断荷重_SI") = si
            End If
        End Sub

        Private Sub DeleteRope()
            Dim row As DataRow = CurrentRow()
            If row IsNot Nothing Then row.Delete()
        End Sub

        ''' <summary>
        ''' Writes the ropes to C:/PLCData/Wire.mdb with their schema.
        ''' </summary>
        Private Sub Save()
            table.AcceptChanges()
            Using stream As Stream = File.Create(SharedProject.ClsDB.WirePath)
                table.WriteXml(stream, XmlWriteMode.WriteSchema)
            End Using
            MessageBox.Show("保存しました。", Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

    End Class

End Namespace
