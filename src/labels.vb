' Defines a class whose only member is a public string field, Nothing until assigned.
Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.API.Native
Imports System.Net.WebRequestMethods


Public Class labels

    Public labelurl As String

End Class
