Imports DevExpress.XtraPrinting

Imports Fennoren
Imports DevExpress.XtraReports.UI

''' <summary>
''' Designer partial defines all bands; the quantity total in the group footer covers the whole transfer.
''' </summary>
Public Class XtraBellalor

End Class
