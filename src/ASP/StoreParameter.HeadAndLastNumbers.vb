' Builds the server-side control tree for the store parameter settings page: a head with title,
' icon and stylesheets, a script manager, a table of numeric boxes for last-used document numbers,
' and a row of expiry settings and yes/no selects. Each builder creates one control, sets its ID
' and attributes, stores it in a page field where the page has one, and returns it to its parent
' builder. The parent attaches it through IParserAccessor.AddParsedSubObject or a Rows/Cells
' collection, so the nesting runs table, row collection, row, cell collection, cell, then label
' literal and input. The first constructor call fills shared state (__initialized, the string
' resource, the file dependencies), and every later page instance reuses it.
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
    <System.Runtime.CompilerServices.CompilerGlobalScope()>
    Partial Public Class pharmacystore_storeparameter_aspx
        Inherits Global.Store_StoreParameter
        Implements System.Web.SessionState.IRequiresSessionState

        ''' <summary>
        ''' Shared across every instance of this page class in the application domain, so the
        ''' one-time setup in the constructor runs for the first instance only; it stays False until
        ''' that setup has fully finished.
        ''' </summary>
        Private Shared __initialized As Boolean

        <DebuggerNonUserCode()>
        Public Sub New()
            ' The base page type Store_StoreParameter is constructed first, so anything it sets up
            ' exists before this page adds its own path and settings.
            MyBase.New()
            ' Ties this instance to the markup file's app-relative path; it is set on every
            ' instance, outside the one-time block, because it is per-object state rather than
            ' shared state.
            Me.AppRelativeVirtualPath = "~/PharmacyStore/StoreParameter.aspx"
            ' Only the first construction loads the string resource and dependency list into the
            ' shared fields; later instances skip straight to the script timeout and reuse what is
            ' already stored.
            If Not __initialized Then
                ' The resource read here is the text that CreateResourceBasedLiteralControl later
                ' slices when the head is built, so it must be loaded before any control tree is
                ' created.
                __stringResource = Me.ReadStringResource()
                ' VB array bounds are upper bounds, so dependencies(1) declares two slots, index 0
                ' for the markup file and index 1 for its code-behind file.
                Dim dependencies(1) As String
                dependencies(0) = "~/PharmacyStore/StoreParameter.aspx"
                dependencies(1) = "~/PharmacyStore/StoreParameter.aspx.vb"
                ' Both paths are wrapped into the page's file dependency list, which ASP.NET uses
                ' to tell when either the markup or the code-behind file has changed.
                __fileDependencies = Me.GetWrappedFileDependencies(dependencies)
                ' Set last, so if reading the resource or wrapping the dependencies throws, the
                ' flag stays False and the next construction tries the whole setup again.
                __initialized = True
            End If
            ' Runs for every instance, outside the one-time guard; HttpServerUtility.ScriptTimeout
            ' is measured in seconds and applies to the current request.
            Me.Server.ScriptTimeout = 30000000
        End Sub

        ''' <summary>
        ''' Returning False turns off automatic wiring of page events by method name, so handlers
        ''' such as a load handler in the code-behind run only if they are attached explicitly.
        ''' </summary>
        Protected Overrides ReadOnly Property SupportAutoEvents() As Boolean
            Get
                Return False
            End Get
        End Property

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control2() As HtmlTitle
            ' The title text goes in as a LiteralControl child of HtmlTitle; its trailing space is
            ' kept as part of the rendered title.
            Dim __ctrl As HtmlTitle = New HtmlTitle()
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl("Store :: Parameter Settings "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control3() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            ' HtmlLink exposes only Href as a typed property, so rel and type are written through
            ' IAttributeAccessor and render exactly as given.
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "shortcut icon")
            __ctrl.Href = "../Img/favicon.ico"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control4() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            ' Paths starting with "../" are resolved by the browser against the page URL; for
            ' ~/PharmacyStore/StoreParameter.aspx this points to the css folder at the application
            ' root.
            __ctrl.Href = "../css/EMRStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control5() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../CSS/EMRPatientRecord.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control6() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            __ctrl.Href = "../css/NSStyle.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text/css")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control7() As HtmlLink
            Dim __ctrl As HtmlLink = New HtmlLink()
            ' The jQuery UI theme stylesheet is the last link added, so where its rules match an
            ' earlier sheet with equal specificity, CSS cascade order lets it win.
            __ctrl.Href = "../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css"
            CType(__ctrl, IAttributeAccessor).SetAttribute("rel", "stylesheet")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlHead1() As HtmlHead
            ' The "head" argument is the tag name the control renders.
            Dim __ctrl As HtmlHead = New HtmlHead("head")
            ' The page field is assigned before any children are added, so code that uses Head1
            ' sees the same instance that ends up in the tree.
            Me.Head1 = __ctrl
            __ctrl.ID = "Head1"
            Dim __ctrl1 As HtmlTitle = Me.__BuildControl__control2()
            Dim __ctrl2, __ctrl3, __ctrl4, __ctrl5, __ctrl6 As HtmlLink
            Dim __parser As IParserAccessor = __ctrl
            ' Children render in the order they are added: title, shortcut icon, three
            ' stylesheets, the jQuery UI theme, then the literal block from the resource;
            ' reordering these calls changes the head markup and the cascade order of the
            ' stylesheets.
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control3()
            __parser.AddParsedSubObject(__ctrl2)
            __ctrl3 = Me.__BuildControl__control4()
            __parser.AddParsedSubObject(__ctrl3)
            __ctrl4 = Me.__BuildControl__control5()
            __parser.AddParsedSubObject(__ctrl4)
            __ctrl5 = Me.__BuildControl__control6()
            __parser.AddParsedSubObject(__ctrl5)
            __ctrl6 = Me.__BuildControl__control7()
            __parser.AddParsedSubObject(__ctrl6)
            ' Adds a literal taken from the string resource loaded in the constructor; it depends
            ' on __stringResource already being set by the first construction.
            __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(0, 10775, True))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlscripmanager1() As ScriptManager
            Dim __ctrl As ScriptManager = New ScriptManager()
            ' Storing the control in the page field lets code-behind reach the ScriptManager by
            ' its field name as well as by its ID.
            Me.scripmanager1 = __ctrl
            __ctrl.ID = "scripmanager1"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPurchaseOrder() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' The page field is assigned as soon as the control exists, before its attributes are
            ' set, so the field and the tree always hold the same object.
            Me.txtPurchaseOrder = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ' MaxLength caps input at six characters, so the largest all-digit value the box
            ' accepts is 999999.
            __ctrl.MaxLength = 6
            ' The handler returns whatever the client function numOnly returns; in browsers a
            ' false return from onkeypress cancels the keystroke, which is how the box can reject
            ' characters before they appear.
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.ID = "txtPurchaseOrder"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px;")
            ' data-info is not interpreted by ASP.NET; it is rendered verbatim as an HTML
            ' attribute that client script can read for a description of the field.
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last purchase order number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control12() As HtmlTableCell
            ' The first row holds four cells at 25% each, which together fill the 100% table width
            ' set in the table builder.
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.Width = "25%"
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            ' The label is static markup inside a literal, not a server control, so
            ' lblPurchaseOrder cannot be read or changed from server code; only the input after it
            ' is a server control.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""lblPurchaseOrder"">" & vbCrLf & "                                            Purchase Order</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtPurchaseOrder()
            __parser.AddParsedSubObject(__ctrl1)
            ' The trailing whitespace literal keeps the rendered cell markup identical to the
            ' source layout and has no effect on values.
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPurchase() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' The same pattern as the purchase order box: field assigned first, six-character cap,
            ' the numOnly keypress filter, and a data-info description.
            Me.txtPurchase = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.ID = "txtPurchase"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px; ")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last purchase number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control13() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.Width = "25%"
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""lblPurchase"">" & vbCrLf & "                                            Purchase</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtPurchase()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtDamage() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' The damage box follows the same six-character numeric pattern; changing MaxLength
            ' here changes only this field.
            Me.txtDamage = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.ID = "txtDamage"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last damage medicine number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control14() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.Width = "25%"
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""lblDamage"">" & vbCrLf & "                                            Damage</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtDamage()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPurchaseClaim() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' The purchase claim box also allows six characters; its label sits in a cell that
            ' sets width through a style attribute rather than the Width property.
            Me.txtPurchaseClaim = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.ID = "txtPurchaseClaim"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px; ")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last purchase claim number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control15() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            ' Width is set through an inline style here instead of the Width property used by the
            ' first three cells; both give 25%, but one renders as a style attribute and the other
            ' as a width attribute.
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:25%;")
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            ' This literal starts with a space before the line break, unlike the other cells; in
            ' HTML that whitespace collapses and does not change the layout.
            __parser.AddParsedSubObject(New LiteralControl(" " & vbCrLf & "                                        <label id=""Label1"">" & vbCrLf & "                                            Purchase Claim</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtPurchaseClaim()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control11(ByVal __ctrl As HtmlTableCellCollection)
            ' Cells are added left to right in this order: Purchase Order, Purchase, Damage,
            ' Purchase Claim.
            Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control12()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control13()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As HtmlTableCell = Me.__BuildControl__control14()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As HtmlTableCell = Me.__BuildControl__control15()
            __ctrl.Add(__ctrl4)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control10() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            ' The row's own Cells collection is passed in, so the helper adds cells straight into
            ' the row instead of returning a list.
            Me.__BuildControl__control11(__ctrl.Cells)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtGRN() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' The GRN box sets its ID before MaxLength, unlike the first row; property order here
            ' does not change the rendered result.
            Me.txtGRN = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtGRN"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px; ")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last GRN number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control18() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:25%;")
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label2"">" & vbCrLf & "                                            GRN</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtGRN()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStoreIssue() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            ' The store issue box keeps the six-character cap, so it accepts values up to 999999.
            Me.txtStoreIssue = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStoreIssue"
            __ctrl.MaxLength = 6
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px; ")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last store issue number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control19() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:25%;")
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label3"">" & vbCrLf & "                                            Store Issue</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtStoreIssue()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtPurchaseReturn() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtPurchaseReturn = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtPurchaseReturn"
            ' This box is capped at three characters, so the largest value it can hold is 999,
            ' compared with 999999 for the six-character boxes.
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px;")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last purchase return number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control20() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:25%;")
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label4"">" & vbCrLf & "                                            Purchase Return</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtPurchaseReturn()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtIndent() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtIndent = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtIndent"
            ' Indent is also capped at three characters; a stored number above 999 could not be
            ' fully typed here.
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px; ")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Last indent number")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control21() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width:25%;")
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label5"">" & vbCrLf & "                                            Indent</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtIndent()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control17(ByVal __ctrl As HtmlTableCellCollection)
            ' The second row holds GRN, Store Issue, Purchase Return and Indent, again four cells
            ' at 25% each.
            Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control18()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control19()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As HtmlTableCell = Me.__BuildControl__control20()
            __ctrl.Add(__ctrl3)
            Dim __ctrl4 As HtmlTableCell = Me.__BuildControl__control21()
            __ctrl.Add(__ctrl4)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control16() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            Me.__BuildControl__control17(__ctrl.Cells)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control9(ByVal __ctrl As HtmlTableRowCollection)
            ' Table1 gets exactly two rows: the first four document-number boxes, then the next
            ' four.
            Dim __ctrl1 As HtmlTableRow = Me.__BuildControl__control10()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As HtmlTableRow = Me.__BuildControl__control16()
            __ctrl.Add(__ctrl2)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControlTable1() As HtmlTable
            Dim __ctrl As HtmlTable = New HtmlTable()
            Me.Table1 = __ctrl
            ' Setting TemplateControl to the page lets the table resolve relative URLs and other
            ' template-relative values against this page.
            __ctrl.TemplateControl = Me
            __ctrl.ID = "Table1"
            __ctrl.Width = "100%"
            ' Rows are built straight into the table's Rows collection, so the table is complete
            ' before it is returned to its caller.
            Me.__BuildControl__control9(__ctrl.Rows)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtExpiryGraceDays() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtExpiryGraceDays = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            ' Expiry grace days allows up to three digits, so the largest value typed here is 999.
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            __ctrl.ID = "txtExpiryGraceDays"
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px; ")
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Expiry grace days")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control25() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            ' The expiry row uses 33% cells; the first two take 66% together, and the third cell
            ' sets no width, leaving its size to the browser.
            __ctrl.Width = "33%"
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label6"">" & vbCrLf & "                                            Expiry Grace Days</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtExpiryGraceDays()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControltxtStoreExpiry() As HtmlInputText
            Dim __ctrl As HtmlInputText = New HtmlInputText()
            Me.txtStoreExpiry = __ctrl
            CType(__ctrl, IAttributeAccessor).SetAttribute("type", "text")
            __ctrl.ID = "txtStoreExpiry"
            __ctrl.MaxLength = 3
            CType(__ctrl, IAttributeAccessor).SetAttribute("onkeypress", "return numOnly(event);")
            CType(__ctrl, IAttributeAccessor).SetAttribute("style", "width: 75px; ")
            ' The description says days, and the cell builder adds a "Days" suffix after the box,
            ' so the number entered is read as a count of days.
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Store expiry in days")
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control26() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            __ctrl.Width = "33%"
            Dim __ctrl1 As HtmlInputText
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label14"">" & vbCrLf & "                                            Store Expiry</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControltxtStoreExpiry()
            __parser.AddParsedSubObject(__ctrl1)
            ' Unlike the other cells, the closing literal begins with the word "Days", so the unit
            ' text renders right after the input box.
            __parser.AddParsedSubObject(New LiteralControl("Days" & vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control27() As HtmlTableCell
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            ' This cell holds only a bold heading label and no input, so there is nothing in it
            ' for server code to read; the BLT class is rendered as given.
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "BLT")
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label15"" style=""font-weight: bold;"">" & vbCrLf & "                                            Pharmacy Drug Liscence nos.</label>" & vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Sub __BuildControl__control24(ByVal __ctrl As HtmlTableCellCollection)
            ' The expiry row is built with three cells: grace days, store expiry in days, then the
            ' drug licence heading.
            Dim __ctrl1 As HtmlTableCell = Me.__BuildControl__control25()
            __ctrl.Add(__ctrl1)
            Dim __ctrl2 As HtmlTableCell = Me.__BuildControl__control26()
            __ctrl.Add(__ctrl2)
            Dim __ctrl3 As HtmlTableCell = Me.__BuildControl__control27()
            __ctrl.Add(__ctrl3)
        End Sub

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control23() As HtmlTableRow
            Dim __ctrl As HtmlTableRow = New HtmlTableRow()
            Me.__BuildControl__control24(__ctrl.Cells)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control31() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            ' The submitted value is "Y" while the user sees "Yes"; server code reading the select
            ' gets the Value, not the Text.
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control32() As ListItem
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "N"
            __ctrl.Text = "No"
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControlcmbBarcodeGeneration() As HtmlSelect
            Dim __ctrl As HtmlSelect = New HtmlSelect()
            Me.cmbBarcodeGeneration = __ctrl
            ' The YesNo class and the data-info text render as plain attributes; ASP.NET does not
            ' interpret either one.
            CType(__ctrl, IAttributeAccessor).SetAttribute("class", "YesNo")
            __ctrl.ID = "cmbBarcodeGeneration"
            CType(__ctrl, IAttributeAccessor).SetAttribute("data-info", "Barcode generation required")
            Dim __ctrl1 As ListItem = Me.__BuildControl__control31()
            Dim __ctrl2 As ListItem
            Dim __parser As IParserAccessor = __ctrl
            ' Yes is added before No, so in a single-choice select with no option marked selected,
            ' the browser shows and submits Y by default.
            __parser.AddParsedSubObject(__ctrl1)
            __ctrl2 = Me.__BuildControl__control32()
            __parser.AddParsedSubObject(__ctrl2)
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control30() As HtmlTableCell
            ' No width is set on this cell, so its size is left to the table layout.
            Dim __ctrl As HtmlTableCell = New HtmlTableCell("td")
            Dim __ctrl1 As HtmlSelect
            Dim __parser As IParserAccessor = __ctrl
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        <label id=""Label7"">" & vbCrLf & "                                            Barcode Generation</label><br />" & vbCrLf & "                                        "))
            __ctrl1 = Me.__BuildControlcmbBarcodeGeneration()
            __parser.AddParsedSubObject(__ctrl1)
            __parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                    "))
            Return __ctrl
        End Function

        <DebuggerNonUserCode()>
        Private Function __BuildControl__control34() As ListItem
            ' Builds a separate ListItem with the same Y/Yes pair as the first option builder;
            ' each list needs its own item instances, since one ListItem cannot sit in two lists.
            Dim __ctrl As ListItem = New ListItem()
            __ctrl.Value = "Y"
            __ctrl.Text = "Yes"
            Return __ctrl
        End Function

    End Class
End Namespace
