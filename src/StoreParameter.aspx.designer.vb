Option Strict On
Option Explicit On


Partial Public Class Store_StoreParameter

    '''<summary>
    '''Head1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Head1 As Global.System.Web.UI.HtmlControls.HtmlHead

    '''<summary>
    '''scripmanager1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents scripmanager1 As Global.System.Web.UI.ScriptManager

    '''<summary>
    '''txtPurchaseOrder control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchaseOrder As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPurchase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchase As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDamage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDamage As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPurchaseClaim control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchaseClaim As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtGRN control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGRN As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStoreIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStoreIssue As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPurchaseReturn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchaseReturn As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtIndent control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtIndent As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table1 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtExpiryGraceDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtExpiryGraceDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtStoreExpiry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStoreExpiry As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''cmbBarcodeGeneration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbBarcodeGeneration As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbAutoRefresh control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbAutoRefresh As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtPharmacyDrugLiscenceNo1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPharmacyDrugLiscenceNo1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtOpeningStockDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtOpeningStockDate As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtCutOffDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCutOffDate As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPharmacyDrugLiscenceNo2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPharmacyDrugLiscenceNo2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''cmbBatchNoEntry control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbBatchNoEntry As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkDefaultDateInFindwindow control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkDefaultDateInFindwindow As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtPharmacyDrugLiscenceNo3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPharmacyDrugLiscenceNo3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtCess control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtCess As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkVendorEvaluationAutomatic control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkVendorEvaluationAutomatic As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtPharmacyDrugLiscenceNo4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPharmacyDrugLiscenceNo4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''cmbDecimalPlaceForPurchaseRateAndMrp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbDecimalPlaceForPurchaseRateAndMrp As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtHospitalTINNo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtHospitalTINNo As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtDate As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table2 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtA control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtA As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtB control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtB As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtC control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtC As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAging1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAging1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAging2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAging2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAging3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAging3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtAging4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtAging4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtFooterDamage control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtFooterDamage As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtFooterPurchaseReturn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtFooterPurchaseReturn As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''btSaveCommonParameters control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btSaveCommonParameters As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''cmbItemListingUnderGRNtmp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbItemListingUnderGRNtmp As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkUpdateLastPurchaseInItemMaster1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkUpdateLastPurchaseInItemMaster1 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkShowItemBarcodeStickerQuantityNumbers1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkShowItemBarcodeStickerQuantityNumbers1 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtTemporaryGRNFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtTemporaryGRNFooter As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table5 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table5 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''chkGRNApproval control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkGRNApproval As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkGrnDiaspatch control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkGrnDiaspatch As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''cmbAmountEntryInPurchase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbAmountEntryInPurchase As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbItemListingUnderGRNpur control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbItemListingUnderGRNpur As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtPurchaseDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchaseDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkUpdateLastPurchaseInItemMaster2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkUpdateLastPurchaseInItemMaster2 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''cmbGRNNetAmountRoundTo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbGRNNetAmountRoundTo As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkShowItemBarcodeStickerQuantityNumbers2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkShowItemBarcodeStickerQuantityNumbers2 As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''cmbDecimalPlacesForQuantity control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbDecimalPlacesForQuantity As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkAllowEntryOfNonStockableItems control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkAllowEntryOfNonStockableItems As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtGRNInvoiceGraceDate control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGRNInvoiceGraceDate As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkShowFreeQtyInformationOnLastPurchase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkShowFreeQtyInformationOnLastPurchase As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtGRNPurchaseExpiryGraceDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGRNPurchaseExpiryGraceDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkstkupdn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkstkupdn As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkCash control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkCash As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkCredit control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkCredit As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtGRNFooterNote control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtGRNFooterNote As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table6 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table6 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''cmbGSTInPurchase control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbGSTInPurchase As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''btnSaveGrn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnSaveGrn As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''cmbPOReqAuthorization control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbPOReqAuthorization As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkPurchaseOrderApproval control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkPurchaseOrderApproval As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''cmbPOGeneration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbPOGeneration As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbPOBulkGeneration control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbPOBulkGeneration As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''chkPOQtyValidationinGRN control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkPOQtyValidationinGRN As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtPOValidityDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPOValidityDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''cmbReorderLevelWiseItemListingInPO control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbReorderLevelWiseItemListingInPO As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtShowsLastDaysofPurchaseAndIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtShowsLastDaysofPurchaseAndIssue As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtExpectedDeliveryInDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtExpectedDeliveryInDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkPaymentTerms control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkPaymentTerms As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtPurchaseOrderFooter1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchaseOrderFooter1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPurchaseOrderFooter2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchaseOrderFooter2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPORemarks control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPORemarks As Global.System.Web.UI.HtmlControls.HtmlTextArea

    '''<summary>
    '''txtPOPrintSignedBy control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPOPrintSignedBy As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtstadd1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtstadd1 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtstadd2 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtstadd2 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtstadd3 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtstadd3 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtstadd4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtstadd4 As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table7 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table7 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''btnSavePO control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnSavePO As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''txtIndentPendingDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtIndentPendingDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtPurchaseOrderPendingDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtPurchaseOrderPendingDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table8 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table8 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''cmbQuotationPreparation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbQuotationPreparation As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbQuotationLinkingBasedOffer control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbQuotationLinkingBasedOffer As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''btnSaveIndentVsQuotation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnSaveIndentVsQuotation As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''btnrefresh control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnrefresh As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''chkListHighPriorityRequisitions control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkListHighPriorityRequisitions As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''cmbRequestAllowfromIndentOrNursingStation control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbRequestAllowfromIndentOrNursingStation As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbShowPurchaseRateInRequisition control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbShowPurchaseRateInRequisition As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbReqapproval control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbReqapproval As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''Table9 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table9 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''ddlHospital control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlHospital As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hdnhosp control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hdnhosp As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''Hidden4 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Hidden4 As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddlUSerGroup control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddlUSerGroup As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''hidEditNSKey control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidEditNSKey As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''hidEditOutlet control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents hidEditOutlet As Global.System.Web.UI.HtmlControls.HtmlInputHidden

    '''<summary>
    '''ddllvlapprvl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents ddllvlapprvl As Global.System.Web.UI.WebControls.DropDownList

    '''<summary>
    '''imgsaveApprl control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents imgsaveApprl As Global.System.Web.UI.WebControls.ImageButton

    '''<summary>
    '''rptMapInfo control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents rptMapInfo As Global.System.Web.UI.WebControls.Repeater

    '''<summary>
    '''btnsetfocus control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnsetfocus As Global.System.Web.UI.HtmlControls.HtmlInputButton

    '''<summary>
    '''OthersParam control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents OthersParam As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''divstorereq control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents divstorereq As Global.System.Web.UI.HtmlControls.HtmlGenericControl

    '''<summary>
    '''cmbFullIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbFullIssue As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbRestrictOutletInDirectStoreIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbRestrictOutletInDirectStoreIssue As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbIssueRateIn control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbIssueRateIn As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbMarkingRequiredForDirectStoreIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbMarkingRequiredForDirectStoreIssue As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbDirectStoreIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbDirectStoreIssue As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''cmbBatchSelectionInStoreIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmbBatchSelectionInStoreIssue As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''txtShortExpiryDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtShortExpiryDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtExpiryDays control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtExpiryDays As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''chkAllowQtyGreaterThanRequested control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkAllowQtyGreaterThanRequested As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''chkLoginUser control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkLoginUser As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''txtStoreIssueFooter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtStoreIssueFooter As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table10 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table10 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''chkBasedOnPhysicalQuantity control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents chkBasedOnPhysicalQuantity As Global.System.Web.UI.HtmlControls.HtmlInputCheckBox

    '''<summary>
    '''cmdStockAdjustment control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents cmdStockAdjustment As Global.System.Web.UI.HtmlControls.HtmlSelect

    '''<summary>
    '''btnSaveStoreRequestIssue control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnSaveStoreRequestIssue As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''txtMinimumStoreLevelAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtMinimumStoreLevelAlert As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtMaximumStoreLevelAlert control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtMaximumStoreLevelAlert As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table11 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table11 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''txtMinimumReOrderLevelStock control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtMinimumReOrderLevelStock As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtMediumReOrderLevelStock control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtMediumReOrderLevelStock As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''txtMaximumReOrderLevelStock control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents txtMaximumReOrderLevelStock As Global.System.Web.UI.HtmlControls.HtmlInputText

    '''<summary>
    '''Table12 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents Table12 As Global.System.Web.UI.HtmlControls.HtmlTable

    '''<summary>
    '''btnSaveReorderLevel control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents btnSaveReorderLevel As Global.System.Web.UI.WebControls.Button

    '''<summary>
    '''UpdParameter control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents UpdParameter As Global.System.Web.UI.UpdatePanel

    '''<summary>
    '''form1 control.
    '''</summary>
    '''<remarks>
    '''Auto-generated field.
    '''To modify move field declaration from designer file to code-behind file.
    '''</remarks>
    Protected WithEvents form1 As Global.System.Web.UI.HtmlControls.HtmlForm
End Class
