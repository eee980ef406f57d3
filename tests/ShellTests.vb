' Signs in once through the Login form as a user would, keeps the Index window that opens, and
' shares it with every case of IndexTests through an xUnit class fixture. Each case clicks one
' ribbon item found by reflection, lets the UI thread handle its messages, and checks that a form
' of the expected type opened and that the message loop caught nothing. The assembly's tests run
' one at a time because they share Dialogs' single UI thread, its box list and its Failures, which
' each Dialogs.Run resets.
Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>A signed-in Index, as Login opens it, shared by the cases of IndexTests.</summary>
Public Class IndexFixture
    Implements IDisposable

    Public Window As Index
    Public LoadFailures As List(Of Exception)

    ''' <summary>Opens Login as the program does and signs in on it, which opens Index.</summary>
    Public Sub New()
        ' The whole sign-in runs in one Dialogs.Run call, since Login and the Index it opens
        ' belong to the UI thread.
        Dialogs.Run(
            Sub()
                Dim login As New Login()
                login.Show()
                login.UserNameText.Text = "admin"
                login.UserPasswordText.Text = "callalia"
                login.LoginButton.PerformClick()
                ' Pump runs the message loop for 1.5 seconds so the click's handlers, the opening
                ' of Index and its Shown handlers finish before Index is looked for. Window stays
                ' Nothing if no Index opened in that time.
                Dialogs.Pump(1500)
                Window = Application.OpenForms.OfType(Of Index)().FirstOrDefault()
            End Sub)
        ' Failures is copied now because the next Dialogs.Run clears it.
        LoadFailures = Dialogs.Failures.ToList()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Dialogs.Run(
            Sub()
                ' Each open form is disposed, and a failure on one is swallowed so that the rest
                ' are still disposed.
                For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                    Try
                        f.Dispose()
                    Catch ex As Exception
                    End Try
                Next
            End Sub)
    End Sub
End Class

''' <summary>Signing in opens Index, and each ribbon item of Index opens its screen without an exception.</summary>
Public Class IndexTests
    Implements IClassFixture(Of IndexFixture)

    Private ReadOnly shell As IndexFixture

    Public Sub New(fixture As IndexFixture)
        shell = fixture
    End Sub

    <Fact>
    Public Sub Signing_in_on_Login_opens_Index()
        Dim title As String = Nothing, visible As Boolean
        Dialogs.Run(Sub()
                        ' The window is read on the UI thread, which owns it. The null checks turn
                        ' a failed sign-in into a failed assertion rather than an exception.
                        title = shell.Window?.Text
                        visible = shell.Window IsNot Nothing AndAlso shell.Window.Visible
                    End Sub)
        ' The title must carry the signed-in user's name, spaced exactly as here.
        Assert.Equal("CallaLia CRM   Name:    admin", title)
        Assert.True(visible)
        Assert.Empty(shell.LoadFailures)
    End Sub

    ''' <summary>
    ''' Each pair is a member of Index holding a ribbon item and the type name of the form that item
    ''' must open. Several items open createOrder.
    ''' </summary>
    <Theory>
    <InlineData("BarButtonItem4", "EbayProductHtmlGenerator")>
    <InlineData("BarButtonItem8", "BatchItemsEntry")>
    <InlineData("BarButtonItem11", "order")>
    <InlineData("BarButtonItem13", "scale")>
    <InlineData("BarButtonItem19", "productLogsvb")>
    <InlineData("BarButtonItem24", "scanForm")>
    <InlineData("BarButtonItem22", "VoidLabelList")>
    <InlineData("BarButtonItem21", "schdulePickUp")>
    <InlineData("BarButtonItem25", "eBayStoreManagement")>
    <InlineData("BarButtonItem27", "uploadeBayTrackingNumber")>
    <InlineData("AddProductButton", "ProductInfomation")>
    <InlineData("BarButtonItem2", "AccessPermission")>
    <InlineData("ProductListButton", "ProductList")>
    <InlineData("BarButtonItem1", "purchaseOrder")>
    <InlineData("BarButtonItem3", "ebaysetting")>
    <InlineData("BarButtonItem28", "poList")>
    <InlineData("BarButtonItem29", "batchInfo")>
    <InlineData("BarButtonItem31", "FbaLabel")>
    <InlineData("BarButtonItem32", "entryMatch")>
    <InlineData("BarButtonItem33", "etsyStore")>
    <InlineData("BarButtonItem34", "pickup")>
    <InlineData("BarButtonItem35", "scanPrint")>
    <InlineData("BarButtonItem17", "productMove")>
    <InlineData("createNewOrder", "newOrders")>
    <InlineData("BarButtonItem39", "exportOrderList")>
    <InlineData("BarButtonItem38", "weightPackage")>
    <InlineData("BarButtonItem40", "customRecordProducts")>
    <InlineData("BarButtonItem41", "waitForReport")>
    <InlineData("BarButtonItem42", "waitForIdCard")>
    <InlineData("BarButtonItem43", "idCardEdit")>
    <InlineData("BarButtonItem44", "customReport")>
    <InlineData("BarButtonItem47", "createOrder")>
    <InlineData("BarButtonItem48", "salesStatics")>
    <InlineData("BarButtonItem20", "shipments")>
    <InlineData("BarButtonItem23", "quote")>
    <InlineData("BarButtonItem51", "check")>
    <InlineData("poPlanBtn", "poPlan")>
    <InlineData("BarButtonItem53", "newPo")>
    <InlineData("shippingDimensionListBtn", "packageDimension")>
    <InlineData("BarButtonItem55", "userManage")>
    <InlineData("BarButtonItem56", "outBoundScan")>
    <InlineData("BarButtonItem57", "createBundle")>
    <InlineData("BarButtonItem58", "shippingCarrierRule")>
    <InlineData("BarButtonItem59", "shelves")>
    <InlineData("BarButtonItem60", "productLocation")>
    <InlineData("BarButtonItem61", "labelVerify")>
    <InlineData("BarButtonItem62", "dispute")>
    <InlineData("BarButtonItem64", "cancelllationList")>
    <InlineData("BarButtonItem65", "returnManage")>
    <InlineData("BarButtonItem66", "ebayCase")>
    <InlineData("BarButtonItem67", "paymentDispute")>
    <InlineData("BarButtonItem68", "claimInsurance")>
    <InlineData("BarButtonItem69", "scannerSetting")>
    <InlineData("BarButtonItem70", "ebayItemId")>
    <InlineData("BarButtonItem71", "design")>
    <InlineData("BarButtonItem72", "finance")>
    <InlineData("BarButtonItem74", "feed")>
    <InlineData("BarButtonItem75", "itemLog")>
    <InlineData("BarButtonItem76", "d")>
    <InlineData("BarButtonItem77", "dtfFbaOrders")>
    <InlineData("BarButtonItem78", "createOrder")>
    <InlineData("BarButtonItem79", "amazonOrderDownload")>
    <InlineData("BarButtonItem80", "yepGift")>
    <InlineData("BarButtonItem81", "createOrder")>
    <InlineData("BarButtonItem83", "ImageCombiner")>
    <InlineData("BarButtonItem84", "DtfImageEditor")>
    <InlineData("importBtn", "importData")>
    <InlineData("BarButtonItem88", "aText")>
    Public Sub A_ribbon_item_opens_its_screen(item As String, screen As String)
        ' This stops a case clearly when sign-in left no Index.
        Assert.NotNull(shell.Window)
        Dim opened As Form = Nothing
        Dialogs.Run(
            Sub()
                ' The forms open before the click are set aside so that only the forms the click
                ' added are checked and then closed, leaving the next case the same open forms.
                Dim before = Application.OpenForms.Cast(Of Form)().ToList()
                ' NonPublic is included because the members holding the items need not be public.
                Dim bar = CType(GetType(Index).GetProperty(item, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(shell.Window), DevExpress.XtraBars.BarItem)
                bar.PerformClick()
                Dialogs.Pump(1500)
                Dim added = Application.OpenForms.Cast(Of Form)().Where(Function(f) Not before.Contains(f)).ToList()
                ' A form is matched by type name only, so any newly opened form of that type
                ' counts.
                opened = added.FirstOrDefault(Function(f) f.GetType().Name = screen)
                For Each f In added
                    f.Close()
                Next
            End Sub)
        ' Failures holds only what this case's Run caught, since Run clears it when it starts.
        Assert.Empty(Dialogs.Failures)
        Assert.NotNull(opened)
    End Sub
End Class
