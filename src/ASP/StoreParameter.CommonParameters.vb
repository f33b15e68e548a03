Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    '''<summary>
    '''__BuildControl__control35 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control35() As System.Web.UI.WebControls.ListItem
        ' Builds the second option of the auto refresh dropdown. It posts "N" and displays "No",
        ' so cmbAutoRefresh.Value reads back "N" whenever the user picks this entry.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "N"
        ctrl.Text = "No"

        ' Each call creates a new ListItem, so callers never share an option object or any state
        ' through this method.
        __BuildControl__control35 = ctrl
    End Function

    '''<summary>
    '''__BuildControlcmbAutoRefresh control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbAutoRefresh() As System.Web.UI.HtmlControls.HtmlSelect
        ' Creates the auto refresh dropdown, stores it in its page field and appends two options
        ' in call order. The control34 builder supplies the first option and the "N"/"No" item is
        ' second, so the rendered option order follows the order of the calls below.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        ' The field is assigned before any attribute is set. Both references point at one object,
        ' so everything configured afterwards is visible to page code that reads cmbAutoRefresh.
        Me.cmbAutoRefresh = ctrl
        ' The class attribute is written straight into the rendered select tag. The batch entry
        ' and decimal place dropdowns set the same "YesNo" class, so styling or script that
        ' targets that class reaches all three.
        ctrl.Attributes.Add("class", "YesNo")
        ' The ID "cmbAutoRefresh" matches the field name, and it is the value that any lookup by
        ' id on the server or in the browser must use.
        ctrl.ID = "cmbAutoRefresh"
        ' data-info is a custom HTML attribute rendered verbatim into the tag. It carries a short
        ' description for the browser and has no effect on server-side processing.
        ctrl.Attributes.Add("data-info", "Need auto refresh")

        Dim ctrl1 As Global.System.Web.UI.WebControls.ListItem
        ctrl1 = Me.__BuildControl__control34()
        ' AddParsedSubObject on an HtmlSelect takes a ListItem and appends it to Items, so this
        ' option becomes index 0. A browser shows index 0 as the current choice when no option is
        ' marked selected, which makes it the default on first load.
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.WebControls.ListItem
        ctrl2 = Me.__BuildControl__control35()
        ' This option is appended second, so "No" sits at index 1. Swapping these two blocks would
        ' change which choice the browser preselects.
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)
        __BuildControlcmbAutoRefresh = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control33 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control33() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds a table cell that holds a heading label, a line break and the auto refresh
        ' dropdown, followed by trailing whitespace. Children render in exactly the order they are
        ' added, and that order produces the heading-above-input layout.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ' The "td" tag name makes this render as a data cell rather than a header cell.
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ' ChrW(13) & ChrW(10) is a carriage return plus line feed, and the surrounding spaces only
        ' indent the page source. The label id is plain HTML with no server control behind it. The
        ' <br /> moves the dropdown added next onto its own line under the heading.
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label12"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Auto Refresh</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlSelect
        ' Calling the dropdown builder here also assigns the cmbAutoRefresh field, so that field
        ' is set only once this cell has been built.
        ctrl2 = Me.__BuildControlcmbAutoRefresh()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ' This literal is whitespace only. It shapes the page source and adds at most a small gap
        ' after the inline dropdown.
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control33 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtPharmacyDrugLiscenceNo1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPharmacyDrugLiscenceNo1() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the first drug license number box and stores it in its page field. The box
        ' accepts up to 30 characters and spans half its container's width.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtPharmacyDrugLiscenceNo1 = ctrl
        ctrl.Attributes.Add("type", "text")
        ' MaxLength renders as the maxlength attribute, which the browser enforces while the user
        ' types. The limit is applied only in the browser, so server code that reads the posted
        ' value cannot rely on it.
        ctrl.MaxLength = 30
        ' The 50% width is measured against the enclosing table cell, not the whole page.
        ctrl.Attributes.Add("style", "width: 50%;")
        ctrl.ID = "txtPharmacyDrugLiscenceNo1"
        __BuildControltxtPharmacyDrugLiscenceNo1 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control36 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control36() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the third-column cell of the first row: a "1." prefix followed by the first
        ' license box. The "BLT" class also appears on the other numbered license cells and on the
        ' license date cell, so they share one style.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes.Add("class", "BLT")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ' The "1." prefix has no <br />, so the number and the box stay on one line, unlike the
        ' labelled cells where the input drops below its heading.
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        1."
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns txtPharmacyDrugLiscenceNo1 as a side effect.
        ctrl2 = Me.__BuildControltxtPharmacyDrugLiscenceNo1()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control36 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control29 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control29(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills a row's existing cell collection in place instead of returning one. Cells become
        ' columns from left to right in the order they are added, so control30's cell is column
        ' one, auto refresh is column two and license 1 is column three.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control30()
        ' Reusing ctrl for each cell is fine because Add keeps its own reference to the cell
        ' before the variable is overwritten.
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control33()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control36()
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control28 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control28() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Creates an empty row first, because control29 adds cells into that row's existing Cells
        ' collection rather than building a new one.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control29(ctrl.Cells)

        __BuildControl__control28 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtOpeningStockDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtOpeningStockDate() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the opening stock date box: read-only, 100 pixels wide, and opening a calendar
        ' popup from its focus handler.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtOpeningStockDate = ctrl
        ' The "Search" class is shared with the cut off date and license date boxes, so all three
        ' date inputs get the same styling.
        ctrl.Attributes.Add("class", "Search")
        ctrl.Attributes.Add("type", "text")
        ' An empty value still renders the bare readonly attribute, which stops typing in the
        ' browser. The box is still posted, so its value changes only through script such as the
        ' calendar popup.
        ctrl.Attributes.Add("readonly", "")
        ctrl.Attributes.Add("style", "width: 100px;")
        ctrl.ID = "txtOpeningStockDate"
        ' The first argument repeats the ID from the line above as a literal string. Renaming the
        ' ID without updating this text would point the popup at an element that no longer exists.
        ' 'ddmmyyyy' spells out the order: two digits of day, two of month, four of year.
        ctrl.Attributes.Add("onfocus", "javascript:NewCal('txtOpeningStockDate','ddmmyyyy')")
        __BuildControltxtOpeningStockDate = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control39 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control39() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the cell with the "Opening Stock Date" heading, a break and the date box, using
        ' the same layout as the other labelled cells.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label8"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Opening Stock Date</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns the txtOpeningStockDate field.
        ctrl2 = Me.__BuildControltxtOpeningStockDate()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control39 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtCutOffDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtCutOffDate() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the cut off date box with the same read-only, width and calendar settings as the
        ' opening stock date box, plus a description attribute.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtCutOffDate = ctrl
        ctrl.Attributes.Add("class", "Search")
        ctrl.Attributes.Add("type", "text")
        ctrl.Attributes.Add("readonly", "")
        ctrl.ID = "txtCutOffDate"
        ctrl.Attributes.Add("style", "width: 100px;")
        ' Uses the same id-as-string pairing as the other date boxes, so this text must keep
        ' naming txtCutOffDate.
        ctrl.Attributes.Add("onfocus", "javascript:NewCal('txtCutOffDate','ddmmyyyy')")
        ' The description says a stock ledger from date may not be earlier than this date. The
        ' attribute only carries that text, and this method applies no check of the rule. The
        ' literal is split over two source lines and joined with &.
        ctrl.Attributes.Add("data-info", "Monthly process cut off date(Stock ledger from date can't be less than cut off d" & _
                "ate)")
        __BuildControltxtCutOffDate = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control40 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control40() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the cell with the "Cut Off Date" heading and the cut off date box. It becomes the
        ' second column of the second row.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label11"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Cut Off Date</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns the txtCutOffDate field.
        ctrl2 = Me.__BuildControltxtCutOffDate()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control40 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtPharmacyDrugLiscenceNo2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPharmacyDrugLiscenceNo2() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the second license number box with the same settings as the first: a
        ' 30-character limit and half width.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtPharmacyDrugLiscenceNo2 = ctrl
        ctrl.Attributes.Add("type", "text")
        ctrl.MaxLength = 30
        ctrl.Attributes.Add("style", "width: 50%;")
        ctrl.ID = "txtPharmacyDrugLiscenceNo2"
        __BuildControltxtPharmacyDrugLiscenceNo2 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control41 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control41() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the third column of the second row: the prefix "2." followed by license box 2 in
        ' a "BLT" cell.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes.Add("class", "BLT")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        2."
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns txtPharmacyDrugLiscenceNo2.
        ctrl2 = Me.__BuildControltxtPharmacyDrugLiscenceNo2()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control41 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control38 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control38(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills the second row's cells in order: opening stock date, cut off date, then license 2.
        ' This places the two date inputs side by side in columns one and two.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control39()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control40()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control41()
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control37 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control37() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Creates the second row and lets control38 add its three cells into the row's collection.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control38(ctrl.Cells)

        __BuildControl__control37 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control45 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control45() As System.Web.UI.WebControls.ListItem
        ' Builds the "Yes" option of the batch number entry dropdown. It posts "Y" when chosen.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "Y"
        ctrl.Text = "Yes"

        __BuildControl__control45 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control46 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control46() As System.Web.UI.WebControls.ListItem
        ' Builds the "No" option, which posts "N". Its content matches control35's item, but each
        ' builder makes its own object on every call.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "N"
        ctrl.Text = "No"

        __BuildControl__control46 = ctrl
    End Function

    '''<summary>
    '''__BuildControlcmbBatchNoEntry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbBatchNoEntry() As System.Web.UI.HtmlControls.HtmlSelect
        ' Creates the batch number entry dropdown. "Y" is added first and "N" second, so Yes sits
        ' at index 0 and is what the browser shows when no option is marked selected.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        Me.cmbBatchNoEntry = ctrl
        ctrl.Attributes.Add("class", "YesNo")
        ctrl.ID = "cmbBatchNoEntry"
        ' The description says No takes the batch number and expiry date from the item's previous
        ' purchase entry, while Yes means manual entry. The dropdown itself only posts the letter
        ' "Y" or "N" and does not apply the behaviour it describes.
        ctrl.Attributes.Add("data-info", "No - In purchase entry batch no and exp.date will be automatically taken from th" & _
                "e items previous entry. Yes - manual data entry.")

        Dim ctrl1 As Global.System.Web.UI.WebControls.ListItem
        ctrl1 = Me.__BuildControl__control45()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.WebControls.ListItem
        ctrl2 = Me.__BuildControl__control46()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)
        __BuildControlcmbBatchNoEntry = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control44 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control44() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the cell with the "Batch No Entry" heading above the batch number dropdown. It
        ' becomes the first column of the third row.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label9"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Batch No Entry</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlSelect
        ' Building the dropdown here assigns the cmbBatchNoEntry field.
        ctrl2 = Me.__BuildControlcmbBatchNoEntry()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control44 = ctrl
    End Function

    '''<summary>
    '''__BuildControlchkDefaultDateInFindwindow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkDefaultDateInFindwindow() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' Creates the default date in find window checkbox and stores it in its page field. On
        ' postback its Checked state is loaded from the posted form: a checkbox left unticked
        ' sends no value and reads as unchecked.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        Me.chkDefaultDateInFindwindow = ctrl
        ctrl.Attributes.Add("type", "checkbox")
        ctrl.ID = "chkDefaultDateInFindwindow"
        ' The description text is rendered for the browser and does not alter the checkbox's
        ' posted value.
        ctrl.Attributes.Add("data-info", "Default date in find window")
        __BuildControlchkDefaultDateInFindwindow = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control47 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control47() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds a cell that holds the checkbox with its label after it, so the caption reads to
        ' the right of the box rather than above it.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ' The two <br /> tags push the checkbox down two lines. This roughly lines it up with the
        ' inputs in neighbouring cells, which sit under a heading and a break.
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                       <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        ctrl2 = Me.__BuildControlchkDefaultDateInFindwindow()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ' The label's for attribute names chkDefaultDateInFindwindow, so clicking the text toggles
        ' the box only while the rendered id equals that string. Renaming the checkbox ID needs
        ' the same change here. The value is split across two source lines and joined with &.
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label49"" for=""chkDefaultDateIn" & _
            "Findwindow"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Default Date in Find window</label>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control47 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtPharmacyDrugLiscenceNo3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPharmacyDrugLiscenceNo3() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the third license number box: 30-character limit and half width, like boxes 1
        ' and 2.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtPharmacyDrugLiscenceNo3 = ctrl
        ctrl.Attributes.Add("type", "text")
        ctrl.MaxLength = 30
        ctrl.Attributes.Add("style", "width: 50%;")
        ctrl.ID = "txtPharmacyDrugLiscenceNo3"
        __BuildControltxtPharmacyDrugLiscenceNo3 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control48 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control48() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the third column of the third row: the prefix "3." and license box 3 in a "BLT"
        ' cell.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes.Add("class", "BLT")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        3."
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns txtPharmacyDrugLiscenceNo3.
        ctrl2 = Me.__BuildControltxtPharmacyDrugLiscenceNo3()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control48 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control43 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control43(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills the third row's cells in order: batch number entry, the default date checkbox,
        ' then license 3.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control44()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control47()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control48()
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control42 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control42() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Creates the third row and lets control43 add its cells into it.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control43(ctrl.Cells)

        __BuildControl__control42 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtCess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtCess() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the cess rate box: at most 3 characters, 75 pixels wide, with a keystroke filter
        ' and a description attribute.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtCess = ctrl
        ctrl.Attributes.Add("type", "text")
        ' With three characters and digits only, the largest value a user can type is 999. The
        ' control holds the value as text and performs no range check of its own.
        ctrl.MaxLength = 3
        ' Returning the handler's result from onkeypress lets the browser cancel a keystroke
        ' whenever numOnly returns false. This is how the box keeps typed input to the characters
        ' that function allows.
        ctrl.Attributes.Add("onkeypress", "return numOnly(event);")
        ctrl.ID = "txtCess"
        ctrl.Attributes.Add("style", "width: 75px;")
        ctrl.Attributes.Add("data-info", "Rate of cess")
        __BuildControltxtCess = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control51 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control51() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the cell with the "Cess @" heading and the cess box. It becomes the first column
        ' of the fourth row.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label10"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Cess @</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns the txtCess field.
        ctrl2 = Me.__BuildControltxtCess()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control51 = ctrl
    End Function

    '''<summary>
    '''__BuildControlchkVendorEvaluationAutomatic control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkVendorEvaluationAutomatic() As System.Web.UI.HtmlControls.HtmlInputCheckBox
        ' Creates the vendor evaluation automatic checkbox and stores it in its page field. Its
        ' Checked state comes from the posted form, in the same way as the other checkbox.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

        Me.chkVendorEvaluationAutomatic = ctrl
        ctrl.Attributes.Add("type", "checkbox")
        ctrl.ID = "chkVendorEvaluationAutomatic"
        ctrl.Attributes.Add("data-info", "vendor evaluation automatic")
        __BuildControlchkVendorEvaluationAutomatic = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control52 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control52() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the cell with the checkbox followed by its label. Unlike control47's cell it has
        ' no leading breaks, so this checkbox sits at the top of its cell.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        ctrl2 = Me.__BuildControlchkVendorEvaluationAutomatic()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ' The for attribute ties the caption to chkVendorEvaluationAutomatic, so the two must stay
        ' identical for a click on the text to toggle the box. The string is split across two
        ' source lines and joined with &.
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label for=""chkVendorEvaluationAutom" & _
            "atic"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Vendor Evaluation Automatic</label>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control52 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtPharmacyDrugLiscenceNo4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPharmacyDrugLiscenceNo4() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the fourth license number box with the same 30-character limit and half width as
        ' the others.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtPharmacyDrugLiscenceNo4 = ctrl
        ctrl.Attributes.Add("type", "text")
        ctrl.MaxLength = 30
        ctrl.Attributes.Add("style", "width: 50%;")
        ctrl.ID = "txtPharmacyDrugLiscenceNo4"
        __BuildControltxtPharmacyDrugLiscenceNo4 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control53 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control53() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the third column of the fourth row: the prefix "4." and license box 4 in a "BLT"
        ' cell.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes.Add("class", "BLT")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        4."
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns txtPharmacyDrugLiscenceNo4.
        ctrl2 = Me.__BuildControltxtPharmacyDrugLiscenceNo4()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control53 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control50 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control50(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        ' Fills the fourth row's cells in order: cess, the vendor evaluation checkbox, then
        ' license 4. Across all four rows, the third column holds the license numbers 1 to 4 in
        ' sequence.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ctrl = Me.__BuildControl__control51()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control52()
        __ctrl.Add(ctrl)

        ctrl = Me.__BuildControl__control53()
        __ctrl.Add(ctrl)
    End Sub

    '''<summary>
    '''__BuildControl__control49 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control49() As System.Web.UI.HtmlControls.HtmlTableRow
        ' Creates the fourth row and lets control50 add its cells into it.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control50(ctrl.Cells)

        __BuildControl__control49 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control57 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control57() As System.Web.UI.WebControls.ListItem
        ' Builds the first decimal place option. Value and text are both "4", so the posted value
        ' is exactly the digit the user sees.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "4"
        ctrl.Text = "4"

        __BuildControl__control57 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control58 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control58() As System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "5"
        ctrl.Text = "5"

        __BuildControl__control58 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control59 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control59() As System.Web.UI.WebControls.ListItem
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "6"
        ctrl.Text = "6"

        __BuildControl__control59 = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control60 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control60() As System.Web.UI.WebControls.ListItem
        ' Builds the last option, "7", so together with the three builders above the list covers 4
        ' to 7 in steps of one.
        Dim ctrl As Global.System.Web.UI.WebControls.ListItem
        ctrl = New Global.System.Web.UI.WebControls.ListItem
        ctrl.Value = "7"
        ctrl.Text = "7"

        __BuildControl__control60 = ctrl
    End Function

    '''<summary>
    '''__BuildControlcmbDecimalPlaceForPurchaseRateAndMrp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlcmbDecimalPlaceForPurchaseRateAndMrp() As System.Web.UI.HtmlControls.HtmlSelect
        ' Creates the decimal places dropdown with options 4, 5, 6 and 7 in ascending order. "4"
        ' is at index 0 and becomes the browser's default when nothing is selected. Value returns
        ' a string such as "6", which needs converting before it is used as a number.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlSelect
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlSelect

        Me.cmbDecimalPlaceForPurchaseRateAndMrp = ctrl
        ' This dropdown shares the "YesNo" class with the two Yes/No dropdowns even though it
        ' holds numbers, so it gets the same styling and any class-based script.
        ctrl.Attributes.Add("class", "YesNo")
        ctrl.ID = "cmbDecimalPlaceForPurchaseRateAndMrp"
        ctrl.Attributes.Add("data-info", "Decimal place for purchase rate and MRP.")

        Dim ctrl1 As Global.System.Web.UI.WebControls.ListItem
        ctrl1 = Me.__BuildControl__control57()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.WebControls.ListItem
        ctrl2 = Me.__BuildControl__control58()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.WebControls.ListItem
        ctrl3 = Me.__BuildControl__control59()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)

        Dim ctrl4 As Global.System.Web.UI.WebControls.ListItem
        ctrl4 = Me.__BuildControl__control60()
        ' The fourth and last option is appended here. Adding a new choice needs another ListItem
        ' builder and another AddParsedSubObject call, placed at the position the option should
        ' appear.
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl4)
        __BuildControlcmbDecimalPlaceForPurchaseRateAndMrp = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control56 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control56() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the cell with a heading above the decimal places dropdown, using the same
        ' label-break-input order as the other labelled cells.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label17"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Decimal Place for Purchase Rate & MRP</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlSelect
        ' Building the dropdown here assigns the cmbDecimalPlaceForPurchaseRateAndMrp field.
        ctrl2 = Me.__BuildControlcmbDecimalPlaceForPurchaseRateAndMrp()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control56 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtHospitalTINNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtHospitalTINNo() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the hospital TIN number box: 17-character limit, half width and a description
        ' attribute. It has no keystroke filter, so letters and digits are both accepted as typed.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtHospitalTINNo = ctrl
        ctrl.Attributes.Add("type", "text")
        ctrl.MaxLength = 17
        ctrl.Attributes.Add("style", "width: 50%;")
        ctrl.ID = "txtHospitalTINNo"
        ctrl.Attributes.Add("data-info", "Hospital tin number")
        __BuildControltxtHospitalTINNo = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control61 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control61() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the cell with the "Hospital TIN No" heading above the TIN box.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label19"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Hospital TIN No</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns the txtHospitalTINNo field.
        ctrl2 = Me.__BuildControltxtHospitalTINNo()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control61 = ctrl
    End Function

    '''<summary>
    '''__BuildControltxtDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtDate() As System.Web.UI.HtmlControls.HtmlInputText
        ' Creates the license date box with the same read-only, 100-pixel and calendar settings as
        ' the other two date boxes, plus a description attribute.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText

        Me.txtDate = ctrl
        ctrl.Attributes.Add("class", "Search")
        ctrl.Attributes.Add("type", "text")
        ctrl.Attributes.Add("readonly", "")
        ctrl.ID = "txtDate"
        ctrl.Attributes.Add("style", "width: 100px")
        ' The id string passed to NewCal must stay equal to "txtDate", the ID set two lines above,
        ' or the popup will not find this box.
        ctrl.Attributes.Add("onfocus", "javascript:NewCal('txtDate','ddmmyyyy')")
        ctrl.Attributes.Add("data-info", "Liscence date")
        __BuildControltxtDate = ctrl
    End Function

    '''<summary>
    '''__BuildControl__control62 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated method.
    '''</remarks>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control62() As System.Web.UI.HtmlControls.HtmlTableCell
        ' Builds the date cell. Unlike the other "BLT" cells it has a heading label instead of a
        ' number prefix, so the box appears under "Date" rather than beside a number.
        Dim ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ctrl.Attributes.Add("class", "BLT")

        Dim ctrl1 As Global.System.Web.UI.LiteralControl
        ctrl1 = New Global.System.Web.UI.LiteralControl
        ctrl1.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label18"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Date</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl1)

        Dim ctrl2 As Global.System.Web.UI.HtmlControls.HtmlInputText
        ' Building the box here assigns the txtDate field.
        ctrl2 = Me.__BuildControltxtDate()
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl2)

        Dim ctrl3 As Global.System.Web.UI.LiteralControl
        ctrl3 = New Global.System.Web.UI.LiteralControl
        ctrl3.Text = "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "
        CType(ctrl, Global.System.Web.UI.IParserAccessor).AddParsedSubObject(ctrl3)
        __BuildControl__control62 = ctrl
    End Function

End Class
End Namespace
