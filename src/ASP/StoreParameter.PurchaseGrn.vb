Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    ''' <summary>
    ''' Each ListItem builder returns a new option. Value is what the browser posts for a selection
    ''' and Text is what the user sees, so choosing this option posts "S", not its caption.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control91() As ListItem
        Dim item As New ListItem()
        item.Value = "S"
        item.Text = "List Supplier's Items"
        Return item
    End Function

    ''' <summary>
    ''' This is the "Y" option of the same select. Its place in the list comes from the order in
    ''' which __BuildControlcmbItemListingUnderGRNpur adds it, and options render in that order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control92() As ListItem
        Dim item As New ListItem()
        item.Value = "Y"
        item.Text = "List Supplier's Manufacture Items"
        Return item
    End Function

    ''' <summary>
    ''' Builds the item-listing select and stores it in the page field cmbItemListingUnderGRNpur
    ''' before setting anything else. The field and the control in the page tree are then one
    ''' instance, and the page reads that instance on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcmbItemListingUnderGRNpur() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        cmbItemListingUnderGRNpur = ctrl
        ctrl.ID = "cmbItemListingUnderGRNpur"
        ' SetAttribute writes the attribute verbatim into the rendered tag. The "YesNo" class
        ' here, and on the other selects, only styles the element.
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "YesNo")
        ctrl.Name = "D1"
        ' Options are added through IParserAccessor in display order: the item from
        ' __BuildControl__control90 first, then "S", then "Y". A single select with no selected
        ' option shows its first option, so that first item acts as the default.
        Dim firstItem As ListItem = __BuildControl__control90()
        Dim secondItem, thirdItem As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(firstItem)
        secondItem = __BuildControl__control91()
        parser.AddParsedSubObject(secondItem)
        thirdItem = __BuildControl__control92()
        parser.AddParsedSubObject(thirdItem)
        Return ctrl
    End Function

    ''' <summary>
    ''' Builds the first cell of the first row: a caption label followed by the listing select. The
    ''' literal whitespace around them reproduces the markup layout.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control89() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        cell.VAlign = "middle"
        Dim child As HtmlSelect
        Dim parser As IParserAccessor = cell
        ' LiteralControl writes its text without encoding. The "&amp;" and "&nbsp;" entities
        ' therefore reach the browser unchanged and display as an ampersand and two spaces.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label13"">" & vbCrLf & "                                            Item listing in Temp.GRN &amp; GRN&nbsp;&nbsp;</label>" & vbCrLf & "                                        "))
        child = __BuildControlcmbItemListingUnderGRNpur()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' This cell holds only a caption and no server control, so nothing in it takes part in
    ''' postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control93() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style3")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label33"">" & vbCrLf & "                                            Purchase Days</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the purchase-days text box and stores it in txtPurchaseDays.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtPurchaseDays() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtPurchaseDays = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' MaxLength 3 stops typing after three characters, so the box holds at most 999. For
        ' example, "120" fits, but the last "0" of "1200" cannot be typed.
        ctrl.MaxLength = 3
        ' onkeypress returns whatever numOnly returns, and a false return cancels the keystroke.
        ' This filter runs only in the browser, so code reading the posted text must still handle
        ' any string.
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        ctrl.ID = "txtPurchaseDays"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px; ")
        ' data-info carries the field's help text as a plain attribute in the rendered markup.
        CType(ctrl, IAttributeAccessor).SetAttribute("data-info", "Maximum purchase days from purchase order.")
        Return ctrl
    End Function

    ''' <summary>
    ''' Third cell of the first row, holding the purchase-days box between whitespace literals.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control94() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style2")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControltxtPurchaseDays()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds three cells to the given collection in a fixed column order: caption plus select, the
    ''' "Purchase Days" caption, then its input box. Changing the order of the Add calls moves the
    ''' columns on screen and splits the caption from its box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control88(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control89()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control93()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control94()
        __ctrl.Add(thirdCell)
    End Sub

    ''' <summary>
    ''' Creates the first row and passes row.Cells to __BuildControl__control88, so the row is
    ''' complete when it is returned.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control87() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control88(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the last-purchase check box and stores it in chkUpdateLastPurchaseInItemMaster2. Its
    ''' checked state is what posts back.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkUpdateLastPurchaseInItemMaster2() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chkUpdateLastPurchaseInItemMaster2 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkUpdateLastPurchaseInItemMaster2"
        ' Because onclick returns the handler's result, a false return cancels the click and the
        ' box keeps its previous state.
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "return chkUpdateLastPurchaseInItemMaster2_onclick()")
        CType(ctrl, IAttributeAccessor).SetAttribute("data-info", "Update last purchase rate & MRP in item master.")
        Return ctrl
    End Function

    ''' <summary>
    ''' First cell of the second row: the check box, then a label whose for attribute repeats the
    ''' box's ID. The two must stay equal for the caption to act on the box, so renaming the ID
    ''' means editing this literal too.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control97() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlchkUpdateLastPurchaseInItemMaster2()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label27"" for=""chkUpdateLastPurchaseInItemMaster2"">" & vbCrLf & "                                            Update Last Purchase Rate & M.R.P in Item Master</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Caption cell for the net-amount rounding select in the same row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control98() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label34"">" & vbCrLf & "                                            GRN Net Amount Round To</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' This item sets Value "0" and no Text. ListItem.Text falls back to Value when no text is set,
    ''' so the option still displays "0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control100() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        Return item
    End Function

    ''' <summary>
    ''' This option and the next two post their own digit as a string, the same as their caption;
    ''' for example, choosing "2" posts "2".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control101() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "1"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control102() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "2"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control103() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "3"
        Return item
    End Function

    ''' <summary>
    ''' Builds the rounding select, stored in cmbGRNNetAmountRoundTo, with options "0" to "3" in
    ''' ascending order. With nothing selected, "0" is shown.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcmbGRNNetAmountRoundTo() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        cmbGRNNetAmountRoundTo = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "YesNo")
        ctrl.ID = "cmbGRNNetAmountRoundTo"
        Dim firstItem As ListItem = __BuildControl__control100()
        Dim secondItem, thirdItem, fourthItem As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(firstItem)
        secondItem = __BuildControl__control101()
        parser.AddParsedSubObject(secondItem)
        thirdItem = __BuildControl__control102()
        parser.AddParsedSubObject(thirdItem)
        fourthItem = __BuildControl__control103()
        parser.AddParsedSubObject(fourthItem)
        Return ctrl
    End Function

    ''' <summary>
    ''' Input cell for rounding: the select, then the word "Decimals" as a trailing literal so it
    ''' renders after the list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control99() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlcmbGRNNetAmountRoundTo()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Decimals" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Columns of the second row, in order: check box cell, rounding caption, rounding select.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control96(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control97()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control98()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control99()
        __ctrl.Add(thirdCell)
    End Sub

    ''' <summary>
    ''' Creates the second row and fills its cells through __BuildControl__control96.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control95() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control96(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the barcode-sticker check box, stored in chkShowItemBarcodeStickerQuantityNumbers2.
    ''' Like the last-purchase box, its onclick handler can cancel the toggle by returning false.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkShowItemBarcodeStickerQuantityNumbers2() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chkShowItemBarcodeStickerQuantityNumbers2 = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkShowItemBarcodeStickerQuantityNumbers2"
        CType(ctrl, IAttributeAccessor).SetAttribute("onclick", "return chkShowItemBarcodeStickerQuantityNumbers2_onclick()")
        CType(ctrl, IAttributeAccessor).SetAttribute("data-info", "Show barcode sticker quantity in numbers while printing barcode stickers from GRN & Temporary GRN")
        Return ctrl
    End Function

    ''' <summary>
    ''' First cell of the third row: the barcode box, followed by a label whose for attribute
    ''' repeats the box's ID.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control106() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlchkShowItemBarcodeStickerQuantityNumbers2()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label28"" for=""chkShowItemBarcodeStickerQuantityNumbers2"">" & vbCrLf & "                                            Show Item Barcode Sticker Quantity in Numbers</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Caption cell for the quantity-decimals select.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control107() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("class", "style1")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label35"">" & vbCrLf & "                                            Decimal Places For Quantity</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Uses the same fallback as the rounding list: with no Text, the option displays its Value
    ''' "0".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control109() As ListItem
        Dim item As New ListItem()
        item.Value = "0"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control110() As ListItem
        Dim item As New ListItem()
        item.Value = "1"
        item.Text = "1"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control111() As ListItem
        Dim item As New ListItem()
        item.Value = "2"
        item.Text = "2"
        Return item
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control112() As ListItem
        Dim item As New ListItem()
        item.Value = "3"
        item.Text = "3"
        Return item
    End Function

    ''' <summary>
    ''' Builds the quantity-decimals select, stored in cmbDecimalPlacesForQuantity. Its options
    ''' repeat the rounding list's "0" to "3" but come from their own builders, so editing one list
    ''' leaves the other unchanged.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlcmbDecimalPlacesForQuantity() As HtmlSelect
        Dim ctrl As New HtmlSelect()
        cmbDecimalPlacesForQuantity = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "YesNo")
        ctrl.ID = "cmbDecimalPlacesForQuantity"
        CType(ctrl, IAttributeAccessor).SetAttribute("data-info", "No. of decimals for quantity in Quotation,GRN,Temp-GRN,purchase order,store issue etc.")
        Dim firstItem As ListItem = __BuildControl__control109()
        Dim secondItem, thirdItem, fourthItem As ListItem
        Dim parser As IParserAccessor = ctrl
        parser.AddParsedSubObject(firstItem)
        secondItem = __BuildControl__control110()
        parser.AddParsedSubObject(secondItem)
        thirdItem = __BuildControl__control111()
        parser.AddParsedSubObject(thirdItem)
        fourthItem = __BuildControl__control112()
        parser.AddParsedSubObject(fourthItem)
        Return ctrl
    End Function

    ''' <summary>
    ''' Input cell for quantity decimals, with "Decimals" rendered after the select.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control108() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlcmbDecimalPlacesForQuantity()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Decimals" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Columns of the third row, in order: barcode check box, quantity-decimals caption,
    ''' quantity-decimals select.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control105(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control106()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control107()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control108()
        __ctrl.Add(thirdCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control104() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control105(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the non-stockable-items check box, stored in chkAllowEntryOfNonStockableItems. Unlike
    ''' the earlier boxes it has no onclick, so the browser toggles it with no script check.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkAllowEntryOfNonStockableItems() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chkAllowEntryOfNonStockableItems = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkAllowEntryOfNonStockableItems"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control115() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlchkAllowEntryOfNonStockableItems()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label52"" for=""chkAllowEntryOfNonStockableItems"">" & vbCrLf & "                                            Allow Entry of Non Stockable items</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Caption cell for the invoice grace date; unlike the earlier caption cells, it sets no class.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control116() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label53"">" & vbCrLf & "                                            GRN Invoice Grace Date</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the grace-date box, stored in txtGRNInvoiceGraceDate.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtGRNInvoiceGraceDate() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtGRNInvoiceGraceDate = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("class", "Search")
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ' An empty value still renders the readonly attribute, and its presence alone makes the
        ' box read-only in the browser. The date is therefore set through the calendar rather than
        ' typed.
        CType(ctrl, IAttributeAccessor).SetAttribute("readonly", "")
        ctrl.ID = "txtGRNInvoiceGraceDate"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 100px;")
        ' On focus the box calls NewCal with its own ID and the 'ddmmyyyy' pattern. The ID string
        ' here must stay equal to ctrl.ID, or the calendar no longer names this box.
        CType(ctrl, IAttributeAccessor).SetAttribute("onfocus", "javascript:NewCal('txtGRNInvoiceGraceDate','ddmmyyyy')")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control117() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControltxtGRNInvoiceGraceDate()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Columns of the fourth row, in order: non-stockable box, grace-date caption, grace-date box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control114(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control115()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control116()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control117()
        __ctrl.Add(thirdCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control113() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control114(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the free-quantity check box, stored in chkShowFreeQtyInformationOnLastPurchase, with
    ''' no script handler.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkShowFreeQtyInformationOnLastPurchase() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chkShowFreeQtyInformationOnLastPurchase = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkShowFreeQtyInformationOnLastPurchase"
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control120() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlchkShowFreeQtyInformationOnLastPurchase()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label54"" for=""chkShowFreeQtyInformationOnLastPurchase"">" & vbCrLf & "                                            Show free qty information on last purchase</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' This caption takes its markup from the page's string resource through
    ''' CreateResourceBasedLiteralControl instead of an inline literal. The numeric arguments select
    ''' that text within the resource, so they change only together with it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control121() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11093, 260, True))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the expiry grace-days box, stored in txtGRNPurchaseExpiryGraceDays. It has the same
    ''' limits as the purchase-days box: three characters, keys filtered by numOnly, so 0 to 999.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControltxtGRNPurchaseExpiryGraceDays() As HtmlInputText
        Dim ctrl As New HtmlInputText()
        txtGRNPurchaseExpiryGraceDays = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "text")
        ctrl.MaxLength = 3
        CType(ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        ctrl.ID = "txtGRNPurchaseExpiryGraceDays"
        CType(ctrl, IAttributeAccessor).SetAttribute("style", "width: 40px; ")
        Return ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control122() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControltxtGRNPurchaseExpiryGraceDays()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Columns of the fifth row, in order: free-quantity box, resource-based caption, expiry
    ''' grace-days box.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Sub __BuildControl__control119(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control120()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control121()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control122()
        __ctrl.Add(thirdCell)
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control118() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control119(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the check box stored in chkstkupdn; the cell built by __BuildControl__control125
    ''' gives it the caption "Stock Updation After Approval".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControlchkstkupdn() As HtmlInputCheckBox
        Dim ctrl As New HtmlInputCheckBox()
        chkstkupdn = ctrl
        CType(ctrl, IAttributeAccessor).SetAttribute("type", "checkbox")
        ctrl.ID = "chkstkupdn"
        CType(ctrl, IAttributeAccessor).SetAttribute("data-info", "List payment type cash in GRN")
        Return ctrl
    End Function

    ''' <summary>
    ''' Cell pairing chkstkupdn with its label. The label's for attribute repeats the ID
    ''' "chkstkupdn", so the two must change together.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Private Function __BuildControl__control125() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlchkstkupdn()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""lblstkupdn""     for=""chkstkupdn"">" & vbCrLf & "                                            Stock Updation After Approval</label>" & vbCrLf & "                                    "))
        Return cell
    End Function
End Class
End Namespace
