Imports DataDynamics.ActiveReports
Imports DataDynamics.ActiveReports.Document

Partial Public Class NewActiveReport1
    Inherits DataDynamics.ActiveReports.ActiveReport3

End Class
