' Declares a set of the form's text boxes, combo boxes and a button as WithEvents fields, so that
' Handles clauses on the form can bind their events.
Imports System.Data.OleDb
Imports PlusUtility.clsNum_His
Imports PlusUtility.KeisanCls
Imports PlusUtility.clsEdit
Imports System.IO.Ports
Imports PlusUtility.clsCalc

Partial Public Class FrmMain
    Inherits Form

    ''' <summary>
    ''' Assigning a new control to any WithEvents field moves its Handles-bound handlers to that
    ''' control, while Nothing detaches them.
    ''' </summary>
    Private WithEvents txtNagasa8 As TextBox
    Private WithEvents txtNagasa7 As TextBox
    Private WithEvents txtKakuI As TextBox
    Private WithEvents txtKakuθ As TextBox
    Private WithEvents txtKakuα As TextBox
    Private WithEvents txtNagasa6 As TextBox
    Private WithEvents btnExit As Button
    Private WithEvents cmbWireSyurui As ComboBox
    Private WithEvents cmbDoshitsuKei As ComboBox
    Private WithEvents txtChiDoshitsu As TextBox

End Class
