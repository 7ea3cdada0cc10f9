' Drives the main input form's help panel, keyboard handling and menu commands. Each input's
' GotFocus handler fills the shared buffer (the line array and lineCnt) with a heading,
' instructions and allowed range, then writes it into rtxtMessage; KeyPress handlers limit what
' can be typed and make Enter move focus on. When the reference-link menu item is checked,
' choosing a material or ground type writes a reference value into the matching text box, scaled
' for the current unit system. Unit switching goes through TaniTrans, which confirms, clears
' unit-dependent inputs, relabels units, records the active system in the radio buttons' Tag
' values and My.Settings, and raises _FlagTaniChangeing while it runs.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports Gslsn08
Imports Gslsn08.Win.Forms
Imports DMWire
Imports JalvaDor.ModuleCommon

Partial Public Class FrmMain
    Inherits Form

#Region "イベント関連"

    '柵杭間隔 集約
    Private Sub txtNagasa8_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNagasa8.GotFocus
        ' Every GotFocus handler here follows one pattern: reset lineCnt to 0, store one entry per
        ' help line in the shared line array, leave lineCnt at the last filled index, then write
        ' entries 0 through lineCnt into rtxtMessage.
        lineCnt = 0
        line(lineCnt) = "　<<柵杭間隔>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　柵杭間隔を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 0.2～3.0】"

        ' Entry 0 replaces the whole text, so help from the previous field disappears. An entry at
        ' index MAXLINE is appended without a trailing newline, and every other entry is appended
        ' followed by a newline. Empty entries become a single space first, so a blank separator
        ' prints as a space plus a newline.
        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
        ' Besides the help text, this field colors its label lbl_B1 blue. The label is not set
        ' back to another color here.
        lbl_B1.ForeColor = Color.Blue
    End Sub

    '控杭径(b) 集約
    Private Sub txtNagasa9_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtNagasa9.GotFocus

        lineCnt = 0
        line(lineCnt) = "　<<控杭径(b)>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　控杭径(b)を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 5.0～30.0】"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
        ' As with the stake-spacing field, focusing here turns the label lbl_b blue.
        lbl_b.ForeColor = Color.Blue
    End Sub

    'ワイヤ種類 集約
    Private Sub cmbWireSyurui_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
     Handles cmbWireSyurui.GotFocus

        lineCnt = 0
        line(lineCnt) = "　<<ワイヤ情報>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　ワイヤを選択"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　追加等は、「ツール」→"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　「ワイヤ・ロープメンテナンス」より可能"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    '地山の土質係数
    Private Sub txtChiDoshitsu_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
  Handles txtChiDoshitsu.GotFocus

        lineCnt = 0
        line(lineCnt) = "　<<地山の土質係数>>"
        lineCnt = lineCnt + 1
        lineCnt = lineCnt + 1
        line(lineCnt) = "  地山の土質係数を入力"
        lineCnt = lineCnt + 1
        ' The quoted range depends on the unit system: 0.10–7.00 when kgf is selected and
        ' 1.00–70.00 otherwise. That is about ten times larger, in line with the 9.80665 scaling
        ' used in cmbDoshitsuKei_SelectedIndexChanged.
        If rdoKgf.Checked Then
            line(lineCnt) = "  【入力可能範囲 0.10～7.00】"
        Else
            line(lineCnt) = "　【入力可能範囲 1.00～70.00】"
        End If
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "  参考値は、「ヘルプ」→"
        lineCnt = lineCnt + 1
        line(lineCnt) = "  「地山土の土質係数参考値一覧」を参照"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    '柵杭材の許容曲げ応力度(支線取付下部)安全率
    Private Sub Anzenpar1_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
   Handles Anzenpar1.GotFocus

        lineCnt = 0
        ' vbCrLf inside one entry makes it display as two lines, so more lines can appear than
        ' lineCnt + 1; the loop still treats it as a single entry.
        line(lineCnt) = "　<<柵杭材の許容曲げ応力度" + vbCrLf +
                        "  (支線取付下部)安全率>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　柵杭材の許容曲げ応力度" + vbCrLf +
                        "  (支線取付下部)の安全率を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 1.00～10.00】"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　参考値: 1"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    '柵杭材の許容曲げ応力度(支線取付上部)安全率
    Private Sub Anzenpar2_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
 Handles Anzenpar2.GotFocus

        lineCnt = 0
        line(lineCnt) = "　<<柵杭材の許容曲げ応力度" + vbCrLf +
                        "  (支線取付上部)安全率>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　柵杭材の許容曲げ応力度" + vbCrLf +
                        "  (支線取付上部)の安全率を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 1.00～10.00】"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　参考値: 1"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    '支線設計安全率
    Private Sub Anzenpar3_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
