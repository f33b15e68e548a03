Imports System.Globalization
Imports System.IO
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports System.Threading
Imports Xunit

''' <summary>
''' The ten jobs and the rules that they rest on, through the page served the README way: each
''' test does what a user does and checks the ShowError message and what the database holds.
''' </summary>
Public Class PageTests

    ''' <summary>
    ''' A fresh client starts with an empty cookie jar, so Open begins a new session, and the
    ''' session module loads the store counter and hospital code again.
    ''' </summary>
    Private ReadOnly _page As New PageClient

    Public Sub New()
        ' Reset runs before Open so that the page loads the seeded values.
        Database.Reset()
        _page.Open()
    End Sub

    ''' <summary>
    ''' Reads one value from the ST01 row. Callers may pass an expression such as to_char(...)
    ''' instead of a plain column.
    ''' </summary>
    Private Shared Function Store(ByVal column As String) As String
        Return Database.Scalar("SELECT " & column & " FROM STORE_PARAMETER WHERE PS_STCODE = 'ST01'")
    End Function

    Private Shared Function Hospital(ByVal column As String) As String
        Return Database.Scalar("SELECT " & column & " FROM MASTER_HOSPITAL WHERE MH_CODE = 'H01'")
    End Function

    Private Shared Function Mappings() As String
        ' Each mapping becomes one string of its four codes, and the strings are comma-joined in
        ' GRP_KEY order. With no rows, string_agg yields NULL, which Scalar turns into an empty
        ' string.
        Return Database.Scalar("SELECT string_agg(MHCODE || CMODULE || GRP_KEY || SR_APRLVL, ',' ORDER BY GRP_KEY) FROM UGSRAPRLEVEL")
    End Function

    <Fact>
    Public Sub OpenLoadsEverySectionForTheSessionStoreAndHospital()
        ' Fields reads the rendered form, so these checks see what the load put into each control.
        Dim form As Dictionary(Of String, String) = _page.Fields()
        Assert.Equal("", _page.Message)
        Assert.Equal("101", form("txtPurchaseOrder"))
        Assert.Equal("01/04/2026", form("txtOpeningStockDate"))
        Assert.Equal("TIN-CGH-0001", form("txtHospitalTINNo"))
        Assert.Equal("Y", form("cmbQuotationLinkingBasedOffer"))
        Assert.Equal("H01", form("ddlHospital"))
        Assert.Contains(">Store Keeper</option>", _page.Html)
        Assert.Contains("id=""OthersParam""", _page.Html)
        ' rptMapInfo$ctl01 is the repeater's first item, which holds the seeded PHARM mapping.
        Assert.Equal("PHARM", form("rptMapInfo$ctl01$hdnusrgrp"))
    End Sub

    <Fact>
    Public Sub SaveCommonParameters()
        ' The post carries the changed fields plus the button's name, as a browser posts a click;
        ' every other field goes back as it was rendered.
        _page.Post("txtPurchaseOrder", "321", "txtHospitalTINNo", "TIN-9", "btSaveCommonParameters", "Save")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        Assert.Equal("321", Store("PSN_LPONO"))
        Assert.Equal("TIN-9", Hospital("HOC_TINNUMBER"))
    End Sub

    <Fact>
    Public Sub SaveGrnParameters()
        ' The date is typed as dd/MM/yyyy and read back through to_char, so the test checks the
        ' stored date rather than its text.
        _page.Post("txtPurchaseDays", "45", "txtGRNInvoiceGraceDate", "15/02/2026", "btnSaveGrn", "Save")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        Assert.Equal("45", Store("PSN_PURCHDAYS"))
        Assert.Equal("2026-02-15", Hospital("to_char(HOD_MINDATE, 'YYYY-MM-DD')"))
    End Sub

    <Fact>
    Public Sub SavePurchaseOrderParameters()
        ' A checked box posts on, which the save stores as Y.
        _page.Post("txtPOValidityDays", "60", "chkPaymentTerms", "on", "btnSavePO", "Save")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        Assert.Equal("60", Store("PSN_POVALIDITYDAYS"))
        Assert.Equal("Y", Store("PaymentTermsMandatoryinPO"))
    End Sub

    <Fact>
    Public Sub SaveIndentVsQuotationParameters()
        ' The combo's value lands in PSC_QUOTBASEDONOFFERITEM, the column behind
        ' QuotationLinkingBasedOnOffer.
        _page.Post("txtIndentPendingDays", "9", "cmbQuotationLinkingBasedOffer", "N", "btnSaveIndentVsQuotation", "Save")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        Assert.Equal("9", Store("PSN_INDENTPENDDAYS"))
        Assert.Equal("N", Store("PSC_QUOTBASEDONOFFERITEM"))
    End Sub

    <Fact>
    Public Sub SaveStoreRequestIssueParameters()
        ' Nothing drops chkLoginUser from the post, as for an unchecked box, and the save stores N
        ' for it.
        _page.Post("cmbReqapproval", "N", "cmdStockAdjustment", "N", "chkLoginUser", Nothing, "btnSaveStoreRequestIssue", "Save")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        Assert.Equal("N", Store("PSC_SR_APPRVLREQ"))
        Assert.Equal("N", Store("IssueByLoginUser"))
        Assert.Equal("N", Hospital("HOC_STOCKADJVAL"))
    End Sub

    <Fact>
    Public Sub SaveReorderLevelParameters()
        _page.Post("txtMinimumStoreLevelAlert", "12", "txtMaximumReOrderLevelStock", "70", "btnSaveReorderLevel", "Save")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        Assert.Equal("12", Store("PSN_MIN_DAYS"))
        Assert.Equal("70", Store("PSN_REMAX_DAYS"))
    End Sub

    <Fact>
    Public Sub SwitchingRequestApprovalShowsAndHidesTheMappingSection()
        ' __EVENTTARGET names the combo, as its auto-postback script would, so the page handles a
        ' selection change with no save button pressed.
        _page.Post("cmbReqapproval", "N", "__EVENTTARGET", "cmbReqapproval")
        Assert.DoesNotContain("id=""OthersParam""", _page.Html)
        _page.Post("cmbReqapproval", "Y", "__EVENTTARGET", "cmbReqapproval")
        Assert.Contains("id=""OthersParam""", _page.Html)
        ' After the switch to N and back, the store row reads Y.
        Assert.Equal("Y", Store("PSC_SR_APPRVLREQ"))
    End Sub

    <Fact>
    Public Sub AddMapping()
        ' An image button posts its click as .x and .y coordinates, and those fields are how the
        ' page sees that it was pressed.
        _page.Post("ddlUSerGroup", "STORE", "ddllvlapprvl", "OS", "imgsaveApprl.x", "1", "imgsaveApprl.y", "1")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        ' PHARM sorts before STORE, so the new mapping comes second.
        Assert.Equal("H01PSPHARMSS,H01PSSTOREOS", Mappings())
        ' The list is bound again after the save, and the new group appears as the repeater's
        ' second item.
        Assert.Equal("STORE", _page.Fields()("rptMapInfo$ctl02$hdnusrgrp"))
    End Sub

    <Fact>
    Public Sub DeleteMapping()
        ' Presses delete on the first listed item, which is the only mapping in the seed.
        _page.Post("rptMapInfo$ctl01$imgDelete.x", "1", "rptMapInfo$ctl01$imgDelete.y", "1")
        Assert.Equal("Info: Mapping Deleted Successfully", _page.Message)
        ' The table is now empty, so string_agg gives NULL and Mappings returns an empty string.
        Assert.Equal("", Mappings())
        Assert.False(_page.Fields().ContainsKey("rptMapInfo$ctl01$hdnusrgrp"))
    End Sub

    <Fact>
    Public Sub CommonSaveStoresEmptyNumbersAsZeroStripsQuotesAndDatesEmptyAsToday()
        ' Posts an empty number, a licence number containing quotes and an empty date, to check
        ' how the common save treats each one.
        _page.Post("txtPurchaseOrder", "", "txtPharmacyDrugLiscenceNo1", "DL 'A' 7", "txtOpeningStockDate", "", "btSaveCommonParameters", "Save")
        Assert.Equal("Info: Data Saved Successfully", _page.Message)
        Assert.Equal("0", Store("PSN_LPONO"))
        Assert.Equal("DL A 7", Store("PSC_DLNO1"))
        ' Both sides are compared as ISO text, so the expected date does not depend on the test
        ' machine's culture.
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd", CultureInfo.InvariantCulture), Store("to_char(PSD_STDATE, 'YYYY-MM-DD')"))
    End Sub

    <Fact>
    Public Sub GrnDespatchIsSavedOnlyWithGrnApproval()
        ' Despatch is checked but approval is not, and both columns come back N. Once approval is
        ' on, the checked despatch is kept.
        _page.Post("chkGRNApproval", Nothing, "chkGrnDiaspatch", "on", "btnSaveGrn", "Save")
        Assert.Equal("N", Store("PSC_PURCHDESPATCH"))
        Assert.Equal("N", Store("PSC_PURAPPROVALFORPOST"))
        _page.Post("chkGRNApproval", "on", "chkGrnDiaspatch", "on", "btnSaveGrn", "Save")
        Assert.Equal("Y", Store("PSC_PURCHDESPATCH"))
    End Sub

    <Fact>
    Public Sub MirroredCheckboxesHaveTheirClickHandlersAndEitherSavesY()
        Dim handlers As MatchCollection = Regex.Matches(_page.Html, "onclick=""return (\w+)\(\)""")
        ' The page has four check boxes with onclick handlers, and every handler they name must be
        ' defined as a function in the page.
        Assert.Equal(4, handlers.Count)
        For Each handler As Match In handlers
            Assert.Contains("function " & handler.Groups(1).Value & "()", _page.Html)
        Next
        ' Only one box of each mirrored pair is checked, and either box alone is enough to store
        ' Y.
        _page.Post("chkUpdateLastPurchaseInItemMaster1", "on", "chkUpdateLastPurchaseInItemMaster2", Nothing,
                   "chkShowItemBarcodeStickerQuantityNumbers1", Nothing, "chkShowItemBarcodeStickerQuantityNumbers2", "on", "btnSaveGrn", "Save")
        Assert.Equal("Y", Store("PSC_UPDATE_GRNRATE"))
        Assert.Equal("Y", Store("PSC_BARCODEQTY_IN_NUMBERS"))
        ' With both boxes of the pair unchecked, the column becomes N.
        _page.Post("chkUpdateLastPurchaseInItemMaster1", Nothing, "chkUpdateLastPurchaseInItemMaster2", Nothing, "btnSaveGrn", "Save")
        Assert.Equal("N", Store("PSC_UPDATE_GRNRATE"))
    End Sub

    ''' <summary>
    ''' Each row gives the chosen group, the chosen level and the expected warning: the list's
    ''' placeholder item, level 0, and the group the seed already maps.
    ''' </summary>
    <Theory>
    <InlineData("----Select-----", "SS", "Warning: Please select User Group")>
    <InlineData("STORE", "0", "Warning: Please select Level of Approval")>
    <InlineData("PHARM", "SS", "Warning: User Group already mapped")>
    Public Sub MappingWithoutGroupOrLevelOrAlreadyListedWarnsAndSavesNothing(ByVal group As String, ByVal level As String, ByVal warning As String)
        _page.Post("ddlUSerGroup", group, "ddllvlapprvl", level, "imgsaveApprl.x", "1", "imgsaveApprl.y", "1")
        Assert.Equal(warning, _page.Message)
        ' After each warning, the seeded mapping is still the only one in the table.
        Assert.Equal("H01PSPHARMSS", Mappings())
    End Sub

    ''' <summary>
    ''' Each row empties a table after the page has opened, then presses a control that needs one of
    ''' the removed rows.
    ''' </summary>
    <Theory>
    <InlineData("DELETE FROM STORE_PARAMETER", "Error: Error On Saving Purchase order Parameters", "btnSavePO", "Save")>
    <InlineData("DELETE FROM UGSRAPRLEVEL", "Error: Unable to delete user level mapping", "rptMapInfo$ctl01$imgDelete.x", "1", "rptMapInfo$ctl01$imgDelete.y", "1")>
    Public Sub RowGoneSinceOpenFailsNamingWhatFailed(ByVal sql As String, ByVal message As String, ParamArray press As String())
        ' The page was opened in the constructor, so its form still refers to rows that are now
        ' gone.
        Database.Execute(sql)
        _page.Post(press)
        ' The save's update matches no row and the delete affects none, so each returns False and
        ' the page shows its own error.
        Assert.Equal(message, _page.Message)
    End Sub

    <Fact>
    Public Sub ApprovalNHidesTheMappingSectionOnOpenAndSwitchingToYListsTheMappings()
        ' N is stored before a new session opens, so the page renders without the mapping section
        ' from the start.
        Database.Execute("UPDATE STORE_PARAMETER SET PSC_SR_APPRVLREQ = 'N'")
        Dim page As New PageClient
        page.Open()
        Assert.DoesNotContain("id=""OthersParam""", page.Html)
        ' The store request block is still rendered, with the class style5.
        Assert.Contains("id=""divstorereq"" class=""style5""", page.Html)
        page.Post("cmbReqapproval", "Y", "__EVENTTARGET", "cmbReqapproval")
        ' Switching to Y binds the mapping list, whose first item is the seeded PHARM mapping.
        Assert.Equal("PHARM", page.Fields()("rptMapInfo$ctl01$hdnusrgrp"))
    End Sub

    <Fact>
    Public Sub DateBoxesCalendarIsServedWhereTheHeadNamesIt()
        ' The date box's focus handler calls NewCal, with its apostrophes HTML-encoded as &#39;
        ' inside the attribute.
        Assert.Contains("onfocus=""javascript:NewCal(&#39;txtOpeningStockDate&#39;", _page.Html)
        Dim http As New HttpClient
        Dim site As New Uri(PageClient.Url)
        ' The script and theme URLs are read from the page head and resolved against the page URL,
        ' so relative paths also work.
        Dim script As New Uri(site, Regex.Match(_page.Html, "src=""([^""]*/jquery-ui-[^""]*)""").Groups(1).Value)
        Dim theme As New Uri(site, Regex.Match(_page.Html, "href=""([^""]*/jquery-ui-[^""]*)""").Groups(1).Value)
        Assert.Contains(".datepicker", http.GetStringAsync(script).Result)
        ' The first image referenced by the theme's CSS must be served, at a path relative to the
        ' theme file.
        Dim image As String = Regex.Match(http.GetStringAsync(theme).Result, "url\(""?(images/[^"")]*)").Groups(1).Value
        Assert.True(http.GetAsync(New Uri(theme, image)).Result.IsSuccessStatusCode, image)
        ' NewCal is defined in Common.js, which sits one folder above the page.
        Assert.Contains("function NewCal(", http.GetStringAsync(New Uri(site, "../Script/Common.js")).Result)
    End Sub

    <Fact>
    Public Sub EmptyStoreCounterAsksForOne()
        ' Goes four levels up from the test output folder to reach the site's web.config.
        Dim config As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "src", "web.config")
        Dim original As String = File.ReadAllText(config)
        Try
            ' Clears StoreCounter's value. Changing web.config makes ASP.NET restart the site.
            File.WriteAllText(config, original.Replace("key=""StoreCounter"" value=""ST01""", "key=""StoreCounter"" value="""""))
            ' Waits until the restarted site answers a new session with a message.
            Dim page As PageClient = OpenOnceRestarted(Function(p) p.Message <> "")
            Assert.Equal("Error: Please select Store Counter", page.Message)
            ' No common parameters were loaded, so the seeded 101 is absent.
            Assert.DoesNotContain("value=""101""", page.Html)
        Finally
            ' Finally restores the config even when an assert fails, then waits for the page to
            ' show 101 again, so later tests meet the site with its usual store counter.
            File.WriteAllText(config, original)
            OpenOnceRestarted(Function(p) p.Html.Contains("value=""101"""))
        End Try
    End Sub

    ''' <summary>Opens the page in new sessions until the site, restarted for its web.config, shows what is awaited.</summary>
    Private Shared Function OpenOnceRestarted(ByVal restarted As Func(Of PageClient, Boolean)) As PageClient
        ' Tries up to 60 times, half a second apart (about 30 seconds). Each try uses a new
        ' client, and so a new session that picks up the current appSettings. If the condition
        ' never holds, the last page is returned and the caller's asserts report the failure.
        Dim page As New PageClient
        For attempt As Integer = 1 To 60
            Thread.Sleep(500)
            page = New PageClient
            page.Open()
            If restarted(page) Then Exit For
        Next
        Return page
    End Function
End Class
