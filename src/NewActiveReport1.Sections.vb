' Partial ActiveReports 3 report class that declares its page header, detail and page footer
' sections, holds a page counter starting at 1, and builds its layout through InitializeComponent.
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    ''' <summary>
    ''' WithEvents lets handlers in this class attach to section events through Handles clauses.
    ''' </summary>
    Private WithEvents PageHeader As DataDynamics.ActiveReports.PageHeader
    Private WithEvents Detail As DataDynamics.ActiveReports.Detail
    Private WithEvents PageFooter As DataDynamics.ActiveReports.PageFooter

    Dim m_nowPage As Integer = 1

    Public Sub New()
        InitializeComponent()
    End Sub

    'フォーム オーバーライドは、コンポーネント一覧をクリーンアップするために dispose を上書きします。
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

End Class
