''' <summary>
''' Carries the store parameter columns between the page and PharmacyStoreBLL. Each member holds
''' the raw column value (DBNull for a null column), named as its column; the UGSRAPRLEVEL_
''' members carry one user-group approval mapping.
''' </summary>
Namespace Cylaza.Mediware.CAS.Domain
    ''' <summary>
    ''' Every property is Object, so the load can store each reader value as it comes (Integer,
    ''' Decimal, Date, String or DBNull) and Update can test its type before converting. Each name
    ''' must equal a column in one of PharmacyStoreBLL's lists, since both sides find properties by
    ''' that string.
    ''' </summary>
    Public Class StoreParameterDto
        ''' <summary>
        ''' The HOC_, HOD_, HON_ and MHC_ members are MASTER_HOSPITAL columns. They are saved under
        ''' the hospital code, and only by the sections whose hospital list names them.
        ''' </summary>
        Public Property HOC_DEFLTDTINFIND As Object
        Public Property HOC_STOCKADJVAL As Object
        Public Property HOC_TINNUMBER As Object
        ''' <summary>
        ''' When this holds a Date, Update sends it as yyyy-MM-dd text. The GRN save is the only one
        ''' that writes this column.
        ''' </summary>
        Public Property HOD_MINDATE As Object
        Public Property HON_INVENTORYDECIMAL As Object
        Public Property IssueByLoginUser As Object
        Public Property MHC_STOCKADJ_PHYSICALQTY As Object
        Public Property PSC_AMTREQ As Object
        Public Property PSC_AUTOREFRESH As Object
        Public Property PSC_BARCODE As Object
        Public Property PSC_BARCODEQTY_IN_NUMBERS As Object
        Public Property PSC_BATCHSELECTION As Object
        Public Property PSC_CASHTYPE_GRN As Object
        Public Property PSC_CESS As Object
        Public Property PSC_CREDITTYPE_GRN As Object
        Public Property PSC_DIRECTISSUE As Object
        Public Property PSC_DIRECTISS_ACKMNT As Object
        Public Property PSC_DLNO1 As Object
        Public Property PSC_DLNO2 As Object
        Public Property PSC_DLNO3 As Object
        Public Property PSC_DLNO4 As Object
        Public Property PSC_EXCESSQTY As Object
        Public Property PSC_FOOTER_PORDER As Object
        Public Property PSC_FOOT_DAMAGE As Object
        Public Property PSC_FOOT_GRN As Object
        Public Property PSC_FOOT_PORDER As Object
        Public Property PSC_FOOT_PRETURN As Object
        Public Property PSC_FOOT_PURCHASE As Object
        Public Property PSC_FOOT_STORE As Object
        Public Property PSC_FREEQTYCHK As Object
        Public Property PSC_GRNNONSTOCKABLE As Object
        Public Property PSC_HIGHPRIORITYLIST As Object
        Public Property PSC_MS_POGEN As Object
        Public Property PSC_OUTLET As Object
        Public Property PSC_POGENERATION As Object
        Public Property PSC_POQTYCHECK As Object
        Public Property PSC_PORDER_APPROVEDBY As Object
        Public Property PSC_PO_APPROVAL As Object
        Public Property PSC_PO_BULKGENERATION As Object
        Public Property PSC_PO_REQAUTH As Object
        ''' <summary>
        ''' This column is listed in both the common and the GRN store sections, as
        ''' PSC_PURCHDESPATCH is, so whichever of those sections is saved last sets it.
        ''' </summary>
        Public Property PSC_PURAPPROVALFORPOST As Object
        Public Property PSC_PURCHDESPATCH As Object
        ''' <summary>
        ''' The indent vs quotation section writes this column. QuotationLinkingBasedOnOffer reads
        ''' and writes the same stored value.
        ''' </summary>
        Public Property PSC_QUOTBASEDONOFFERITEM As Object
        Public Property PSC_SHOWSTOREITEM As Object
        Public Property PSC_SIAMT As Object
        Public Property PSC_SR_APPRVLREQ As Object
        Public Property PSC_STOCKAFTERAPPROVAL As Object
        Public Property PSC_STREQFULL As Object
        Public Property PSC_SUPP_ITEM As Object
        Public Property PSC_UPDATE_GRNRATE As Object
        Public Property PSC_VENDEREVLAUTO As Object
        ''' <summary>
        ''' The PSD_ members are dates saved by the common section. Update turns a Date into
        ''' yyyy-MM-dd text and any other value into invariant text.
        ''' </summary>
        Public Property PSD_CUTOFFDT As Object
        Public Property PSD_DLDATE As Object
        Public Property PSD_STDATE As Object
        Public Property PSN_ADDRESS1 As Object
        Public Property PSN_ADDRESS2 As Object
        Public Property PSN_ADDRESS3 As Object
        Public Property PSN_ADDRESS4 As Object
        Public Property PSN_AGE1 As Object
        Public Property PSN_AGE2 As Object
        Public Property PSN_AGE3 As Object
        Public Property PSN_AGE4 As Object
        Public Property PSN_A_VALUE As Object
        Public Property PSN_B_VALUE As Object
        Public Property PSN_C_VALUE As Object
        Public Property PSN_DAMAGE As Object
        Public Property PSN_DAYS As Object
        Public Property PSN_EXPBATCH As Object
        Public Property PSN_EXPGRACE As Object
        Public Property PSN_GRNQTYDECIMAL As Object
        Public Property PSN_GRN_NETROUND As Object
        Public Property PSN_INDENTPENDDAYS As Object
        Public Property PSN_LGRNO As Object
        Public Property PSN_LINDNO As Object
        Public Property PSN_LPONO As Object
        Public Property PSN_LPUNO As Object
        Public Property PSN_LSINO As Object
        Public Property PSN_MAX_DAYS As Object
        Public Property PSN_MIN_DAYS As Object
        Public Property PSN_PCLNO As Object
        Public Property PSN_POEXPDAY As Object
        Public Property PSN_POPENDDAYS As Object
        Public Property PSN_POVALIDITYDAYS As Object
        ''' <summary>
        ''' Saved by both the common and the store request sections.
        ''' </summary>
        Public Property PSN_PSTEXP As Object
        Public Property PSN_PSTSHORTEXP As Object
        Public Property PSN_PURCHDAYS As Object
        Public Property PSN_PURET As Object
        Public Property PSN_PURISSDAYS As Object
        Public Property PSN_QUOTMANUFWISE As Object
        Public Property PSN_REMAX_DAYS As Object
        Public Property PSN_REMED_DAYS As Object
        Public Property PSN_REMIN_DAYS As Object
        Public Property PST_REMARKS_ORDER As Object
        ''' <summary>
        ''' The only mixed-case name in the lists. Update's SQL leaves it unquoted, so PostgreSQL
        ''' folds it to lower case, and the load still reaches this property through IgnoreCase.
        ''' </summary>
        Public Property PaymentTermsMandatoryinPO As Object
        Public Property ST_INTENT As Object
        ''' <summary>
        ''' The UGSRAPRLEVEL_ members match no column of the two tables the load reads, so they stay
        ''' Nothing after a load. ExecuteMapping reads all four with CStr for a single insert or
        ''' delete.
        ''' </summary>
        Public Property UGSRAPRLEVEL_CMODULE As Object
        Public Property UGSRAPRLEVEL_GRPKEY As Object
        Public Property UGSRAPRLEVEL_MHCODE As Object
        Public Property UGSRAPRLEVEL_SR_APRLVL As Object

        ''' <summary>The indent save's name for PSC_QUOTBASEDONOFFERITEM: one value.</summary>
        Public Property QuotationLinkingBasedOnOffer As Object
            Get
                ' This property has no storage of its own and passes straight through to
                ' PSC_QUOTBASEDONOFFERITEM. A value loaded from the database therefore shows here,
                ' and a value set here is what Update saves.
                Return PSC_QUOTBASEDONOFFERITEM
            End Get
            Set(value As Object)
                PSC_QUOTBASEDONOFFERITEM = value
            End Set
        End Property
    End Class
End Namespace
