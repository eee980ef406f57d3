' Sets up the order form: spell-checking, hidden detail panels, grid data tables and saved
' preferences on load, then keyboard shortcuts for switching pages, running crop and save actions,
' and nudging a custom image preview. The arrow keys change the shared adjustX and adjustY
' offsets, which addBoarderToImage reads when it redraws customOrignalImgPe from orignalCustomImg.
' Option Compare Text makes string comparisons case-insensitive, including the dock panel name
' match in checkPnlVisible.
Option Compare Text

Imports System.ComponentModel
Imports System.Globalization
Imports DevExpress.Pdf
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraSpellChecker

Partial Public Class order
    Inherits DevExpress.XtraEditors.XtraForm
    Implements INotifyPropertyChanged

    Private Sub order_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        '添加spellChecker
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\spellchecker\en_US.dic") Then
            ' The dictionary is added only when the .dic file is present in the startup folder;
            ' the matching .aff file is expected to sit beside it, because its existence is not
            ' checked.
            Dim openOffice As New SpellCheckerOpenOfficeDictionary
            openOffice.Culture = New CultureInfo("en-US")
            openOffice.DictionaryPath = Application.StartupPath & "\spellchecker\en_US.dic"
            openOffice.GrammarPath = Application.StartupPath & "\spellchecker\en_US.aff"
            SpellChecker1.Dictionaries.Add(openOffice)
        End If
        '设置默认背景色
        customBgSelectCpe.Color = My.Settings.customOrignalBackgroundColor


        ' Both panels start hidden. Escape hides the order detail panel again, and F1 and F2 work
        ' only while it is shown.
        orderDetailPanel.Hide()
        SkuPanel.Hide()
        ' The search box width is set from the form width only here, since the Resize handler does
        ' nothing.
        searchBox.Width = Me.Width


        'fulfillmemtn list
        fulfillListDt.Columns.Add("id")
        ' Picture columns are typed as Byte arrays so the grid can show the stored image bytes.
        ' Columns added without a type default to String.
        fulfillListDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        fulfillListDt.Columns.Add("sku")
        fulfillListDt.Columns.Add("enName")
        fulfillListDt.Columns.Add("skuNote")
        fulfillListDt.Columns.Add("inventory")
        fulfillListDt.Columns.Add("size")
        fulfillListDt.Columns.Add("isCustom")
        fulfillListDt.Columns.Add("model")
        fulfillListDt.Columns.Add("colorEN")
        fulfillListDt.Columns.Add("imgPath")
        fulfillListDt.Columns.Add("shipQuantity")
        fulfillListDt.Columns.Add("hasSent")
        fulfillListDt.Columns.Add("sentQuantity")
        fulfillListDt.Columns.Add("expectQty")
        fulfillListDt.Columns.Add("weight")
        fulfillListDt.Columns.Add("lineItemId")
        fulfillListDt.Columns.Add("ProductId")
        fulfillListDt.Columns.Add("ispack")
        fulfillListDt.Columns.Add("personalization")
        fulfillListDt.Columns.Add("fromOrderId")
        fulfillListDt.Columns.Add("availableQty")
        fulfillListDt.Columns.Add("note")
        ' The column names must match the field names of the grid columns bound to this table.
        GridControl3.DataSource = fulfillListDt


        'orignal listView
        orderItemsListDt.Columns.Add("id")
        orderItemsListDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        orderItemsListDt.Columns.Add("lineItemId")
        orderItemsListDt.Columns.Add("legacyItemId")
        orderItemsListDt.Columns.Add("sku")
        orderItemsListDt.Columns.Add("title")
        orderItemsListDt.Columns.Add("lineItemCost")
        orderItemsListDt.Columns.Add("imageUrl")
        orderItemsListDt.Columns.Add("itemWebUrl")
        orderItemsListDt.Columns.Add("attrName")
        orderItemsListDt.Columns.Add("legacyVariationId")
        orderItemsListDt.Columns.Add("Quantity")
        orderItemsListDt.Columns.Add("lineDiscount")
        orderItemsListDt.Columns.Add("tax")
        orderItemsListDt.Columns.Add("total")
        orderItemsListDt.Columns.Add("pack")
        orderItemsListDt.Columns.Add("backcolor")
        orderItemsListDt.Columns.Add("fromOid")
        orderItemsListDt.Columns.Add("availableQty")
        orderItemsListDt.Columns.Add("note")
        orignalList.DataSource = orderItemsListDt

        ' Search results keep product names and colors in separate columns from the order item
        ' tables.
        SearchItemDt.Columns.Add("picture", Type.GetType("System.Byte[]"))
        SearchItemDt.Columns.Add("Sku")
        SearchItemDt.Columns.Add("ProductEnName")
        SearchItemDt.Columns.Add("ColorEnName")
        SearchItemDt.Columns.Add("imgPath")
        SearchItemDt.Columns.Add("weight")
        SearchItemDt.Columns.Add("size")
        SearchItemDt.Columns.Add("model")
        searchGc.DataSource = SearchItemDt
        ' goodArray holds id and expected-quantity pairs and is not bound to any grid here.
        goodArray.Columns.Add("id")
        goodArray.Columns.Add("expectQty")
        ' CreateDirectory also creates any missing parent folders, so the existence check only
        ' skips a call that isn't needed.
        If Not System.IO.Directory.Exists("D:\dtf") Then
            System.IO.Directory.CreateDirectory("D:\dtf")
        End If
        valrodexLogoShowCb.Checked = My.Settings.printLogo
    End Sub

    ''' <summary>
    ''' F3, F4 and F8 call the button click handlers directly with Nothing for sender and arguments,
    ''' and only while the customization page is visible.
    ''' </summary>
    Protected Overrides Function ProcessCmdKey(ByRef msg As Message, keyData As Keys) As Boolean

        If keyData = Keys.Escape Then
            orderDetailPanel.Hide()
        End If
        ' The trackbar value sets the step size as a fraction of the image size. For example, a
        ' value of 10 gives 10/500 = 0.02, so each arrow press on a 1000-pixel-wide image moves
        ' the offset by 20 pixels.
        Dim ratio As Double = TrackBarControl1.Value / 500
        Select Case keyData
            Case Keys.F2
                If TabPane1.Pages.Contains(customizationPage) Then
                    If orderDetailPanel.Visible Then
                        TabPane1.SelectedPage = customizationPage
                    End If
                End If
            Case Keys.F1
                If orderDetailPanel.Visible Then
                    TabPane1.SelectedPage = orderDetailPage
                End If
            Case Keys.F3
                If customizationPage.Visible Then
                    buyerCropBtn_click(Nothing, Nothing)
                End If

            Case Keys.F4
                If customizationPage.Visible Then
                    transparentCropBtn_click(Nothing, Nothing)
                End If
            Case Keys.F5
                transferToPs()
            Case Keys.F8
                If customizationPage.Visible Then
                    savePSBtn_Click(Nothing, Nothing)
                End If
            Case Keys.Left
                If IsNothing(orignalCustomImg) Then
                    Exit Function
                End If
                ' Multiplying the width by the Double ratio gives a Double, which is rounded when
                ' it is stored in the Integer.
                Dim increase As Integer = orignalCustomImg.Width * ratio
                adjustX -= increase
                Dim imgRec As Rectangle = formatRec(orignalCustomImg.Width, orignalCustomImg.Height)
                ' If the moved frame would start left of zero, the offset is reset to 0 instead of
                ' clamped to the edge. So one press can jump back from a negative offset to the
                ' start.
                If imgRec.X + adjustX < 0 Then
                    adjustX = 0
                End If

                customOrignalImgPe.Image = addBoarderToImage(orignalCustomImg, True)
            Case Keys.Right
                If IsNothing(orignalCustomImg) Then
                    Exit Function
                End If
                ' Moving right and down has no upper bound check, so these offsets can grow past
                ' the image edge.
                Dim increase As Integer = orignalCustomImg.Width * ratio
                adjustX += increase
                customOrignalImgPe.Image = addBoarderToImage(orignalCustomImg, True)
            Case Keys.Up
                If IsNothing(orignalCustomImg) Then
                    Exit Function
                End If
                Dim increase As Integer = orignalCustomImg.Height * ratio
                adjustY -= increase
                Dim imgRec As Rectangle = formatRec(orignalCustomImg.Width, orignalCustomImg.Height)
                If imgRec.Y + adjustY < 0 Then
                    adjustY = 0
                End If
                customOrignalImgPe.Image = addBoarderToImage(orignalCustomImg, True)
            Case Keys.Down
                If IsNothing(orignalCustomImg) Then
                    Exit Function
                End If
                Dim increase As Integer = orignalCustomImg.Height * ratio
                adjustY += increase
                customOrignalImgPe.Image = addBoarderToImage(orignalCustomImg, True)
            Case Keys.F6

            Case Keys.F7

        End Select
    End Function


    ''' <summary>
    ''' Returns True as soon as it finds a visible panel with the given name, comparing names
    ''' without regard to case. Panels docked as tabbed documents are skipped, so a panel shown as a
    ''' tab counts as not visible.
    ''' </summary>
    Private Function checkPnlVisible(dockName As String) As Boolean
        For Each pnl As DevExpress.XtraBars.Docking.DockPanel In DockManager1.Panels
            If pnl.DockedAsTabbedDocument Then Continue For

            If pnl.Visible Then
                If pnl.Name = dockName Then
                    If IsNothing(pnl) Then Return False
                    Return True
                End If
            End If
        Next
        Return False
    End Function


    ''' <summary>
    ''' Resizing the form does nothing here, so searchBox keeps the width it was given at load.
    ''' </summary>
    Private Sub order_Resize(sender As Object, e As EventArgs) Handles Me.Resize

    End Sub
End Class
