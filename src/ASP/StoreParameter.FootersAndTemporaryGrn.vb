Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    '''<summary>
    '''__BuildControl__control55 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control55(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' The row's cells are filled in call order, so the cell from __BuildControl__control56
        ' renders first, then __BuildControl__control61, then __BuildControl__control62.
        ' Reordering these Add calls reorders the columns on the page.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control56

        ' __ctrl is the Cells collection of the row that __BuildControl__control54 created, so
        ' this Add attaches the cell straight to that row. Nothing is returned.
        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        ' Each builder call creates a new cell instance, so every position in the row gets its own
        ' object even when two builders produce similar markup.
        __ctrl2 = Me.__BuildControl__control61

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl3 = Me.__BuildControl__control62

        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control54 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control54() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Builds a plain row with no attributes. It hands the row's Cells collection to
        ' __BuildControl__control55, which fills in three cells, and then returns the finished
        ' row.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        ' The cells are added before the row is returned, so the caller receives a complete row
        ' and only has to add it to a table's Rows.
        Me.__BuildControl__control55(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control22 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control22(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        ' Fills Table2's Rows collection with six rows in a fixed order. Each builder returns a
        ' new row, so the rows render from top to bottom exactly in the order of these Add calls.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl1 = Me.__BuildControl__control23

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl2 = Me.__BuildControl__control28

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl3 = Me.__BuildControl__control37

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl4 = Me.__BuildControl__control42

        __ctrl.Add(__ctrl4)

        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl5 = Me.__BuildControl__control49

        __ctrl.Add(__ctrl5)

        Dim __ctrl6 As System.Web.UI.HtmlControls.HtmlTableRow
        ' __BuildControl__control54 is added last, which makes its three-cell row the bottom row
        ' of Table2.
        __ctrl6 = Me.__BuildControl__control54

        __ctrl.Add(__ctrl6)

    End Sub

    '''<summary>
    '''__BuildControlTable2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTable2() As System.Web.UI.HtmlControls.HtmlTable

        ' Creates Table2, stores it in the page field, sets its layout, and then passes its Rows
        ' collection to __BuildControl__control22, which builds all the rows.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTable
        __ctrl = New System.Web.UI.HtmlControls.HtmlTable
        ' The field is assigned before any rows exist, so the page field already points at this
        ' table while its children are being built. Calling this builder again would replace the
        ' field with a fresh, separate instance.
        Me.Table2 = __ctrl
        ' TemplateControl ties the table to this page, so the table resolves page-relative
        ' context, such as relative paths, against it.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "Table2"
        ' HtmlTable.Width is a string and renders unchanged as width="100%", so the table
        ' stretches to the width of its container.
        __ctrl.Width = "100%"
        ' With padding and spacing both set to zero, the cells sit flush against each other. Any
        ' gaps have to come from the cell contents or from CSS.
        __ctrl.CellPadding = 0
        __ctrl.CellSpacing = 0

        ' The rows are built after the table's own properties are set. This means the table exists
        ' with its final ID by the time its children are attached.
        Me.__BuildControl__control22(__ctrl.Rows)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtA() As System.Web.UI.HtmlControls.HtmlInputText

        ' txtA, txtB and txtC are built the same way, differing only in ID and in the page field
        ' they set. A change to one box's attributes usually belongs in all three.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtA = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        ' MaxLength renders as the maxlength attribute, so the browser accepts at most three
        ' characters. For example, "100" fits, but typing "1000" stops at "100".
        __ctrl.MaxLength = 3
        __ctrl.ID = "txtA"
        ' The inline handler returns the result of numOnly. In the browser, a false return from
        ' onkeypress cancels the keystroke, so numOnly decides which keys reach the box.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%; ")
        ' data-info is a custom attribute that renders verbatim. It gives the box a short
        ' description that client script can read; the server does not use it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "ABC analysis values")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtB control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtB() As System.Web.UI.HtmlControls.HtmlInputText

        ' Second ABC box. Apart from its ID and page field, it matches txtA attribute for
        ' attribute.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        ' The page field txtB is how code-behind reads the posted value. It must point at the same
        ' instance that is added to the page tree.
        Me.txtB = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.MaxLength = 3
        __ctrl.ID = "txtB"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%; ")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "ABC analysis values")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtC() As System.Web.UI.HtmlControls.HtmlInputText

        ' Third ABC box, again identical to txtA apart from its ID and page field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtC = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.MaxLength = 3
        ' The ID becomes the client id of the rendered input, so any client script or label
        ' referring to "txtC" depends on this exact string.
        __ctrl.ID = "txtC"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%; ")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "ABC analysis values")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtAging1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAging1() As System.Web.UI.HtmlControls.HtmlInputText

        ' First of four aging boxes. They match the ABC boxes, with a three-character limit and a
        ' numOnly key filter, except that their style adds right-to-left direction.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtAging1 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.MaxLength = 3
        __ctrl.ID = "txtAging1"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        ' direction: rtl makes typed text flow and align from the right edge of the box. A value
        ' such as "30" therefore sits against the right side, while the ABC boxes keep left
        ' alignment.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%; direction: rtl")
        ' All four aging boxes share the same data-info text. Only the ID tells them apart on the
        ' client.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Aging values")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtAging2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAging2() As System.Web.UI.HtmlControls.HtmlInputText

        ' Second aging box, identical to txtAging1 apart from its ID and page field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtAging2 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.MaxLength = 3
        __ctrl.ID = "txtAging2"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%; direction: rtl")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Aging values")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtAging3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAging3() As System.Web.UI.HtmlControls.HtmlInputText

        ' Third aging box, identical to txtAging1 apart from its ID and page field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtAging3 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.MaxLength = 3
        __ctrl.ID = "txtAging3"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%; direction: rtl")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Aging values")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtAging4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtAging4() As System.Web.UI.HtmlControls.HtmlInputText

        ' Fourth aging box, identical to txtAging1 apart from its ID and page field.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtAging4 = __ctrl
        __ctrl.TemplateControl = Me
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.MaxLength = 3
        ' The IDs run txtAging1 through txtAging4. Client code that addresses the boxes by a
        ' numbered ID relies on this sequence.
        __ctrl.ID = "txtAging4"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 15%; direction: rtl")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Aging values")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtFooterDamage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtFooterDamage() As System.Web.UI.HtmlControls.HtmlTextArea

        ' Multi-line footer text for damage entries. HtmlTextArea has no MaxLength property, so
        ' the 100-character limit is written as a raw maxlength attribute and is applied by the
        ' browser.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTextArea
        __ctrl = New System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtFooterDamage = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "txtFooterDamage"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        ' The limit is passed as the string "100" because SetAttribute writes attribute text. For
        ' example, a pasted 120-character text is cut to 100 characters by the browser, not by the
        ' control.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "100")
        ' CheckApostrophe's result is returned from onkeypress, so a false return cancels the key
        ' in the browser. The ABC and aging boxes use numOnly instead.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return CheckApostrophe(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Damage footer")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtFooterPurchaseReturn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtFooterPurchaseReturn() As System.Web.UI.HtmlControls.HtmlTextArea

        ' Footer text area for purchase returns. It is built like txtFooterDamage, with full
        ' width, a 100-character maxlength and the CheckApostrophe filter, and differs only in ID,
        ' page field and data-info.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTextArea
        __ctrl = New System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtFooterPurchaseReturn = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "txtFooterPurchaseReturn"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 100%;")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("maxlength", "100")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return CheckApostrophe(event);")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Purchase return info")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlbtSaveCommonParameters control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtSaveCommonParameters() As System.Web.UI.WebControls.Button

        ' Builds the Save button for the common parameters. It is a WebControls.Button, unlike the
        ' HtmlControls inputs around it, so it posts back and has its own server-side Click
        ' handling.
        Dim __ctrl As System.Web.UI.WebControls.Button
        __ctrl = New System.Web.UI.WebControls.Button
        Me.btSaveCommonParameters = __ctrl
        __ctrl.TemplateControl = Me
        ' ApplyStyleSheetSkin runs before ID, Text and CssClass are set. Any theme skin values are
        ' applied first, and the explicit values below then override them.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "btSaveCommonParameters"
        __ctrl.Text = "Save"
        ' The two space-separated names render as class="NewButton SaveButton", so both CSS rules
        ' apply to the button.
        __ctrl.CssClass = "NewButton SaveButton"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control67 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control67() As System.Web.UI.WebControls.ListItem

        ' First option of the item listing select. Selected = True makes "N" the initial choice,
        ' so a form posted without any user change submits N for this select.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Selected = True
        __ctrl.Value = "N"
        ' Value is what posts back and what code-behind compares against; Text is only the visible
        ' label. Changing "N" would break any comparison made on the posted value.
        __ctrl.Text = "List All Items"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control68 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control68() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        ' Second option. Its value "S" is not preselected, so it only posts back when the user
        ' picks it.
        __ctrl.Value = "S"
        __ctrl.Text = "List Supplier's Items"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control69 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control69() As System.Web.UI.WebControls.ListItem

        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        ' Third option, with value "Y". The same letter means "Yes" in cmbAmountEntryInPurchase,
        ' so a posted value only has meaning together with the select it came from.
        __ctrl.Value = "Y"
        __ctrl.Text = "List Supplier's Manufacture Items"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlcmbItemListingUnderGRNtmp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbItemListingUnderGRNtmp() As System.Web.UI.HtmlControls.HtmlSelect

        ' Builds the item listing select for temporary GRN and GRN. It stores the select in its
        ' page field, sets its ID and class, and then adds three options in display order.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect
        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbItemListingUnderGRNtmp = __ctrl
        __ctrl.ID = "cmbItemListingUnderGRNtmp"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "YesNo")
        ' The ID set earlier is what the page uses to find this control. Name is set after it, and
        ' the rendered name attribute comes from the HtmlSelect's Name property rather than from
        ' the ID line.
        __ctrl.Name = "D1"

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control67

        ' AddParsedSubObject on an HtmlSelect adds a ListItem to its Items. The options therefore
        ' appear in the order they are added: N, then S, then Y.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control68

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)

        Dim __ctrl3 As System.Web.UI.WebControls.ListItem
        __ctrl3 = Me.__BuildControl__control69

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl3)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control66 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control66() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a cell holding a caption followed by the item listing select. The children render
        ' in the order they are added.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")


        ' The caption is static markup inserted as a LiteralControl before the select, so it
        ' renders to the select's left. The &amp; entity renders as "&" and each &nbsp; renders as
        ' a non-breaking space.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <label id=""Label16"">" & vbCrLf & "                                            Item listing in Temp.GRN &amp; GRN&nbsp;&nbsp;</label>" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlSelect
        __ctrl1 = Me.__BuildControlcmbItemListingUnderGRNtmp

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)


        ' This trailing literal only holds the markup's line break and indentation after the
        ' select. It changes the rendered source, not the layout.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control65 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control65(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' The row has a single cell, so the caption and the select share one column.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control66

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control64 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control64() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Builds the row for the item listing select and hides it with an inline style.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow
        ' display: none hides the row in the browser. The select inside it is still rendered in
        ' the form, so it still posts its current value, N by default, back to the server.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")

        Me.__BuildControl__control65(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlchkUpdateLastPurchaseInItemMaster1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkUpdateLastPurchaseInItemMaster1() As System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Checkbox for updating the last purchase rate and M.R.P. It is stored in its page field
        ' so code-behind can read its Checked state after a post.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        Me.chkUpdateLastPurchaseInItemMaster1 = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkUpdateLastPurchaseInItemMaster1"
        ' The onclick handler's result is returned, so a false return from the client function
        ' cancels the click and leaves the box unchanged.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "return chkUpdateLastPurchaseInItemMaster1_onclick()")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control72 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control72() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a cell with leading whitespace, the checkbox, and then its label.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")


        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl1 = Me.__BuildControlchkUpdateLastPurchaseInItemMaster1

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)


        ' The label's for attribute matches the checkbox ID, so clicking the label text toggles
        ' the checkbox. If that ID changes, this literal has to change with it.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <label id=""Label24"" for=""chkUpdateLastPurchaseInItemMaster1"">" & vbCrLf & "                                            Update Last Purchase Rate & M.R.P in Item Master</label>" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control71 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control71(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' The row holds only this one cell.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control72

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control70 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control70() As System.Web.UI.HtmlControls.HtmlTableRow

        ' A visible row with no attributes, wrapping the last-purchase checkbox cell.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control71(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlchkShowItemBarcodeStickerQuantityNumbers1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkShowItemBarcodeStickerQuantityNumbers1() As System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' Checkbox that controls whether barcode sticker quantities are shown as numbers. It is
        ' wired like the last-purchase checkbox: the page field, the ID and an onclick whose
        ' return value can cancel the click.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        Me.chkShowItemBarcodeStickerQuantityNumbers1 = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkShowItemBarcodeStickerQuantityNumbers1"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onclick", "return chkShowItemBarcodeStickerQuantityNumbers1_onclick()")
        ' The data-info text is split across two source lines with the line continuation and &.
        ' The two pieces join into one attribute value before rendering.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Show barcode sticker quantity in numbers while printing barcode stickers from GRN " & _
                "& Temporary GRN")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control75 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control75() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' The class "style2" is set on the cell, not on the checkbox, so its CSS rules apply to
        ' the whole cell.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style2")


        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl1 = Me.__BuildControlchkShowItemBarcodeStickerQuantityNumbers1

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)


        ' The label's for attribute matches chkShowItemBarcodeStickerQuantityNumbers1 exactly, so
        ' clicking the label text toggles the checkbox.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <label id=""Label25"" for=""chkShowItemBarcodeStickerQuantityNumbers1"">" & vbCrLf & "                                            Show Item Barcode Sticker Quantity in Numbers</label>" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control74 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control74(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' The row holds only this one cell.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control75

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control73 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control73() As System.Web.UI.HtmlControls.HtmlTableRow

        ' A visible row with no attributes, wrapping the barcode sticker checkbox cell.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control74(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControltxtTemporaryGRNFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtTemporaryGRNFooter() As System.Web.UI.HtmlControls.HtmlInputText

        ' Single-line footer input for temporary GRN. MaxLength renders as maxlength="100", so
        ' typing stops at 100 characters.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputText
        Me.txtTemporaryGRNFooter = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "text")
        __ctrl.MaxLength = 100
        __ctrl.ID = "txtTemporaryGRNFooter"
        ' The style string contains a line break and indentation between its two declarations. CSS
        ' ignores that whitespace, so it renders as a 90% width with a 12px bottom margin.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "width: 90%;" & vbCrLf & "                                            margin-bottom: 12px;")
        ' Like the footer text areas, this input filters keys through CheckApostrophe and cancels
        ' a key when the function returns false.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("onkeypress", "return CheckApostrophe(event);")
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control78 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control78() As System.Web.UI.HtmlControls.HtmlTableCell

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")


        ' The "Footer" caption is followed by <br />, which places the input on the line below the
        ' caption inside the same cell.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        Footer<br />" & vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputText
        __ctrl1 = Me.__BuildControltxtTemporaryGRNFooter

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)


        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control77 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control77(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' The row holds only this one cell.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control78

        __ctrl.Add(__ctrl1)

    End Sub

    '''<summary>
    '''__BuildControl__control76 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control76() As System.Web.UI.HtmlControls.HtmlTableRow

        ' Hidden row for the temporary GRN footer. As with the item listing row, display:none
        ' hides it but the input still posts its value.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display:none;")

        Me.__BuildControl__control77(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control63 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control63(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableRowCollection)

        ' Table5 receives four rows in this order: the hidden item listing row, the last-purchase
        ' checkbox row, the barcode sticker checkbox row and the hidden footer row. Only the two
        ' checkbox rows are visible.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl1 = Me.__BuildControl__control64

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl2 = Me.__BuildControl__control70

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl3 = Me.__BuildControl__control73

        __ctrl.Add(__ctrl3)

        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl4 = Me.__BuildControl__control76

        __ctrl.Add(__ctrl4)

    End Sub

    '''<summary>
    '''__BuildControlTable5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTable5() As System.Web.UI.HtmlControls.HtmlTable

        ' Creates Table5 and stores it in its page field before its rows are built, in the same
        ' order of steps as Table2.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTable
        __ctrl = New System.Web.UI.HtmlControls.HtmlTable
        Me.Table5 = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "Table5"
        ' Unlike Table2, this table sets no CellPadding or CellSpacing, so it uses HtmlTable's own
        ' defaults for both.
        __ctrl.Width = "100%"

        ' Rows are added last through __BuildControl__control63, after the table's ID and width
        ' are fixed.
        Me.__BuildControl__control63(__ctrl.Rows)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlchkGRNApproval control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkGRNApproval() As System.Web.UI.HtmlControls.HtmlInputCheckBox

        ' GRN approval checkbox. It sets only its type and ID, with no handler or style, so its
        ' state reaches the server only through the posted form.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        Me.chkGRNApproval = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        __ctrl.ID = "chkGRNApproval"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlchkGrnDiaspatch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkGrnDiaspatch() As System.Web.UI.HtmlControls.HtmlInputCheckBox

        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl = New System.Web.UI.HtmlControls.HtmlInputCheckBox
        Me.chkGrnDiaspatch = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "checkbox")
        ' The inline margins offset this checkbox from the markup before it. The offset is in
        ' percentages, so it scales with the cell width.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-top: 1%; margin-left: 2%;")
        __ctrl.ID = "chkGrnDiaspatch"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control82 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control82() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a cell that holds both the approval checkbox and the dispatch checkbox. The
        ' markup between them comes from resource data.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")


        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl1 = Me.__BuildControlchkGRNApproval

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)


        ' The markup between the two checkboxes is taken from the page's resource data rather than
        ' an inline string, so its text is not visible here. The call order fixes its position
        ' between chkGRNApproval and chkGrnDiaspatch.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(Me.CreateResourceBasedLiteralControl(10775, 318, True))

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl2 = Me.__BuildControlchkGrnDiaspatch

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)


        ' for="chkGrnDiaspatch" matches the checkbox ID with the same spelling, which links the
        ' "Grn Dispatch" label to that box. Renaming the ID means updating this literal too.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <label id=""lblGrnDiaspatch"" for=""chkGrnDiaspatch"">" & vbCrLf & "                                            Grn Dispatch</label>" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control83 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control83() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a caption-only cell with class "style1". It contains no server control and holds
        ' the label for the amount entry select that sits in the next cell.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "style1")


        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        <label id=""Label32"">" & vbCrLf & "                                            Amount Entry In Purchase</label>" & vbCrLf & "                                    "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control85 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control85() As System.Web.UI.WebControls.ListItem

        ' First option of the amount entry select. No item in that select sets Selected, so the
        ' browser shows the first option, "Yes", until code-behind chooses otherwise.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Text = "Yes"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control86 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control86() As System.Web.UI.WebControls.ListItem

        ' "No" option with value "N". It posts back only when the user or code-behind selects it.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "N"
        __ctrl.Text = "No"
        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControlcmbAmountEntryInPurchase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbAmountEntryInPurchase() As System.Web.UI.HtmlControls.HtmlSelect

        ' Builds the amount entry select with two options, Y then N. The data-info attribute
        ' carries a short description of the setting.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect
        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbAmountEntryInPurchase = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "YesNo")
        __ctrl.ID = "cmbAmountEntryInPurchase"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Bill amount entry needed or not in purchase.")

        Dim __ctrl1 As System.Web.UI.WebControls.ListItem
        __ctrl1 = Me.__BuildControl__control85

        ' The options are added in the order Y, then N. Swapping these calls would make "No" the
        ' one the browser shows first.
        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)

        Dim __ctrl2 As System.Web.UI.WebControls.ListItem
        __ctrl2 = Me.__BuildControl__control86

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl2)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control84 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control84() As System.Web.UI.HtmlControls.HtmlTableCell

        ' Builds a cell that wraps the amount entry select between whitespace literals.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")


        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                        "))

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlSelect
        __ctrl1 = Me.__BuildControlcmbAmountEntryInPurchase

        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(__ctrl1)


        CType(__ctrl, System.Web.UI.IParserAccessor).AddParsedSubObject(New System.Web.UI.LiteralControl(vbCrLf & "                                    "))

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control81 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control81(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        ' The three cells are added left to right: the approval and dispatch checkboxes, then the
        ' amount entry caption, then the amount entry select. This keeps the caption directly
        ' beside the select it labels.
        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl1 = Me.__BuildControl__control82

        __ctrl.Add(__ctrl1)

        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl2 = Me.__BuildControl__control83

        __ctrl.Add(__ctrl2)

        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl3 = Me.__BuildControl__control84

        __ctrl.Add(__ctrl3)

    End Sub

    '''<summary>
    '''__BuildControl__control80 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control80() As System.Web.UI.HtmlControls.HtmlTableRow

        ' A plain row that receives its three cells from __BuildControl__control81 before it is
        ' returned.
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control81(__ctrl.Cells)

        Return __ctrl

    End Function

    '''<summary>
    '''__BuildControl__control90 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control90() As System.Web.UI.WebControls.ListItem

        ' This option has the same Selected flag, value and text as __BuildControl__control67.
        ' Each builder call returns a new ListItem, so the select that uses it gets its own
        ' instance with "N" preselected.
        Dim __ctrl As System.Web.UI.WebControls.ListItem
        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Selected = True
        __ctrl.Value = "N"
        __ctrl.Text = "List All Items"
        Return __ctrl

    End Function


End Class
End Namespace
