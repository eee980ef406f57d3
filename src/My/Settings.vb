' Holds the program's persisted options as typed properties on one shared instance reached through
' Default, with Option Strict requiring the explicit CType in each getter. Every getter and setter
' reads or writes the base class's indexer under a string equal to its own property name. A value
' that was never saved comes from its DefaultSettingValue text, converted to the declared type on
' first read. Assignments only change in-memory values; Save raises SettingsSaving, whose handler
' reassigns each user-scoped value to itself before the provider writes them. ServerUrl and
' ShopServerUrl have no setter, so code can read them but not change them.
Option Strict On
Option Explicit On

' The program's settings (My.Settings): every setting the forms read and save, user-scoped, saved by My.Settings.Save.
' ServerUrl is the shop's web server (api.php, version.php, images); ShopServerUrl is the shop site's own api.
' SoapApiServerUrl is where the eBay SDK's calls go. All three point at this machine, where the stand-in server listens.
' The printer settings name the CUPS queue PDF that the README's start command sets up.
<Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>
Partial Public NotInheritable Class Settings
    Inherits Global.System.Configuration.ApplicationSettingsBase

    ''' <summary>
    ''' Synchronized sets the new instance to lock around indexer access, so forms on different
    ''' threads can share it. Its return type is the base class, hence the cast back to Settings.
    ''' The field is initialized once, when the class is first used.
    ''' </summary>
    Private Shared defaultInstance As Settings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New Settings()), Settings)

    ''' <summary>
    ''' Each caller gets the same instance, so a value assigned on one form is visible to every
    ''' other form at once and is written by a single Save.
    ''' </summary>
    Public Shared ReadOnly Property [Default]() As Settings
        Get
            Return defaultInstance
        End Get
    End Property

    ' Mono's settings provider saves a setting that was never set as empty: set each to its value before saving.
    Private Sub Settings_SettingsSaving(sender As Object, e As Global.System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
        ' Reading Me(p.Name) returns the saved value or, for a setting never assigned, its
        ' converted default; writing that back marks it as assigned so the provider writes a real
        ' value. For example, an untouched auotoPrint is read as False and saved as False.
        For Each p As Global.System.Configuration.SettingsProperty In Me.Properties
            ' The scope check keeps the loop off ServerUrl and ShopServerUrl; this handler never
            ' sets e.Cancel, so it does not stop the save.
            If p.Attributes.ContainsKey(GetType(Global.System.Configuration.UserScopedSettingAttribute)) Then Me(p.Name) = Me(p.Name)
        Next
    End Sub

    ''' <summary>
    ''' Application-scoped with no setter, so program code cannot change it at run time, and the
    ''' SettingsSaving loop skips it too.
    ''' </summary>
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8077/")>
    Public ReadOnly Property ServerUrl() As String
        Get
            ' The indexer key must equal the property name exactly; a property renamed without its
            ' string, or the reverse, makes this line fail at the first read.
            Return CType(Me("ServerUrl"), String)
        End Get
    End Property

    ''' <summary>
    ''' Same default as ServerUrl, but the two are separate settings, so changing one in
    ''' configuration leaves the other as it is.
    ''' </summary>
    <Global.System.Configuration.ApplicationScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8077/")>
    Public ReadOnly Property ShopServerUrl() As String
        Get
            Return CType(Me("ShopServerUrl"), String)
        End Get
    End Property

    ''' <summary>
    ''' User-scoped, unlike the two URLs above, so a form can change it and Save keeps the new value
    ''' for this user. Its default adds the ws/api.dll path on the same host and port.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("http://127.0.0.1:8077/ws/api.dll")>
    Public Property SoapApiServerUrl() As String
        Get
            ' The getter reads the indexer on every access and does no caching of its own, so the
            ' next read after an assignment sees the new value.
            Return CType(Me("SoapApiServerUrl"), String)
        End Get
        Set
            ' Assigning through the indexer changes only the in-memory value; it reaches the
            ' user's settings file only when Save runs.
            Me("SoapApiServerUrl") = Value
        End Set
    End Property

    ''' <summary>
    ''' Application, like the other user-scoped String settings, stores whatever text a form
    ''' assigns; this class does no validation on any of them.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property Application() As String
        Get
            Return CType(Me("Application"), String)
        End Get
        Set
            Me("Application") = Value
        End Set
    End Property

    ''' <summary>
    ''' The spelling auotoPrint is also the key under which the value is saved; renaming the
    ''' property together with its string would lose values saved under the old name.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property auotoPrint() As Boolean
        Get
            ' The settings system has already turned the text False into a Boolean, so CType here
            ' only unboxes; under Option Strict the cast cannot be left out.
            Return CType(Me("auotoPrint"), Boolean)
        End Get
        Set
            Me("auotoPrint") = Value
        End Set
    End Property

    ''' <summary>
    ''' Every Boolean setting in this class defaults to False, so a new user starts with each of
    ''' them off until a form changes it.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property autofreshPickupList() As Boolean
        Get
            Return CType(Me("autofreshPickupList"), Boolean)
        End Get
        Set
            Me("autofreshPickupList") = Value
        End Set
    End Property

    ''' <summary>
    ''' Each printer setting holds a printer name as plain text, defaulting to PDF; nothing here
    ''' checks that the named printer exists.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("PDF")>
    Public Property bulkLabelPrinterName() As String
        Get
            Return CType(Me("bulkLabelPrinterName"), String)
        End Get
        Set
            Me("bulkLabelPrinterName") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("PDF")>
    Public Property cardPrinter() As String
        Get
            Return CType(Me("cardPrinter"), String)
        End Get
        Set
            Me("cardPrinter") = Value
        End Set
    End Property

    ''' <summary>
    ''' The index settings store a position as an Integer starting at 0; keeping the saved number in
    ''' range is left to whoever reads it.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property caseStatusIndex() As Integer
        Get
            ' CType converts the boxed Integer; the default text 0 was parsed to an Integer before
            ' this line.
            Return CType(Me("caseStatusIndex"), Integer)
        End Get
        Set
            Me("caseStatusIndex") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property caseTypeIndex() As Integer
        Get
            Return CType(Me("caseTypeIndex"), Integer)
        End Get
        Set
            Me("caseTypeIndex") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property Certificate() As String
        Get
            Return CType(Me("Certificate"), String)
        End Get
        Set
            Me("Certificate") = Value
        End Set
    End Property

    ''' <summary>
    ''' Declared String although the default 0 is numeric, so a reader must parse it before using it
    ''' as a number; checkMarginTop has the same shape.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property checkMarginLeft() As String
        Get
            ' CType here is a plain String cast, since the stored value is already text.
            Return CType(Me("checkMarginLeft"), String)
        End Get
        Set
            Me("checkMarginLeft") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property checkMarginTop() As String
        Get
            Return CType(Me("checkMarginTop"), String)
        End Get
        Set
            Me("checkMarginTop") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property closeAfterSentMsg() As Boolean
        Get
            Return CType(Me("closeAfterSentMsg"), Boolean)
        End Get
        Set
            Me("closeAfterSentMsg") = Value
        End Set
    End Property

    ''' <summary>
    ''' Color values are saved as text and turned back into a Color through its type converter, so
    ''' the default White reads as the named color White.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("White")>
    Public Property customOrignalBackgroundColor() As Global.System.Drawing.Color
        Get
            Return CType(Me("customOrignalBackgroundColor"), Global.System.Drawing.Color)
        End Get
        Set
            Me("customOrignalBackgroundColor") = Value
        End Set
    End Property

    ''' <summary>
    ''' Like the other Integer settings, it accepts any Integer; no range is enforced here.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property DefaultPageIndex() As Integer
        Get
            Return CType(Me("DefaultPageIndex"), Integer)
        End Get
        Set
            Me("DefaultPageIndex") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property designFilePath() As String
        Get
            Return CType(Me("designFilePath"), String)
        End Get
        Set
            Me("designFilePath") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property Developer() As String
        Get
            Return CType(Me("Developer"), String)
        End Get
        Set
            Me("Developer") = Value
        End Set
    End Property

    ''' <summary>
    ''' eBayToken, Developer, Application and Certificate are each separate String settings and are
    ''' written by Save like any other user setting.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property eBayToken() As String
        Get
            Return CType(Me("eBayToken"), String)
        End Get
        Set
            Me("eBayToken") = Value
        End Set
    End Property

    ''' <summary>
    ''' editorBackgroundColor is a separate setting from customOrignalBackgroundColor, though both
    ''' default to White; changing one leaves the other unchanged.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("White")>
    Public Property editorBackgroundColor() As Global.System.Drawing.Color
        Get
            Return CType(Me("editorBackgroundColor"), Global.System.Drawing.Color)
        End Get
        Set
            Me("editorBackgroundColor") = Value
        End Set
    End Property

    ''' <summary>
    ''' Unlike ServerUrl, ShopServerUrl and SoapApiServerUrl, it has no address in its default.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property EPSServerUrl() As String
        Get
            Return CType(Me("EPSServerUrl"), String)
        End Get
        Set
            Me("EPSServerUrl") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property godaddyTerminalPairingCode() As String
        Get
            Return CType(Me("godaddyTerminalPairingCode"), String)
        End Get
        Set
            Me("godaddyTerminalPairingCode") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property IndexRbMinimized() As Boolean
        Get
            Return CType(Me("IndexRbMinimized"), Boolean)
        End Get
        Set
            Me("IndexRbMinimized") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property isOSUser() As Boolean
        Get
            Return CType(Me("isOSUser"), Boolean)
        End Get
        Set
            Me("isOSUser") = Value
        End Set
    End Property

    ''' <summary>
    ''' labelPatch is a String like designFilePath and photoshopPath; the class stores the text only
    ''' and does not check that any path exists.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property labelPatch() As String
        Get
            Return CType(Me("labelPatch"), String)
        End Get
        Set
            Me("labelPatch") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("PDF")>
    Public Property LabelPrinterName() As String
        Get
            Return CType(Me("LabelPrinterName"), String)
        End Get
        Set
            Me("LabelPrinterName") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("PDF")>
    Public Property letterPrinter() As String
        Get
            Return CType(Me("letterPrinter"), String)
        End Get
        Set
            Me("letterPrinter") = Value
        End Set
    End Property

    ''' <summary>
    ''' msgPage and ProductlistPagesize both default to 50; they are independent settings, so either
    ''' can change without the other.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("50")>
    Public Property msgPage() As Integer
        Get
            Return CType(Me("msgPage"), Integer)
        End Get
        Set
            Me("msgPage") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property msgStatus() As Integer
        Get
            Return CType(Me("msgStatus"), Integer)
        End Get
        Set
            Me("msgStatus") = Value
        End Set
    End Property

    ''' <summary>
    ''' orderAsc defaults to False and is stored apart from orderSortIndex, so each is restored
    ''' independently.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property orderAsc() As Boolean
        Get
            Return CType(Me("orderAsc"), Boolean)
        End Get
        Set
            Me("orderAsc") = Value
        End Set
    End Property

    ''' <summary>
    ''' Defaults to 600; stored as an Integer with no minimum or maximum applied here.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("600")>
    Public Property orderdeitalWidth() As Integer
        Get
            Return CType(Me("orderdeitalWidth"), Integer)
        End Get
        Set
            Me("orderdeitalWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property orderSortIndex() As Integer
        Get
            Return CType(Me("orderSortIndex"), Integer)
        End Get
        Set
            Me("orderSortIndex") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property paperSize() As Integer
        Get
            Return CType(Me("paperSize"), Integer)
        End Get
        Set
            Me("paperSize") = Value
        End Set
    End Property

    ''' <summary>
    ''' The two payment dispute indexes default to 0 and are saved independently of each other.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property paymentDisputeDecisionIndex() As Integer
        Get
            Return CType(Me("paymentDisputeDecisionIndex"), Integer)
        End Get
        Set
            Me("paymentDisputeDecisionIndex") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property paymentDisputedisputeStatusIndex() As Integer
        Get
            Return CType(Me("paymentDisputedisputeStatusIndex"), Integer)
        End Get
        Set
            Me("paymentDisputedisputeStatusIndex") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property photoshopPath() As String
        Get
            Return CType(Me("photoshopPath"), String)
        End Get
        Set
            Me("photoshopPath") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property pickUpsortBylocation() As Boolean
        Get
            Return CType(Me("pickUpsortBylocation"), Boolean)
        End Get
        Set
            Me("pickUpsortBylocation") = Value
        End Set
    End Property

    ''' <summary>
    ''' posIpAddress and posReaderId are kept as plain text; no address format is checked when they
    ''' are assigned.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property posIpAddress() As String
        Get
            Return CType(Me("posIpAddress"), String)
        End Get
        Set
            Me("posIpAddress") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property posReaderId() As String
        Get
            Return CType(Me("posReaderId"), String)
        End Get
        Set
            Me("posReaderId") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("False")>
    Public Property printLogo() As Boolean
        Get
            Return CType(Me("printLogo"), Boolean)
        End Get
        Set
            Me("printLogo") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("50")>
    Public Property ProductlistPagesize() As Integer
        Get
            Return CType(Me("ProductlistPagesize"), Integer)
        End Get
        Set
            Me("ProductlistPagesize") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property productRowHeightSelectIndex() As Integer
        Get
            Return CType(Me("productRowHeightSelectIndex"), Integer)
        End Get
        Set
            Me("productRowHeightSelectIndex") = Value
        End Set
    End Property

    ''' <summary>
    ''' receiptAdjust is a signed Integer with default 0, so negative values can be stored as well
    ''' as positive ones.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property receiptAdjust() As Integer
        Get
            Return CType(Me("receiptAdjust"), Integer)
        End Get
        Set
            Me("receiptAdjust") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("PDF")>
    Public Property receiptPrinter() As String
        Get
            Return CType(Me("receiptPrinter"), String)
        End Get
        Set
            Me("receiptPrinter") = Value
        End Set
    End Property

    ''' <summary>
    ''' Note the lowercase f in scanformCarrierIndex, unlike the scanForm width keys; the indexer
    ''' string must match this spelling exactly.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property scanformCarrierIndex() As Integer
        Get
            Return CType(Me("scanformCarrierIndex"), Integer)
        End Get
        Set
            Me("scanformCarrierIndex") = Value
        End Set
    End Property

    ''' <summary>
    ''' The eight scanForm width settings each default to 80 and are separate keys, so each is saved
    ''' on its own. A new column width needs a property of the same shape.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormCBWidth() As Integer
        Get
            Return CType(Me("scanFormCBWidth"), Integer)
        End Get
        Set
            Me("scanFormCBWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormItemWidth() As Integer
        Get
            Return CType(Me("scanFormItemWidth"), Integer)
        End Get
        Set
            Me("scanFormItemWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormoIdWidth() As Integer
        Get
            Return CType(Me("scanFormoIdWidth"), Integer)
        End Get
        Set
            Me("scanFormoIdWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormPriceWidth() As Integer
        Get
            Return CType(Me("scanFormPriceWidth"), Integer)
        End Get
        Set
            Me("scanFormPriceWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormSellerIdWidth() As Integer
        Get
            Return CType(Me("scanFormSellerIdWidth"), Integer)
        End Get
        Set
            Me("scanFormSellerIdWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormSkuWidth() As Integer
        Get
            Return CType(Me("scanFormSkuWidth"), Integer)
        End Get
        Set
            Me("scanFormSkuWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormTimeWidth() As Integer
        Get
            Return CType(Me("scanFormTimeWidth"), Integer)
        End Get
        Set
            Me("scanFormTimeWidth") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("80")>
    Public Property scanFormTotalWidth() As Integer
        Get
            Return CType(Me("scanFormTotalWidth"), Integer)
        End Get
        Set
            Me("scanFormTotalWidth") = Value
        End Set
    End Property

    ''' <summary>
    ''' scanSortby is the only Integer setting here whose default is negative, -1; code reading it
    ''' must allow for that value as well as 0 and up.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("-1")>
    Public Property scanSortby() As Integer
        Get
            Return CType(Me("scanSortby"), Integer)
        End Get
        Set
            Me("scanSortby") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property searchType() As Integer
        Get
            Return CType(Me("searchType"), Integer)
        End Get
        Set
            Me("searchType") = Value
        End Set
    End Property

    ''' <summary>
    ''' serialPort defaults to COM1 and is kept as text; the class does not check that such a port
    ''' exists.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("COM1")>
    Public Property serialPort() As String
        Get
            Return CType(Me("serialPort"), String)
        End Get
        Set
            Me("serialPort") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("PDF")>
    Public Property shippingLablePrinter() As String
        Get
            Return CType(Me("shippingLablePrinter"), String)
        End Get
        Set
            Me("shippingLablePrinter") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property SignInUrl() As String
        Get
            Return CType(Me("SignInUrl"), String)
        End Get
        Set
            Me("SignInUrl") = Value
        End Set
    End Property

    ''' <summary>
    ''' Timeout defaults to 60000 and is an Integer, so any value a form assigns is saved as it is.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("60000")>
    Public Property Timeout() As Integer
        Get
            Return CType(Me("Timeout"), Integer)
        End Get
        Set
            Me("Timeout") = Value
        End Set
    End Property

    ''' <summary>
    ''' UserName and UserPswd are ordinary user-scoped strings, saved the same way as every other
    ''' setting in this class.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property UserName() As String
        Get
            Return CType(Me("UserName"), String)
        End Get
        Set
            Me("UserName") = Value
        End Set
    End Property

    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property UserPswd() As String
        Get
            Return CType(Me("UserPswd"), String)
        End Get
        Set
            Me("UserPswd") = Value
        End Set
    End Property

    ''' <summary>
    ''' Version is a user setting holding text a form assigns; it is separate from the assembly's
    ''' version.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property Version() As String
        Get
            Return CType(Me("Version"), String)
        End Get
        Set
            Me("Version") = Value
        End Set
    End Property

    ''' <summary>
    ''' weighType defaults to 0, like the other index-style Integers.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("0")>
    Public Property weighType() As Integer
        Get
            Return CType(Me("weighType"), Integer)
        End Get
        Set
            Me("weighType") = Value
        End Set
    End Property

    ''' <summary>
    ''' zebraScaleInternal defaults to 500, an Integer with no range applied here.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("500")>
    Public Property zebraScaleInternal() As Integer
        Get
            Return CType(Me("zebraScaleInternal"), Integer)
        End Get
        Set
            Me("zebraScaleInternal") = Value
        End Set
    End Property

    ''' <summary>
    ''' A new setting follows the same pattern as this one: a scope attribute, default text
    ''' convertible to the property type, and an indexer key equal to the property name.
    ''' </summary>
    <Global.System.Configuration.UserScopedSettingAttribute(),
     Global.System.Configuration.DefaultSettingValueAttribute("")>
    Public Property zebraScaleSn() As String
        Get
            Return CType(Me("zebraScaleSn"), String)
        End Get
        Set
            Me("zebraScaleSn") = Value
        End Set
    End Property
End Class
