Imports DevExpress.XtraPrinting

Imports Fennoren
Imports DevExpress.XtraReports.UI

''' <summary>
''' Designer partial defines all bands; the quantity total restarts on every page.
''' </summary>
Public Class XtraBellalor

End Class
