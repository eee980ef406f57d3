' Sets up the message detail form in two stages. On load, it registers an en-US OpenOffice
' dictionary with the spell checker. When the form is first shown, it defines the column layouts
' of the chat history and order goods tables, restores the close-after-send switch and binds the
' quick reply templates, then calls getMsg as the last step.
Imports System.Drawing.Imaging
Imports System.Globalization
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSpellChecker

Imports Newtonsoft.Json.Linq

Partial Public Class messageDetail
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub messageDetail_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The dictionary is added only when the en_US.dic file exists under the spellchecker
        ' folder beside the executable; otherwise the spell checker keeps whatever dictionaries it
        ' already has.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\spellchecker\" & "en_US.dic") Then
            Dim dictionary As SpellCheckerOpenOfficeDictionary = New SpellCheckerOpenOfficeDictionary()
            dictionary.Culture = New CultureInfo("en-US")
            dictionary.DictionaryPath = Application.StartupPath & "\spellchecker\" & "en_US.dic"
            dictionary.GrammarPath = Application.StartupPath & "\spellchecker\" & "en_US.aff"
            SpellChecker1.Dictionaries.Add(dictionary)
        End If
    End Sub

    Private Sub messageDetail_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub

    Private Sub messageDetail_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ' Shown is raised only on the form's first display, so these columns are added once;
        ' adding an existing column name again would throw.
        chatHistoryDt.Columns.Add("Lstatus")
        chatHistoryDt.Columns.Add("senderBuyerDate")
        chatHistoryDt.Columns.Add("message")
        chatHistoryDt.Columns.Add("senderSellerDate")
        chatHistoryDt.Columns.Add("id")
        chatHistoryDt.Columns.Add("MessageID")
        chatHistoryDt.Columns.Add("ItemID")
        chatHistoryDt.Columns.Add("Title")
        chatHistoryDt.Columns.Add("SenderID")
        chatHistoryDt.Columns.Add("Seller")
        chatHistoryDt.Columns.Add("Subject")
        chatHistoryDt.Columns.Add("CreationDate")
        chatHistoryDt.Columns.Add("storeId")
        chatHistoryDt.Columns.Add("Body")
        chatHistoryDt.Columns.Add("attachment")
        chatHistoryDt.Columns.Add("isRead")
        chatHistoryDt.Columns.Add("replied")
        chatHistoryDt.Columns.Add("flag")
        chatHistoryDt.Columns.Add("inbound")
        chatHistoryDt.Columns.Add("isPending")
        chatHistoryDt.Columns.Add("pendingReason")
        chatHistoryDt.Columns.Add("attachmentQty")

        orderGoodsDt.Columns.Add("id")
        ' This is the only column given an explicit type, a byte array for image data; the other
        ' columns added by name alone default to String.
        orderGoodsDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        orderGoodsDt.Columns.Add("sku")
        orderGoodsDt.Columns.Add("enName")
        orderGoodsDt.Columns.Add("skuNote")
        orderGoodsDt.Columns.Add("color")
        orderGoodsDt.Columns.Add("inventory")
        orderGoodsDt.Columns.Add("isCustom")
        orderGoodsDt.Columns.Add("quantity")
        orderGoodsDt.Columns.Add("weight")
        orderGoodsDt.Columns.Add("ispack")
        orderGoodsDt.Columns.Add("personalization")
        orderGoodsDt.Columns.Add("fromOrderId")
        orderGoodsDt.Columns.Add("imgPath")
        ' The switch starts from the saved closeAfterSentMsg setting.
        closetSwith.Checked = My.Settings.closeAfterSentMsg
        quickReplySl.Properties.DataSource = ConstStr.MsgTemplates
        quickReplySl.Properties.ValueMember = ""
        quickReplySl.Properties.DisplayMember = ""

        ' Called only after both tables have their full column sets.
        getMsg()
    End Sub
End Class
