' Loads one store counter's configuration parameters into a settings page and writes them back one
' section at a time. Page_Load first checks that a store counter is in the session. LoadParameters
' then fills every control from a single StoreParameterDto, and the hospital and user group lists
' are bound for the approval mapping grid. Each save button builds a fresh StoreParameterDto from
' its own section's controls and passes it to a matching PharmacyStoreBLL save call, keyed by the
' session's StoreCounter and, for some, by HoCode too. Approval mappings are added through
' imgsaveApprl and removed through the repeater's DeleteRow command, and their panel is shown only
' when requisition approval is "Y".
Imports System.Data.SqlClient
Imports System.Data
Imports Cylaza.Mediware.CAS.Domain
Imports Cylaza.Mediware.CAS.Core

Partial Class Store_StoreParameter
    Inherits System.Web.UI.Page

    ''' <summary>
    ''' Shared helper used across the page for logging, running client script and formatting dates;
    ''' several methods also create their own local GenFunction instances.
    ''' </summary>
    Dim _genFun As New GenFunction
    ''' <summary>
    ''' Business layer instance used by LoadParameters, every save handler, the delete command and
    ''' the mapping save; the three list loaders create their own PharmacyStoreBLL instead.
    ''' </summary>
    Dim _storeBLL As New PharmacyStoreBLL

    ''' <summary>
    ''' Fills every section of the page from one StoreParameterDto, then sets the panel's visibility
    ''' and the client-side checkbox state. Any failure, including an empty read, is logged and
    ''' shown as a single load error. Controls assigned before the failure keep their new values.
    ''' </summary>
    Private Sub LoadParameters()
        Dim objGenFun As New GenFunction
        Try
            Dim stParameter As StoreParameterDto
            ' The read is keyed by Session("StoreCounter") and Session("HoCode"); Page_Load calls
            ' this only after confirming that the store counter is set.
            stParameter = _storeBLL.LoadCommonParameters(Session("StoreCounter"), Session("HoCode"))
            ' A Nothing result is turned into an exception so it takes the same catch path as a
            ' failed query: it is logged and then reported through ShowError.
            If IsNothing(stParameter) Then
                Throw New Exception("Error on QUERY")
            Else
                With stParameter
                    ' In this block, a DBNull member becomes an empty string and any other value
                    ' is shown as it is, so missing settings appear as blank inputs.
                    txtPurchaseOrder.Value = IIf(IsDBNull(.PSN_LPONO), "", .PSN_LPONO)
                    txtPurchase.Value = IIf(IsDBNull(.PSN_LPUNO), "", .PSN_LPUNO)
                    txtDamage.Value = IIf(IsDBNull(.PSN_DAMAGE), "", .PSN_DAMAGE)
                    txtPurchaseClaim.Value = IIf(IsDBNull(.PSN_PCLNO), "", .PSN_PCLNO)
                    txtGRN.Value = IIf(IsDBNull(.PSN_LGRNO), "", .PSN_LGRNO)
                    txtPurchaseReturn.Value = IIf(IsDBNull(.PSN_PURET), "", .PSN_PURET)
                    txtIndent.Value = IIf(IsDBNull(.PSN_LINDNO), "", .PSN_LINDNO)
                    txtStoreIssue.Value = IIf(IsDBNull(.PSN_LSINO), "", .PSN_LSINO)
                    txtExpiryGraceDays.Value = IIf(IsDBNull(.PSN_DAYS), "", .PSN_DAYS)
                    txtStoreExpiry.Value = IIf(IsDBNull(.PSN_PSTEXP), "", .PSN_PSTEXP)
                    cmbBarcodeGeneration.Value = IIf(IsDBNull(.PSC_BARCODE), "", .PSC_BARCODE)
                    cmbAutoRefresh.Value = IIf(IsDBNull(.PSC_AUTOREFRESH), "", .PSC_AUTOREFRESH)
                    txtPharmacyDrugLiscenceNo1.Value = IIf(IsDBNull(.PSC_DLNO1), "", .PSC_DLNO1)
                    txtPharmacyDrugLiscenceNo2.Value = IIf(IsDBNull(.PSC_DLNO2), "", .PSC_DLNO2)
                    txtPharmacyDrugLiscenceNo3.Value = IIf(IsDBNull(.PSC_DLNO3), "", .PSC_DLNO3)
                    txtPharmacyDrugLiscenceNo4.Value = IIf(IsDBNull(.PSC_DLNO4), "", .PSC_DLNO4)
                    ' Dates are shown as dd/MM/yyyy text, the same pattern the common save parses
                    ' back with ConvertToDate, so a loaded date is saved unchanged if the user
                    ' leaves it alone.
                    txtOpeningStockDate.Value = IIf(IsDBNull(.PSD_STDATE), "", New GenFunction().GetDateString(.PSD_STDATE, "dd/MM/yyyy"))
                    txtCutOffDate.Value = IIf(IsDBNull(.PSD_CUTOFFDT), "", New GenFunction().GetDateString(.PSD_CUTOFFDT, "dd/MM/yyyy"))
                    cmbBatchNoEntry.Value = IIf(IsDBNull(.PSN_EXPBATCH), "", .PSN_EXPBATCH)
                    txtCess.Value = IIf(IsDBNull(.PSC_CESS), "", .PSC_CESS)
                    txtDate.Value = IIf(IsDBNull(.PSD_DLDATE), "", New GenFunction().GetDateString(.PSD_DLDATE, "dd/MM/yyyy"))
                    cmbDecimalPlaceForPurchaseRateAndMrp.Value = IIf(IsDBNull(.HON_INVENTORYDECIMAL), "", .HON_INVENTORYDECIMAL)
                    txtHospitalTINNo.Value = IIf(IsDBNull(.HOC_TINNUMBER), "", .HOC_TINNUMBER)
                    txtA.Value = IIf(IsDBNull(.PSN_A_VALUE), "", .PSN_A_VALUE)
                    txtB.Value = IIf(IsDBNull(.PSN_B_VALUE), "", .PSN_B_VALUE)
                    txtC.Value = IIf(IsDBNull(.PSN_C_VALUE), "", .PSN_C_VALUE)
                    txtAging1.Value = IIf(IsDBNull(.PSN_AGE1), "", .PSN_AGE1)
                    txtAging2.Value = IIf(IsDBNull(.PSN_AGE2), "", .PSN_AGE2)
                    txtAging3.Value = IIf(IsDBNull(.PSN_AGE3), "", .PSN_AGE3)
                    txtAging4.Value = IIf(IsDBNull(.PSN_AGE4), "", .PSN_AGE4)
                    txtFooterDamage.Value = IIf(IsDBNull(.PSC_FOOT_DAMAGE), "", .PSC_FOOT_DAMAGE)
                    txtFooterPurchaseReturn.Value = IIf(IsDBNull(.PSC_FOOT_PRETURN), "", .PSC_FOOT_PRETURN)
                    txtTemporaryGRNFooter.Value = IIf(IsDBNull(.PSC_FOOT_GRN), "", .PSC_FOOT_GRN)
                    txtGRNFooterNote.Value = IIf(IsDBNull(.PSC_FOOT_PURCHASE), "", .PSC_FOOT_PURCHASE)
                    ' Each flag checks its box only when the stored value is exactly "Y"; any
                    ' other value clears the box.
                    If (.PSC_GRNNONSTOCKABLE = "Y") Then
                        chkAllowEntryOfNonStockableItems.Checked = True
                    Else
                        chkAllowEntryOfNonStockableItems.Checked = False
                    End If
                    If (.PSC_FREEQTYCHK = "Y") Then
                        chkShowFreeQtyInformationOnLastPurchase.Checked = True
                    Else
                        chkShowFreeQtyInformationOnLastPurchase.Checked = False
                    End If
                    If (.HOC_DEFLTDTINFIND = "Y") Then
                        chkDefaultDateInFindwindow.Checked = True
                    Else
                        chkDefaultDateInFindwindow.Checked = False
                    End If
                    If (.PSC_PO_APPROVAL = "Y") Then
                        chkPurchaseOrderApproval.Checked = True
                    Else
                        chkPurchaseOrderApproval.Checked = False
                    End If
                    If (.PaymentTermsMandatoryinPO = "Y") Then
                        chkPaymentTerms.Checked = True
                    Else
                        chkPaymentTerms.Checked = False
                    End If
                    If (.PSC_POQTYCHECK = "Y") Then
                        chkPOQtyValidationinGRN.Checked = True
                    Else
                        chkPOQtyValidationinGRN.Checked = False
                    End If
                    If (.PSC_HIGHPRIORITYLIST = "Y") Then
                        chkListHighPriorityRequisitions.Checked = True
                    Else
                        chkListHighPriorityRequisitions.Checked = False
                    End If
                    ' From here on, most members are assigned straight to their controls without
                    ' the DBNull-to-blank mapping used in the block above.
                    txtGRNInvoiceGraceDate.Value = New GenFunction().GetDateString(.HOD_MINDATE, "dd/MM/yyyy")
                    txtGRNPurchaseExpiryGraceDays.Value = .PSN_EXPGRACE
                    If (.PSC_VENDEREVLAUTO = "Y") Then
                        chkVendorEvaluationAutomatic.Checked = True
                    Else
                        chkVendorEvaluationAutomatic.Checked = False
                    End If

                    If (.PSC_CASHTYPE_GRN = "Y") Then
                        chkCash.Checked = True
                    Else
                        chkCash.Checked = False
                    End If
                    If (.PSC_CREDITTYPE_GRN = "Y") Then
                        chkCredit.Checked = True
                    Else
                        chkCredit.Checked = False
                    End If

                    ' A missing supplier-item setting defaults to "N" before it drives the
                    ' dropdowns; the default is written onto the DTO itself as well as into the
                    ' controls.
                    If (IsDBNull(.PSC_SUPP_ITEM)) Then .PSC_SUPP_ITEM = "N"

                    ' One stored setting feeds both listing dropdowns; btnSaveGrn reads back only
                    ' cmbItemListingUnderGRNpur.
                    cmbItemListingUnderGRNtmp.Value = .PSC_SUPP_ITEM
                    cmbItemListingUnderGRNpur.Value = .PSC_SUPP_ITEM
                    ' One stored flag drives a pair of checkboxes. btnSaveGrn stores "Y" if either
                    ' box of the pair is checked, so only this load keeps the pair in step.
                    If (.PSC_UPDATE_GRNRATE = "Y") Then
                        chkUpdateLastPurchaseInItemMaster1.Checked = True
                        chkUpdateLastPurchaseInItemMaster2.Checked = True
                    Else
                        chkUpdateLastPurchaseInItemMaster1.Checked = False
                        chkUpdateLastPurchaseInItemMaster2.Checked = False
                    End If
                    If (.PSC_BARCODEQTY_IN_NUMBERS = "Y") Then
                        chkShowItemBarcodeStickerQuantityNumbers1.Checked = True
                        chkShowItemBarcodeStickerQuantityNumbers2.Checked = True
                    Else
                        chkShowItemBarcodeStickerQuantityNumbers1.Checked = False
                        chkShowItemBarcodeStickerQuantityNumbers2.Checked = False
                    End If
                    cmbAmountEntryInPurchase.Value = .PSC_AMTREQ
                    txtPurchaseDays.Value = .PSN_PURCHDAYS
                    cmbGRNNetAmountRoundTo.Value = .PSN_GRN_NETROUND
                    cmbDecimalPlacesForQuantity.Value = .PSN_GRNQTYDECIMAL

                    cmbPOReqAuthorization.Value = .PSC_PO_REQAUTH
                    cmbPOBulkGeneration.Value = .PSC_PO_BULKGENERATION
                    cmbReorderLevelWiseItemListingInPO.Value = .PSC_MS_POGEN
                    cmbPOGeneration.Value = .PSC_POGENERATION
                    txtShowsLastDaysofPurchaseAndIssue.Value = .PSN_PURISSDAYS
                    txtPOValidityDays.Value = .PSN_POVALIDITYDAYS
                    txtExpectedDeliveryInDays.Value = .PSN_POEXPDAY
                    txtPurchaseOrderFooter1.Value = .PSC_FOOTER_PORDER
                    txtPurchaseOrderFooter2.Value = .PSC_FOOT_PORDER
                    txtPORemarks.Value = .PST_REMARKS_ORDER
                    txtPOPrintSignedBy.Value = .PSC_PORDER_APPROVEDBY
                    txtstadd1.Value = .PSN_ADDRESS1
                    txtstadd2.Value = .PSN_ADDRESS2
                    txtstadd3.Value = .PSN_ADDRESS3
                    txtstadd4.Value = .PSN_ADDRESS4

                    ' Indent, quotation and issue members each feed one control, and that control
                    ' is read back by the save button of its own section.
                    txtIndentPendingDays.Value = .PSN_INDENTPENDDAYS
                    txtPurchaseOrderPendingDays.Value = .PSN_POPENDDAYS
                    cmbQuotationPreparation.Value = .PSN_QUOTMANUFWISE
                    cmbQuotationLinkingBasedOffer.Value = .PSC_QUOTBASEDONOFFERITEM

                    cmbRequestAllowfromIndentOrNursingStation.Value = .ST_INTENT
                    cmbShowPurchaseRateInRequisition.Value = .PSC_SHOWSTOREITEM
                    cmbFullIssue.Value = .PSC_STREQFULL
                    cmbRestrictOutletInDirectStoreIssue.Value = .PSC_OUTLET
                    cmbIssueRateIn.Value = .PSC_SIAMT
                    cmbMarkingRequiredForDirectStoreIssue.Value = .PSC_DIRECTISS_ACKMNT
                    cmbDirectStoreIssue.Value = .PSC_DIRECTISSUE
                    cmbBatchSelectionInStoreIssue.Value = .PSC_BATCHSELECTION
                    txtShortExpiryDays.Value = .PSN_PSTSHORTEXP
                    txtExpiryDays.Value = .PSN_PSTEXP
                    If (.PSC_EXCESSQTY = "Y") Then
                        chkAllowQtyGreaterThanRequested.Checked = True
                    Else
                        chkAllowQtyGreaterThanRequested.Checked = False
                    End If
                    If (.MHC_STOCKADJ_PHYSICALQTY = "Y") Then
                        chkBasedOnPhysicalQuantity.Checked = True
                    Else
                        chkBasedOnPhysicalQuantity.Checked = False
                    End If
                    txtStoreIssueFooter.Value = .PSC_FOOT_STORE

                    txtMinimumStoreLevelAlert.Value = .PSN_MIN_DAYS
                    txtMaximumStoreLevelAlert.Value = .PSN_MAX_DAYS
                    txtMinimumReOrderLevelStock.Value = .PSN_REMIN_DAYS
                    txtMediumReOrderLevelStock.Value = .PSN_REMED_DAYS
                    txtMaximumReOrderLevelStock.Value = .PSN_REMAX_DAYS
                    If (.IssueByLoginUser = "Y") Then
                        chkLoginUser.Checked = True
                    Else
                        chkLoginUser.Checked = False
                    End If
                    If (.PSC_PURAPPROVALFORPOST = "Y") Then
                        chkGRNApproval.Checked = True
                    Else
                        chkGRNApproval.Checked = False
                    End If
                    If (.PSC_PURCHDESPATCH = "Y") Then
                        chkGrnDiaspatch.Checked = True
                    Else
                        chkGrnDiaspatch.Checked = False
                    End If
                    If (.PSC_STOCKAFTERAPPROVAL = "Y") Then
                        chkstkupdn.Checked = True
                    Else
                        chkstkupdn.Checked = False
                    End If
                    ' cmbReqapproval is filled through SelectedValue; the approval check below and
                    ' dispDiv both read that value.
                    cmdStockAdjustment.Value = .HOC_STOCKADJVAL
                    cmbReqapproval.SelectedValue = .PSC_SR_APPRVLREQ
                End With
                'For Req App
                If cmbReqapproval.SelectedValue = "Y" Then
                    ' The mapping list is bound only when requisition approval is on; otherwise
                    ' the repeater stays empty until cmbReqapproval changes to "Y".
                    LoadMultiLevelUserMapping()
                End If
            End If
            ' Shows or hides the approval mapping panel to match the loaded cmbReqapproval value.
            dispDiv()
            ' Fires the jQuery change event on both approval checkboxes so their client-side
            ' handlers react to the values just set on the server; a server-side assignment alone
            ' does not raise that event.
            _genFun.RunScript(Me, "  $('#chkGRNApproval,#chkGrnDiaspatch').change();", True)
        Catch ex As Exception
            ' Logs the method name, message and request URL, then tells the user through
            ' ShowError; the exception is not rethrown.
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Load Parameters');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Data is loaded only on the first request; on postbacks the controls keep what was posted,
    ''' and only the focus line below runs.
    ''' </summary>
    Protected Sub Page_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        If Not Page.IsPostBack Then
            Try
                ' The mapping panel starts hidden; LoadParameters, through dispDiv, shows it again
                ' when approval is "Y".
                Me.OthersParam.Visible = False
                ' CheckSession runs before any session values are read below.
                _genFun.CheckSession()
                ' Without a store counter there is no key for the parameters, so the page shows an
                ' error, clicks the close button on the client and returns before anything is
                ' loaded.
                If IsNothing(Session("StoreCounter")) Or Session("StoreCounter") = "" Then
                    _genFun.RunScript(Me, "ShowError('Error','Please select Store Counter'); $('#DivRightCloseButton').click(); ", False)
                    Exit Sub
                Else
                    ' LoadParameters runs before the list loaders, so if it binds the mapping
                    ' repeater, the hospital and user group dropdowns are still unbound at that
                    ' moment.
                    LoadParameters()
                    GetHospitals()
                    GetUSerGroups()
                End If
            Catch ex As Exception
                _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                     & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
                _genFun.RunScript(Me, "ShowError('Error','Error On Page Load');", False)
            End Try
        End If
        ' Focus is set on every request, including postbacks from the save buttons.
        txtPurchaseOrder.Focus()
    End Sub

    ''' <summary>
    ''' Saves the numbering and general section. Members not set here keep their default values in
    ''' the new DTO passed to SaveCommonParameters.
    ''' </summary>
    Protected Sub btSaveCommonParameters_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btSaveCommonParameters.Click
        Try
            Dim SaveStoreParameter As Boolean = False
            Dim stParameters As New StoreParameterDto
            Dim objGenFun As New GenFunction
            ' Each of the three dates falls back to today when its box is blank, and otherwise is
            ' parsed as dd/MM/yyyy; the parsed value is then read from the local variable.
            Dim dtOpeningStockDate, dtCutOffDate, dtDLDate As Date
            If txtOpeningStockDate.Value = "" Then
                objGenFun.ConvertToDate(Date.Now.Date, dtOpeningStockDate, "dd/MM/yyyy")
            Else
                objGenFun.ConvertToDate(txtOpeningStockDate.Value, dtOpeningStockDate, "dd/MM/yyyy")
            End If
            If txtCutOffDate.Value = "" Then
                objGenFun.ConvertToDate(Date.Now.Date, dtCutOffDate, "dd/MM/yyyy")
            Else
                objGenFun.ConvertToDate(txtCutOffDate.Value, dtCutOffDate, "dd/MM/yyyy")
            End If
            If txtDate.Value = "" Then
                objGenFun.ConvertToDate(Date.Now.Date, dtDLDate, "dd/MM/yyyy")
            Else
                objGenFun.ConvertToDate(txtDate.Value, dtDLDate, "dd/MM/yyyy")
            End If

            With stParameters
                ' A blank number box is stored as 0. Otherwise every apostrophe is removed first,
                ' so "10'5" is stored as "105".
                .PSN_LPONO = IIf(txtPurchaseOrder.Value = "", 0, txtPurchaseOrder.Value.Replace("'", ""))
                .PSN_LPUNO = IIf(txtPurchase.Value = "", 0, txtPurchase.Value.Replace("'", ""))
                .PSN_DAMAGE = IIf(txtDamage.Value = "", 0, txtDamage.Value.Replace("'", ""))
                .PSN_PCLNO = IIf(txtPurchaseClaim.Value = "", 0, txtPurchaseClaim.Value.Replace("'", ""))
                .PSN_LGRNO = IIf(txtGRN.Value = "", 0, txtGRN.Value.Replace("'", ""))
                .PSN_PURET = IIf(txtPurchaseReturn.Value = "", 0, txtPurchaseReturn.Value.Replace("'", ""))
                .PSN_LINDNO = IIf(txtIndent.Value = "", 0, txtIndent.Value.Replace("'", ""))
                .PSN_LSINO = IIf(txtStoreIssue.Value = "", 0, txtStoreIssue.Value.Replace("'", ""))
                .PSN_DAYS = IIf(txtExpiryGraceDays.Value = "", 0, txtExpiryGraceDays.Value.Replace("'", ""))
                .PSN_PSTEXP = IIf(txtStoreExpiry.Value = "", 0, txtStoreExpiry.Value.Replace("'", ""))
                ' Text and dropdown values have their apostrophes removed but get no blank
                ' default, so an empty box stays an empty string.
                .PSC_BARCODE = cmbBarcodeGeneration.Value.Replace("'", "")
                .PSC_AUTOREFRESH = cmbAutoRefresh.Value.Replace("'", "")
                .PSC_DLNO1 = txtPharmacyDrugLiscenceNo1.Value.Replace("'", "")
                .PSC_DLNO2 = txtPharmacyDrugLiscenceNo2.Value.Replace("'", "")
                .PSC_DLNO3 = txtPharmacyDrugLiscenceNo3.Value.Replace("'", "")
                .PSC_DLNO4 = txtPharmacyDrugLiscenceNo4.Value.Replace("'", "")
                .PSD_STDATE = dtOpeningStockDate
                .PSD_CUTOFFDT = dtCutOffDate
                .PSN_EXPBATCH = cmbBatchNoEntry.Value.Replace("'", "")
                .PSC_CESS = IIf(txtCess.Value = "", 0, txtCess.Value.Replace("'", ""))
                .PSD_DLDATE = dtDLDate
                .HON_INVENTORYDECIMAL = cmbDecimalPlaceForPurchaseRateAndMrp.Value.Replace("'", "")
                .HOC_TINNUMBER = txtHospitalTINNo.Value.Replace("'", "")
                .PSN_A_VALUE = IIf(txtA.Value = "", 0, txtA.Value.Replace("'", ""))
                .PSN_B_VALUE = IIf(txtB.Value = "", 0, txtB.Value.Replace("'", ""))
                .PSN_C_VALUE = IIf(txtC.Value = "", 0, txtC.Value.Replace("'", ""))
                .PSN_AGE1 = IIf(txtAging1.Value = "", 0, txtAging1.Value.Replace("'", ""))
                .PSN_AGE2 = IIf(txtAging2.Value = "", 0, txtAging2.Value.Replace("'", ""))
                .PSN_AGE3 = IIf(txtAging3.Value = "", 0, txtAging3.Value.Replace("'", ""))
                .PSN_AGE4 = IIf(txtAging4.Value = "", 0, txtAging4.Value.Replace("'", ""))
                .PSC_FOOT_DAMAGE = txtFooterDamage.Value.Replace("'", "")
                .PSC_FOOT_PRETURN = txtFooterPurchaseReturn.Value.Replace("'", "")

                ' Dispatch is recorded as "Y" only when GRN approval is also checked; dispatch
                ' checked with approval unchecked saves "N". The GRN save applies the same rule.
                If (chkGRNApproval.Checked = True) AndAlso (chkGrnDiaspatch.Checked = True) Then
                    .PSC_PURCHDESPATCH = "Y"
                Else
                    .PSC_PURCHDESPATCH = "N"
                End If
                ' btnSaveGrn also writes this approval flag from the same checkbox, so either save
                ' sets it.
                If (chkGRNApproval.Checked = True) Then
                    .PSC_PURAPPROVALFORPOST = "Y"
                Else
                    .PSC_PURAPPROVALFORPOST = "N"
                End If
                If (chkDefaultDateInFindwindow.Checked = True) Then
                    .HOC_DEFLTDTINFIND = "Y"
                Else
                    .HOC_DEFLTDTINFIND = "N"
                End If
                If (chkVendorEvaluationAutomatic.Checked = True) Then
                    .PSC_VENDEREVLAUTO = "Y"
                Else
                    .PSC_VENDEREVLAUTO = "N"
                End If

            End With
            SaveStoreParameter = False
            ' The Boolean result alone chooses between the success and failure messages;
            ' exceptions go to the catch below instead.
            SaveStoreParameter = _storeBLL.SaveCommonParameters(stParameters, Session("StoreCounter"), Session("HoCode"))

            If SaveStoreParameter Then
                _genFun.RunScript(Me, "ShowError('Info','Data Saved Successfully ');", False)
            Else
                _genFun.RunScript(Me, "ShowError('Error','Error On Saving Common Parameters');", False)
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Save Parameters');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the GRN section and passes it to SaveGrnParameters with both the store counter and the
    ''' hospital code.
    ''' </summary>
    Protected Sub btnSaveGrn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveGrn.Click
        Try
            Dim SaveGRNParameter As Boolean = False
            Dim stGrnParameters As New StoreParameterDto
            Dim objGenFun As New GenFunction
            Dim dtInvoiceGraceDate As Date

            With stGrnParameters
                ' Only the second listing dropdown is read back, although LoadParameters fills
                ' both from the same field.
                .PSC_SUPP_ITEM = cmbItemListingUnderGRNpur.Value
                ' Either checkbox of a pair is enough to store "Y"; both must be unchecked to
                ' store "N".
                If ((chkUpdateLastPurchaseInItemMaster1.Checked Or chkUpdateLastPurchaseInItemMaster2.Checked)) Then
                    .PSC_UPDATE_GRNRATE = "Y"
                Else
                    .PSC_UPDATE_GRNRATE = "N"
                End If
                If ((chkShowItemBarcodeStickerQuantityNumbers1.Checked Or chkShowItemBarcodeStickerQuantityNumbers2.Checked)) Then
                    .PSC_BARCODEQTY_IN_NUMBERS = "Y"
                Else
                    .PSC_BARCODEQTY_IN_NUMBERS = "N"
                End If
                .PSC_FOOT_GRN = txtTemporaryGRNFooter.Value.Replace("'", "")
                .PSC_FOOT_PURCHASE = txtGRNFooterNote.Value.Replace("'", "")

                If (chkGRNApproval.Checked = True) Then
                    .PSC_PURAPPROVALFORPOST = "Y"
                Else
                    .PSC_PURAPPROVALFORPOST = "N"
                End If
                If (chkCash.Checked = True) Then
                    .PSC_CASHTYPE_GRN = "Y"
                Else
                    .PSC_CASHTYPE_GRN = "N"
                End If
                If (chkCredit.Checked = True) Then
                    .PSC_CREDITTYPE_GRN = "Y"
                Else
                    .PSC_CREDITTYPE_GRN = "N"
                End If
                .PSC_AMTREQ = cmbAmountEntryInPurchase.Value
                ' Blank purchase-days and round-to values become 0, while the quantity decimals
                ' and expiry grace values below are passed as posted.
                .PSN_PURCHDAYS = IIf(txtPurchaseDays.Value = "", 0, txtPurchaseDays.Value.Replace("'", ""))
                .PSN_GRN_NETROUND = IIf(cmbGRNNetAmountRoundTo.Value = "", 0, cmbGRNNetAmountRoundTo.Value.Replace("'", ""))
                .PSN_GRNQTYDECIMAL = cmbDecimalPlacesForQuantity.Value
                ' A blank invoice grace date becomes today; otherwise it is parsed as dd/MM/yyyy,
                ' the same pattern LoadParameters uses to show HOD_MINDATE.
                If txtGRNInvoiceGraceDate.Value = "" Then
                    objGenFun.ConvertToDate(Date.Now.Date, dtInvoiceGraceDate, "dd/MM/yyyy")
                Else
                    objGenFun.ConvertToDate(txtGRNInvoiceGraceDate.Value, dtInvoiceGraceDate, "dd/MM/yyyy")
                End If
                .HOD_MINDATE = dtInvoiceGraceDate
                .PSN_EXPGRACE = txtGRNPurchaseExpiryGraceDays.Value
                If (chkAllowEntryOfNonStockableItems.Checked = True) Then
                    .PSC_GRNNONSTOCKABLE = "Y"
                Else
                    .PSC_GRNNONSTOCKABLE = "N"
                End If
                If (chkShowFreeQtyInformationOnLastPurchase.Checked = True) Then
                    .PSC_FREEQTYCHK = "Y"
                Else
                    .PSC_FREEQTYCHK = "N"
                End If
                If (chkGRNApproval.Checked = True) AndAlso (chkGrnDiaspatch.Checked = True) Then
                    .PSC_PURCHDESPATCH = "Y"
                Else
                    .PSC_PURCHDESPATCH = "N"
                End If
                If (chkstkupdn.Checked = True) Then
                    ' This flag is assigned as a Char converted from a one-letter string.
                    .PSC_STOCKAFTERAPPROVAL = CChar("Y")
                Else
                    .PSC_STOCKAFTERAPPROVAL = CChar("N")
                End If

            End With
            SaveGRNParameter = False
            ' Success and failure each produce one ShowError call, and exceptions are caught and
            ' reported the same way.
            SaveGRNParameter = _storeBLL.SaveGrnParameters(stGrnParameters, Session("StoreCounter"), Session("HoCode"))

            If SaveGRNParameter Then
                _genFun.RunScript(Me, "ShowError('Info','Data Saved Successfully ');", False)
            Else
                _genFun.RunScript(Me, "ShowError('Error','Error On Saving GRN Parameters');", False)
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Saving GRN Parameters');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the purchase order section; unlike the common and GRN saves, it passes only the store
    ''' counter to SavePOParameters.
    ''' </summary>
    Protected Sub btnSavePO_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSavePO.Click
        Try
            Dim SavePOParameter As Boolean
            Dim stPOParameters As New StoreParameterDto
            Dim objGenFun As New GenFunction
            With stPOParameters
                If (chkPurchaseOrderApproval.Checked = True) Then
                    .PSC_PO_APPROVAL = "Y"
                Else
                    .PSC_PO_APPROVAL = "N"
                End If
                If (chkPaymentTerms.Checked = True) Then
                    .PaymentTermsMandatoryinPO = "Y"
                Else
                    .PaymentTermsMandatoryinPO = "N"
                End If
                If (chkPOQtyValidationinGRN.Checked = True) Then
                    .PSC_POQTYCHECK = "Y"
                Else
                    .PSC_POQTYCHECK = "N"
                End If
                .PSC_PO_REQAUTH = cmbPOReqAuthorization.Value
                .PSC_PO_BULKGENERATION = cmbPOBulkGeneration.Value
                .PSC_MS_POGEN = cmbReorderLevelWiseItemListingInPO.Value
                .PSC_POGENERATION = cmbPOGeneration.Value
                ' This value has its apostrophes removed but gets no blank default, unlike the
                ' validity and delivery days below.
                .PSN_PURISSDAYS = txtShowsLastDaysofPurchaseAndIssue.Value.Replace("'", "")
                ' Apostrophes are removed before the blank test, so a box holding only "'" counts
                ' as blank and is stored as 0.
                .PSN_POVALIDITYDAYS = IIf(txtPOValidityDays.Value.Replace("'", "") = "", 0, txtPOValidityDays.Value.Replace("'", ""))
                .PSN_POEXPDAY = IIf(txtExpectedDeliveryInDays.Value.Replace("'", "") = "", 0, txtExpectedDeliveryInDays.Value.Replace("'", ""))
                .PSC_FOOTER_PORDER = txtPurchaseOrderFooter1.Value.Replace("'", "")
                .PSC_FOOT_PORDER = txtPurchaseOrderFooter2.Value.Replace("'", "")
                .PST_REMARKS_ORDER = txtPORemarks.Value.Replace("'", "")
                .PSC_PORDER_APPROVEDBY = txtPOPrintSignedBy.Value.Replace("'", "")
                .PSN_ADDRESS1 = txtstadd1.Value.Replace("'", "")
                .PSN_ADDRESS2 = txtstadd2.Value.Replace("'", "")
                .PSN_ADDRESS3 = txtstadd3.Value.Replace("'", "")
                .PSN_ADDRESS4 = txtstadd4.Value.Replace("'", "")
            End With
            SavePOParameter = False
            ' Success and failure messages depend only on the Boolean returned here.
            SavePOParameter = _storeBLL.SavePOParameters(stPOParameters, Session("StoreCounter"))

            If SavePOParameter Then
                _genFun.RunScript(Me, "ShowError('Info','Data Saved Successfully ');", False)
            Else
                _genFun.RunScript(Me, "ShowError('Error','Error On Saving Purchase order Parameters');", False)
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Saving Purchase order Parameters');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the indent and quotation section, keyed by the store counter alone; these values are
    ''' passed without apostrophe removal.
    ''' </summary>
    Protected Sub btnSaveIndentVsQuotation_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveIndentVsQuotation.Click
        Try
            Dim SaveIndentQuotParameter As Boolean
            Dim stIndentQuotParameters As New StoreParameterDto
            Dim objGenFun As New GenFunction
            With stIndentQuotParameters
                ' Blank pending-day boxes become 0; the dropdown values are passed as posted.
                .PSN_INDENTPENDDAYS = IIf(txtIndentPendingDays.Value = "", 0, txtIndentPendingDays.Value)
                .PSN_POPENDDAYS = IIf(txtPurchaseOrderPendingDays.Value = "", 0, txtPurchaseOrderPendingDays.Value)
                .PSN_QUOTMANUFWISE = cmbQuotationPreparation.Value
                ' The offer-based linking value is written to QuotationLinkingBasedOnOffer, while
                ' LoadParameters fills this dropdown from PSC_QUOTBASEDONOFFERITEM.
                .QuotationLinkingBasedOnOffer = cmbQuotationLinkingBasedOffer.Value
            End With
            SaveIndentQuotParameter = False
            SaveIndentQuotParameter = _storeBLL.SaveIndentVsQuotationParameters(stIndentQuotParameters, Session("StoreCounter"))

            If SaveIndentQuotParameter Then
                _genFun.RunScript(Me, "ShowError('Info','Data Saved Successfully ');", False)
            Else
                _genFun.RunScript(Me, "ShowError('Error','Error On Saving Indent and Quotation Parameters');", False)
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Saving Indent and Quotation Parameters');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the store request and issue section, including the requisition approval setting that
    ''' controls the mapping panel.
    ''' </summary>
    Protected Sub btnSaveStoreRequestIssue_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveStoreRequestIssue.Click
        Try
            Dim SaveStoreRequestIssueParameter As Boolean
            Dim stStoreRequestIssueParameters As New StoreParameterDto
            Dim objGenFun As New GenFunction
            With stStoreRequestIssueParameters
                If (chkListHighPriorityRequisitions.Checked = True) Then
                    .PSC_HIGHPRIORITYLIST = "Y"
                Else
                    .PSC_HIGHPRIORITYLIST = "N"
                End If
                .ST_INTENT = cmbRequestAllowfromIndentOrNursingStation.Value
                .PSC_SHOWSTOREITEM = cmbShowPurchaseRateInRequisition.Value
                .PSC_STREQFULL = cmbFullIssue.Value
                .PSC_OUTLET = cmbRestrictOutletInDirectStoreIssue.Value
                .PSC_SIAMT = cmbIssueRateIn.Value
                .PSC_DIRECTISS_ACKMNT = cmbMarkingRequiredForDirectStoreIssue.Value
                .PSC_DIRECTISSUE = cmbDirectStoreIssue.Value
                .PSC_BATCHSELECTION = cmbBatchSelectionInStoreIssue.Value
                ' Blank expiry-day boxes become 0; the footer text below is passed as posted,
                ' without apostrophe removal.
                .PSN_PSTSHORTEXP = IIf(txtShortExpiryDays.Value = "", 0, txtShortExpiryDays.Value)
                .PSN_PSTEXP = IIf(txtExpiryDays.Value = "", 0, txtExpiryDays.Value)
                .PSC_FOOT_STORE = txtStoreIssueFooter.Value

                If (chkBasedOnPhysicalQuantity.Checked = True) Then
                    .MHC_STOCKADJ_PHYSICALQTY = "Y"
                Else
                    .MHC_STOCKADJ_PHYSICALQTY = "N"
                End If

                If (chkAllowQtyGreaterThanRequested.Checked = True) Then
                    .PSC_EXCESSQTY = "Y"
                Else
                    .PSC_EXCESSQTY = "N"
                End If
                If (chkLoginUser.Checked = True) Then
                    ' This flag is assigned as Char literals, while most other flags here are
                    ' assigned as strings.
                    .IssueByLoginUser = "Y"c
                Else
                    .IssueByLoginUser = "N"c
                End If

                .HOC_STOCKADJVAL = cmdStockAdjustment.Value
                ' Saving "Y" here is what makes LoadParameters bind and show the approval mappings
                ' on the next first load.
                .PSC_SR_APPRVLREQ = cmbReqapproval.SelectedValue

            End With
            SaveStoreRequestIssueParameter = False
            SaveStoreRequestIssueParameter = _storeBLL.SaveStoreRequestIssueParameters(stStoreRequestIssueParameters, Session("StoreCounter"), Session("HoCode"))

            If SaveStoreRequestIssueParameter Then
                _genFun.RunScript(Me, "ShowError('Info','Data Saved Successfully ');", False)
            Else
                _genFun.RunScript(Me, "ShowError('Error','Error On Saving Store Request and Issue Parameters');", False)
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Saving Store Request and Issue Parameters');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Saves the five alert and reorder day values, keyed by the store counter alone; blank boxes
    ''' are passed as empty strings, not 0.
    ''' </summary>
    Protected Sub btnSaveReorderLevel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveReorderLevel.Click
        Try
            Dim SaveReorderLevelParameter As Boolean
            Dim stReorderLevelParameters As New StoreParameterDto
            Dim objGenFun As New GenFunction
            With stReorderLevelParameters
                ' Apostrophes are removed from each value; no numeric check is made here.
                .PSN_MIN_DAYS = txtMinimumStoreLevelAlert.Value.Replace("'", "")
                .PSN_MAX_DAYS = txtMaximumStoreLevelAlert.Value.Replace("'", "")
                .PSN_REMIN_DAYS = txtMinimumReOrderLevelStock.Value.Replace("'", "")
                .PSN_REMED_DAYS = txtMediumReOrderLevelStock.Value.Replace("'", "")
                .PSN_REMAX_DAYS = txtMaximumReOrderLevelStock.Value.Replace("'", "")

            End With
            SaveReorderLevelParameter = False
            SaveReorderLevelParameter = _storeBLL.SaveReorderLevelParameters(stReorderLevelParameters, Session("StoreCounter"))

            If SaveReorderLevelParameter Then
                _genFun.RunScript(Me, "ShowError('Info','Data Saved Successfully ');", False)
            Else
                _genFun.RunScript(Me, "ShowError('Error','Error On Saving Reorder Level Parameters');", False)
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Saving Reorder Level Parameters');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the hospital dropdown from the business layer. When no rows come back, the list is
    ''' left as it was.
    ''' </summary>
    Public Sub GetHospitals()
        Try

            Dim _storeBL As New PharmacyStoreBLL
            Dim dt As New DataTable
            dt = _storeBL.GetHospitals()
            If dt.Rows.Count > 0 Then
                ddlHospital.Items.Clear()
                ddlHospital.DataSource = dt
                ddlHospital.DataTextField = "MHC_DESC"
                ddlHospital.DataValueField = "MH_CODE"
                ddlHospital.DataBind()
                ' The placeholder is inserted after binding so it sits at index 0, ahead of every
                ' hospital.
                ddlHospital.Items.Insert(0, "----Select-----")
                ' The session's hospital is preselected, so new mappings default to the current
                ' hospital; the save and delete handlers restore this choice afterwards.
                ddlHospital.SelectedValue = Session("HoCode")
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                  & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Warning', 'Unable Retrieve Hospitals ');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Binds the user group list the same way, with a placeholder at index 0 that imgsaveApprl
    ''' treats as no selection.
    ''' </summary>
    Public Sub GetUSerGroups()
        Try

            Dim _storeBL As New PharmacyStoreBLL
            Dim dt As New DataTable
            dt = _storeBL.GetUserGroup()
            If dt.Rows.Count > 0 Then
                ddlUSerGroup.Items.Clear()
                ddlUSerGroup.DataSource = dt
                ddlUSerGroup.DataTextField = "USER_GROUP"
                ddlUSerGroup.DataValueField = "GRP_KEY"
                ddlUSerGroup.DataBind()
                ddlUSerGroup.Items.Insert(0, "----Select-----")

            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Warning', 'Unable Retrieve Usergroup ');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Rebinds the mapping repeater with the rows for the session's hospital, so both the add and
    ''' delete handlers call it to refresh the list.
    ''' </summary>
    Private Sub LoadMultiLevelUserMapping()
        Try

            Dim _storeBL As New PharmacyStoreBLL
            Dim dt As New DataTable
            dt = _storeBL.GetMultipleUserApprvl(Session("HoCode"))
            If dt.Rows.Count > 0 Then
                rptMapInfo.DataSource = dt
                rptMapInfo.DataBind()

            Else
                ' Binding Nothing empties the repeater, so rows from an earlier bind do not remain
                ' after the last mapping is deleted.
                rptMapInfo.DataSource = Nothing
                rptMapInfo.DataBind()
            End If

        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Warning', 'Unable Retrieve Hospitals ');", False)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the repeater's row commands; only DeleteRow is acted on, and any other command name
    ''' does nothing.
    ''' </summary>
    Protected Sub rptMapInfo_ItemCommand(ByVal source As System.Object, ByVal e As System.Web.UI.WebControls.RepeaterCommandEventArgs) Handles rptMapInfo.ItemCommand
        Try
            Dim dt As New DataTable
            Dim bsnObj As New StoreParameterDto
            Dim deBLL As New PharmacyStoreBLL
            Select Case e.CommandName

                Case "DeleteRow"
                    With rptMapInfo
                        dt.Clear()

                        ' The clicked row is found by comparing the command argument with each
                        ' row's hdnslno hidden value; if several rows match, the last one's values
                        ' are used.
                        For i As Integer = 0 To rptMapInfo.Items.Count - 1
                            If (e.CommandArgument = DirectCast(rptMapInfo.Items(i).FindControl("hdnslno"), HtmlInputHidden).Value) Then
                                With bsnObj

                                    ' The level, hospital, module and user group read from the
                                    ' row's hidden fields together identify the mapping to delete.
                                    .UGSRAPRLEVEL_SR_APRLVL = DirectCast(rptMapInfo.Items(i).FindControl("hdnapprvl"), HtmlInputHidden).Value
                                    .UGSRAPRLEVEL_MHCODE = DirectCast(rptMapInfo.Items(i).FindControl("hidHosptl"), HtmlInputHidden).Value
                                    .UGSRAPRLEVEL_CMODULE = DirectCast(rptMapInfo.Items(i).FindControl("hdnModule"), HtmlInputHidden).Value
                                    .UGSRAPRLEVEL_GRPKEY = DirectCast(rptMapInfo.Items(i).FindControl("hdnusrgrp"), HtmlInputHidden).Value
                                End With

                            End If
                        Next

                    End With
                    Dim rslt As Boolean

                    rslt = False
                    ' The delete goes through the page's shared business layer instance, not the
                    ' deBLL created above.
                    rslt = _storeBLL.DeleteMultipleUserApprvl(bsnObj)

                    If rslt Then
                        _genFun.RunScript(Me, "ShowError('Info','Mapping Deleted Successfully ');", False)
                        ' After a delete, the selectors go back to the session hospital and the
                        ' placeholders, then the list is rebound so the removed row disappears.
                        ddlHospital.SelectedValue = Session("HoCode")
                        ddllvlapprvl.SelectedIndex = 0
                        ddlUSerGroup.SelectedIndex = 0
                        LoadMultiLevelUserMapping()
                        btnsetfocus.Focus()
                    Else
                        _genFun.RunScript(Me, "ShowError('Error','Unable to delete user level mapping');", False)
                        btnsetfocus.Focus()
                    End If
            End Select

        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Warning', 'Unable to delete user level mapping ');", False)
            btnsetfocus.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Adds one approval mapping after checking that a user group and a level are chosen and that
    ''' the same combination is not already listed.
    ''' </summary>
    Protected Sub imgsaveApprl_Click(ByVal sender As Object, ByVal e As System.Web.UI.ImageClickEventArgs) Handles imgsaveApprl.Click
        Try

            Dim usrAppbsnObj As New StoreParameterDto
            Dim errcount As Integer = 0
            Dim deBLL As New PharmacyStoreBLL

            'Check Already Entered Line 1 st Validation

            If ddlUSerGroup.SelectedIndex = 0 Then
                ' Each validation failure shows a warning, moves focus to btnsetfocus and returns
                ' before anything is saved.
                _genFun.RunScript(Me, "ShowError('Warning','Please select User Group ');", False)
                btnsetfocus.Focus()
                Exit Sub
            End If


            ' Index 0 is the list's first entry and counts as no level chosen; any other index
            ' counts as chosen.
            If ddllvlapprvl.SelectedIndex = 0 Then
                _genFun.RunScript(Me, "ShowError('Warning','Please select Level of Approval ');", False)
                btnsetfocus.Focus()
                Exit Sub
            End If

            With rptMapInfo
                For i As Integer = 0 To rptMapInfo.Items.Count - 1
                    ' A duplicate is a listed row with the same hospital, level and user group.
                    ' With hospital H1, level 2 and group G5 selected, the save is rejected if a
                    ' row holds those three values, but H1, level 3, G5 is allowed. Only rows
                    ' currently in the repeater are checked.
                    If ddlHospital.SelectedValue = DirectCast(rptMapInfo.Items(i).FindControl("hidHosptl"), HtmlInputHidden).Value And
                        ddllvlapprvl.SelectedValue = DirectCast(rptMapInfo.Items(i).FindControl("hdnapprvl"), HtmlInputHidden).Value And
                        ddlUSerGroup.SelectedValue = DirectCast(rptMapInfo.Items(i).FindControl("hdnusrgrp"), HtmlInputHidden).Value Then
                        _genFun.RunScript(Me, "ShowError('Warning','User Group already mapped ');", False)
                        btnsetfocus.Focus()
                        Exit Sub
                    End If
                Next


            End With
            With usrAppbsnObj
                .UGSRAPRLEVEL_SR_APRLVL = ddllvlapprvl.SelectedValue
                .UGSRAPRLEVEL_MHCODE = ddlHospital.SelectedValue
                ' The module is fixed to "PS" for every mapping saved here, and the delete reads
                ' it back from each row's hdnModule field.
                .UGSRAPRLEVEL_CMODULE = "PS"
                .UGSRAPRLEVEL_GRPKEY = ddlUSerGroup.SelectedValue

            End With

            Dim rslt As Boolean
            rslt = False
            rslt = _storeBLL.SaveMultipleUserApprvl(usrAppbsnObj)
            If rslt Then
                _genFun.RunScript(Me, "ShowError('Info','Data Saved Successfully ');", False)
                ' The list is rebound before the selectors are reset, so the new row shows and the
                ' form is ready for the next entry.
                LoadMultiLevelUserMapping()
                ddlHospital.SelectedValue = Session("HoCode")
                ddllvlapprvl.SelectedIndex = 0
                ddlUSerGroup.SelectedIndex = 0
                btnsetfocus.Focus()
            Else
                _genFun.RunScript(Me, "ShowError('Error','Error On Saving User Level Approval');", False)
                btnsetfocus.Focus()
            End If
        Catch ex As Exception
            _genFun.AddToLogFile("Method : " & System.Reflection.MethodBase.GetCurrentMethod().Name & " , Exception: " & ex.Message _
                                 & " Exception Path : " & System.Web.HttpContext.Current.Request.RawUrl, ex, "", "")
            _genFun.RunScript(Me, "ShowError('Error','Error On Saving User Level Approval');", False)
            btnsetfocus.Focus()
        End Try
    End Sub

    ''' <summary>
    ''' Shows the mapping panel when requisition approval is "Y"; otherwise it hides the panel and
    ''' adds the style5 class to divstorereq. Focus moves to the refresh button in both cases.
    ''' </summary>
    Private Sub dispDiv()
        If cmbReqapproval.SelectedValue = "Y" Then
            Me.OthersParam.Visible = True
            btnrefresh.Focus()
        Else
            Me.OthersParam.Visible = False
            divstorereq.Attributes.Add("class", "style5")
            btnrefresh.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Switching to "Y" binds the mapping list, as LoadParameters does, before the section is shown.
    ''' </summary>
    Protected Sub cmbReqapproval_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbReqapproval.SelectedIndexChanged
        ' Switching to any other value only hides the panel; the repeater keeps the rows it
        ' already holds.
        If cmbReqapproval.SelectedValue = "Y" Then LoadMultiLevelUserMapping()
        dispDiv()
    End Sub
End Class
