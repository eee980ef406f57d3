' Imports the DevExpress printing namespace and declares a public class without members.
Imports DevExpress.XtraPrinting

Public Class shelfSticker

End Class
