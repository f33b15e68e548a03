Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    ''' <summary>
    ''' Builds the third cell of Table10's second row. A caption and a line break come first, then
    ''' the dropdown returned by __BuildControlcmbBatchSelectionInStoreIssue, then trailing
    ''' whitespace. Children render in the order they are passed to AddParsedSubObject, so the
    ''' caption shows above the dropdown.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control250() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlSelect
        ' IParserAccessor.AddParsedSubObject appends each literal or control to the cell's child
        ' controls in the same way that markup parsing would. The cell renders those children as
        ' its contents.
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Batch Selection in Store Issue<br />" & vbCrLf & "                                        "))
        child = __BuildControlcmbBatchSelectionInStoreIssue()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Fills the cell collection it is given with three cells, left to right. The collection
    ''' belongs to the row created in __BuildControl__control242, so the cells become that row's
    ''' cells.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control243(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control244()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control247()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control250()
        __ctrl.Add(thirdCell)
    End Sub

    ''' <summary>
    ''' Creates an empty row and passes its Cells collection to __BuildControl__control243 to fill.
    ''' It then returns the finished row to the rows builder for Table10.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control242() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control243(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Creates the Short Expiry Days text box and stores it in the page field of the same name.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtShortExpiryDays() As HtmlInputText
        Dim input As New HtmlInputText()
        ' The field is assigned before the other properties so that it refers to this exact
        ' instance. Page code that reads txtShortExpiryDays.Value on postback reads the box that
        ' is rendered here.
        txtShortExpiryDays = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        ' Limits entry to three characters in the browser. With digits only, 365 fits but 1000
        ' cannot be typed.
        input.MaxLength = 3
        ' The browser cancels a key press when an onkeypress handler returns false, so numOnly's
        ' return value decides whether each key is accepted.
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        input.ID = "txtShortExpiryDays"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return input
    End Function

    ''' <summary>
    ''' Builds the first cell of Table10's third row: a "Short Expiry Days" caption, a line break,
    ''' the text box, and trailing whitespace, in render order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control255() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Short Expiry Days<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtShortExpiryDays()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Builds the Expiry Days text box. It has the same three-character limit and numOnly key
    ''' handler as the short-expiry box, plus a data-info attribute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtExpiryDays() As HtmlInputText
        Dim input As New HtmlInputText()
        txtExpiryDays = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.MaxLength = 3
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        input.ID = "txtExpiryDays"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        ' data-info is not a property of the control, so SetAttribute passes it through unchanged
        ' onto the rendered input tag.
        CType(input, IAttributeAccessor).SetAttribute("data-info", "Store Expiry in days.")
        Return input
    End Function

    ''' <summary>
    ''' Second cell of Table10's third row: the caption followed by the Expiry Days box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control256() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Expiry Days<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtExpiryDays()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates the checkbox for issuing more than the requested quantity and binds it to its page
    ''' field before setting the ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkAllowQtyGreaterThanRequested() As HtmlInputCheckBox
        Dim check As New HtmlInputCheckBox()
        chkAllowQtyGreaterThanRequested = check
        CType(check, IAttributeAccessor).SetAttribute("type", "checkbox")
        check.ID = "chkAllowQtyGreaterThanRequested"
        CType(check, IAttributeAccessor).SetAttribute("data-info", "Allow issue for qty greater than requested.")
        Return check
    End Function

    ''' <summary>
    ''' Third cell of Table10's third row. The checkbox is rendered first, and a literal label
    ''' element follows it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control257() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlchkAllowQtyGreaterThanRequested()
        parser.AddParsedSubObject(child)
        ' The label's for attribute names the checkbox ID as text. If the ID set in
        ' __BuildControlchkAllowQtyGreaterThanRequested changes, this string must change too, or
        ' clicking the label will no longer toggle the box.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label56"" for=""chkAllowQtyGreaterThanRequested"">" & vbCrLf & "                                            Allow Qty Greater than requested</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the Short Expiry, Expiry and Allow Qty cells to the third row in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control254(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control255()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control256()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control257()
        __ctrl.Add(thirdCell)
    End Sub

    ''' <summary>
    ''' Creates Table10's third row and lets __BuildControl__control254 fill its cells.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control253() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control254(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds a cell that holds only whitespace. It serves as the single cell of Table10's fourth
    ''' row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control260() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        ' A column span of 3 matches the three cells in the second and third rows, so this single
        ' empty cell spans the full table width.
        cell.ColSpan = 3
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the single spacer cell to the fourth row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control259(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control260()
        __ctrl.Add(firstCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control258() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control259(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Creates the "Issued by as login user" checkbox and binds it to the chkLoginUser field before
    ''' setting its ID.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkLoginUser() As HtmlInputCheckBox
        Dim check As New HtmlInputCheckBox()
        chkLoginUser = check
        CType(check, IAttributeAccessor).SetAttribute("type", "checkbox")
        check.ID = "chkLoginUser"
        CType(check, IAttributeAccessor).SetAttribute("data-info", "Issued by as login user")
        Return check
    End Function

    ''' <summary>
    ''' The only cell of Table10's fifth row. It spans three columns and holds the checkbox followed
    ''' by a literal label.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control263() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ColSpan = 3
        Dim child As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        child = __BuildControlchkLoginUser()
        parser.AddParsedSubObject(child)
        ' The label's for value must match the ID set in __BuildControlchkLoginUser for the label
        ' click to reach the checkbox.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""lblLoginUser"" for=""chkLoginUser"">" & vbCrLf & "                                            Issued by as login user</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the single checkbox cell to the fifth row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control262(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control263()
        __ctrl.Add(firstCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control261() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control262(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' A second full-width, whitespace-only cell. It is used for the sixth row, just as
    ''' __BuildControl__control260 is used for the fourth.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control266() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ColSpan = 3
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the spacer cell to the sixth row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control265(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control266()
        __ctrl.Add(firstCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control264() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control265(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Creates the footer text box. Unlike the day fields, it accepts up to 100 characters and is
    ''' sized to 70% of its cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtStoreIssueFooter() As HtmlInputText
        Dim input As New HtmlInputText()
        txtStoreIssueFooter = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.MaxLength = 100
        input.ID = "txtStoreIssueFooter"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 70%")
        ' The CheckApostrophe handler's return value decides whether each key press is kept. A
        ' false return cancels the key in the browser.
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return CheckApostrophe(event);")
        CType(input, IAttributeAccessor).SetAttribute("data-info", "Store issue footer.")
        Return input
    End Function

    ''' <summary>
    ''' Builds the footer cell: a caption, a line break and the footer box, spanning three columns.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control269() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        cell.ColSpan = 3
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Footer<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtStoreIssueFooter()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the footer cell to the seventh row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control268(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control269()
        __ctrl.Add(firstCell)
    End Sub

    ''' <summary>
    ''' Builds Table10's seventh row around the footer cell.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control267() As HtmlTableRow
        Dim row As New HtmlTableRow()
        ' The inline display:none style hides the row in the browser. The row and
        ' txtStoreIssueFooter stay in the server control tree and in the rendered form, so the box
        ' is still rendered and its value is still posted.
        CType(row, IAttributeAccessor).SetAttribute("style", "display:none;")
        __BuildControl__control268(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Appends Table10's seven rows. Rows render in the order they are added: first row, batch
    ''' selection, expiry fields, spacer, login user, spacer, and the hidden footer.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control230(ByVal __ctrl As HtmlTableRowCollection)
        Dim firstRow As HtmlTableRow = __BuildControl__control231()
        __ctrl.Add(firstRow)
        Dim secondRow As HtmlTableRow = __BuildControl__control242()
        __ctrl.Add(secondRow)
        Dim thirdRow As HtmlTableRow = __BuildControl__control253()
        __ctrl.Add(thirdRow)
        Dim fourthRow As HtmlTableRow = __BuildControl__control258()
        __ctrl.Add(fourthRow)
        Dim fifthRow As HtmlTableRow = __BuildControl__control261()
        __ctrl.Add(fifthRow)
        Dim sixthRow As HtmlTableRow = __BuildControl__control264()
        __ctrl.Add(sixthRow)
        Dim seventhRow As HtmlTableRow = __BuildControl__control267()
        __ctrl.Add(seventhRow)
    End Sub

    ''' <summary>
    ''' Builds Table10 and stores it in the Table10 field. Each level hands a collection to the
    ''' level below: the table passes its Rows to __BuildControl__control230, each row builder
    ''' passes its Cells to a cells Sub, and each cell builder creates its own input control.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable10() As HtmlTable
        Dim tbl As New HtmlTable()
        Table10 = tbl
        ' Setting TemplateControl to the page ties the table to the page as its containing
        ' template.
        tbl.TemplateControl = Me
        tbl.ID = "Table10"
        tbl.Width = "100%"
        __BuildControl__control230(tbl.Rows)
        Return tbl
    End Function

    ''' <summary>
    ''' Creates the physical-quantity checkbox and binds it to its field. No label or data-info
    ''' attribute is set here, and TemplateControl is set to the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkBasedOnPhysicalQuantity() As HtmlInputCheckBox
        Dim check As New HtmlInputCheckBox()
        chkBasedOnPhysicalQuantity = check
        check.TemplateControl = Me
        CType(check, IAttributeAccessor).SetAttribute("type", "checkbox")
        check.ID = "chkBasedOnPhysicalQuantity"
        Return check
    End Function

    ''' <summary>
    ''' Builds the first option of cmdStockAdjustment. "Yes" is the displayed text and "Y" is the
    ''' value that is posted.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control270() As ListItem
        Dim item As New ListItem()
        item.Value = "Y"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' Builds the second option, which posts "N" and displays "No".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control271() As ListItem
        Dim item As New ListItem()
        item.Value = "N"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Builds the stock-adjustment dropdown and binds it to the cmdStockAdjustment field before
    ''' adding its items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmdStockAdjustment() As HtmlSelect
        Dim selectList As New HtmlSelect()
        cmdStockAdjustment = selectList
        selectList.TemplateControl = Me
        selectList.ID = "cmdStockAdjustment"
        Dim yesItem As ListItem = __BuildControl__control270()
        Dim noItem As ListItem
        Dim parser As IParserAccessor = selectList
        ' HtmlSelect takes each parsed ListItem into its Items collection, so Yes is first and No
        ' second. A single-choice select with nothing marked selected shows its first option, so a
        ' new page starts on Yes.
        parser.AddParsedSubObject(yesItem)
        noItem = __BuildControl__control271()
        parser.AddParsedSubObject(noItem)
        Return selectList
    End Function

    ''' <summary>
    ''' Builds the Save button and binds it to btnSaveStoreRequestIssue.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSaveStoreRequestIssue() As Button
        Dim saveButton As New Button()
        btnSaveStoreRequestIssue = saveButton
        saveButton.TemplateControl = Me
        ' The page's stylesheet skin is applied before ID, Text and CssClass are set, so those
        ' explicit values override anything the skin sets for these properties.
        saveButton.ApplyStyleSheetSkin(Me)
        saveButton.ID = "btnSaveStoreRequestIssue"
        saveButton.Text = "Save"
        saveButton.CssClass = "NewButton SaveButton"
        Return saveButton
    End Function

    ''' <summary>
    ''' Creates the minimum store-level alert box: at most three characters, key presses filtered
    ''' through numOnly, and 50px wide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtMinimumStoreLevelAlert() As HtmlInputText
        Dim input As New HtmlInputText()
        txtMinimumStoreLevelAlert = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.MaxLength = 3
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        input.ID = "txtMinimumStoreLevelAlert"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return input
    End Function

    ''' <summary>
    ''' First cell of Table11's only row. It is fixed at 15% of the table width and holds a
    ''' "Minimum" caption, the input, and a "days" suffix.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control275() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Minimum<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtMinimumStoreLevelAlert()
        parser.AddParsedSubObject(child)
        ' The "days" text follows the input with no space between them, so it renders directly
        ' beside the box.
        parser.AddParsedSubObject(New LiteralControl("days" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates the maximum store-level alert box with the same limits as the minimum box.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtMaximumStoreLevelAlert() As HtmlInputText
        Dim input As New HtmlInputText()
        txtMaximumStoreLevelAlert = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.MaxLength = 3
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        input.ID = "txtMaximumStoreLevelAlert"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return input
    End Function

    ''' <summary>
    ''' Second cell of Table11. It has no width style, so it takes the width that the 15% first cell
    ''' leaves.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control276() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Maximum<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtMaximumStoreLevelAlert()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl("days" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the minimum and maximum alert cells to Table11's row in that order.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control274(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control275()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control276()
        __ctrl.Add(secondCell)
    End Sub

    ''' <summary>
    ''' Creates Table11's single row and fills it through __BuildControl__control274.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control273() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control274(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Table11 has exactly one row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control272(ByVal __ctrl As HtmlTableRowCollection)
        Dim firstRow As HtmlTableRow = __BuildControl__control273()
        __ctrl.Add(firstRow)
    End Sub

    ''' <summary>
    ''' Builds Table11 at full width and stores it in its field, then builds its rows through
    ''' __BuildControl__control272.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable11() As HtmlTable
        Dim tbl As New HtmlTable()
        Table11 = tbl
        tbl.TemplateControl = Me
        tbl.ID = "Table11"
        tbl.Width = "100%"
        __BuildControl__control272(tbl.Rows)
        Return tbl
    End Function

    ''' <summary>
    ''' Creates the minimum re-order level box: three characters at most, numOnly on key press, and
    ''' 50px wide.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtMinimumReOrderLevelStock() As HtmlInputText
        Dim input As New HtmlInputText()
        txtMinimumReOrderLevelStock = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.MaxLength = 3
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        input.ID = "txtMinimumReOrderLevelStock"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return input
    End Function

    ''' <summary>
    ''' First cell of Table12, fixed at 15% width. It holds a "Minimum" caption, the input, and
    ''' "days".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control280() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Minimum<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtMinimumReOrderLevelStock()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl("days" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates the medium re-order level box with the same limits as its neighbours.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtMediumReOrderLevelStock() As HtmlInputText
        Dim input As New HtmlInputText()
        txtMediumReOrderLevelStock = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.MaxLength = 3
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        input.ID = "txtMediumReOrderLevelStock"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px; ")
        Return input
    End Function

    ''' <summary>
    ''' Second cell of Table12, also fixed at 15% width. Together with the first cell it takes 30%
    ''' of the row, and the maximum cell takes the rest.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control281() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "width: 15%")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Medium<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtMediumReOrderLevelStock()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl("days" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Creates the maximum re-order level box with the same three-character limit and numOnly key
    ''' handler.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtMaximumReOrderLevelStock() As HtmlInputText
        Dim input As New HtmlInputText()
        txtMaximumReOrderLevelStock = input
        CType(input, IAttributeAccessor).SetAttribute("type", "text")
        input.MaxLength = 3
        CType(input, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        input.ID = "txtMaximumReOrderLevelStock"
        CType(input, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return input
    End Function

    ''' <summary>
    ''' Third cell of Table12. It has no width style and holds the "Maximum" caption, the input, and
    ''' "days".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control282() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim child As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Maximum<br />" & vbCrLf & "                                        "))
        child = __BuildControltxtMaximumReOrderLevelStock()
        parser.AddParsedSubObject(child)
        parser.AddParsedSubObject(New LiteralControl("days" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the Minimum, Medium and Maximum re-order cells in that order, so they render left to
    ''' right.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control279(ByVal __ctrl As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control280()
        __ctrl.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control281()
        __ctrl.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control282()
        __ctrl.Add(thirdCell)
    End Sub

    ''' <summary>
    ''' Creates Table12's only row and fills its three cells through __BuildControl__control279.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control278() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control279(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Table12, like Table11, gets a single row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control277(ByVal __ctrl As HtmlTableRowCollection)
        Dim firstRow As HtmlTableRow = __BuildControl__control278()
        __ctrl.Add(firstRow)
    End Sub

    ''' <summary>
    ''' Builds Table12 at full width, stores it in the Table12 field, and sets the page as its
    ''' TemplateControl before adding the row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable12() As HtmlTable
        Dim tbl As New HtmlTable()
        Table12 = tbl
        tbl.TemplateControl = Me
        tbl.ID = "Table12"
        tbl.Width = "100%"
        __BuildControl__control277(tbl.Rows)
        Return tbl
    End Function

End Class
End Namespace
