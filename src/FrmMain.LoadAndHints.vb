' Sets up the main form's starting state and fills the input hint panel. On load, the form checks
' for the wire database file and closes at once if that check fails. Otherwise it reads the wire
' table, applies the saved menu and unit settings, sets the unit labels and fills the combo boxes,
' with flag held True throughout. Closing asks for confirmation unless ShiyouKigenFlag is set, and
' may save settings. Each field's GotFocus handler rewrites rtxtMessage with a title, a spacer, an
' instruction and an allowed range, and some Enter handlers first send focus back to a field that
' range depends on.
Option Explicit On

Imports SharedProject
Imports Gslsn08.Win.Forms
Imports System.Windows.Forms
Imports System.Data.OleDb
Imports Gslsn08.Common
Imports System
Imports System.Runtime.InteropServices
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These four boxes are declared WithEvents so Handles clauses can attach to them, but no
    ''' handler in this file does.
    ''' </summary>
    Private WithEvents Anzenpar2 As System.Windows.Forms.TextBox
    Private WithEvents Anzenpar4 As System.Windows.Forms.TextBox
    Private WithEvents Anzenpar3 As System.Windows.Forms.TextBox
    Private WithEvents Anzenpar1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Single hint area shared by every GotFocus handler below; each handler replaces its whole
    ''' text rather than adding to it.
    ''' </summary>
    Private WithEvents rtxtMessage As System.Windows.Forms.RichTextBox

