' Designer half of the main form. It declares the controls reached through WithEvents and releases
' the designer's component container when the form is disposed. It also keeps a fixed buffer of
' message lines with a counter, and a set of range-hint strings. Most hints come in pairs, one for
' the kgf unit system and one for the kN unit system. Boolean fields hold warning, calculated and
' unit-changing state, but nothing shown here reads or writes them.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base form is disposed even if releasing the container throws.
        Try
            ' The container is released only on an explicit Dispose call (disposing True), not
            ' during finalization, and only when one was created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Always reached, and passes the same disposing value on so the base Form runs its own
            ' cleanup afterwards.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Nine numbered labels declared out of numeric order, which has no effect because each is an
    ''' independent field.
    ''' </summary>
    Friend WithEvents lblTanN9 As System.Windows.Forms.Label
    Friend WithEvents lblTanN8 As System.Windows.Forms.Label
    Friend WithEvents lblTanN7 As System.Windows.Forms.Label
    Friend WithEvents lblTanN5 As System.Windows.Forms.Label
    Friend WithEvents lblTanN4 As System.Windows.Forms.Label
    Friend WithEvents lblTanN6 As System.Windows.Forms.Label
    Friend WithEvents lblTanN3 As System.Windows.Forms.Label
    Friend WithEvents lblTanN2 As System.Windows.Forms.Label
    Friend WithEvents lblTanN1 As System.Windows.Forms.Label
    Friend WithEvents gpbMessage As System.Windows.Forms.GroupBox
    Friend WithEvents gpbCalc As System.Windows.Forms.GroupBox
    Friend WithEvents btnKeisan As System.Windows.Forms.Button
    Friend WithEvents grpBox As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoKn As System.Windows.Forms.RadioButton
    Friend WithEvents rdoKgf As System.Windows.Forms.RadioButton
    Friend WithEvents lblDoshitsukei As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lbl_c As System.Windows.Forms.Label
    Friend WithEvents lblh As System.Windows.Forms.Label
    Friend WithEvents lbl_i As System.Windows.Forms.Label
    Friend WithEvents lbl_α As System.Windows.Forms.Label
    Friend WithEvents lblθ As System.Windows.Forms.Label
    Friend WithEvents lbl_b As System.Windows.Forms.Label
    Friend WithEvents lbl_B1 As System.Windows.Forms.Label
    Friend WithEvents lbl_a As System.Windows.Forms.Label
    Friend WithEvents lbl_D As System.Windows.Forms.Label
    Friend WithEvents ワイヤロープデータメンテナンスToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsmJiyamadoshitsu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator

    ' 警告用
    Public flag As Boolean

#Region " 変数定義 "

    'MessageBox Max 20行
    Private Const MAXLINE As Integer = 20
    ''' <summary>
    ''' The upper bound is MAXLINE, so valid indexes run 0 through 20, giving 21 slots; any writer
    ''' must keep its index within that bound.
    ''' </summary>
    Private line(MAXLINE) As String
    ''' <summary>
    ''' Starts at 0 as a default Integer field, so the buffer counts as empty when the form is
    ''' created.
    ''' </summary>
    Private lineCnt As Integer

    ' メッセージ
    Private Const KUNAIBUKAKU As String = "【入力可能範囲 0～50】"
    Private Const CHINAIBUKAKU As String = "【入力可能範囲 0～50】"
    ''' <summary>
    ''' Length ranges differ: NAGASA1 and NAGASA8 allow small values, while NAGASA6, NAGASA7 and
    ''' NAGASA9 share 5.0 to 30.0.
    ''' </summary>
    Private Const NAGASA1 As String = "【入力可能範囲 0.5～3.0】"
    ''' <summary>
    ''' Angle hints: the first angle is capped at 30, the other two at 90.
    ''' </summary>
    Private Const KAKU_I As String = "【入力可能範囲 0～30】"
    Private Const KAKU_θ As String = "【入力可能範囲 0～90】"
    Private Const KAKU_α As String = "【入力可能範囲 0～90】"
    Private Const NAGASA6 As String = "【入力可能範囲 5.0～30.0】"
    Private Const NAGASA7 As String = "【入力可能範囲 5.0～30.0】"
    Private Const NAGASA8 As String = "【入力可能範囲 0.2～3.0】"
    Private Const NAGASA9 As String = "【入力可能範囲 5.0～30.0】"
    ''' <summary>
    ''' CHIDOSHITSU_SI is this range scaled by 10, so 0.10 to 7.00 becomes 1.00 to 70.00.
    ''' </summary>
    Private Const CHIDOSHITSU As String = "【入力可能範囲 0.10～7.00】"
    Private Const CHIDOSHITSU_SI As String = "【入力可能範囲 1.00～70.00】"
    Private Const KUTANIWEIGHT_T As String = "【入力可能範囲 1.00～3.00】"
    Private Const CHITANIWEIGHT_T As String = "【入力可能範囲 1.00～3.00】"
    ''' <summary>
    ''' OURYOKU_KN scales these bounds by one tenth, so 10 to 3000 becomes 1.0 to 300.0.
    ''' </summary>
    Private Const OURYOKU_T As String = "【入力可能範囲 10～3000】"
    ''' <summary>
    ''' The kN unit-weight bounds are the _T bounds times about 9.807, standard gravity: 1.00 gives
    ''' 9.81 and 3.00 gives 29.42.
    ''' </summary>
    Private Const KUTANIWEIGHT_KN As String = "【入力可能範囲 9.81～29.42】"
    Private Const CHITANIWEIGHT_KN As String = "【入力可能範囲 9.81～29.42】"
    Private Const OURYOKU_KN As String = "【入力可能範囲 1.0～300.0】"

    'CGS単位系 [ kgf ]
    Private Const MSGKGF As String = "CGS単位系 [ kgf ]"

    'SI単位系 [ kN ]
    Private Const MSGKN As String = "SI単位系 [ kN ]"

    '計算済フラグ
    Private FlagCal As Boolean

    'フレームのメッセージ解除用
    Private _FlagTaniChangeing As Boolean

#End Region

End Class
