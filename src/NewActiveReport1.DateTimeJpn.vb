' Builds today's date as a Japanese era string from a ja-JP culture switched to the Japanese
' calendar.
Imports System.data.OleDb
Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document
Imports DataDynamics.ActiveReports.Export.Pdf

Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

    Function DateTimeJpn() As String
        '日本語の書式用
        Dim jpdate As New System.Globalization.CultureInfo("ja-JP", True)
        '和暦=明治/大正/昭和/平成
        jpdate.DateTimeFormat.Calendar = _
      New System.Globalization.JapaneseCalendar()
        ' gg gives the era name and yy the year within that era, not the Gregorian year.
        Return DateTime.Now.ToString("ggyy年M月d日", jpdate)
    End Function


End Class
