''' <summary>
''' Converts force, stress, moment and unit weight between kgf-based and SI units. Each of the four
''' rows pairs an input box, a combo naming the input's unit and a result box. The convert button
''' handles every row on its own, writing each result with its target unit appended. Key filters
''' limit the text boxes to digits, period and backspace, and block typing into the combos.
''' </summary>
Public Class dlgUnitChange

    Private Sub dlgUnitChange_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Relies on the dialog being shown with a FrmMain owner; with no owner, or another form
        ' type, this line throws instead of re-enabling the menu item.
        CType(Me.Owner, FrmMain).tsmTaniTransCalc.Enabled = True
    End Sub

    ''' <summary>
    ''' Index 0 in each combo is the kgf-based unit and index 1 the SI unit; the click handler
    ''' branches on exactly these indexes.
    ''' </summary>
    Private Sub dlgUnitChange_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmb1.Items.Add("t")
        cmb1.Items.Add("kN")
        cmb2.Items.Add("kg/c㎡")
        cmb2.Items.Add("N/m㎡")
        cmb3.Items.Add("kg・cm")
        cmb3.Items.Add("kN・mm")
        cmb4.Items.Add("kg/㎥")
        cmb4.Items.Add("N/㎥")
    End Sub

    Private Sub btmDo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btmDo.Click

        Dim DblNum As Double

        'txt1
        If Double.TryParse(txtVal1.Text, DblNum) = True Then
            If txtVal1.Text <> "" Then
                ' With no unit selected (index -1), neither branch runs and the earlier result
                ' stays. For example, 2 t gives 2 × 9.80665 = 19.6133 kN.
                If cmb1.SelectedIndex = 0 Then
                    txtChange1.Text = Convert.ToString(CDec(txtVal1.Text) * CDec(980665 / (10 ^ 5))) & " [kN]"
                ElseIf cmb1.SelectedIndex = 1 Then
                    txtChange1.Text = Convert.ToString(CDec(txtVal1.Text) / CDec(980665 / (10 ^ 5))) & " [t]"
                End If
            End If
        End If

        'txt2
        If Double.TryParse(txtVal2.Text, DblNum) = True Then
            If txtVal2.Text <> "" Then
                If cmb2.SelectedIndex = 0 Then
                    ' Convert kgf to N (× 9.80665) and cm² to mm² (÷ 100), so 100 kg/c㎡ gives
                    ' 9.80665 N/m㎡.
                    txtChange2.Text = Convert.ToString(CDec(txtVal2.Text) * CDec(980665 / (10 ^ 5)) / CDec(10 ^ 2)) & " [N/m㎡]"
                ElseIf cmb2.SelectedIndex = 1 Then
                    txtChange2.Text = Convert.ToString(CDec(txtVal2.Text) / CDec(980665 / (10 ^ 5)) * CDec(10 ^ 2)) & " [kg/c㎡]"
                End If
            End If
        End If

        'txt3
        If Double.TryParse(txtVal3.Text, DblNum) = True Then
            If txtVal3.Text <> "" Then
                If cmb3.SelectedIndex = 0 Then
                    ' kgf to kN is × 0.00980665 and cm to mm is × 10, giving × 0.0980665 overall;
                    ' 10 kg・cm gives 0.980665 kN・mm.
                    txtChange3.Text = Convert.ToString(CDec(txtVal3.Text) * CDec(980665 / (10 ^ 5)) / CDec(10 ^ 2)) & " [kN・mm]"
                ElseIf cmb3.SelectedIndex = 1 Then
                    txtChange3.Text = Convert.ToString(CDec(txtVal3.Text) / CDec(980665 / (10 ^ 5)) * CDec(10 ^ 2)) & " [kg・cm]"
                End If
            End If
        End If

        'txt4
        If Double.TryParse(txtVal4.Text, DblNum) = True Then
            If txtVal4.Text <> "" Then
                If cmb4.SelectedIndex = 0 Then
                    ' Only the kgf-to-N factor applies here because the volume unit is unchanged.
                    txtChange4.Text = Convert.ToString(CDec(txtVal4.Text) * CDec(980665 / (10 ^ 5))) & " [N/㎥]"
                ElseIf cmb4.SelectedIndex = 1 Then
                    txtChange4.Text = Convert.ToString(CDec(txtVal4.Text) / CDec(980665 / (10 ^ 5))) & " [kg/㎥]"
                End If
            End If
        End If
    End Sub

    Private Sub txtVal1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
     Handles txtVal1.KeyPress, txtVal2.KeyPress, txtVal3.KeyPress, txtVal4.KeyPress,
             txtChange1.KeyPress, txtChange2.KeyPress, txtChange3.KeyPress, txtChange4.KeyPress
        Dim KeyNum As Short
        KeyNum = Asc(e.KeyChar)

        ' Only digits, backspace and period pass, so a minus sign cannot be typed.
        If (Chr(KeyNum) >= "0" And Chr(KeyNum) <= "9") = False And _
           Chr(KeyNum) <> ControlChars.Back And _
           KeyNum <> 46 Then  '半角ピリオド
            KeyNum = 0
        End If

        If KeyNum = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub btnQuit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnQuit.Click
        Me.Close()
    End Sub

    Private Sub cmb1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles cmb1.KeyPress, cmb2.KeyPress, cmb3.KeyPress, cmb4.KeyPress
        Dim KeyNum As Short
        KeyNum = Asc(e.KeyChar)

        If KeyNum = Keys.Enter Then
            SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If

        ' Resetting unconditionally marks every key as handled, so the combos cannot be typed
        ' into. Choose their items from the list instead.
        KeyNum = 0

        If KeyNum = 0 Then
            e.Handled = True
        End If
    End Sub

End Class