Handles Anzenpar3.GotFocus

        lineCnt = 0
        line(lineCnt) = "　<<支線設計安全率>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　支線設計の安全率を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 1.00～10.00】"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　参考値: 4"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    '控杭安全率
    Private Sub Anzenpar4_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
Handles Anzenpar4.GotFocus

        lineCnt = 0
        line(lineCnt) = "　<<控杭安全率>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　控杭の安全率を入力"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　【入力可能範囲 1.00～10.00】"
        lineCnt = lineCnt + 1
        line(lineCnt) = "　参考値: 1"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    'ワイヤ選択
    Private Sub cmbWireSyurui_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbWireSyurui.SelectedIndexChanged
        ' Keeps the selected wire's position in a form-level field. It is -1 when nothing is
        ' selected, for example after ControlValueClear sets the combo to -1. Because cmbWireSet
        ' adds items in Showndt row order, the index matches the Showndt row index.
        intWireIndex = cmbWireSyurui.SelectedIndex
    End Sub

    '地盤 集約
    Private Sub cmbDoshitsuKei_GotFocus(ByVal sender As Object, ByVal e As EventArgs) _
   Handles cmbDoshitsuKei.GotFocus

        lineCnt = 0
        line(lineCnt) = "　<<地盤>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　地盤を選択"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "  参考値は、「ヘルプ」→" + vbCrLf +
                        "  「地山土の土質係数参考値一覧」を参照"

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Acts only when the reference link (tsmSankouRendou) is checked. It maps the material index
    ''' to one of four groups and writes that group's reference bending stress into txtMageOuryoku.
    ''' </summary>
    Private Sub cmbZaishi_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbZaishi.SelectedIndexChanged
        If tsmSankouRendou.Checked Then
            Dim category As Integer = 0
            ' Each SI value is the kgf/cm² value times 0.0980665. For example, 135 × 0.0980665 =
            ' 13.2389775, which "###0.00" formats as "13.24"; likewise 105 gives "10.30", 195
            ' gives "19.12" and 150 gives "14.71".
            Dim syurui1 As String = Format(13.2389775D, "###0.00")
            Dim syurui2 As String = Format(10.2969825D, "###0.00")
            Dim syurui3 As String = Format(19.1229675D, "###0.00")
            Dim syurui4 As String = Format(14.709975D, "###0.00")

            ' Groups follow the item order added in ZaishitsuCmbSetting: indexes 1–8 and 9–14 are
            ' the conifer entries split into two groups, 15 is the first broadleaf entry, and
            ' 16–19 are the remaining broadleaf entries. Index 0 (the blank entry) and -1 leave
            ' category at 0.
            If cmbZaishi.SelectedIndex = 1 Or cmbZaishi.SelectedIndex = 2 Or cmbZaishi.SelectedIndex = 3 Or cmbZaishi.SelectedIndex = 4 Or
 cmbZaishi.SelectedIndex = 5 Or cmbZaishi.SelectedIndex = 6 Or cmbZaishi.SelectedIndex = 7 Or cmbZaishi.SelectedIndex = 8 Then
                category = 1

            ElseIf cmbZaishi.SelectedIndex = 9 Or cmbZaishi.SelectedIndex = 10 Or cmbZaishi.SelectedIndex = 11 Or cmbZaishi.SelectedIndex = 12 Or
  cmbZaishi.SelectedIndex = 13 Or cmbZaishi.SelectedIndex = 14 Then
                category = 2
            ElseIf cmbZaishi.SelectedIndex = 15 Then
                category = 3
            ElseIf cmbZaishi.SelectedIndex = 16 Or cmbZaishi.SelectedIndex = 17 Or cmbZaishi.SelectedIndex = 18 Or cmbZaishi.SelectedIndex = 19 Then
                category = 4
            End If
            If rdoKgf.Checked Then
                Select Case category
                    Case 1
                        txtMageOuryoku.Text = "135"
                    Case 2
                        txtMageOuryoku.Text = "105"
                    Case 3
                        txtMageOuryoku.Text = "195"
                    Case 4
                        txtMageOuryoku.Text = "150"
                    ' Category 0 blanks the field, so choosing the empty material entry also
                    ' clears the stress value.
                    Case Else
                        txtMageOuryoku.Text = ""
                End Select
            Else
                Select Case category
                    Case 1
                        txtMageOuryoku.Text = syurui1
                    Case 2
                        txtMageOuryoku.Text = syurui2
                    Case 3
                        txtMageOuryoku.Text = syurui3
                    Case 4
                        txtMageOuryoku.Text = syurui4
                    Case Else
                        txtMageOuryoku.Text = ""
                End Select
            End If
        End If
    End Sub
    ''' <summary>
    ''' Example: index 1 gives keisu 4.0, shown as "4.00" under kgf, otherwise 4.0 × 9.80665 =
    ''' 39.2266, shown as "39.23". Index 4 gives "0.80" or "7.85". Index 0 or any unlisted index
    ''' leaves keisu at 0 and blanks the field.
    ''' </summary>
    Private Sub cmbDoshitsuKei_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cmbDoshitsuKei.SelectedIndexChanged
        ' 参考値連動がオンの場合のみ、地盤の土質係数(×10^6 kg/m3)を設定する。SIは×9.80665
        If tsmSankouRendou.Checked Then
            Dim keisu As Decimal = 0
            Select Case cmbDoshitsuKei.SelectedIndex
                Case 1
                    keisu = 4.0D
                Case 2
                    keisu = 3.0D
                Case 3
                    keisu = 2.0D
                Case 4
                    keisu = 0.8D
            End Select
            If keisu = 0 Then
                txtChiDoshitsu.Text = ""
            ElseIf rdoKgf.Checked Then
                txtChiDoshitsu.Text = Format(keisu, "##0.00")
            Else
                txtChiDoshitsu.Text = Format(keisu * 9.80665D, "##0.00")
            End If
        End If
    End Sub

    '単位系 集約
    Private Sub rdoKgf_Enter(ByVal sender As Object, ByVal e As EventArgs) Handles rdoKgf.Enter, rdoKn.Enter
        '単位系の切り替え処理中は表示しない
        If _FlagTaniChangeing Then
            Exit Sub
        End If

        lineCnt = 0
        line(lineCnt) = "　<<入力単位の切替>>"
        lineCnt = lineCnt + 1
        line(lineCnt) = ""
        lineCnt = lineCnt + 1
        line(lineCnt) = "　入力する単位系を選択"
        lineCnt = lineCnt + 1
        ' MSGKGF and MSGKN are the unit-system names that are also passed to TaniTrans and
        ' searched for in the menu caption by tsmTaniTrans_Click.
        line(lineCnt) = "　" + MSGKGF
        lineCnt = lineCnt + 1
        line(lineCnt) = "　" + MSGKN

        For n As Integer = 0 To lineCnt
            If line(n) = "" Then
                line(n) = " "
            End If
            If n = 0 Then
                rtxtMessage.Text = line(n) + Environment.NewLine
            ElseIf n = MAXLINE Then
                rtxtMessage.AppendText(line(n))
            ElseIf n <> MAXLINE AndAlso n <> 0 Then
                rtxtMessage.AppendText(Convert.ToString(line(n)) + Environment.NewLine)
            End If
        Next
    End Sub

    'ワイヤ・ロープデータメンテナンス
    Private Sub ワイヤロープデータメンテナンスToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ワイヤロープデータメンテナンスToolStripMenuItem.Click
        ' ShowDialog blocks until the maintenance dialog closes, and Using disposes it afterwards,
        ' so the reload below runs only after the dialog is gone.
        Using frm As New FrmWire
            frm.ShowDialog(Me)
        End Using
        'ワイヤ情報を読み直し、一覧を作り直す
        Showndt = SharedProject.ClsDB.GetDtWire
        ' dt receives its own copy of the reloaded table (DataTable.Copy duplicates structure and
        ' rows), so edits to dt do not change Showndt.
        dt = Showndt.Copy
        ' Items must be cleared first because cmbWireSet only appends. Without this step the list
        ' would hold both old and new rows, and combo indexes would no longer match Showndt rows.
        cmbWireSyurui.Items.Clear()
        Call cmbWireSet()
    End Sub

    ''' <summary>
    ''' Clears every input through ControlValueClear, without asking for confirmation.
    ''' </summary>
    Private Sub tsmAllInputClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmAllInputClear.Click
        ControlValueClear()
    End Sub

    '切り取り・コピー・貼り付け(フォーカスのあるテキストボックス)
    Private Sub tsmStrCut_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmStrCut.Click, tsmStrCopy.Click, tsmStrPaste.Click
        ' Acts only when the focused control is a TextBox; with a combo box or any other control
        ' focused, the command does nothing. The sender picks the action, and any sender other
        ' than the cut and copy items pastes.
        If TypeOf Me.ActiveControl Is TextBox Then
            Dim txt As TextBox = DirectCast(Me.ActiveControl, TextBox)
            If sender Is tsmStrCut Then
                txt.Cut()
            ElseIf sender Is tsmStrCopy Then
                txt.Copy()
            Else
                txt.Paste()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Writes the current menu and unit choices to My.Settings through SaveSetting.
    ''' </summary>
    Private Sub tsmSaveSetting_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmSaveSetting.Click
        SaveSetting()
    End Sub

    '単位変換電卓
    Private Sub tsmTaniTransCalc_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmTaniTransCalc.Click
        ' The menu item is disabled before the modeless dialog opens, so the menu cannot open a
        ' second calculator while it stays disabled. Show(Me) makes this form the owner, so the
        ' dialog stays above it and closes with it.
        tsmTaniTransCalc.Enabled = False
        Dim dlg As New dlgUnitChange
        dlg.Show(Me)
    End Sub

    '木材許容応力度一覧
    Private Sub tsmJibanSyogen_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmJibanSyogen.Click
        ' Same pattern as the calculator item: disable the menu item, then show the dialog
        ' modelessly with this form as owner.
        tsmJibanSyogen.Enabled = False
        Dim dlg As New dlgMokuzaiKyoyou
        dlg.Show(Me)
    End Sub

    '地山土の土質係数参考値一覧
    Private Sub tsmJiyamadoshitsu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmJiyamadoshitsu.Click
        ' Same disable-then-show pattern for the ground reference list.
        tsmJiyamadoshitsu.Enabled = False
        Dim dlg As New dlgJibanSankou
        dlg.Show(Me)
    End Sub

    'バージョン情報
    Private Sub tsmVersion_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmVersion.Click
        ' The title and version come from the assembly information exposed by My.Application.Info.
        With My.Application.Info
            MessageBoxCust.Show(.Title + Environment.NewLine + "バージョン " + .Version.ToString, _
                                "バージョン情報", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End With
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        CheckTXTtoSUUJI(txtNagasa1)
    End Sub

#Region "KeyPress"
    ''' <summary>
    ''' 連節寸法、柵杭間隔、地山の込み重量、地山の土質係数、m、δ係数 TextKeypress
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub txtHoTaniWeight_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtChiDoshitsu.KeyPress, txtNagasa1.KeyPress, txtNagasa2.KeyPress, txtNagasa6.KeyPress, txtNagasa7.KeyPress, _
txtNagasa8.KeyPress, txtNagasa9.KeyPress, txtChiTaniWeight.KeyPress, txtHoTaniWeight.KeyPress, Anzenpar1.KeyPress, _
Anzenpar2.KeyPress, Anzenpar3.KeyPress, Anzenpar4.KeyPress, txtMageOuryoku.KeyPress

        Dim keypress As Short = Asc(e.KeyChar)
        ' And binds tighter than Or, so the test reads: a digit, or backspace, or code 46 ('.'),
        ' or code 13 (Enter). Any other key is mapped to 0 and rejected below. For example, typing
        ' "a" is suppressed, while "1.5" is accepted key by key.
        If (Chr(keypress) >= "0" And Chr(keypress) <= "9" Or Chr(keypress) = vbBack Or keypress = 46 Or keypress = 13) = False Then
            keypress = 0
        End If
        If keypress = 13 Then
            ' Enter moves focus to the next control in tab order (tab stops only, nested controls
            ' included, wrapping at the end). The key itself is not marked as handled.
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
        '入力の許可
        If keypress = 0 Then
            e.Handled = True
        End If
    End Sub
    Private Sub txtChiNaibuKaku_KeyPress(ByVal sender As Object, _
    ByVal e As System.Windows.Forms.KeyPressEventArgs) _
    Handles txtChiNaibuKaku.KeyPress, txtKakuI.KeyPress, txtKakuθ.KeyPress, txtKakuα.KeyPress, txtHoNaibuKaku.KeyPress
        Dim keypress As Short = Asc(e.KeyChar)
        ' Same filter as above without code 46, so these fields accept whole numbers only: digits,
        ' backspace and Enter.
        If (Chr(keypress) >= "0" And Chr(keypress) <= "9" Or Chr(keypress) = vbBack Or keypress = 13) = False Then
            keypress = 0
        End If
        If keypress = 13 Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
        '入力の許可
        If keypress = 0 Then
            e.Handled = True
        End If
    End Sub
    '断面表示番号のエンターイベント
    Private Sub txtTettoNo_KeyPress(ByVal sender As Object, _
   ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtTettoNo.KeyPress
        ' No filtering here: every character is accepted, and Enter additionally moves focus on.
        Dim keypress As Short = Asc(e.KeyChar)

        If keypress = 13 Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub

    'ワイヤ種類のエンター押下
    Private Sub cmbZaishi_KeyPress(ByVal sender As Object, _
         ByVal e As System.Windows.Forms.KeyPressEventArgs) _
         Handles cmbZaishi.KeyPress, cmbWireSyurui.KeyPress, cmbDoshitsuKei.KeyPress

        Dim keypress As Short = Asc(e.KeyChar)

        If keypress = 13 Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

        ' keypress is forced to 0 after the Enter check, so every character typed into these combo
        ' boxes is swallowed. Their value can change only by choosing from the list.
        keypress = 0
        '入力の許可
        If keypress = 0 Then
            e.Handled = True
        End If

    End Sub

    Private Sub cmbWireSyurui_KeyDown _
        (ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) _
         Handles cmbWireSyurui.KeyDown, cmbDoshitsuKei.KeyDown, cmbZaishi.KeyDown

        ' Delete never reaches KeyPress, so it is blocked here in KeyDown; this keeps the combo
        ' text from being erased from the keyboard.
        If e.KeyData = Keys.Delete Then
            e.Handled = True
        End If
    End Sub
#End Region '"KeyPress"

    ''' <summary>
    ''' 単位切り替えイベント
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub rdoKgf_Click(ByVal sender As Object, _
                                   ByVal e As System.EventArgs) Handles rdoKgf.Click, rdoKn.Click
        ' Tag holds whether that button's unit system is already active, as set by TaniTrans.
        ' Clicking the current system therefore does nothing, and only a real change calls
        ' TaniTrans; the confirmation is shown when flag is False.
        Dim selectRdo As RadioButton = DirectCast(sender, RadioButton)

        If selectRdo Is rdoKn Then
            If Convert.ToBoolean(selectRdo.Tag) = False Then
                TaniTrans(MSGKN, Not flag)
            End If
        ElseIf selectRdo Is rdoKgf Then
            If Convert.ToBoolean(selectRdo.Tag) = False Then
                TaniTrans(MSGKGF, Not flag)
            End If
        End If

    End Sub
    Private Sub tsmTaniTrans_Click(ByVal sender As Object, ByVal e As EventArgs) Handles tsmTaniTrans.Click
        ' The branch depends on whether the caption contains MSGKN or MSGKGF; TaniTrans rewrites
        ' the caption after each accepted switch. The radio buttons are checked before TaniTrans
        ' asks for confirmation, and its No branch puts them back.
        If tsmTaniTrans.Text.Contains(MSGKN) Then
            rdoKn.Checked = True
            rdoKgf.Checked = False
            TaniTrans(MSGKN)
        ElseIf tsmTaniTrans.Text.Contains(MSGKGF) Then
            rdoKgf.Checked = True
            rdoKn.Checked = False
            TaniTrans(MSGKGF)
        End If
    End Sub


#End Region 'End イベント関連

#Region "関数関連"

    Private Sub ControlValueClear()
        ' Walks top-level controls and the direct children of each GroupBox only; controls in
        ' other containers, or nested deeper, are left alone. Setting a combo's SelectedIndex
        ' raises SelectedIndexChanged, so with the reference link on, resetting cmbZaishi and
        ' cmbDoshitsuKei also blanks their value fields.
        For Each CTL As Control In Me.Controls
            If TypeOf CTL Is TextBox Then
                DirectCast(CTL, TextBox).Clear()
            ElseIf TypeOf CTL Is ComboBox Then
                DirectCast(CTL, ComboBox).SelectedIndex = 0
            ElseIf TypeOf CTL Is GroupBox Then
                For Each CTL2 As Control In CTL.Controls
                    If TypeOf CTL2 Is TextBox Then
                        DirectCast(CTL2, TextBox).Clear()
                    ElseIf TypeOf CTL2 Is ComboBox Then
                        ' The wire combo is set to -1 (no selection) because its items come only
                        ' from Showndt rows, so index 0 would pick a real wire. cmbZaishi, by
                        ' contrast, has a blank entry at index 0.
                        If DirectCast(CTL2, ComboBox).Name = "cmbWireSyurui" Then
                            DirectCast(CTL2, ComboBox).SelectedIndex = -1
                        Else
                            DirectCast(CTL2, ComboBox).SelectedIndex = 0
                        End If
                    End If
                Next
            End If
        Next
    End Sub

    Private Sub ControlValueClear_TaniChange()
        ' Resets only the fields that depend on the unit system: both reference selectors return
        ' to their first entry and the values tied to them are cleared. Values entered under one
        ' unit system are therefore not kept under the other.
        cmbDoshitsuKei.SelectedIndex = 0
        cmbZaishi.SelectedIndex = 0
        txtChiDoshitsu.Clear()
        txtMageOuryoku.Clear()
    End Sub

    ''' <summary>
    ''' Only these four unit labels are rewritten; the two weight labels read the same in both
    ''' systems.
    ''' </summary>
    Private Sub SetTani_N()
        lblTanHoTaniWeight.Text = "[t/m  ]"
        lblTanChiTaniWeight.Text = "[t/m  ]"
        lblTanOuryoku.Text = "[N/mm  ]"
        lblDoshitsukei.Text = "[N/m  ]"
    End Sub
    Private Sub SetTani_kg()
        lblTanHoTaniWeight.Text = "[t/m  ]"
        lblTanChiTaniWeight.Text = "[t/m  ]"
        lblTanOuryoku.Text = "[kg/cm  ]"
        lblDoshitsukei.Text = "[kg/m  ]"
    End Sub

    ''' <summary>
    ''' 単位切り替え処理
    ''' </summary>
    ''' <param name="msg">単位系(Nまたはkg)</param>
    ''' <param name="dlg">切り替えダイアログ表示フラグ</param>
    ''' <remarks></remarks>
    Private Sub TaniTrans(ByVal msg As String, Optional ByVal dlg As Boolean = True)

        ' result starts as Yes, so when dlg is False the switch is applied without asking.
        Dim result As DialogResult = DialogResult.Yes
        If dlg Then
            result = MessageBoxCust.Show(msg + "に切り替えます。" + Environment.NewLine + "特定の入力値がリセットされますがよろしいですか？", _
                                         "単位系の切り替え確認", _
                                         MessageBoxButtons.YesNo, _
                                         MessageBoxIcon.Information, MessageBoxDefaultButton.Button2)
        End If
        '単位系の切り替え処理中
        _FlagTaniChangeing = True
        ' On Yes: clear the unit-dependent inputs, store the choice in My.Settings.tsmTaniTrans
        ' (True means kN; it is not saved here), and relabel the units. The caption is then set to
        ' offer the opposite system, and the radio Tags that rdoKgf_Click checks are updated.
        If result = Windows.Forms.DialogResult.Yes Then
            '特定の値をリセット
            ControlValueClear_TaniChange()
            If msg = MSGKN Then
                My.Settings.tsmTaniTrans = True
                SetTani_N()
                tsmTaniTrans.Text = "CGS単位系 [ kgf ]に切替"
                rdoKn.Tag = True
                rdoKgf.Tag = False
            ElseIf msg = MSGKGF Then
                My.Settings.tsmTaniTrans = False
                SetTani_kg()
                tsmTaniTrans.Text = "SI単位系 [ kN ]に切替"
                rdoKn.Tag = False
                rdoKgf.Tag = True
            End If
        ElseIf result = Windows.Forms.DialogResult.No Then
            If msg = MSGKN Then
                If Convert.ToBoolean(rdoKn.Tag) = False Then
                    rdoKgf.Checked = True
                End If
            ElseIf msg = MSGKGF Then
                If Convert.ToBoolean(rdoKgf.Tag) = False Then
                    rdoKn.Checked = True
                End If
            End If
        End If
        '単位系の切り替え処理終了
        _FlagTaniChangeing = False
    End Sub

    ''' <summary>
    ''' 三角程の参考ButtonCheckedをSetting設定にSave
    ''' </summary>
    Private Sub SaveSetting()
        ' tsmTaniTrans is stored from rdoKn.Checked, matching the meaning TaniTrans writes (True
        ' for kN).
        With My.Settings
            .SankouchiRendou = tsmSankouRendou.Checked
            .tsmTaniTrans = rdoKn.Checked
            .AutoSave = tsmAutoSaveSetting.Checked
            .Save()
        End With
    End Sub

    '材質の登録とコンテキストメニューの無効化
    Private Sub ZaishitsuCmbSetting()
        ' Assigning an empty ContextMenu replaces the default right-click menu of the combo's edit
        ' area.
        cmbZaishi.ContextMenu = New ContextMenu

        With cmbZaishi.Items
            ' The blank first item is index 0, the "no material" choice. The order of the
            ' following items defines the index groups in cmbZaishi_SelectedIndexChanged, so
            ' inserting or reordering entries means updating those groups. Calling this method
            ' twice would append a second copy of the list.
            .Add("")
            .Add("あかまつ(針葉樹)")
            .Add("くろまつ(針葉樹)")
            .Add("からまつ(針葉樹)")
            .Add("つが(針葉樹)")
            .Add("ひば(針葉樹)")
            .Add("ひのき(針葉樹)")
            .Add("べいまつ(針葉樹)")
            .Add("べいひ(針葉樹)")
            .Add("すぎ(針葉樹)")
            .Add("もみ(針葉樹)")
            .Add("えぞまつ(針葉樹)")
            .Add("とどまつ(針葉樹)")
            .Add("べいすぎ(針葉樹)")
            .Add("べいつが(針葉樹)")
            .Add("かし(広葉樹)")
            .Add("くり(広葉樹)")
            .Add("なら(広葉樹)")
            .Add("ぶな(広葉樹)")
            .Add("けやき(広葉樹)")
        End With
        ' Selecting index 0 raises SelectedIndexChanged, which clears txtMageOuryoku when the
        ' reference link is on.
        cmbZaishi.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' すべてのテキストボックスの入力を確認
    ''' </summary>
    ''' <returns>true:全入力 false:全入力ではない</returns>
    ''' <remarks></remarks>
    Private Function CheckTextNULL() As Boolean 'txtTextNULL.Textをnullチェック

        ' Fields are checked in a fixed order, and the method returns at the first empty one after
        ' showing a message and focusing it, so at most one message appears per call. Only an
        ' exact empty string fails; a space passes.
        If txtTettoNo.Text = "" Then
            MSG_InputCheck(txtTettoNo)
            txtTettoNo.Focus()
            Return False
        End If

        If txtHoNaibuKaku.Text = "" Then
            MSG_InputCheck(txtHoNaibuKaku)
            txtHoNaibuKaku.Focus()
            Return False
        End If

        If txtHoTaniWeight.Text = "" Then
            MSG_InputCheck(txtHoTaniWeight)
            txtHoTaniWeight.Focus()
            Return False
        End If

        If txtChiNaibuKaku.Text = "" Then
            MSG_InputCheck(txtChiNaibuKaku)
            txtChiNaibuKaku.Focus()
            Return False
        End If

        If txtChiTaniWeight.Text = "" Then
            MSG_InputCheck(txtChiTaniWeight)
            txtChiTaniWeight.Focus()
            Return False
        End If

        If txtChiDoshitsu.Text = "" Then
            MSG_InputCheck(txtChiDoshitsu)
            txtChiDoshitsu.Focus()
            Return False
        End If

        If txtMageOuryoku.Text = "" Then
            MSG_InputCheck(txtMageOuryoku)
            txtMageOuryoku.Focus()
            Return False
        End If

        ' Combo boxes are tested by their Text, so the blank material entry at index 0 counts as
        ' missing.
        If cmbZaishi.Text = "" Then
            MSG_InputCheck(cmbZaishi)
            cmbZaishi.Focus()
            Return False
        End If

        If txtNagasa1.Text = "" Then
            MSG_InputCheck(txtNagasa1)
            txtNagasa1.Focus()
            Return False
        End If

        If txtNagasa2.Text = "" Then
            MSG_InputCheck(txtNagasa2)
            txtNagasa2.Focus()
            Return False
        End If

        If txtKakuI.Text = "" Then
            MSG_InputCheck(txtKakuI)
            txtKakuI.Focus()
            Return False
        End If

        If txtKakuθ.Text = "" Then
            MSG_InputCheck(txtKakuθ)
            txtKakuθ.Focus()
            Return False
        End If

        If txtKakuα.Text = "" Then
            MSG_InputCheck(txtKakuα)
            txtKakuα.Focus()
            Return False
        End If

        If txtNagasa6.Text = "" Then
            MSG_InputCheck(txtNagasa6)
            txtNagasa6.Focus()
            Return False
        End If

        If txtNagasa7.Text = "" Then
            MSG_InputCheck(txtNagasa7)
            txtNagasa7.Focus()
            Return False
        End If

        If txtNagasa8.Text = "" Then
            MSG_InputCheck(txtNagasa8)
            txtNagasa8.Focus()
            Return False
        End If

        If txtNagasa9.Text = "" Then
            MSG_InputCheck(txtNagasa9)
            txtNagasa9.Focus()
            Return False
        End If

        If cmbWireSyurui.Text = "" Then
            MSG_InputCheck(cmbWireSyurui)
            cmbWireSyurui.Focus()
            Return False
        End If

        If Anzenpar1.Text = "" Then
            MSG_InputCheck(Anzenpar1)
            Anzenpar1.Focus()
            Return False
        End If

        If Anzenpar2.Text = "" Then
            MSG_InputCheck(Anzenpar2)
            Anzenpar2.Focus()
            Return False
        End If

        If Anzenpar3.Text = "" Then
            MSG_InputCheck(Anzenpar3)
            Anzenpar3.Focus()
            Return False
        End If

        If Anzenpar4.Text = "" Then
            MSG_InputCheck(Anzenpar4)
            Anzenpar4.Focus()
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' ワイヤ選択コンボボックスに登録
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub cmbWireSet()

        '膨大なリストからコンテキストメニューが使用不能にならないようにする
        cmbWireSyurui.ContextMenu = New ContextMenu

        ' Adds one item per Showndt row, in row order, so a combo index equals the row index in
        ' Showndt. Nothing is cleared here, so callers must clear Items first to avoid duplicates.
        For nowRow As Integer = 0 To Showndt.Rows.Count - 1 Step 1
            ' The item is the raw value of the 合成種別名 column, which the combo shows as its text.
            cmbWireSyurui.Items.Add(Showndt.Rows(nowRow).Item("合成種別名"))
        Next nowRow

    End Sub

#End Region 'End 関数関連

End Class
