Option Strict On
Option Explicit On

Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.HtmlControls
Imports System.Web.UI.WebControls

Namespace ASP
Partial Public Class pharmacystore_storeparameter_aspx
    Inherits Global.Store_StoreParameter

    ''' <summary>
    ''' Held once for all instances of the page and passed to SetStringResourcePointer in
    ''' FrameworkInitialize; every CreateResourceBasedLiteralControl call in this class reads its
    ''' markup slice from the resource it points to.
    ''' </summary>
    Private Shared __stringResource As Object

    ''' <summary>
    ''' Also shared by all instances of the page; FrameworkInitialize hands it to
    ''' AddWrappedFileDependencies on every request.
    ''' </summary>
    Private Shared __fileDependencies As Object

    ''' <summary>
    ''' Builds the reorder-level Save button and stores it in the page's btnSaveReorderLevel field
    ''' before configuring it, so page code and the control tree refer to the same instance.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlbtnSaveReorderLevel() As Button
        Dim button As Button = New Button()
        btnSaveReorderLevel = button
        button.TemplateControl = Me
        ' The stylesheet skin is applied before ID, Text and CssClass are set, so these explicit
        ' values override anything a theme skin supplies for a Button.
        button.ApplyStyleSheetSkin(Me)
        button.ID = "btnSaveReorderLevel"
        button.Text = "Save"
        button.CssClass = "NewButton SaveButton"
        Return button
    End Function

    ''' <summary>
    ''' Fills the update panel's content container with the whole parameter form. It is not called
    ''' directly: __BuildControlUpdParameter wraps it in a template, and it runs when the panel
    ''' instantiates that template, with the panel's container passed as __ctrl. Each control or
    ''' literal is added in the exact order it renders, so moving an AddParsedSubObject call moves
    ''' that element on the page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControl__control8(ByVal __ctrl As Control)
        Dim ctrlTable1 As HtmlTable
        Dim ctrlTxtFooterDamage, ctrlTxtFooterPurchaseReturn As HtmlTextArea
        Dim ctrlBtSaveCommonParameters As Button
        Dim ctrlTable5, ctrlTable6 As HtmlTable
        Dim ctrlCmbGSTInPurchase As HtmlSelect
        Dim ctrlBtnSaveGrn As Button
        Dim ctrlTable7 As HtmlTable
        Dim ctrlBtnSavePO As Button
        Dim ctrlTable8, ctrlTable2 As HtmlTable
        Dim ctrlCmbQuotationPreparation, ctrlCmbQuotationLinkingBasedOffer As HtmlSelect
        Dim ctrlBtnSaveIndentVsQuotation As Button
        Dim ctrlDivStoreReq As HtmlGenericControl
        Dim ctrlTable10 As HtmlTable
        Dim ctrlChkBasedOnPhysicalQuantity As HtmlInputCheckBox
        Dim ctrlCmdStockAdjustment As HtmlSelect
        Dim ctrlBtnSaveStoreRequestIssue As Button
        Dim ctrlTable11, ctrlTable12 As HtmlTable
        Dim ctrlTxtA As HtmlInputText
        Dim ctrlBtnSaveReorderLevel As Button
        Dim ctrlTxtB, ctrlTxtC, ctrlTxtAging1, ctrlTxtAging2, ctrlTxtAging3, ctrlTxtAging4 As HtmlInputText
        ' Children go through IParserAccessor so the container accepts them as it would accept
        ' parsed markup, including the literal text between controls.
        Dim parser As IParserAccessor = __ctrl
        ' Each resource-based literal is a (start, length) slice of the shared string resource,
        ' with the third argument marking it ASCII-only. The slices are contiguous: this one
        ' starts at 14776 with length 1134, and the next one, before Table2, starts at 14776 +
        ' 1134 = 15910. Changing any slice length means shifting the start of every later slice.
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(14776, 1134, True))
        ctrlTable1 = __BuildControlTable1()
        parser.AddParsedSubObject(ctrlTable1)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(15910, 399, True))
        ctrlTable2 = __BuildControlTable2()
        parser.AddParsedSubObject(ctrlTable2)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(16309, 813, True))
        ctrlTxtA = __BuildControltxtA()
        parser.AddParsedSubObject(ctrlTxtA)
        ' Short markup such as this B caption is built inline and takes nothing from the string
        ' resource, which is why the slice after txtC still starts at 16309 + 813 = 17122 despite
        ' the inline literals in between.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        B" & vbCrLf & "                                        "))
        ctrlTxtB = __BuildControltxtB()
        parser.AddParsedSubObject(ctrlTxtB)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        C" & vbCrLf & "                                        "))
        ctrlTxtC = __BuildControltxtC()
        parser.AddParsedSubObject(ctrlTxtC)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17122, 805, True))
        ctrlTxtAging1 = __BuildControltxtAging1()
        parser.AddParsedSubObject(ctrlTxtAging1)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        2" & vbCrLf & "                                        "))
        ctrlTxtAging2 = __BuildControltxtAging2()
        parser.AddParsedSubObject(ctrlTxtAging2)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        3" & vbCrLf & "                                        "))
        ctrlTxtAging3 = __BuildControltxtAging3()
        parser.AddParsedSubObject(ctrlTxtAging3)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                                        4" & vbCrLf & "                                        "))
        ctrlTxtAging4 = __BuildControltxtAging4()
        parser.AddParsedSubObject(ctrlTxtAging4)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(17927, 1352, True))
        ctrlTxtFooterDamage = __BuildControltxtFooterDamage()
        parser.AddParsedSubObject(ctrlTxtFooterDamage)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19279, 491, True))
        ctrlTxtFooterPurchaseReturn = __BuildControltxtFooterPurchaseReturn()
        parser.AddParsedSubObject(ctrlTxtFooterPurchaseReturn)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(19770, 272, True))
        ctrlBtSaveCommonParameters = __BuildControlbtSaveCommonParameters()
        parser.AddParsedSubObject(ctrlBtSaveCommonParameters)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20042, 661, True))
        ctrlTable5 = __BuildControlTable5()
        parser.AddParsedSubObject(ctrlTable5)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(20703, 302, True))
        ctrlTable6 = __BuildControlTable6()
        parser.AddParsedSubObject(ctrlTable6)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21005, 455, True))
        ctrlCmbGSTInPurchase = __BuildControlcmbGSTInPurchase()
        parser.AddParsedSubObject(ctrlCmbGSTInPurchase)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21460, 467, True))
        ctrlBtnSaveGrn = __BuildControlbtnSaveGrn()
        parser.AddParsedSubObject(ctrlBtnSaveGrn)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(21927, 583, True))
        ctrlTable7 = __BuildControlTable7()
        parser.AddParsedSubObject(ctrlTable7)
        ' Closes the div holding Table7 and opens a wrapper padded 50% from the left for the
        ' purchase-order Save button; closing tags in these literals pair with opening tags in
        ' earlier slices, so dropping one leaves the HTML unbalanced.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                        <div style=""padding-left: 50%; padding-top: 20px;"">" & vbCrLf & "                            "))
        ctrlBtnSavePO = __BuildControlbtnSavePO()
        parser.AddParsedSubObject(ctrlBtnSavePO)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(22510, 629, True))
        ctrlTable8 = __BuildControlTable8()
        parser.AddParsedSubObject(ctrlTable8)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23139, 327, True))
        ctrlCmbQuotationPreparation = __BuildControlcmbQuotationPreparation()
        parser.AddParsedSubObject(ctrlCmbQuotationPreparation)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            Quotation Linking Based on Offer" & vbCrLf & "                            "))
        ctrlCmbQuotationLinkingBasedOffer = __BuildControlcmbQuotationLinkingBasedOffer()
        parser.AddParsedSubObject(ctrlCmbQuotationLinkingBasedOffer)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & "                        <div style=""padding-left: 50%;"">" & vbCrLf & "                            "))
        ctrlBtnSaveIndentVsQuotation = __BuildControlbtnSaveIndentVsQuotation()
        parser.AddParsedSubObject(ctrlBtnSaveIndentVsQuotation)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23466, 524, True))
        ctrlDivStoreReq = __BuildControldivstorereq()
        parser.AddParsedSubObject(ctrlDivStoreReq)
        ' The Store Issue heading and its bordered tab are written inline here, and Table10 is
        ' placed inside that tab.
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                        <br />" & vbCrLf & "                        <span id=""Span12"" class=""SubHeadTitle"">Store Issue</span>" & vbCrLf & "                        <div class=""PTab LGBorder"">" & vbCrLf & "                            <br />" & vbCrLf & "                            "))
        ctrlTable10 = __BuildControlTable10()
        parser.AddParsedSubObject(ctrlTable10)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(23990, 523, True))
        ctrlChkBasedOnPhysicalQuantity = __BuildControlchkBasedOnPhysicalQuantity()
        parser.AddParsedSubObject(ctrlChkBasedOnPhysicalQuantity)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24513, 408, True))
        ctrlCmdStockAdjustment = __BuildControlcmdStockAdjustment()
        parser.AddParsedSubObject(ctrlCmdStockAdjustment)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(24921, 272, True))
        ctrlBtnSaveStoreRequestIssue = __BuildControlbtnSaveStoreRequestIssue()
        parser.AddParsedSubObject(ctrlBtnSaveStoreRequestIssue)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25193, 699, True))
        ctrlTable11 = __BuildControlTable11()
        parser.AddParsedSubObject(ctrlTable11)
        parser.AddParsedSubObject(Me.CreateResourceBasedLiteralControl(25892, 275, True))
        ctrlTable12 = __BuildControlTable12()
        parser.AddParsedSubObject(ctrlTable12)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "                            <br />" & vbCrLf & "                        </div>" & vbCrLf & "                        <br />" & vbCrLf & "                        <div style=""padding-left: 50%; padding-bottom: 12px;"">" & vbCrLf & "                            "))
        ' The reorder-level Save button is the last control in the panel; the literal after it
        ' closes the button wrapper and the enclosing divs opened in earlier slices.
        ctrlBtnSaveReorderLevel = __BuildControlbtnSaveReorderLevel()
        parser.AddParsedSubObject(ctrlBtnSaveReorderLevel)
        parser.AddParsedSubObject(New LiteralControl("</div>" & vbCrLf & "                    </div>" & vbCrLf & "                </div>" & vbCrLf & "                <div class=""H20px"">" & vbCrLf & "                </div>" & vbCrLf & "                </div>" & vbCrLf & "                </div>" & vbCrLf & "            "))
    End Sub

    ''' <summary>
    ''' Creates the UpdatePanel and stores it in UpdParameter. Its content is not built here: the
    ''' CompiledTemplateBuilder defers __BuildControl__control8 until the panel instantiates its
    ''' ContentTemplate, so every control inside the panel exists only after that point.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlUpdParameter() As UpdatePanel
        Dim panel As UpdatePanel = New UpdatePanel()
        UpdParameter = panel
        panel.ContentTemplate = New CompiledTemplateBuilder(New BuildTemplateMethod(AddressOf __BuildControl__control8))
        panel.ID = "UpdParameter"
        Return panel
    End Function

    ''' <summary>
    ''' Builds the server form and stores it in form1. The ScriptManager is added before the update
    ''' panel because an UpdatePanel needs a ScriptManager earlier in the page to perform partial
    ''' updates.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Function __BuildControlform1() As HtmlForm
        Dim form As HtmlForm = New HtmlForm()
        form1 = form
        form.ID = "form1"
        Dim ctrlScriptManager As ScriptManager
        Dim ctrlUpdParameter As UpdatePanel
        Dim parser As IParserAccessor = form
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    "))
        ctrlScriptManager = __BuildControlscripmanager1()
        parser.AddParsedSubObject(ctrlScriptManager)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "    " & vbCrLf & "        "))
        ctrlUpdParameter = __BuildControlUpdParameter()
        parser.AddParsedSubObject(ctrlUpdParameter)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "    " & vbCrLf & vbCrLf & "    "))
        Return form
    End Function

    ''' <summary>
    ''' Builds the page's top-level tree in render order: doctype and html opening, head, body
    ''' opening, the form with everything else nested in it, then the closing tags.
    ''' </summary>
    <DebuggerNonUserCode()>
    Private Sub __BuildControlTree(ByVal __ctrl As pharmacystore_storeparameter_aspx)
        ' Culture is initialized before any child control is built, so culture-dependent work
        ' during construction sees the request's culture.
        InitializeCulture()
        Dim ctrlHead As HtmlHead
        Dim ctrlForm As HtmlForm
        Dim parser As IParserAccessor = __ctrl
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & vbCrLf & "<!DOCTYPE html PUBLIC ""-//W3C//DTD XHTML 1.0 Transitional//EN"" ""http://www.w3.org/TR/xhtml1/DTD/xhtml1-transitional.dtd"">" & vbCrLf & "<html xmlns=""http://www.w3.org/1999/xhtml"">" & vbCrLf))
        ctrlHead = __BuildControlHead1()
        parser.AddParsedSubObject(ctrlHead)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "<body>" & vbCrLf & "    "))
        ctrlForm = __BuildControlform1()
        parser.AddParsedSubObject(ctrlForm)
        parser.AddParsedSubObject(New LiteralControl(vbCrLf & "</body>" & vbCrLf & "</html>" & vbCrLf))
    End Sub

    ''' <summary>
    ''' Prepares the page on each request in a fixed order: base initialization, the string-resource
    ''' pointer, the control tree, file dependencies, then input validation.
    ''' </summary>
    <DebuggerNonUserCode()>
    Protected Overrides Sub FrameworkInitialize()
        MyBase.FrameworkInitialize()
        ' Must run before __BuildControlTree, because every CreateResourceBasedLiteralControl call
        ' during the build reads its slice from this resource.
        Me.SetStringResourcePointer(__stringResource, 0)
        __BuildControlTree(Me)
        AddWrappedFileDependencies(__fileDependencies)
        ' Turns on ASP.NET request validation, so the form, query string and cookie collections
        ' are checked when page code reads them, not at this point.
        Request.ValidateInput()
    End Sub

    ''' <summary>
    ''' Returns a fixed value instead of computing one, so the page type's hash stays the same
    ''' across requests and application restarts.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Function GetTypeHashCode() As Integer
        Return -385575624
    End Function

    ''' <summary>
    ''' Adds nothing of its own; the request is handled entirely by the base page.
    ''' </summary>
    <DebuggerNonUserCode()>
    Public Overrides Sub ProcessRequest(ByVal context As HttpContext)
        MyBase.ProcessRequest(context)
    End Sub
End Class
End Namespace
