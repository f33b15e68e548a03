Imports System.Data
Imports Cylaza.Mediware.CAS.Core
Imports Cylaza.Mediware.CAS.Domain
Imports Xunit

''' <summary>
''' The data layer's rules against the real PostgreSQL: each save writes only its own section,
''' under the store counter for the store's members and the hospital code for the hospital's.
''' </summary>
Public Class DataLayerTests

    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test gets its own data layer and a
    ''' database freshly reset by the constructor.
    ''' </summary>
    Private ReadOnly _storeBLL As New PharmacyStoreBLL

    Public Sub New()
        Database.Reset()
    End Sub

    <Fact>
    Public Sub SaveWritesItsOwnSectionAndLeavesTheOthers()
        ' The values are strings, and Update sends them as untyped text, which the numeric columns
        ' accept.
        Dim reorder As New StoreParameterDto With {.PSN_MIN_DAYS = "11", .PSN_MAX_DAYS = "99", .PSN_REMIN_DAYS = "12", .PSN_REMED_DAYS = "34", .PSN_REMAX_DAYS = "56"}

        Assert.True(_storeBLL.SaveReorderLevelParameters(reorder, "ST01"))

        Dim loaded As StoreParameterDto = _storeBLL.LoadCommonParameters("ST01", "H01")
        ' Reading 11 back as a number shows the text was cast to the column's type.
        Assert.Equal(11, CInt(loaded.PSN_MIN_DAYS))
        Assert.Equal(56, CInt(loaded.PSN_REMAX_DAYS))
        ' PSN_LPONO and PSC_PORDER_APPROVEDBY are outside the reorder list, so they keep their
        ' seeded values.
        Assert.Equal(101, CInt(loaded.PSN_LPONO))
        Assert.Equal("Store Manager", loaded.PSC_PORDER_APPROVEDBY)
    End Sub

    <Fact>
    Public Sub SaveWritesStoreMembersUnderTheStoreCounterAndHospitalMembersUnderTheHospital()
        ' Loaded with hospital H02, so the DTO carries H02's hospital values, and the save writes
        ' them back under H02.
        Dim request As StoreParameterDto = _storeBLL.LoadCommonParameters("ST01", "H02")
        request.PSC_SR_APPRVLREQ = "N"
        request.HOC_STOCKADJVAL = "Y"

        Assert.True(_storeBLL.SaveStoreRequestIssueParameters(request, "ST01", "H02"))

        Assert.Equal("N", Database.Scalar("SELECT PSC_SR_APPRVLREQ FROM STORE_PARAMETER WHERE PS_STCODE = 'ST01'"))
        Assert.Equal("Y", Database.Scalar("SELECT HOC_STOCKADJVAL FROM MASTER_HOSPITAL WHERE MH_CODE = 'H02'"))
        ' H01 still reads Y, so the hospital update matched only the H02 row.
        Assert.Equal("Y", Database.Scalar("SELECT HOC_STOCKADJVAL FROM MASTER_HOSPITAL WHERE MH_CODE = 'H01'"))
    End Sub

    <Fact>
    Public Sub UnknownStoreCounterGivesFalseAndWritesNothing()
        Dim common As StoreParameterDto = _storeBLL.LoadCommonParameters("ST01", "H01")
        common.HOC_TINNUMBER = "TIN-NEW"

        ' The store update finds no NOSUCH row, so the TIN change in the hospital half never
        ' commits. The PO save has no hospital half and also returns False.
        Assert.False(_storeBLL.SaveCommonParameters(common, "NOSUCH", "H01"))
        Assert.False(_storeBLL.SavePOParameters(common, "NOSUCH"))
        Assert.Null(_storeBLL.LoadCommonParameters("NOSUCH", "H01"))
        ' The seeded TIN is unchanged, so nothing from the failed save reached the database.
        Assert.Equal("TIN-CGH-0001", Database.Scalar("SELECT HOC_TINNUMBER FROM MASTER_HOSPITAL WHERE MH_CODE = 'H01'"))
    End Sub

    <Fact>
    Public Sub MappingAddedIsListedForItsHospitalAndDeletedIsGone()
        Dim mapping As New StoreParameterDto With {.UGSRAPRLEVEL_MHCODE = "H02", .UGSRAPRLEVEL_CMODULE = "PS", .UGSRAPRLEVEL_GRPKEY = "NURSE", .UGSRAPRLEVEL_SR_APRLVL = "OS"}

        Assert.True(_storeBLL.SaveMultipleUserApprvl(mapping))
        Dim listed As DataTable = _storeBLL.GetMultipleUserApprvl("H02")
        ' After the insert, H02 lists exactly one row, with the group's name from the USER_GROUP
        ' join and the raw level code in aprcode.
        Assert.Equal(1, listed.Rows.Count)
        Assert.Equal("Nursing Station", listed.Rows(0)("USER_GROUP"))
        Assert.Equal("OS", listed.Rows(0)("aprcode"))
        ' Listing filters by hospital, so H01 still shows only its seeded mapping.
        Assert.Equal(1, _storeBLL.GetMultipleUserApprvl("H01").Rows.Count)

        Assert.True(_storeBLL.DeleteMultipleUserApprvl(mapping))
        Assert.Equal(0, _storeBLL.GetMultipleUserApprvl("H02").Rows.Count)
    End Sub
End Class
