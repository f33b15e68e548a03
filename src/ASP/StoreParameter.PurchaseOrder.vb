Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    ''' <summary>
    ''' Creates the numeric text box for the purchase-and-issue look-back days and stores it in the
    ''' page field txtShowsLastDaysofPurchaseAndIssue. Other code in the class can read its Value
    ''' after a postback through that same instance. In this file only __BuildControl__control163
    ''' calls it, to place the box in its table cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtShowsLastDaysofPurchaseAndIssue() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        ' The field is assigned before any property is set. Every later line, whether it goes
        ' through the field or through __ctrl, therefore configures one and the same object.
        Me.txtShowsLastDaysofPurchaseAndIssue = __ctrl
        ' An HtmlInputText created with no argument already defaults to type "text". Writing the
        ' attribute keeps the rendered markup explicit.
        Me.txtShowsLastDaysofPurchaseAndIssue.Attributes("type") = "text"
        ' MaxLength renders as the maxlength attribute, so the browser caps typing at four
        ' characters. If only digits get through, the largest value is 9999.
        __ctrl.MaxLength = 4
        ' When a keypress handler returns false, the browser cancels the keystroke. Whether a key
        ' is accepted therefore depends on what numOnly returns. This check runs only while typing
        ' in the browser; server code receives whatever text is posted.
        Me.txtShowsLastDaysofPurchaseAndIssue.Attributes("onkeypress") = "return numOnly(event);"
        ' The ID is the base of the rendered id and name. On postback the posted value is matched
        ' back to this control by that name, so renaming the ID changes which form field fills the
        ' box.
        __ctrl.ID = "txtShowsLastDaysofPurchaseAndIssue"
        ' The inline style only sets the display width; it does not limit the value.
        Me.txtShowsLastDaysofPurchaseAndIssue.Attributes("style") = " width: 64px;"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the table cell for the look-back days. AddParsedSubObject appends children in call
    ''' order, and that is also the render order: the caption literal, then the input, then trailing
    ''' whitespace. The br inside the first literal puts the input box on the line below its
    ''' caption.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control163() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        ' The "td" tag name makes this a data cell. Passing "th" would render a header cell
        ' instead.
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' Casting the cell to IParserAccessor exposes AddParsedSubObject. This is the same route
        ' the page parser uses to add child controls.
        __parser = __ctrl
        ' The label element is plain literal text, not a server control, so server code cannot
        ' change the caption. ChrW(13) & ChrW(10) is a carriage return and line feed that only
        ' keeps the rendered source laid out.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label45"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Shows Last Days of Purchase & Issue</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        ' Calling the builder here creates the input and, as a side effect, assigns the page field
        ' txtShowsLastDaysofPurchaseAndIssue.
        __parser.AddParsedSubObject(Me.__BuildControltxtShowsLastDaysofPurchaseAndIssue)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the expected delivery days box and assigns the page field txtExpectedDeliveryInDays
    ''' first. It follows the same pattern as the look-back days box: a four-character cap, the
    ''' numOnly keypress check and a fixed width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtExpectedDeliveryInDays() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtExpectedDeliveryInDays = __ctrl
        Me.txtExpectedDeliveryInDays.Attributes("type") = "text"
        ' Four characters allow at most 9999 days when only digits are entered.
        __ctrl.MaxLength = 4
        Me.txtExpectedDeliveryInDays.Attributes("onkeypress") = "return numOnly(event);"
        __ctrl.ID = "txtExpectedDeliveryInDays"
        ' This box is 50px wide, narrower than the 64px look-back days box beside it.
        Me.txtExpectedDeliveryInDays.Attributes("style") = "width: 50px;"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the cell that pairs the "Expected Delivery in Days" caption with its input, in that
    ''' order, followed by trailing whitespace.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control164() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label46"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Expected Delivery in Days</label><br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtExpectedDeliveryInDays)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the three cells of the row created by __BuildControl__control157. The order of the Add
    ''' calls fixes the left-to-right order. __BuildControl__control159 renders first, then the
    ''' look-back days cell, then the expected delivery cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control158(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        ' The single variable __ctrl1 is reused for each cell, because the collection keeps the
        ' reference once Add returns.
        __ctrl1 = Me.__BuildControl__control159
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control163
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control164
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates a row and passes its Cells collection to __BuildControl__control158, which adds the
    ''' cells directly into this row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control157() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        ' The cells are added through the row's own collection, so the row owns them and renders
        ' them inside its tr.
        Me.__BuildControl__control158(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the checkbox for the "Payment Terms Mandatory" setting and assigns the page field
    ''' chkPaymentTerms. A checkbox posts a value only when it is ticked, so on postback an unticked
    ''' box reads as not checked.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlchkPaymentTerms() As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputCheckBox
        Me.chkPaymentTerms = __ctrl
        Me.chkPaymentTerms.Attributes("type") = "checkbox"
        ' The caption in __BuildControl__control167 uses for="chkPaymentTerms". Clicking the
        ' caption toggles this box only while the rendered id equals that string.
        __ctrl.ID = "chkPaymentTerms"
        ' data-info is a custom HTML data attribute that carries a short description of the
        ' setting. It does not change how the server reads the checkbox.
        Me.chkPaymentTerms.Attributes("data-info") = "Payment Terms Mandatory."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the cell that holds the payment-terms checkbox and then its caption. Because the
    ''' checkbox is added before the label literal, the box sits to the left of the text.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control167() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' ColSpan 3 lets this single cell stretch across the three cell positions of the row built
        ' by __BuildControl__control157.
        __ctrl.ColSpan = 3
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControlchkPaymentTerms)
        ' cursor:pointer on the label shows that the caption is clickable through its for link to
        ' the checkbox.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label  for=""chkPaymentTerms"" style=""cursor:pointer;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Payment Terms Mandatory</label>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the one payment-terms cell to the row's cell collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control166(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control167
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates the row for the payment-terms cell and fills it through __BuildControl__control166.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control165() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control166(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the box for the first purchase order footer line and assigns txtPurchaseOrderFooter1.
    ''' It is limited to 100 characters and is 90% wide.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPurchaseOrderFooter1() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtPurchaseOrderFooter1 = __ctrl
        Me.txtPurchaseOrderFooter1.Attributes("type") = "text"
        ' Each footer line allows 100 characters, so the two lines together hold up to 200
        ' characters of footer text.
        __ctrl.MaxLength = 100
        __ctrl.ID = "txtPurchaseOrderFooter1"
        Me.txtPurchaseOrderFooter1.Attributes("style") = "width: 90%"
        ' Each typed key is kept or dropped according to what CheckApostrophe returns. The check
        ' acts only on typing in the browser.
        Me.txtPurchaseOrderFooter1.Attributes("onkeypress") = "return CheckApostrophe(event);"
        Me.txtPurchaseOrderFooter1.Attributes("data-info") = "Purchase order footer."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the second footer line box with the same settings as the first, but with its own
    ''' field txtPurchaseOrderFooter2 and its own ID. The two boxes post separately.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPurchaseOrderFooter2() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtPurchaseOrderFooter2 = __ctrl
        Me.txtPurchaseOrderFooter2.Attributes("type") = "text"
        __ctrl.MaxLength = 100
        __ctrl.ID = "txtPurchaseOrderFooter2"
        Me.txtPurchaseOrderFooter2.Attributes("style") = "width: 90%"
        Me.txtPurchaseOrderFooter2.Attributes("onkeypress") = "return CheckApostrophe(event);"
        Me.txtPurchaseOrderFooter2.Attributes("data-info") = "Purchase order footer."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the cell that holds a "Footer" caption and both footer inputs. Each input follows a
    ''' literal that contains its number, "1." or "2.", together with line breaks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control170() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        ' ColSpan 2 here, unlike the 3 on the payment-terms cell, so this cell covers two column
        ' positions of the table.
        __ctrl.ColSpan = 2
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Footer<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        1." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtPurchaseOrderFooter1)
        ' The literal between the two inputs supplies two br tags and the "2." prefix. This places
        ' the second box on its own line, with a blank line above it.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtPurchaseOrderFooter2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the single footer cell to its row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control169(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control170
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates the row for the footer cell and fills it through __BuildControl__control169.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control168() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control169(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the purchase order remarks text area and assigns the page field txtPORemarks.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPORemarks() As Global.System.Web.UI.HtmlControls.HtmlTextArea
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTextArea
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTextArea
        Me.txtPORemarks = __ctrl
        __ctrl.ID = "txtPORemarks"
        Me.txtPORemarks.Attributes("style") = "width: 92%;"
        ' HtmlTextArea has no MaxLength property, so the limit is written straight into the
        ' maxlength attribute. Browsers apply it to typing, which caps the remarks at 2000
        ' characters.
        Me.txtPORemarks.Attributes("maxlength") = "2000"
        ' Uses the same CheckApostrophe keypress check as the footer and signed-by boxes.
        Me.txtPORemarks.Attributes("onkeypress") = "return CheckApostrophe(event);"
        Me.txtPORemarks.Attributes("data-info") = "Remarks."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the cell that puts a "Remarks" caption above the text area. It spans two column
    ''' positions, like the footer cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control173() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 2
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Remarks<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtPORemarks)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the remarks cell to its row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control172(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control173
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates the row for the remarks cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control171() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control172(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "PO Print Signed By" text box and assigns txtPOPrintSignedBy. It is capped at 100
    ''' characters and uses the CheckApostrophe keypress check.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPOPrintSignedBy() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtPOPrintSignedBy = __ctrl
        Me.txtPOPrintSignedBy.Attributes("type") = "text"
        __ctrl.MaxLength = 100
        __ctrl.ID = "txtPOPrintSignedBy"
        Me.txtPOPrintSignedBy.Attributes("style") = "width: 92%"
        Me.txtPOPrintSignedBy.Attributes("onkeypress") = "return CheckApostrophe(event);"
        Me.txtPOPrintSignedBy.Attributes("data-info") = "Purchase order print signed by."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the cell that holds the signed-by caption above its input, spanning two column
    ''' positions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control176() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 2
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        PO Print Signed By<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtPOPrintSignedBy)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the signed-by cell to its row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control175(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control176
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates the row for the signed-by cell.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control174() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control175(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a caption-only cell with no input. It holds the heading for the four store address
    ''' boxes in the two rows that __BuildControl__control140 adds right after it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control179() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.ColSpan = 2
        __parser = __ctrl
        ' Because the heading is a LiteralControl, it is fixed text that server code cannot
        ' address by ID.
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Store Address in Purchase Order Print<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the address heading cell to its row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control178(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control179
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates the row for the address heading.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control177() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control178(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the first store address line box and assigns txtstadd1. The placeholder "Address1"
    ''' shows only while the box is empty and is not posted as its value. No keypress handler is
    ''' attached, unlike the footer and signed-by boxes.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtstadd1() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtstadd1 = __ctrl
        Me.txtstadd1.Attributes("type") = "text"
        ' Each of the four address lines allows 100 characters.
        __ctrl.MaxLength = 100
        Me.txtstadd1.Attributes("placeholder") = "Address1"
        __ctrl.ID = "txtstadd1"
        Me.txtstadd1.Attributes("style") = "width: 85%"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control182() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtstadd1)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtstadd2() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtstadd2 = __ctrl
        Me.txtstadd2.Attributes("type") = "text"
        __ctrl.MaxLength = 100
        Me.txtstadd2.Attributes("placeholder") = "Address2"
        __ctrl.ID = "txtstadd2"
        Me.txtstadd2.Attributes("style") = "width: 85%"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control183() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtstadd2)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control181(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control182
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control183
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control180() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control181(__ctrl.Cells)
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtstadd3() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtstadd3 = __ctrl
        Me.txtstadd3.Attributes("type") = "text"
        __ctrl.MaxLength = 100
        Me.txtstadd3.Attributes("placeholder") = "Address3"
        __ctrl.ID = "txtstadd3"
        Me.txtstadd3.Attributes("style") = "width: 85%"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control186() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtstadd3)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtstadd4() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtstadd4 = __ctrl
        Me.txtstadd4.Attributes("type") = "text"
        __ctrl.MaxLength = 100
        Me.txtstadd4.Attributes("placeholder") = "Address4"
        __ctrl.ID = "txtstadd4"
        Me.txtstadd4.Attributes("style") = "width: 85%"
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control187() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtstadd4)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control185(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control186
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control187
        __ctrl.Add(__ctrl1)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control184() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control185(__ctrl.Cells)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds Table7's rows from top to bottom in Add order. First come __BuildControl__control141
    ''' and __BuildControl__control150, then the look-back and delivery row, payment terms, footer,
    ''' remarks and signed-by. The address heading follows, then the two address rows. Moving a call
    ''' moves that row on the page. The heading must stay directly before the address rows to label
    ''' them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control140(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRowCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl1 = Me.__BuildControl__control141
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control150
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control157
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control165
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control168
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control171
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control174
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control177
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control180
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control184
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Builds the table that holds these rows and assigns the page field Table7. The ID and Width
    ''' are set before the rows are added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlTable7() As Global.System.Web.UI.HtmlControls.HtmlTable
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTable
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTable
        Me.Table7 = __ctrl
        ' TemplateControl links the table to this page. ASP.NET uses that link for page-relative
        ' work such as resolving relative URLs.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "Table7"
        ' Width becomes the HTML width attribute, so "100%" stretches the table to fill its
        ' container.
        __ctrl.Width = "100%"
        ' The rows go in through the table's Rows collection, so each row renders inside this
        ' table.
        Me.__BuildControl__control140(__ctrl.Rows)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the "Save" server Button and assigns the page field btnSavePO. It is not placed in
    ''' Table7 by the methods shown here.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControlbtnSavePO() As Global.System.Web.UI.WebControls.Button
        Dim __ctrl As Global.System.Web.UI.WebControls.Button
        __ctrl = New Global.System.Web.UI.WebControls.Button
        Me.btnSavePO = __ctrl
        __ctrl.TemplateControl = Me
        ' The stylesheet skin is applied before Text and CssClass are set, so these explicit
        ' values override any skin values for the same properties. Calling it after them would let
        ' the skin win.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "btnSavePO"
        __ctrl.Text = "Save"
        ' The two class names are separated by a space, so both apply to the rendered input.
        __ctrl.CssClass = "NewButton SaveButton"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the indent pending days box and assigns txtIndentPendingDays. It has a
    ''' three-character cap, so 0 to 999 when only digits are entered, the numOnly keypress check
    ''' and a 50px width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtIndentPendingDays() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtIndentPendingDays = __ctrl
        Me.txtIndentPendingDays.Attributes("type") = "text"
        __ctrl.MaxLength = 3
        Me.txtIndentPendingDays.Attributes("onkeypress") = "return numOnly(event);"
        __ctrl.ID = "txtIndentPendingDays"
        Me.txtIndentPendingDays.Attributes("style") = "width: 50px; "
        ' The data-info text describes the value as the number of days used for pending indent
        ' quantity during indent preparation.
        Me.txtIndentPendingDays.Attributes("data-info") = "Pending indent qty calculation days in indent -> preparation."
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the cell for indent pending days. Its Width of "25%" sets this cell's share of the
    ''' row.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control191() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __ctrl.Width = "25%"
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label36"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Indent Pending Days</label>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtIndentPendingDays)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the purchase order pending days box with the same limits as the indent pending box:
    ''' three characters, the numOnly check and a 50px width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControltxtPurchaseOrderPendingDays() As Global.System.Web.UI.HtmlControls.HtmlInputText
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlInputText
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlInputText
        Me.txtPurchaseOrderPendingDays = __ctrl
        Me.txtPurchaseOrderPendingDays.Attributes("type") = "text"
        __ctrl.MaxLength = 3
        Me.txtPurchaseOrderPendingDays.Attributes("onkeypress") = "return numOnly(event);"
        __ctrl.ID = "txtPurchaseOrderPendingDays"
        Me.txtPurchaseOrderPendingDays.Attributes("style") = "width: 50px;"
        ' Per its data-info text, this value is the number of days used for pending purchase order
        ' quantity during indent preparation.
        Me.txtPurchaseOrderPendingDays.Attributes("data-info") = "Pending PO qty calculation days in indent -> preparation"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the cell for purchase order pending days. Unlike its neighbour, it sets no width.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control192() As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCell
        Dim __parser As System.Web.UI.IParserAccessor
        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableCell("td")
        __parser = __ctrl
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        <label id=""Label37"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            Purchase Order Pending Days</label>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        __parser.AddParsedSubObject(Me.__BuildControltxtPurchaseOrderPendingDays)
        __parser.AddParsedSubObject(New Global.System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Adds the indent pending days cell first and the purchase order pending days cell second, so
    ''' they render in that order from left to right.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Sub __BuildControl__control190(ByVal __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableCellCollection)
        Dim __ctrl1 As Global.System.Web.UI.HtmlControls.HtmlTableCell

        __ctrl1 = Me.__BuildControl__control191
        __ctrl.Add(__ctrl1)
        __ctrl1 = Me.__BuildControl__control192
        __ctrl.Add(__ctrl1)
    End Sub

    ''' <summary>
    ''' Creates the row that holds the two pending-days cells. It is not one of the rows that
    ''' __BuildControl__control140 adds to Table7.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Private Function __BuildControl__control189() As Global.System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As Global.System.Web.UI.HtmlControls.HtmlTableRow

        __ctrl = New Global.System.Web.UI.HtmlControls.HtmlTableRow
        Me.__BuildControl__control190(__ctrl.Cells)
        Return __ctrl
    End Function
End Class
End Namespace