#Region "'---イベント"

    Private Sub FrmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' When FileIsNotFound returns False for this folder and file, ShiyouKigenFlag is set
        ' before Close, so FrmMain_FormClosing skips both its confirmation prompt and the
        ' auto-save.
        If Not FileIsNotFound("C:/PLCData/", "Wire.mdb") Then
            ShiyouKigenFlag = True
            Me.Close()
            Exit Sub
        End If

        ' flag is set True before the table read and combo setup and reset only at the end of this
        ' handler, so it is True for the whole load except when the early exit above is taken.
        flag = True

        ' dt is taken from Showndt straight after the read, so both start from the same wire table
        ' contents.
        Showndt = ClsDB.GetDtWire
        dt = Showndt.Copy

        '設定ファイルを読み込み、順次値を反映する
        With My.Settings


            ' Menu check states come straight from the saved settings, so they show the values
            ' from the last saved session.
            tsmSankouRendou.Checked = .SankouchiRendou

            tsmAutoSaveSetting.Checked = .AutoSave


            '単位系変換
            If .tsmTaniTrans = True Then
                '.tsmTaniTrans = True = ＳＩ単位系=kN kgf
                tsmTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
                ' The Tag on each unit radio button records which system is active: True on the
                ' checked one, False on the other. The menu text always offers the system that is
                ' not active.
                rdoKn.Checked = True
                rdoKn.Tag = True
                rdoKgf.Tag = False
            Else
                tsmTaniTrans.Text = "SI単位系 [ kN ]に切替"
                rdoKgf.Checked = True
                rdoKgf.Tag = True
                rdoKn.Tag = False
            End If

        End With
        '単位表示
        If rdoKgf.Checked = True Then
            ' Labels follow the radio button set above: kgf gives kg/cm and kg/m, while kN gives
            ' N/mm and N/m. The weight labels read t/m in both cases.
            lblTanHoTaniWeight.Text = "[t/m  ]"
            lblTanChiTaniWeight.Text = "[t/m  ]"
            lblTanOuryoku.Text = "[kg/cm  ]"
            lblDoshitsukei.Text = "[kg/m  ]"
        ElseIf rdoKn.Checked = True Then
            lblTanHoTaniWeight.Text = "[t/m  ]"
            lblTanChiTaniWeight.Text = "[t/m  ]"
            lblTanOuryoku.Text = "[N/mm  ]"
            lblDoshitsukei.Text = "[N/m  ]"
        End If

        ' The combo setups run only after the unit radio buttons are set, and while flag is still
        ' True.
        Call ZaishitsuCmbSetting()

        Call cmbWireSet()
        Call cmdJibanset()

        flag = False

    End Sub


    Private Sub FrmMain_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The prompt's default button is Button2, so pressing Enter answers No.
        If ShiyouKigenFlag = False Then
            Dim dialog As DialogResult = _
    Gslsn08.Win.Forms.MessageBoxCust.Show("プログラムを終了してもよろしいですか？", _
                        "プログラムの終了", MessageBoxButtons.YesNo, _
                                        MessageBoxIcon.Question, _
                                        MessageBoxDefaultButton.Button2)
            ' Yes lets the close go ahead. No sets e.Cancel, but execution still reaches the
            ' auto-save check below, so settings are saved on No too when auto save is on. Any
            ' other result returns without saving.
            If dialog = DialogResult.Yes Then
                '何もしない
            ElseIf dialog = DialogResult.No Then
                'キャンセル
                e.Cancel = True
            Else
                Exit Sub
            End If


            '自動保存チェックがオンの場合、終了段階で設定を保存する

            If tsmAutoSaveSetting.Checked = True Then
                ' Runs only when the close was not started by the early exit in FrmMain_Load,
                ' because that path sets ShiyouKigenFlag.
                SaveSetting()
            End If
        End If

    End Sub

    Private Sub tsmExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsmExit.Click, btnExit.Click
        ' Shared by the menu item and the exit button. Application.Exit raises FormClosing on open
        ' forms, so the confirmation in FrmMain_FormClosing still applies.
        System.Windows.Forms.Application.Exit()

    End Sub

    Private Sub txtTettoNo_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtTettoNo.GotFocus


        ' line and lineCnt are shared by all hint handlers. Each handler restarts at index 0 and
        ' the loop reads only up to lineCnt, so entries left at higher indexes by an earlier,
        ' longer hint are ignored.
        lineCnt = 0
        line(lineCnt) = "　<<鉄塔NO>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　鉄塔NOを入力（6文字以内）"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能文字：半角英数、記号】"
        ' For four entries, lineCnt ends at 3. Index 0 replaces the panel text, and indexes 1 to 3
        ' are appended with a trailing newline, except an index equal to MAXLINE, which is
        ' appended without one.
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                ' A blank entry is written as a single space, so index 1 shows as a spacer line
                ' between the title and the instruction.
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next

    End Sub


    Private Sub txtHoNaibuKaku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHoNaibuKaku.GotFocus


        lineCnt = 0
        ' Same four-line layout as the 鉄塔NO hint; only the texts differ.
        line(lineCnt) = "　<<掘削土の内部摩擦角>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　掘削土の内部摩擦角を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 0～50】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next

    End Sub


    Private Sub txtHoTaniWeight_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtHoTaniWeight.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<掘削土の単位重量>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　掘削土の単位重量を入力"
        lineCnt = lineCnt + 1
        ' This range line begins with two half-width spaces, while the other lines use a
        ' full-width space, so the indents differ slightly in the panel.
        line(lineCnt) = "  【入力可能範囲 1.00～3.00】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next

    End Sub

    Private Sub txtChiNaibuKaku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChiNaibuKaku.GotFocus


        lineCnt = 0
        ' The range shown here is fixed at 0～50, whereas the hint for txtKakuα uses whatever value
        ' is in this field.
        line(lineCnt) = "　<<地山土の内部摩擦角>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　地山土の内部摩擦角を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 0～50】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next

    End Sub

    Private Sub txtChiTaniWeight_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtChiTaniWeight.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<地山土の単位重量>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　地山土の単位重量を入力"
        lineCnt = lineCnt + 1
        ' Same fixed 1.00～3.00 range as the excavated-soil weight hint.
        line(lineCnt) = "  【入力可能範囲 1.00～3.00】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next

    End Sub

    Private Sub cmbZaishi_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbZaishi.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<柵抗材資>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        ' This entry already ends with vbCrLf, and the loop appends another newline, so an empty
        ' line appears under it.
        line(lineCnt) = "　柵抗材資を選択" & vbCrLf
        lineCnt = lineCnt + 1
        ' The embedded vbCrLf splits this single entry across two display lines.
        line(lineCnt) = "  参考値は、「ヘルプ」→" & vbCrLf & "  「木材許容応力度一覧」を参照"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next

    End Sub

    Private Sub txtMageOuryoku_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMageOuryoku.GotFocus

        ' Unlike the other hints, this text is built as one string and set in one assignment, so
        ' line and lineCnt are left as the previous hint wrote them.
        Dim str_Level As String = "　<<許容曲げ応力度>>" & vbCrLf & vbCrLf

        str_Level = str_Level + "  許容曲げ応力度を入力" & vbCrLf

        ' The range follows the unit radio button: kgf allows 10～3000, and any other state allows
        ' 1.0～300.0, a tenth of the kgf bounds.
        If rdoKgf.Checked = True Then
            str_Level = str_Level + "  【入力可能範囲 10～3000】" & vbCrLf & vbCrLf
        Else
            str_Level = str_Level + "　【入力可能範囲 1.0～300.0】" & vbCrLf & vbCrLf
        End If
        str_Level = str_Level + "  参考値は、「ヘルプ」→" & vbCrLf & "  「木材許容応力度一覧」を参照"

        rtxtMessage.Text = str_Level

    End Sub

    Private Sub txtNagasa1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNagasa1.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<柵杭高>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　柵杭高を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 0.5～3.0】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next
        ' Besides showing the hint, this handler colours the matching label lblh blue.
        lblh.ForeColor = Drawing.Color.Blue

    End Sub
    ''' <summary>
    ''' If 柵杭高 is empty, the user is told to fill it first, this box is cleared and focus is sent
    ''' back to txtNagasa1, because the range hint for this box is derived from that height.
    ''' </summary>
    Private Sub txtNagasa2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNagasa2.Enter

        If txtNagasa1.Text = "" Then
            MessageBoxCust.Show( _
            "側面図柵杭高を入力後再度ご入力下さい。 ", _
                            "入力優先度注意", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
            txtNagasa2.Text = ""
            txtNagasa1.Focus()
        End If

    End Sub

    Private Sub txtNagasa2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNagasa2.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<柵杭頂部から支線取付位置までの距離>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　柵杭頂部から支線取付位置までの距離を入力"
        lineCnt = lineCnt + 1
        ' If the height text is not a decimal, the handler leaves after filling the line array but
        ' before drawing it, so rtxtMessage keeps the previous hint and lbl_c is not coloured.
        If Decimal.TryParse(txtNagasa1.Text, Nothing) = False Then
            Exit Sub
        End If
        If txtNagasa1.Text <> "" Then
            ' Upper limit is two thirds of the stake height, reduced by MyRoundDown to one decimal
            ' and shown as ##0.0. For example, a height of 2.0 gives 1.333…, which becomes 1.3.
            Dim ans As Decimal = MyRoundDown(CDec(txtNagasa1.Text) * 2 / 3, 1)
            ' TryParse has already passed, so the text is non-empty and this range entry is always
            ' written before the loop draws it.
            line(lineCnt) = "　【入力可能範囲 0.1～" & Format(ans, "##0.0") & "(以下)】"
        End If
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next
        ' Coloured only when the height parsed, because the early exit above skips this line.
        lbl_c.ForeColor = Drawing.Color.Blue
    End Sub

    ''' <summary>
    ''' Same guard as txtNagasa2_Enter: the slope range depends on the excavated-soil friction
    ''' angle, so an empty angle clears this box and returns focus to txtHoNaibuKaku.
    ''' </summary>
    Private Sub txtKakuI_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuI.Enter
        If txtHoNaibuKaku.Text = "" Then
            MessageBoxCust.Show( _
            "掘削土の内部摩擦角を入力後再度ご入力下さい。", _
                            "入力優先度注意", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
            txtKakuI.Text = ""
            txtHoNaibuKaku.Focus()
        End If
    End Sub

    Private Sub txtKakuI_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuI.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<水平面と積載土面とのなす角>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　水平面と積載土面とのなす角を入力"
        lineCnt = lineCnt + 1
        ' The upper bound is the friction-angle text exactly as typed, with no parsing. For
        ' example, 35 gives 【入力可能範囲 0～35】, and an empty box gives 【入力可能範囲 0～】.
        line(lineCnt) = "　【入力可能範囲 0～" & txtHoNaibuKaku.Text & "】" '最大値最小値を画面上の値に連動させる
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next
        lbl_i.ForeColor = Drawing.Color.Blue
    End Sub

    Private Sub txtKakuθ_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuθ.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<水平面と支線ロープとのなす角>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　水平面と支線ロープとのなす角を入力"
        lineCnt = lineCnt + 1
        ' This bound is fixed, unlike the two slope angles, whose upper bounds come from
        ' friction-angle fields.
        line(lineCnt) = "　【入力可能範囲 0～90】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next
        lblθ.ForeColor = Drawing.Color.Blue
    End Sub

    ''' <summary>
    ''' Unlike txtKakuI_Enter, this guard moves focus to txtChiNaibuKaku without clearing txtKakuα,
    ''' so any value typed there stays.
    ''' </summary>
    Private Sub txtKakuα_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuα.Enter
        If txtChiNaibuKaku.Text = "" Then
            MessageBoxCust.Show( _
            "地山土の内部摩擦角 (φ2) を入力後再度ご入力下さい。", _
                            "入力優先度注意", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)
            txtChiNaibuKaku.Focus()
        End If
    End Sub

    Private Sub txtKakuα_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtKakuα.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<水平面と地山面とのなす角>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　水平面と地山面とのなす角を入力"
        lineCnt = lineCnt + 1
        ' The upper bound is taken from txtChiNaibuKaku as typed. For example, 30 gives 0～30.
        line(lineCnt) = "　【入力可能範囲 0～" & txtChiNaibuKaku.Text & "】" '最大値最小値を画面上の値に連動させる
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next
        lbl_α.ForeColor = Drawing.Color.Blue
    End Sub

    Private Sub txtNagasa6_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNagasa6.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<横木幅>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　横木幅を入力"
        lineCnt = lineCnt + 1
        ' Same 5.0～30.0 range as 柵杭径 below; each handler colours its own label.
        line(lineCnt) = "　【入力可能範囲 5.0～30.0】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next
        lbl_D.ForeColor = Drawing.Color.Blue
    End Sub

    Private Sub txtNagasa7_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtNagasa7.GotFocus


        lineCnt = 0
        line(lineCnt) = "　<<柵杭径>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　柵杭径を入力"
        lineCnt = lineCnt + 1
        ' After the hint is drawn, lbl_a is coloured blue, which marks this field's label the same
        ' way the other dimension handlers mark theirs.
        line(lineCnt) = "　【入力可能範囲 5.0～30.0】"
        For i As Integer = 0 To lineCnt
            'メッセージ表示

            If line(i) = "" Then
                line(i) = " "
            End If
            If i = 0 Then
                rtxtMessage.Text = line(i) & Environment.NewLine
            ElseIf i = MAXLINE Then
                rtxtMessage.AppendText(line(i))
            ElseIf i = MAXLINE Or i = 0 Then
            Else
                rtxtMessage.AppendText(line(i) & Environment.NewLine)
            End If

        Next
        lbl_a.ForeColor = Drawing.Color.Blue
    End Sub

#End Region

End Class
