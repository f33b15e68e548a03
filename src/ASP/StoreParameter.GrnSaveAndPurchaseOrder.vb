Option Strict On
Option Explicit On

Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    ''' <summary>
    ''' Each table row here is built by a pair of methods: a Function creates the HtmlTableRow and
    ''' passes its Cells collection to a Sub, which builds the cells and adds them left to right.
    ''' This row gets a single cell from __BuildControl__control125.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control124(ByVal cells As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control125()
        cells.Add(cell)
    End Sub

    ''' <summary>
    ''' Seventh row of Table6; its only cell comes from __BuildControl__control124.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control123() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control124(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Returns an empty td with no attributes or children, so the row built from it renders as a
    ''' blank line between its neighbours.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control128() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control127(ByVal cells As HtmlTableCellCollection)
        ' The empty cell is the row's only cell, so the whole row stays blank.
        Dim cell As HtmlTableCell = __BuildControl__control128()
        cells.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control126() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control127(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Holds only the bold Payment Type heading, which sits in the row directly above the cash and
    ''' credit checkboxes.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control131() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                       <b>Payment Type</b> " & vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control130(ByVal cells As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control131()
        cells.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control129() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control130(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the Cash checkbox and stores it in the chkCash field before configuring it. The type
    ''' attribute is written explicitly, and data-info is rendered as a plain HTML attribute
    ''' carrying the help text.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkCash() As HtmlInputCheckBox
        Dim checkBox As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkCash = checkBox
        CType(checkBox, IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkCash"
        CType(checkBox, IAttributeAccessor).SetAttribute("data-info", "List payment type cash in GRN")
        Return checkBox
    End Function

    ''' <summary>
    ''' Same shape as chkCash, stored in chkCredit; the two are independent checkboxes, not a radio
    ''' group, so both, either or neither can be ticked.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkCredit() As HtmlInputCheckBox
        Dim checkBox As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkCredit = checkBox
        CType(checkBox, IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkCredit"
        CType(checkBox, IAttributeAccessor).SetAttribute("data-info", "List payment type credit in GRN")
        Return checkBox
    End Function

    ''' <summary>
    ''' Places Cash and Credit side by side in one cell, each followed by its label. The for values
    ''' in the label literals repeat the IDs set in __BuildControlchkCash and
    ''' __BuildControlchkCredit, so renaming a checkbox ID means editing the matching literal too.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control134() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim cashCheckBox, creditCheckBox As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        cashCheckBox = __BuildControlchkCash()
        parser.AddParsedSubObject(cashCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label30"" for=""chkCash"">" & vbCrLf & "                                            Cash</label>" & vbCrLf & "                                        "))
        creditCheckBox = __BuildControlchkCredit()
        parser.AddParsedSubObject(creditCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label31"" for=""chkCredit"">" & vbCrLf & "                                            Credit</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control133(ByVal cells As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control134()
        cells.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control132() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control133(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Builds the GRN footer text box and stores it in txtGRNFooterNote. MaxLength 100 caps typing
    ''' in the browser at 100 characters, and each key press goes to the client function
    ''' CheckApostrophe; a false return from onkeypress cancels that key.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtGRNFooterNote() As HtmlInputText
        Dim textBox As HtmlInputText = New HtmlInputText()
        txtGRNFooterNote = textBox
        CType(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.MaxLength = 100
        textBox.ID = "txtGRNFooterNote"
        CType(textBox, IAttributeAccessor).SetAttribute("style", "width: 90%;")
        CType(textBox, IAttributeAccessor).SetAttribute("onkeypress", "return CheckApostrophe(event);")
        CType(textBox, IAttributeAccessor).SetAttribute("data-info", "Purchase bill footer")
        Return textBox
    End Function

    ''' <summary>
    ''' Wraps the footer text box with a Footer caption and 15px of bottom padding.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control137() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        CType(cell, IAttributeAccessor).SetAttribute("style", "padding-bottom: 15px;")
        Dim footerTextBox As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Footer<br />" & vbCrLf & "                                        "))
        footerTextBox = __BuildControltxtGRNFooterNote()
        parser.AddParsedSubObject(footerTextBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' The footer cell is the only cell in its row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control136(ByVal cells As HtmlTableCellCollection)
        Dim cell As HtmlTableCell = __BuildControl__control137()
        cells.Add(cell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control135() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        ' The footer row is rendered but hidden by display:none; the text box inside is still part
        ' of the form, so its value is posted back like any visible field.
        CType(row, IAttributeAccessor).SetAttribute("style", "display:none;")
        __BuildControl__control136(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Appends Table6's eleven rows in render order; reordering these calls reorders the table. The
    ''' last five are the single-cell row, the empty row, the Payment Type heading, the cash and
    ''' credit checkbox row, and the hidden footer row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control79(ByVal rows As HtmlTableRowCollection)
        Dim row1 As HtmlTableRow = __BuildControl__control80()
        rows.Add(row1)
        Dim row10, row11 As HtmlTableRow
        Dim row2 As HtmlTableRow = __BuildControl__control87()
        rows.Add(row2)
        Dim row3 As HtmlTableRow = __BuildControl__control95()
        rows.Add(row3)
        Dim row4 As HtmlTableRow = __BuildControl__control104()
        rows.Add(row4)
        Dim row5 As HtmlTableRow = __BuildControl__control113()
        rows.Add(row5)
        Dim row6 As HtmlTableRow = __BuildControl__control118()
        rows.Add(row6)
        Dim row7 As HtmlTableRow = __BuildControl__control123()
        rows.Add(row7)
        Dim row8 As HtmlTableRow = __BuildControl__control126()
        rows.Add(row8)
        Dim row9 As HtmlTableRow = __BuildControl__control129()
        rows.Add(row9)
        row10 = __BuildControl__control132()
        rows.Add(row10)
        row11 = __BuildControl__control135()
        rows.Add(row11)
    End Sub

    ''' <summary>
    ''' Builds Table6 at full width, stores it in the Table6 field and sets the page as its
    ''' TemplateControl before the rows are added.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable6() As HtmlTable
        Dim table As HtmlTable = New HtmlTable()
        Table6 = table
        table.TemplateControl = Me
        table.ID = "Table6"
        table.Width = "100%"
        __BuildControl__control79(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' Yes option: Value Y is what posts back when it is selected, and Text Yes is what the user
    ''' sees.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control138() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Y"
        item.Text = "Yes"
        Return item
    End Function

    ''' <summary>
    ''' No option, posting N.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control139() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "N"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Builds the GST-in-purchase Yes/No select and stores it in cmbGSTInPurchase. Yes is added
    ''' before No, so when no option is marked selected the browser shows Yes. Each select takes its
    ''' options from its own builders, which create a new ListItem on every call, so no item is
    ''' shared between selects.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbGSTInPurchase() As HtmlSelect
        Dim selectBox As HtmlSelect = New HtmlSelect()
        cmbGSTInPurchase = selectBox
        selectBox.TemplateControl = Me
        CType(selectBox, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        CType(selectBox, IAttributeAccessor).SetAttribute("class", "YesNo")
        selectBox.ID = "cmbGSTInPurchase"
        CType(selectBox, IAttributeAccessor).SetAttribute("data-info", "Activate/Deactivate GST Tax System")
        Dim yesItem As ListItem = __BuildControl__control138()
        Dim noItem As ListItem
        Dim parser As IParserAccessor = selectBox
        parser.AddParsedSubObject(yesItem)
        noItem = __BuildControl__control139()
        parser.AddParsedSubObject(noItem)
        Return selectBox
    End Function

    ''' <summary>
    ''' Builds the GRN Save button; as with the reorder-level button, the skin is applied before ID,
    ''' Text and CssClass so those explicit values win.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSaveGrn() As Button
        Dim saveButton As Button = New Button()
        btnSaveGrn = saveButton
        saveButton.TemplateControl = Me
        saveButton.ApplyStyleSheetSkin(Me)
        saveButton.ID = "btnSaveGrn"
        saveButton.Text = "Save"
        saveButton.CssClass = "NewButton SaveButton"
        Return saveButton
    End Function

    ''' <summary>
    ''' Options for cmbPOReqAuthorization, posting Y or N like the GST select.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control144() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Y"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control145() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "N"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Same Yes/No layout as cmbGSTInPurchase, stored in cmbPOReqAuthorization, but without the
    ''' inline 50px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbPOReqAuthorization() As HtmlSelect
        Dim selectBox As HtmlSelect = New HtmlSelect()
        cmbPOReqAuthorization = selectBox
        CType(selectBox, IAttributeAccessor).SetAttribute("class", "YesNo")
        selectBox.ID = "cmbPOReqAuthorization"
        CType(selectBox, IAttributeAccessor).SetAttribute("data-info", "Purchase order request authorization.")
        Dim yesItem As ListItem = __BuildControl__control144()
        Dim noItem As ListItem
        Dim parser As IParserAccessor = selectBox
        parser.AddParsedSubObject(yesItem)
        noItem = __BuildControl__control145()
        parser.AddParsedSubObject(noItem)
        Return selectBox
    End Function

    ''' <summary>
    ''' First cell of the first P.O. row, fixed at 33% width, with the authorization caption placed
    ''' above the select by the br in the literal.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control143() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Width = "33%"
        Dim authorizationSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label38"">" & vbCrLf & "                                            P.O. Request Authorization</label><br />" & vbCrLf & "                                        "))
        authorizationSelect = __BuildControlcmbPOReqAuthorization()
        parser.AddParsedSubObject(authorizationSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Purchase order approval checkbox, stored in chkPurchaseOrderApproval, using the same
    ''' attribute pattern as chkCash.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkPurchaseOrderApproval() As HtmlInputCheckBox
        Dim checkBox As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkPurchaseOrderApproval = checkBox
        CType(checkBox, IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkPurchaseOrderApproval"
        CType(checkBox, IAttributeAccessor).SetAttribute("data-info", "Approval for purchase order.")
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control146() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Width = "33%"
        Dim approvalCheckBox As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        approvalCheckBox = __BuildControlchkPurchaseOrderApproval()
        parser.AddParsedSubObject(approvalCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label39"" for=""chkPurchaseOrderApproval"">" & vbCrLf & "                                            Purchase Order Approval</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Option posting S for supplier-wise generation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control148() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "S"
        item.Text = "Supplier Wise"
        Return item
    End Function

    ''' <summary>
    ''' Option posting B; the ampersand appears only in the display text, and the posted value stays
    ''' the single letter B.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control149() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "B"
        item.Text = "Supplier & Manufacturer Wise"
        Return item
    End Function

    ''' <summary>
    ''' Builds the P.O. generation select and stores it in cmbPOGeneration. It posts S or B, and S
    ''' is listed first, so it is shown when nothing is marked selected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbPOGeneration() As HtmlSelect
        Dim selectBox As HtmlSelect = New HtmlSelect()
        cmbPOGeneration = selectBox
        selectBox.ID = "cmbPOGeneration"
        CType(selectBox, IAttributeAccessor).SetAttribute("data-info", "Purchase order generating type supplier wise/ supplier and manufacturer wise")
        Dim supplierItem As ListItem = __BuildControl__control148()
        Dim bothItem As ListItem
        Dim parser As IParserAccessor = selectBox
        parser.AddParsedSubObject(supplierItem)
        bothItem = __BuildControl__control149()
        parser.AddParsedSubObject(bothItem)
        Return selectBox
    End Function

    ''' <summary>
    ''' Third cell of the first P.O. row; unlike the first two it sets no width, so it takes
    ''' whatever space the two 33% cells leave.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control147() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim generationSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label40"">" & vbCrLf & "                                            P.O. Generation</label><br />" & vbCrLf & "                                        "))
        generationSelect = __BuildControlcmbPOGeneration()
        parser.AddParsedSubObject(generationSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Adds the three P.O. cells left to right: authorization select, approval checkbox, generation
    ''' select.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control142(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control143()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control146()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control147()
        cells.Add(cell3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control141() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control142(row.Cells)
        Return row
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control153() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "Y"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control154() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "N"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Bulk generation Yes/No select stored in cmbPOBulkGeneration; its data-info text says Yes
    ''' means multiple suppliers and No means a single one.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbPOBulkGeneration() As HtmlSelect
        Dim selectBox As HtmlSelect = New HtmlSelect()
        cmbPOBulkGeneration = selectBox
        CType(selectBox, IAttributeAccessor).SetAttribute("class", "YesNo")
        selectBox.ID = "cmbPOBulkGeneration"
        CType(selectBox, IAttributeAccessor).SetAttribute("data-info", "Purchase order bulk generation(Utilities->Purchase order-> Marking). Yes-> Multiple suppliers,No -> Single.")
        Dim yesItem As ListItem = __BuildControl__control153()
        Dim noItem As ListItem
        Dim parser As IParserAccessor = selectBox
        parser.AddParsedSubObject(yesItem)
        noItem = __BuildControl__control154()
        parser.AddParsedSubObject(noItem)
        Return selectBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control152() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Width = "33%"
        Dim bulkSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label41"">" & vbCrLf & "                                            P.O Bulk Generation</label><br />" & vbCrLf & "                                        "))
        bulkSelect = __BuildControlcmbPOBulkGeneration()
        parser.AddParsedSubObject(bulkSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Checkbox stored in chkPOQtyValidationinGRN; its data-info text states the rule that the GRN
    ''' quantity must be less than or equal to the P.O. quantity.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkPOQtyValidationinGRN() As HtmlInputCheckBox
        Dim checkBox As HtmlInputCheckBox = New HtmlInputCheckBox()
        chkPOQtyValidationinGRN = checkBox
        CType(checkBox, IAttributeAccessor).SetAttribute("type", "checkbox")
        checkBox.ID = "chkPOQtyValidationinGRN"
        CType(checkBox, IAttributeAccessor).SetAttribute("data-info", "Purchase order qty checking in GRN.qty must be less than or equal to PO qty.")
        Return checkBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control155() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        cell.Width = "33%"
        Dim validationCheckBox As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        validationCheckBox = __BuildControlchkPOQtyValidationinGRN()
        parser.AddParsedSubObject(validationCheckBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label42"" for=""chkPOQtyValidationinGRN"">" & vbCrLf & "                                            Purchase Order Quantity Validation in GRN</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Validity-days box stored in txtPOValidityDays. MaxLength 3 and the numOnly key filter limit
    ''' browser typing to at most three digits, so the largest value a user can type is 999.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControltxtPOValidityDays() As HtmlInputText
        Dim textBox As HtmlInputText = New HtmlInputText()
        txtPOValidityDays = textBox
        CType(textBox, IAttributeAccessor).SetAttribute("type", "text")
        textBox.MaxLength = 3
        CType(textBox, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        textBox.ID = "txtPOValidityDays"
        CType(textBox, IAttributeAccessor).SetAttribute("style", "width: 50px;")
        Return textBox
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control156() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim validityTextBox As HtmlInputText
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label43"">" & vbCrLf & "                                            P.O Validity Days</label><br />" & vbCrLf & "                                        "))
        validityTextBox = __BuildControltxtPOValidityDays()
        parser.AddParsedSubObject(validityTextBox)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' Second P.O. row, left to right: bulk generation select, quantity-validation checkbox,
    ''' validity-days box. The first two cells are 33% wide and the third takes the rest.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control151(ByVal cells As HtmlTableCellCollection)
        Dim cell1 As HtmlTableCell = __BuildControl__control152()
        cells.Add(cell1)
        Dim cell2 As HtmlTableCell = __BuildControl__control155()
        cells.Add(cell2)
        Dim cell3 As HtmlTableCell = __BuildControl__control156()
        cells.Add(cell3)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control150() As HtmlTableRow
        Dim row As HtmlTableRow = New HtmlTableRow()
        __BuildControl__control151(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' Party Wise posts S, the same letter that means supplier-wise in cmbPOGeneration; the letter
    ''' is reused across separate lists, so a value has to be read together with the control it came
    ''' from.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control160() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "S"
        item.Text = "Party Wise"
        Return item
    End Function

    ''' <summary>
    ''' Option posting M for manufacturer-wise listing.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control161() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = "M"
        item.Text = "Manufacturer Wise"
        Return item
    End Function

    ''' <summary>
    ''' Third option with an empty value and no text, so it renders as a blank entry at the bottom
    ''' of the list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control162() As ListItem
        Dim item As ListItem = New ListItem()
        item.Value = ""
        Return item
    End Function

    ''' <summary>
    ''' Builds the reorder-level listing select and stores it in cmbReorderLevelWiseItemListingInPO.
    ''' Its options are Party Wise, Manufacturer Wise and the blank entry, in that order; Party Wise
    ''' is first, so it is shown when nothing is marked selected.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbReorderLevelWiseItemListingInPO() As HtmlSelect
        Dim selectBox As HtmlSelect = New HtmlSelect()
        cmbReorderLevelWiseItemListingInPO = selectBox
        selectBox.ID = "cmbReorderLevelWiseItemListingInPO"
        CType(selectBox, IAttributeAccessor).SetAttribute("data-info", "Re-order level wise item listing criteria.")
        Dim partyItem As ListItem = __BuildControl__control160()
        Dim manufacturerItem, emptyItem As ListItem
        Dim parser As IParserAccessor = selectBox
        parser.AddParsedSubObject(partyItem)
        manufacturerItem = __BuildControl__control161()
        parser.AddParsedSubObject(manufacturerItem)
        emptyItem = __BuildControl__control162()
        parser.AddParsedSubObject(emptyItem)
        Return selectBox
    End Function

    ''' <summary>
    ''' Pairs the Re-Order Level Wise Item Listing caption with its select, with the br in the
    ''' literal placing the caption above the select; this cell sets no width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control159() As HtmlTableCell
        Dim cell As HtmlTableCell = New HtmlTableCell("td")
        Dim reorderSelect As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label44"">" & vbCrLf & "                                            Re-Order Level Wise Item Listing in P.O</label><br />" & vbCrLf & "                                        "))
        reorderSelect = __BuildControlcmbReorderLevelWiseItemListingInPO()
        parser.AddParsedSubObject(reorderSelect)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function
End Class
End Namespace
