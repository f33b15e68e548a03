Imports System.Globalization
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    ''' <summary>
    ''' Builds the single row returned by __BuildControl__control189 and appends it to the row
    ''' collection it is given, which is the Rows collection of Table8.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control188(ByVal rows As HtmlTableRowCollection)
        Dim row As HtmlTableRow = __BuildControl__control189()
        rows.Add(row)
    End Sub

    ''' <summary>
    ''' The table is stored in the Table8 field before its rows are built, so page code reaches this
    ''' same instance. Setting TemplateControl to the page lets child controls resolve relative
    ''' paths and skins against it. The width "100%" is rendered as the table's width attribute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable8() As HtmlTable
        Dim table As New HtmlTable()
        Table8 = table
        table.TemplateControl = Me
        table.ID = "Table8"
        table.Width = "100%"
        __BuildControl__control188(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' This is the only option given to cmbQuotationPreparation. Unless options are added later,
    ''' the select renders with "Supplier Wise" showing and posts the value "N".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control193() As ListItem
        Dim item As New ListItem()
        item.Value = "N"
        item.Selected = True
        item.Text = "Supplier Wise"
        Return item
    End Function

    ''' <summary>
    ''' Attributes set through IAttributeAccessor are written to the markup exactly as given. That
    ''' is how the inline style, the "YesNo" class and the data-info text reach the client.
    ''' HtmlSelect accepts ListItem objects as parsed children and adds them to its Items, so the
    ''' one option from __BuildControl__control193 becomes its option list.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbQuotationPreparation() As HtmlSelect
        Dim sel As New HtmlSelect()
        cmbQuotationPreparation = sel
        sel.TemplateControl = Me
        CType(sel, IAttributeAccessor).SetAttribute("style", "margin-right: 5%; ")
        CType(sel, IAttributeAccessor).SetAttribute("class", "YesNo")
        sel.ID = "cmbQuotationPreparation"
        CType(sel, IAttributeAccessor).SetAttribute("data-info", "Quotation preparation type.")
        Dim firstItem As ListItem = __BuildControl__control193()
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(firstItem)
        Return sel
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control194() As ListItem
        Dim item As New ListItem()
        item.Value = "Y"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control195() As ListItem
        Dim item As New ListItem()
        item.Selected = True
        item.Value = "N"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Options are added in call order, so "Yes" renders first and "No" second. Because only "No"
    ''' has Selected set, the list opens on "No" and posts "N" unless the user changes it. It shares
    ''' the "YesNo" class and the same data-info text with cmbQuotationPreparation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbQuotationLinkingBasedOffer() As HtmlSelect
        Dim sel As New HtmlSelect()
        cmbQuotationLinkingBasedOffer = sel
        sel.TemplateControl = Me
        CType(sel, IAttributeAccessor).SetAttribute("style", "margin-left: 2px; width: 5%;")
        CType(sel, IAttributeAccessor).SetAttribute("class", "YesNo")
        sel.ID = "cmbQuotationLinkingBasedOffer"
        CType(sel, IAttributeAccessor).SetAttribute("data-info", "Quotation preparation type.")
        Dim firstItem As ListItem = __BuildControl__control194()
        Dim secondItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(firstItem)
        secondItem = __BuildControl__control195()
        parser.AddParsedSubObject(secondItem)
        Return sel
    End Function

    ''' <summary>
    ''' ApplyStyleSheetSkin runs before the ID and CssClass are set, so the page's skin is applied
    ''' first and the values set here then override it. Clicking it submits the form, which posts
    ''' back to the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSaveIndentVsQuotation() As Button
        Dim btn As New Button()
        btnSaveIndentVsQuotation = btn
        btn.TemplateControl = Me
        btn.ApplyStyleSheetSkin(Me)
        btn.ID = "btnSaveIndentVsQuotation"
        btn.Text = "Save"
        btn.CssClass = "NewButton SaveButton"
        Return btn
    End Function

    ''' <summary>
    ''' The explicit type "button" keeps the input from acting as a submit button. The inline
    ''' "display: none" keeps it out of view although it is still rendered.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnrefresh() As HtmlInputButton
        Dim btn As New HtmlInputButton()
        btnrefresh = btn
        CType(btn, IAttributeAccessor).SetAttribute("type", "button")
        btn.ID = "btnrefresh"
        CType(btn, IAttributeAccessor).SetAttribute("style", "display: none;")
        Return btn
    End Function

    ''' <summary>
    ''' The checkbox renders unchecked and carries a data-info attribute with a description of its
    ''' purpose. Its checked state reaches the server only when the form is posted.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlchkListHighPriorityRequisitions() As HtmlInputCheckBox
        Dim chk As New HtmlInputCheckBox()
        chkListHighPriorityRequisitions = chk
        CType(chk, IAttributeAccessor).SetAttribute("type", "checkbox")
        chk.ID = "chkListHighPriorityRequisitions"
        CType(chk, IAttributeAccessor).SetAttribute("data-info", "Showing alert of high priority requisition list repeatedly.")
        Return chk
    End Function

    ''' <summary>
    ''' The cell's content is whitespace, then the checkbox, then a plain label. The label's "for"
    ''' value matches the checkbox ID, so clicking the caption toggles the box as long as the
    ''' rendered client id stays equal to "chkListHighPriorityRequisitions".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control199() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim chk As HtmlInputCheckBox
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        "))
        chk = __BuildControlchkListHighPriorityRequisitions()
        parser.AddParsedSubObject(chk)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label47"" for=""chkListHighPriorityRequisitions"">" & vbCrLf & "                                            List High Priority Requisitions</label>" & vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' This "Yes" option has no Selected flag. It is the first option added to
    ''' cmbRequestAllowfromIndentOrNursingStation, so a browser shows it by default.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control201() As ListItem
        Dim item As New ListItem()
        item.Value = "Y"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control202() As ListItem
        Dim item As New ListItem()
        item.Value = "N"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' The select gets only an ID, a data-info attribute and two options, "Y" and then "N". With
    ''' neither option marked selected, it opens on "Yes".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbRequestAllowfromIndentOrNursingStation() As HtmlSelect
        Dim sel As New HtmlSelect()
        cmbRequestAllowfromIndentOrNursingStation = sel
        sel.ID = "cmbRequestAllowfromIndentOrNursingStation"
        CType(sel, IAttributeAccessor).SetAttribute("data-info", "Store request allowed from indent/nursing station.")
        Dim firstItem As ListItem = __BuildControl__control201()
        Dim secondItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(firstItem)
        secondItem = __BuildControl__control202()
        parser.AddParsedSubObject(secondItem)
        Return sel
    End Function

    ''' <summary>
    ''' The cell holds the caption text and a line break, then the select, then trailing whitespace.
    ''' Each piece is a separate child, added in the order it appears in the markup.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control200() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim sel As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Request Allow from Indent/Nursing Station<br />" & vbCrLf & "                                        "))
        sel = __BuildControlcmbRequestAllowfromIndentOrNursingStation()
        parser.AddParsedSubObject(sel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control204() As ListItem
        Dim item As New ListItem()
        item.Value = "Y"
        item.Text = "Yes"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control205() As ListItem
        Dim item As New ListItem()
        item.Value = "N"
        item.Text = "No"
        Return item
    End Function

    ''' <summary>
    ''' Options are "Y" then "N" with neither selected, so the list opens on "Yes". Unlike its
    ''' neighbours, this select gets no data-info or class attribute.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbShowPurchaseRateInRequisition() As HtmlSelect
        Dim sel As New HtmlSelect()
        cmbShowPurchaseRateInRequisition = sel
        sel.ID = "cmbShowPurchaseRateInRequisition"
        Dim firstItem As ListItem = __BuildControl__control204()
        Dim secondItem As ListItem
        Dim parser As IParserAccessor = sel
        parser.AddParsedSubObject(firstItem)
        secondItem = __BuildControl__control205()
        parser.AddParsedSubObject(secondItem)
        Return sel
    End Function

    ''' <summary>
    ''' Builds the third cell of the first row in Table9: a caption, a line break, then
    ''' cmbShowPurchaseRateInRequisition.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control203() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim sel As HtmlSelect
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Show Purchase rate in Requisition<br />" & vbCrLf & "                                        "))
        sel = __BuildControlcmbShowPurchaseRateInRequisition()
        parser.AddParsedSubObject(sel)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    ''' <summary>
    ''' The order of the Add calls fixes the column order. The columns run left to right: the
    ''' high-priority checkbox, the request-allowed select, then the purchase-rate select.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control198(ByVal cells As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control199()
        cells.Add(firstCell)
        Dim secondCell As HtmlTableCell = __BuildControl__control200()
        cells.Add(secondCell)
        Dim thirdCell As HtmlTableCell = __BuildControl__control203()
        cells.Add(thirdCell)
    End Sub

    ''' <summary>
    ''' Creates an empty row and fills its Cells collection in place, so the row returned already
    ''' holds all three cells.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control197() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control198(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' This placeholder uses the value "0" rather than "Y" or "N". Server code can therefore tell
    ''' an unanswered choice apart from an explicit "No".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control210() As ListItem
        Dim item As New ListItem()
        item.Text = "--Select--"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control211() As ListItem
        Dim item As New ListItem()
        item.Text = "Yes"
        item.Value = "Y"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control212() As ListItem
        Dim item As New ListItem()
        item.Text = "No"
        item.Value = "N"
        Return item
    End Function

    ''' <summary>
    ''' Adds the three options straight to the DropDownList's Items collection, in the order
    ''' "--Select--", "Yes", "No". With none marked selected, the first, "0", is selected by
    ''' default.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control209(ByVal items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control210()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control211()
        items.Add(secondItem)
        Dim thirdItem As ListItem = __BuildControl__control212()
        items.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' AutoPostBack makes the browser submit the form as soon as the selection changes, so server
    ''' code can act on the new value at once. HTML treats attribute names without regard to case,
    ''' so the capitalised "Style" still applies the 51px width.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlcmbReqapproval() As DropDownList
        Dim ddl As New DropDownList()
        cmbReqapproval = ddl
        ddl.ApplyStyleSheetSkin(Me)
        CType(ddl, IAttributeAccessor).SetAttribute("Style", "width: 51px;")
        ddl.ID = "cmbReqapproval"
        ddl.AutoPostBack = True
        __BuildControl__control209(ddl.Items)
        Return ddl
    End Function

    ''' <summary>
    ''' Builds the only cell of the second row in Table9. It holds a caption, blank lines,
    ''' cmbReqapproval, then trailing whitespace.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control208() As HtmlTableCell
        Dim cell As New HtmlTableCell("td")
        Dim ddl As DropDownList
        Dim parser As IParserAccessor = cell
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        Enable Store Request Approval (Yes/No)" & vbCrLf & "                                        " & vbCrLf & "                                        "))
        ddl = __BuildControlcmbReqapproval()
        parser.AddParsedSubObject(ddl)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
        Return cell
    End Function

    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control207(ByVal cells As HtmlTableCellCollection)
        Dim firstCell As HtmlTableCell = __BuildControl__control208()
        cells.Add(firstCell)
    End Sub

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control206() As HtmlTableRow
        Dim row As New HtmlTableRow()
        __BuildControl__control207(row.Cells)
        Return row
    End Function

    ''' <summary>
    ''' The checkbox and select row is added before the approval row, so it renders above it.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control196(ByVal rows As HtmlTableRowCollection)
        Dim firstRow As HtmlTableRow = __BuildControl__control197()
        rows.Add(firstRow)
        Dim secondRow As HtmlTableRow = __BuildControl__control206()
        rows.Add(secondRow)
    End Sub

    ''' <summary>
    ''' The table is assigned to the Table9 field first, then its two rows are built into
    ''' table.Rows. Unlike Table8, no TemplateControl is set on it here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlTable9() As HtmlTable
        Dim table As New HtmlTable()
        Table9 = table
        table.ID = "Table9"
        table.Width = "100%"
        __BuildControl__control196(table.Rows)
        Return table
    End Function

    ''' <summary>
    ''' The list is created with a skin and a fixed 325px width but no items, so it renders empty
    ''' unless items are added to it later in the page's life cycle.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlHospital() As DropDownList
        Dim ddl As New DropDownList()
        ddlHospital = ddl
        ddl.ApplyStyleSheetSkin(Me)
        CType(ddl, IAttributeAccessor).SetAttribute("Style", "width: 325px;")
        ddl.ID = "ddlHospital"
        Return ddl
    End Function

    ''' <summary>
    ''' The hidden field starts with an empty value. It carries only what client script or server
    ''' code writes into it before the next post.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhdnhosp() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hdnhosp = hidden
        hidden.ID = "hdnhosp"
        hidden.Value = ""
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlHidden4() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        Hidden4 = hidden
        hidden.ID = "Hidden4"
        hidden.Value = ""
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    ''' <summary>
    ''' Like ddlHospital, this list has a skin and a 325px width and starts with no items.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddlUSerGroup() As DropDownList
        Dim ddl As New DropDownList()
        ddlUSerGroup = ddl
        ddl.ApplyStyleSheetSkin(Me)
        CType(ddl, IAttributeAccessor).SetAttribute("Style", "width: 325px;")
        ddl.ID = "ddlUSerGroup"
        Return ddl
    End Function

    ''' <summary>
    ''' This hidden field and hidEditOutlet both start empty and are posted back with the form, so
    ''' their values last across round trips.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlhidEditNSKey() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidEditNSKey = hidden
        hidden.ID = "hidEditNSKey"
        hidden.Value = ""
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControlhidEditOutlet() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidEditOutlet = hidden
        hidden.ID = "hidEditOutlet"
        hidden.Value = ""
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        Return hidden
    End Function

    ''' <summary>
    ''' The placeholder uses value "0", so server code can detect that no request type was chosen.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control214() As ListItem
        Dim item As New ListItem()
        item.Text = "--Select--"
        item.Value = "0"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control215() As ListItem
        Dim item As New ListItem()
        item.Text = "Store to store request"
        item.Value = "SS"
        Return item
    End Function

    <DebuggerNonUserCode()>
    Private Function __BuildControl__control216() As ListItem
        Dim item As New ListItem()
        item.Text = "Outlet to store request"
        item.Value = "OS"
        Return item
    End Function

    ''' <summary>
    ''' Fills the request-type list in the order "--Select--" ("0"), "Store to store request"
    ''' ("SS"), "Outlet to store request" ("OS"). With no selection set, "0" is the default.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control213(ByVal items As ListItemCollection)
        Dim firstItem As ListItem = __BuildControl__control214()
        items.Add(firstItem)
        Dim secondItem As ListItem = __BuildControl__control215()
        items.Add(secondItem)
        Dim thirdItem As ListItem = __BuildControl__control216()
        items.Add(thirdItem)
    End Sub

    ''' <summary>
    ''' The skin is applied before the inline width, the ID and the three request-type options.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlddllvlapprvl() As DropDownList
        Dim ddl As New DropDownList()
        ddllvlapprvl = ddl
        ddl.ApplyStyleSheetSkin(Me)
        CType(ddl, IAttributeAccessor).SetAttribute("Style", "width: 325px;")
        ddl.ID = "ddllvlapprvl"
        __BuildControl__control213(ddl.Items)
        Return ddl
    End Function

    ''' <summary>
    ''' Clicking the image posts back and raises a command with the name "DeleteRow", which a parent
    ''' container can handle by that name. The image path is relative to the page's folder, and the
    ''' tooltip reads "Add New".
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlimgsaveApprl() As ImageButton
        Dim btn As New ImageButton()
        imgsaveApprl = btn
        btn.ApplyStyleSheetSkin(Me)
        btn.ID = "imgsaveApprl"
        CType(btn, IAttributeAccessor).SetAttribute("Style", "height: 15px; top: 6px;")
        btn.CssClass = "NewButton"
        btn.ImageUrl = "../Img/add_fd.png"
        btn.ToolTip = "Add New"
        btn.CommandName = "DeleteRow"
        Return btn
    End Function

    ''' <summary>
    ''' Adds one static literal to the container passed in. Its text is read from the page's string
    ''' resource by offset and size rather than held as a string here.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control217(ByVal container As Control)
        Dim parser As IParserAccessor = container
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(11353, 1219, True))
    End Sub

    ''' <summary>
    ''' A DataBoundLiteralControl with two static strings and one data-bound string renders static
    ''' 0, then bound 0, then static 1. Here that is the row and first cell opening, then the serial
    ''' number, then whitespace. The bound part is filled in by the DataBinding handler attached
    ''' below.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control219() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                            <tr class="""">" & vbCrLf & "                                                <td style=""text-align: right; width: 10%; padding-right: 5%;"">" & vbCrLf & "                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control219
        Return literal
    End Function

    ''' <summary>
    ''' The serial number is the item's zero-based position plus one, so the third row, with
    ''' ItemIndex 2, shows "3". The cast requires the literal to sit directly inside a RepeaterItem.
    ''' Any other binding container makes the CType throw an InvalidCastException.
    ''' </summary>
    Public Sub __DataBind__control219(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As RepeaterItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        item = CType(literal.BindingContainer, RepeaterItem)
        literal.SetDataBoundString(0, Convert.ToString(item.ItemIndex + 1, CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Every repeater row gets a hidden input with the ID "hdnslno". RepeaterItem is a naming
    ''' container, so the rendered client ids still differ from row to row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control220() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "hdnslno"
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control220
        Return hidden
    End Function

    ''' <summary>
    ''' Sets the same one-based serial number as the visible literal, so the posted value matches
    ''' the number shown in that row.
    ''' </summary>
    Public Sub __DataBinding__control220(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As RepeaterItem
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        item = CType(hidden.BindingContainer, RepeaterItem)
        hidden.Value = Convert.ToString(item.ItemIndex + 1, CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Static 0 closes the serial-number cell and opens the alias cell. The bound string in between
    ''' is the row's alias, followed by whitespace in static 1.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control221() As DataBoundLiteralControl
        Dim literal As New DataBoundLiteralControl(2, 1)
        literal.TemplateControl = Me
        literal.SetStaticString(0, vbCrLf & "                                                </td>" & vbCrLf & "                                                <td style=""text-align: left; width: 15%;"">" & vbCrLf & "                                                    ")
        literal.SetStaticString(1, vbCrLf & "                                                    ")
        AddHandler literal.DataBinding, AddressOf __DataBind__control221
        Return literal
    End Function

    ''' <summary>
    ''' dataItem is typed as Object, so the lookup of "MHC_ALIAS" is resolved at run time. It works
    ''' only if the data item has a default indexer that takes a field name, such as a DataRowView.
    ''' A DBNull value converts to an empty string, so a missing alias renders as a blank cell.
    ''' </summary>
    Public Sub __DataBind__control221(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As RepeaterItem
        Dim literal As DataBoundLiteralControl = CType(sender, DataBoundLiteralControl)
        item = CType(literal.BindingContainer, RepeaterItem)
        Dim target As DataBoundLiteralControl = literal
        Dim index As Integer = 0
        Dim dataItem As Object = item.DataItem
        target.SetDataBoundString(index, Convert.ToString(dataItem("MHC_ALIAS"), CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' This hidden input is repeated in every row under the ID "hidHosptl". It holds that row's
    ''' code so the code can be read back per item after a post.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control222() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "hidHosptl"
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control222
        Return hidden
    End Function

    ''' <summary>
    ''' Copies the row's "MHCODE" field into the hidden value through a late-bound lookup on the
    ''' data item. A DBNull field becomes an empty string.
    ''' </summary>
    Public Sub __DataBinding__control222(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As RepeaterItem
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        item = CType(hidden.BindingContainer, RepeaterItem)
        Dim target As HtmlInputHidden = hidden
        Dim dataItem As Object = item.DataItem
        target.Value = Convert.ToString(dataItem("MHCODE"), CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' This hidden input is repeated per row and records the module value bound from the data
    ''' source for that row.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControl__control223() As HtmlInputHidden
        Dim hidden As New HtmlInputHidden()
        hidden.TemplateControl = Me
        hidden.ID = "hdnModule"
        CType(hidden, IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler hidden.DataBinding, AddressOf __DataBinding__control223
        Return hidden
    End Function

    ''' <summary>
    ''' Writes the row's "CMODULE" field into the hidden value. As with the other fields, the data
    ''' item must support lookup by field name, and DBNull becomes an empty string.
    ''' </summary>
    Public Sub __DataBinding__control223(ByVal sender As Object, ByVal e As EventArgs)
        Dim item As RepeaterItem
        Dim hidden As HtmlInputHidden = CType(sender, HtmlInputHidden)
        item = CType(hidden.BindingContainer, RepeaterItem)
        Dim target As HtmlInputHidden = hidden
        Dim dataItem As Object = item.DataItem
        target.Value = Convert.ToString(dataItem("CMODULE"), CultureInfo.CurrentCulture)
    End Sub
End Class
End Namespace
