Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    ''' <summary>
    ''' Builds the hidden input that carries a row's GRP_KEY value inside each repeater item. The
    ''' DebuggerNonUserCode attribute makes the debugger step over this builder when Just My Code is
    ''' on. Each call returns a new instance, so every repeated row owns its own field even though
    ''' all rows share the ID "hdnusrgrp". The repeater item acts as naming container and keeps the
    ''' rendered client IDs distinct.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control224() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        ' Setting TemplateControl to the page makes this page, not the repeater that will host the
        ' control, the template control used for relative paths and event wiring.
        __ctrl.TemplateControl = Me
        __ctrl.ID = "hdnusrgrp"
        ' Writes type="hidden" explicitly through the attribute accessor, so the rendered tag
        ' carries it as an ordinary attribute.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        ' The value is filled only when the hosting item is data-bound. Without this handler the
        ' field would render empty for every row.
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control224
        Return __ctrl
    End Function

    ''' <summary>
    ''' Runs once per row during the repeater's DataBind. The sender is the hidden field itself, and
    ''' its BindingContainer is the RepeaterItem it sits in. If the control is moved outside an item
    ''' template, that cast fails with InvalidCastException. DataItem is typed Object, so indexing
    ''' it by "GRP_KEY" is a late-bound default-member call. The bound row must therefore expose an
    ''' indexer that takes a column name, and a missing column raises an error at bind time.
    ''' </summary>
    Public Sub __DataBinding__control224(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        ' Convert.ToString with the current culture turns a Nothing or DBNull key into an empty
        ' string, so a row without a group key posts back an empty value instead of failing. A
        ' numeric key such as 12 becomes "12". Fractional or date keys follow the server culture's
        ' formatting.
        __ctrl.Value = System.Convert.ToString(Container.DataItem("GRP_KEY"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds the literal that prints a row's user-group text, then closes the current cell and
    ''' opens the next one. The constructor arguments reserve two static strings and one data-bound
    ''' slot. At render time the control writes static 0, then bound 0, then static 1, in that
    ''' order.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control225() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        ' Static piece 0 is the line break and indentation that come before the group name inside
        ' the open cell.
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        ' Static piece 1 closes the cell holding the group name and opens a left-aligned cell a
        ' quarter of the row wide. That new cell receives the approval-code field and the level
        ' text added after this literal. For a row whose USER_GROUP is "Pharmacy", the output is a
        ' line break, then "Pharmacy", then "</td>" and the new "<td ...>" opener.
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""text-align: left; width: 25%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        ' Until this handler runs the bound slot is unset, and only the two static pieces render.
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control225
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills the single bound slot from the row's USER_GROUP column, using the same late-bound
    ''' lookup as GRP_KEY. Nothing or DBNull yields an empty string, which leaves the surrounding
    ''' cell markup intact.
    ''' </summary>
    Public Sub __DataBind__control225(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("USER_GROUP"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the row's second hidden field, "hdnapprvl", which holds the row's aprcode column. It
    ''' is built the same way as the group-key field, so each row gets its own instance.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control226() As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl.TemplateControl = Me
        __ctrl.ID = "hdnapprvl"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "hidden")
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control226
        Return __ctrl
    End Function

    ''' <summary>
    ''' Copies aprcode into the field during item binding. The cast of BindingContainer assumes the
    ''' field sits directly in a repeater item, and an empty string results when the column holds
    ''' Nothing or DBNull.
    ''' </summary>
    Public Sub __DataBinding__control226(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputHidden
        __ctrl = CType(sender, System.Web.UI.HtmlControls.HtmlInputHidden)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.Value = System.Convert.ToString(Container.DataItem("aprcode"), System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Prints the row's SR_APRLVL value, then moves on to the last cell of the row. The layout is
    ''' again two static pieces around one bound slot, rendered as static 0, value, static 1.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control227() As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl

        __ctrl = New System.Web.UI.DataBoundLiteralControl(2, 1)
        __ctrl.TemplateControl = Me
        __ctrl.SetStaticString(0, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        ' Closes the cell that holds the level text and opens a narrow cell, 10 percent wide and
        ' not wrapping. The delete button, added after this literal in the item template, lands
        ' inside that cell.
        __ctrl.SetStaticString(1, "" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td width=""10%"" align=""left"" nowrap>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    ")
        AddHandler __ctrl.DataBinding, AddressOf __DataBind__control227
        Return __ctrl
    End Function

    ''' <summary>
    ''' Sets the bound slot from SR_APRLVL using the current culture, so a numeric level of 2
    ''' renders as "2". A missing value renders nothing between the two static pieces.
    ''' </summary>
    Public Sub __DataBind__control227(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.DataBoundLiteralControl
        __ctrl = CType(sender, System.Web.UI.DataBoundLiteralControl)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.SetDataBoundString(0, System.Convert.ToString(Container.DataItem("SR_APRLVL"), System.Globalization.CultureInfo.CurrentCulture))
    End Sub

    ''' <summary>
    ''' Builds the per-row delete button. A click posts back and raises a command event carrying
    ''' CommandName "DeleteRow" and the row's CommandArgument. The event bubbles from the button
    ''' through its RepeaterItem to the repeater's ItemCommand, so a handler there has to check the
    ''' command name before acting.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control228() As System.Web.UI.WebControls.ImageButton
        Dim __ctrl As System.Web.UI.WebControls.ImageButton

        __ctrl = New System.Web.UI.WebControls.ImageButton
        __ctrl.TemplateControl = Me
        ' The theme skin is applied before the explicit properties below. The CSS class, image and
        ' tooltip set afterwards therefore override whatever the skin supplies. Moving this call
        ' later would let the skin values win instead.
        __ctrl.ApplyStyleSheetSkin(Me)
        __ctrl.ID = "imgDelete"
        ' This inline style is a raw attribute kept separate from CssClass, so both the class
        ' rules and this padding and margin apply.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("Style", "padding: 0px; margin-top: 4px;")
        __ctrl.CssClass = "NewButton"
        ' The relative path is resolved from the page's folder. Moving the page to another
        ' directory depth changes which file it points to.
        __ctrl.ImageUrl = "../Img/Clear.png"
        __ctrl.ToolTip = "Delete Row"
        ' Handlers that match on the command name depend on this exact string. Renaming it here
        ' alone breaks that match.
        __ctrl.CommandName = "DeleteRow"
        AddHandler __ctrl.DataBinding, AddressOf __DataBinding__control228
        Return __ctrl
    End Function

    ''' <summary>
    ''' Stores a one-based row number as the command argument. ItemIndex counts data items from 0,
    ''' so the first row sends "1" and the third sends "3". Code receiving the command has to
    ''' subtract one to get back the zero-based index into the bound rows or the repeater's Items.
    ''' </summary>
    Public Sub __DataBinding__control228(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim Container As System.Web.UI.WebControls.RepeaterItem
        Dim __ctrl As System.Web.UI.WebControls.ImageButton
        __ctrl = CType(sender, System.Web.UI.WebControls.ImageButton)
        Container = CType(__ctrl.BindingContainer, System.Web.UI.WebControls.RepeaterItem)
        __ctrl.CommandArgument = System.Convert.ToString(Container.ItemIndex + 1, System.Globalization.CultureInfo.CurrentCulture)
    End Sub

    ''' <summary>
    ''' Builds one repeater row, called by the repeater once per data item with that item as the
    ''' container, so every call creates a fresh set of controls. Children are appended in the exact
    ''' order they render, which is what places each hidden field next to the visible text of its
    ''' cell. The order is: the leading literal and the controls from the lower-numbered builders,
    ''' then the group-key field, group name, approval-code field, level and delete button, and
    ''' finally the closing row markup.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control218(ByVal __ctrl As System.Web.UI.Control)

        ' The leading literal is built in its declaration so that it can be added first.
        Dim __ctrl1 As System.Web.UI.DataBoundLiteralControl = Me.__BuildControl__control219
        Dim imgDelete As System.Web.UI.WebControls.ImageButton
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl3 As System.Web.UI.DataBoundLiteralControl
        Dim __ctrl4 As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl5 As System.Web.UI.HtmlControls.HtmlInputHidden
        ' These row controls live only in locals, not in page fields, because one set exists per
        ' row. Server code reaches them through the RepeaterItem, for example by looking up the ID
        ' "hdnusrgrp" within that item.
        Dim hdnusrgrp As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl7 As System.Web.UI.DataBoundLiteralControl
        Dim hdnapprvl As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim __ctrl9 As System.Web.UI.DataBoundLiteralControl
        ' Adding children through IParserAccessor puts each one into the container's control
        ' collection in call order.
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__ctrl1)
        __ctrl2 = Me.__BuildControl__control220
        __parser.AddParsedSubObject(__ctrl2)
        __ctrl3 = Me.__BuildControl__control221
        __parser.AddParsedSubObject(__ctrl3)
        __ctrl4 = Me.__BuildControl__control222
        __parser.AddParsedSubObject(__ctrl4)
        ' A whitespace-only literal between the controls from the earlier builders; it affects
        ' only the formatting of the HTML.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))
        __ctrl5 = Me.__BuildControl__control223
        __parser.AddParsedSubObject(__ctrl5)
        ' Closes the preceding cell and opens a left-aligned cell 20 percent wide. That cell holds
        ' the group-key field and the group-name text that follow.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                <td style=""text-align: left; width: 20%;"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                    "))
        hdnusrgrp = Me.__BuildControl__control224
        __parser.AddParsedSubObject(hdnusrgrp)
        __ctrl7 = Me.__BuildControl__control225
        __parser.AddParsedSubObject(__ctrl7)
        hdnapprvl = Me.__BuildControl__control226
        __parser.AddParsedSubObject(hdnapprvl)
        __ctrl9 = Me.__BuildControl__control227
        __parser.AddParsedSubObject(__ctrl9)
        imgDelete = Me.__BuildControl__control228
        __parser.AddParsedSubObject(imgDelete)
        ' Closes the delete button's cell and the row's tr. This method's own literals open no
        ' row, so the opening tr has to come from a control added earlier in the item, or the rows
        ' end up unbalanced.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                </td>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                                " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </tr>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
    End Sub

    ''' <summary>
    ''' Footer template of the repeater. It emits only the closing table tag, so the table it ends
    ''' has to be opened by markup rendered before the first row.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control229(ByVal __ctrl As System.Web.UI.Control)

        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                            </table>"))
    End Sub

    ''' <summary>
    ''' Creates the mapping repeater and stores it in the page field, so page code can bind it. The
    ''' three templates are wrapped in CompiledTemplateBuilder delegates rather than built now. The
    ''' repeater calls the header builder once, the item builder once per data item, and the footer
    ''' builder once, whenever it creates its child controls. That happens on DataBind, or when it
    ''' rebuilds rows from view state on postback.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlrptMapInfo() As System.Web.UI.WebControls.Repeater
        Dim __ctrl As System.Web.UI.WebControls.Repeater

        __ctrl = New System.Web.UI.WebControls.Repeater
        Me.rptMapInfo = __ctrl
        __ctrl.HeaderTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control217))
        __ctrl.ItemTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control218))
        ' No alternating or separator template is set, so every data item, odd or even, goes
        ' through the same item builder.
        __ctrl.FooterTemplate = New System.Web.UI.CompiledTemplateBuilder(New System.Web.UI.BuildTemplateMethod(AddressOf Me.__BuildControl__control229))
        __ctrl.ID = "rptMapInfo"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds a button-type input hidden with display:none and stores it in the page field. Nothing
    ''' here attaches a server event to it. Being of type button, it does not submit the form on its
    ''' own.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlbtnsetfocus() As System.Web.UI.HtmlControls.HtmlInputButton
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlInputButton

        __ctrl = New System.Web.UI.HtmlControls.HtmlInputButton
        Me.btnsetfocus = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("type", "button")
        __ctrl.ID = "btnsetfocus"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "display: none;")
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the bordered panel that holds the ddlHospital, ddlUSerGroup and ddllvlapprvl
    ''' drop-downs, their hidden fields, the imgsaveApprl button, the mapping repeater and the
    ''' hidden focus button, in that render order. The static HTML between these controls comes from
    ''' short inline whitespace strings and from larger blocks read from the page's resource. Each
    ''' child builder is called and its result added at once, so the sequence of calls below is the
    ''' on-page sequence. Reordering two calls moves those controls relative to the labels in the
    ''' surrounding blocks.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlOthersParam() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.OthersParam = __ctrl
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "OthersParam")
        __ctrl.ID = "OthersParam"
        ' The style value contains a line break and indentation. CSS treats these as whitespace,
        ' so the declarations still parse as one list. The height stays fixed at 269px however
        ' many rows the repeater shows.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "margin-left: 1%;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                margin-top: 1.5%; border-style: ridge; height: 269px; width: 85%;")

        ' These locals shadow the page fields of the same names inside this method and hold each
        ' child only long enough to add it. Where a page field is set, that happens inside the
        ' builder, as with rptMapInfo and btnsetfocus.
        Dim ddlHospital As System.Web.UI.WebControls.DropDownList
        Dim btnsetfocus As System.Web.UI.HtmlControls.HtmlInputButton
        Dim hdnhosp As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim Hidden4 As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ddlUSerGroup As System.Web.UI.WebControls.DropDownList
        Dim hidEditNSKey As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim hidEditOutlet As System.Web.UI.HtmlControls.HtmlInputHidden
        Dim ddllvlapprvl As System.Web.UI.WebControls.DropDownList
        Dim imgsaveApprl As System.Web.UI.WebControls.ImageButton
        Dim rptMapInfo As System.Web.UI.WebControls.Repeater
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' Adds a block of static markup read from the page's resource rather than an inline
        ' string. The arguments have to stay in step with that resource.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(12572, 705, True))
        ddlHospital = Me.__BuildControlddlHospital
        __parser.AddParsedSubObject(ddlHospital)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        hdnhosp = Me.__BuildControlhdnhosp
        __parser.AddParsedSubObject(hdnhosp)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        Hidden4 = Me.__BuildControlHidden4
        __parser.AddParsedSubObject(Hidden4)
        ' Another resource-held markup block, placed between the hidden fields and the
        ' ddlUSerGroup drop-down.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13277, 534, True))
        ddlUSerGroup = Me.__BuildControlddlUSerGroup
        __parser.AddParsedSubObject(ddlUSerGroup)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        hidEditNSKey = Me.__BuildControlhidEditNSKey
        __parser.AddParsedSubObject(hidEditNSKey)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        hidEditOutlet = Me.__BuildControlhidEditOutlet
        __parser.AddParsedSubObject(hidEditOutlet)
        ' Resource-held markup that separates the hidden edit fields from the ddllvlapprvl
        ' drop-down.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(13811, 541, True))
        ddllvlapprvl = Me.__BuildControlddllvlapprvl
        __parser.AddParsedSubObject(ddllvlapprvl)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        imgsaveApprl = Me.__BuildControlimgsaveApprl
        __parser.AddParsedSubObject(imgsaveApprl)
        ' Resource-held markup between the save button and the mapping repeater.
        __parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14352, 424, True))
        rptMapInfo = Me.__BuildControlrptMapInfo
        __parser.AddParsedSubObject(rptMapInfo)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        ' btnsetfocus is added after the repeater, so it renders at the end of the panel.
        btnsetfocus = Me.__BuildControlbtnsetfocus
        __parser.AddParsedSubObject(btnsetfocus)
        ' Trailing markup: a closing div tag followed by an empty div with class "Clear". The
        ' panel element writes its own closing tag after all of its children, including this
        ' literal.
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                <div class=""Clear"">" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                </div>" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the tab container that holds btnrefresh, Table9 and the OthersParam panel in that
    ''' order, separated by whitespace and a line-break tag. Assigning the page field divstorereq
    ''' gives page code one handle on the whole section.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControldivstorereq() As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlGenericControl
        __ctrl = New System.Web.UI.HtmlControls.HtmlGenericControl("div")

        Me.divstorereq = __ctrl
        __ctrl.TemplateControl = Me
        __ctrl.ID = "divstorereq"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("class", "PTab LGBorder")
        ' The min-height keeps the section at least 400px tall, even when the repeater has no
        ' rows.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("style", "min-height: 400px;" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            margin-bottom: 12px;")

        Dim btnrefresh As System.Web.UI.HtmlControls.HtmlInputButton
        Dim Table9 As System.Web.UI.HtmlControls.HtmlTable
        Dim OthersParam As System.Web.UI.HtmlControls.HtmlGenericControl
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        btnrefresh = Me.__BuildControlbtnrefresh
        __parser.AddParsedSubObject(btnrefresh)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            <br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        Table9 = Me.__BuildControlTable9
        __parser.AddParsedSubObject(Table9)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                            "))
        OthersParam = Me.__BuildControlOthersParam
        __parser.AddParsedSubObject(OthersParam)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                        "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Option for the Full Issue select: the value "Y" is posted and the text "Yes" is shown. Every
    ''' select gets its own new ListItem instances from separate builders, because one item object
    ''' belongs to one list.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control234() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control235() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "N"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Full Issue yes/no select. The posted value is the option value, "Y" or "N", not
    ''' the displayed text. Options are added Yes then No, so when server code sets no selection,
    ''' the browser shows Yes.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlcmbFullIssue() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbFullIssue = __ctrl
        __ctrl.ID = "cmbFullIssue"
        ' data-info is a custom HTML data attribute rendered unchanged on the select and not
        ' posted back with the form. Its text says Y forbids partial store issue and N allows it.
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Restrict store issue partly(Yes-No).Yes- doesn't allow partly store issue.No - allow par" &
            "tly store issue.")

        Dim __item234 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control234
        Dim __item235 As System.Web.UI.WebControls.ListItem
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        ' AddParsedSubObject on an HtmlSelect appends ListItem objects to its Items collection, so
        ' index 0 is "Y" and index 1 is "N".
        __parser.AddParsedSubObject(__item234)
        __item235 = Me.__BuildControl__control235
        __parser.AddParsedSubObject(__item235)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Wraps the Full Issue select in a table cell, with its label text and a line break above it.
    ''' The label literal is added before the select, so it always renders first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control233() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim cmbFullIssue As System.Web.UI.HtmlControls.HtmlSelect
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Full Issue<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        cmbFullIssue = Me.__BuildControlcmbFullIssue
        __parser.AddParsedSubObject(cmbFullIssue)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control237() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control238() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "N"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the select for restricting the outlet in direct store issue. It has the same Y/N
    ''' values with Yes first, but unlike most of its neighbours it carries no data-info text.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlcmbRestrictOutletInDirectStoreIssue() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbRestrictOutletInDirectStoreIssue = __ctrl
        __ctrl.ID = "cmbRestrictOutletInDirectStoreIssue"

        Dim __item237 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control237
        Dim __item238 As System.Web.UI.WebControls.ListItem
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__item237)
        __item238 = Me.__BuildControl__control238
        __parser.AddParsedSubObject(__item238)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Table cell pairing the label "Restrict outlet in Direct Store issue" with its select.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control236() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim cmbRestrictOutletInDirectStoreIssue As System.Web.UI.HtmlControls.HtmlSelect
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Restrict outlet in Direct Store issue<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        cmbRestrictOutletInDirectStoreIssue = Me.__BuildControlcmbRestrictOutletInDirectStoreIssue
        __parser.AddParsedSubObject(cmbRestrictOutletInDirectStoreIssue)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Option whose posted value is "M" while users see "Selling Price".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control240() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "M"
        __ctrl.Text = "Selling Price"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control241() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "P"
        __ctrl.Text = "Purchase"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the select for the store issue rate. The posted codes are single letters: "M" for the
    ''' option shown as Selling Price and "P" for Purchase. Server code reading Value sees the
    ''' letter, so changing a value here changes what is read, while changing the text only changes
    ''' what users see.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlcmbIssueRateIn() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbIssueRateIn = __ctrl
        __ctrl.ID = "cmbIssueRateIn"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Store issue mode in MRP/Purchase.")

        Dim __item240 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control240
        Dim __item241 As System.Web.UI.WebControls.ListItem
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__item240)
        __item241 = Me.__BuildControl__control241
        __parser.AddParsedSubObject(__item241)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Third cell of the row: the label "Issue Rate In" followed by the rate select.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control239() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim cmbIssueRateIn As System.Web.UI.HtmlControls.HtmlSelect
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Issue Rate In<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        cmbIssueRateIn = Me.__BuildControlcmbIssueRateIn
        __parser.AddParsedSubObject(cmbIssueRateIn)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    ''' <summary>
    ''' Fills a row's cell collection with three cells in fixed order: Full Issue, Restrict outlet
    ''' in Direct Store issue, Issue Rate In. Add appends, so the left-to-right order follows the
    ''' order of these calls.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Sub __BuildControl__control232(ByVal __ctrl As System.Web.UI.HtmlControls.HtmlTableCellCollection)

        Dim __ctrl1 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control233
        __ctrl.Add(__ctrl1)
        Dim __ctrl2 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control236
        __ctrl.Add(__ctrl2)
        Dim __ctrl3 As System.Web.UI.HtmlControls.HtmlTableCell = Me.__BuildControl__control239
        __ctrl.Add(__ctrl3)
    End Sub

    ''' <summary>
    ''' Creates a table row and passes its Cells collection to be filled. The cells become children
    ''' of this row before it is returned to the code that builds the table.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control231() As System.Web.UI.HtmlControls.HtmlTableRow
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableRow
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableRow

        Me.__BuildControl__control232(__ctrl.Cells)

        Return __ctrl
    End Function

    ''' <summary>
    ''' Yes option for the marking-required select; a new instance, separate from the other selects'
    ''' items.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control245() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control246() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "N"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the select for marking in direct store issue, with Y/N values and help text in
    ''' data-info. Yes renders first.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlcmbMarkingRequiredForDirectStoreIssue() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbMarkingRequiredForDirectStoreIssue = __ctrl
        __ctrl.ID = "cmbMarkingRequiredForDirectStoreIssue"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Marking needed or not for direct store issue.")

        Dim __item245 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control245
        Dim __item246 As System.Web.UI.WebControls.ListItem
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__item245)
        __item246 = Me.__BuildControl__control246
        __parser.AddParsedSubObject(__item246)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Cell pairing "Marking Required for Direct Store Issue" with its select. This method does not
    ''' attach the cell to a row; it returns it for the caller to add.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control244() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim cmbMarkingRequiredForDirectStoreIssue As System.Web.UI.HtmlControls.HtmlSelect
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Marking Required for Direct Store Issue<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        cmbMarkingRequiredForDirectStoreIssue = Me.__BuildControlcmbMarkingRequiredForDirectStoreIssue
        __parser.AddParsedSubObject(cmbMarkingRequiredForDirectStoreIssue)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control248() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control249() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "N"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the Direct Store Issue yes/no select. "Y" is the first option, and its data-info
    ''' reads "Allow direct issue.".
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlcmbDirectStoreIssue() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbDirectStoreIssue = __ctrl
        __ctrl.ID = "cmbDirectStoreIssue"
        CType(__ctrl, System.Web.UI.IAttributeAccessor).SetAttribute("data-info", "Allow direct issue.")

        Dim __item248 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control248
        Dim __item249 As System.Web.UI.WebControls.ListItem
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__item248)
        __item249 = Me.__BuildControl__control249
        __parser.AddParsedSubObject(__item249)
        Return __ctrl
    End Function

    ''' <summary>
    ''' Cell with the label "Direct Store Issue" above its select. It is returned unattached, like
    ''' the other cell builders.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control247() As System.Web.UI.HtmlControls.HtmlTableCell
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlTableCell
        __ctrl = New System.Web.UI.HtmlControls.HtmlTableCell("td")

        Dim cmbDirectStoreIssue As System.Web.UI.HtmlControls.HtmlSelect
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        Direct Store Issue<br />" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                        "))
        cmbDirectStoreIssue = Me.__BuildControlcmbDirectStoreIssue
        __parser.AddParsedSubObject(cmbDirectStoreIssue)
        __parser.AddParsedSubObject(New System.Web.UI.LiteralControl("" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "                                    "))
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control251() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "Y"
        __ctrl.Text = "Yes"
        Return __ctrl
    End Function

    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControl__control252() As System.Web.UI.WebControls.ListItem
        Dim __ctrl As System.Web.UI.WebControls.ListItem

        __ctrl = New System.Web.UI.WebControls.ListItem
        __ctrl.Value = "N"
        __ctrl.Text = "No"
        Return __ctrl
    End Function

    ''' <summary>
    ''' Builds the select for batch selection in store issue: Y/N options with Yes first, no
    ''' data-info attribute and no event handlers. Its value reaches the server only as posted form
    ''' data.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCodeAttribute()>
    Private Function __BuildControlcmbBatchSelectionInStoreIssue() As System.Web.UI.HtmlControls.HtmlSelect
        Dim __ctrl As System.Web.UI.HtmlControls.HtmlSelect

        __ctrl = New System.Web.UI.HtmlControls.HtmlSelect
        Me.cmbBatchSelectionInStoreIssue = __ctrl
        __ctrl.ID = "cmbBatchSelectionInStoreIssue"

        Dim __item251 As System.Web.UI.WebControls.ListItem = Me.__BuildControl__control251
        Dim __item252 As System.Web.UI.WebControls.ListItem
        Dim __parser As System.Web.UI.IParserAccessor = __ctrl

        __parser.AddParsedSubObject(__item251)
        __item252 = Me.__BuildControl__control252
        __parser.AddParsedSubObject(__item252)
        Return __ctrl
    End Function

End Class
End Namespace
