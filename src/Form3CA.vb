' Report layout of Form 3CA: the plainest form of the missing .rpt layout. The program only declares this
' report (PrivaTor.vb); no code fills it yet, so it names no objects.
Public Class Form3CA
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class
