Imports System.Configuration
Imports System.Data
Imports System.Globalization
Imports System.Reflection
Imports Cylaza.Mediware.CAS.Domain
Imports Npgsql
Imports NpgsqlTypes

Namespace Cylaza.Mediware.CAS.Core
    ''' <summary>
    ''' The store parameter data layer. PostgreSQL, reached through Npgsql, stands in for the SQL
    ''' Server of the original; the schema and seed are App_Data/PharmacyStore.sql. The store's
    ''' members are kept in STORE_PARAMETER by store counter, the hospital's (HO*, MH*) in
    ''' MASTER_HOSPITAL by hospital code.
    ''' </summary>
    Public Class PharmacyStoreBLL

        ''' <summary>
        ''' Each name here is both a STORE_PARAMETER column and a StoreParameterDto property,
        ''' because Update reads the property and writes the column through this one string. A
        ''' column listed in two sections, such as PSC_PURAPPROVALFORPOST here and in the GRN list,
        ''' is written by either save.
        ''' </summary>
        Private Shared ReadOnly CommonStoreColumns As String() = {"PSN_LPONO", "PSN_LPUNO", "PSN_DAMAGE", "PSN_PCLNO", "PSN_LGRNO", "PSN_PURET", "PSN_LINDNO", "PSN_LSINO", "PSN_DAYS", "PSN_PSTEXP", "PSC_BARCODE", "PSC_AUTOREFRESH", "PSC_DLNO1", "PSC_DLNO2", "PSC_DLNO3", "PSC_DLNO4", "PSD_STDATE", "PSD_CUTOFFDT", "PSN_EXPBATCH", "PSC_CESS", "PSD_DLDATE", "PSN_A_VALUE", "PSN_B_VALUE", "PSN_C_VALUE", "PSN_AGE1", "PSN_AGE2", "PSN_AGE3", "PSN_AGE4", "PSC_FOOT_DAMAGE", "PSC_FOOT_PRETURN", "PSC_PURCHDESPATCH", "PSC_PURAPPROVALFORPOST", "PSC_VENDEREVLAUTO"}
        ''' <summary>
        ''' The common section's MASTER_HOSPITAL columns are written under the hospital code, and
        ''' only after the store columns have found their row.
        ''' </summary>
        Private Shared ReadOnly CommonHospitalColumns As String() = {"HON_INVENTORYDECIMAL", "HOC_TINNUMBER", "HOC_DEFLTDTINFIND"}
        ''' <summary>
        ''' PSC_PURCHDESPATCH and PSC_PURAPPROVALFORPOST also appear in the common list, so
        ''' whichever of the two sections is saved last decides their stored values.
        ''' </summary>
        Private Shared ReadOnly GrnStoreColumns As String() = {"PSC_SUPP_ITEM", "PSC_UPDATE_GRNRATE", "PSC_BARCODEQTY_IN_NUMBERS", "PSC_FOOT_GRN", "PSC_FOOT_PURCHASE", "PSC_PURAPPROVALFORPOST", "PSC_CASHTYPE_GRN", "PSC_CREDITTYPE_GRN", "PSC_AMTREQ", "PSN_PURCHDAYS", "PSN_GRN_NETROUND", "PSN_GRNQTYDECIMAL", "PSN_EXPGRACE", "PSC_GRNNONSTOCKABLE", "PSC_FREEQTYCHK", "PSC_PURCHDESPATCH", "PSC_STOCKAFTERAPPROVAL"}
        Private Shared ReadOnly GrnHospitalColumns As String() = {"HOD_MINDATE"}
        ''' <summary>
        ''' The purchase order columns have no hospital counterpart, so SavePOParameters touches
        ''' only STORE_PARAMETER.
        ''' </summary>
        Private Shared ReadOnly POStoreColumns As String() = {"PSC_PO_APPROVAL", "PaymentTermsMandatoryinPO", "PSC_POQTYCHECK", "PSC_PO_REQAUTH", "PSC_PO_BULKGENERATION", "PSC_MS_POGEN", "PSC_POGENERATION", "PSN_PURISSDAYS", "PSN_POVALIDITYDAYS", "PSN_POEXPDAY", "PSC_FOOTER_PORDER", "PSC_FOOT_PORDER", "PST_REMARKS_ORDER", "PSC_PORDER_APPROVEDBY", "PSN_ADDRESS1", "PSN_ADDRESS2", "PSN_ADDRESS3", "PSN_ADDRESS4"}
        Private Shared ReadOnly IndentVsQuotationStoreColumns As String() = {"PSN_INDENTPENDDAYS", "PSN_POPENDDAYS", "PSN_QUOTMANUFWISE", "PSC_QUOTBASEDONOFFERITEM"}
        ''' <summary>
        ''' PSN_PSTEXP is shared with the common list. This section's hospital half is
        ''' StoreRequestIssueHospitalColumns.
        ''' </summary>
        Private Shared ReadOnly StoreRequestIssueStoreColumns As String() = {"PSC_HIGHPRIORITYLIST", "ST_INTENT", "PSC_SHOWSTOREITEM", "PSC_STREQFULL", "PSC_OUTLET", "PSC_SIAMT", "PSC_DIRECTISS_ACKMNT", "PSC_DIRECTISSUE", "PSC_BATCHSELECTION", "PSN_PSTSHORTEXP", "PSN_PSTEXP", "PSC_FOOT_STORE", "PSC_EXCESSQTY", "IssueByLoginUser", "PSC_SR_APPRVLREQ"}
        Private Shared ReadOnly StoreRequestIssueHospitalColumns As String() = {"MHC_STOCKADJ_PHYSICALQTY", "HOC_STOCKADJVAL"}
        Private Shared ReadOnly ReorderLevelStoreColumns As String() = {"PSN_MIN_DAYS", "PSN_MAX_DAYS", "PSN_REMIN_DAYS", "PSN_REMED_DAYS", "PSN_REMAX_DAYS"}

        ''' <summary>
        ''' Each call opens a new connection from the PharmacyStore connection string, and each
        ''' caller wraps it in Using so that it is closed when the call ends.
        ''' </summary>
        Private Shared Function Connect() As NpgsqlConnection
            Dim con As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("PharmacyStore").ConnectionString)
            con.Open()
            Return con
        End Function

        ''' <summary>
        ''' Every parameter of the store counter and of the hospital in one DTO, or Nothing when
        ''' either is unknown.
        ''' </summary>
        Public Function LoadCommonParameters(ByVal stCode As String, ByVal hoCode As String) As StoreParameterDto
            ' The comma join pairs the one store row with the one hospital row. When either key
            ' matches nothing the product is empty, so Read fails and the method returns Nothing.
            Using con As NpgsqlConnection = Connect(), cmd As New NpgsqlCommand("SELECT * FROM STORE_PARAMETER, MASTER_HOSPITAL WHERE PS_STCODE = @stCode AND MH_CODE = @hoCode", con)
                cmd.Parameters.AddWithValue("stCode", stCode)
                cmd.Parameters.AddWithValue("hoCode", hoCode)
                Using reader As NpgsqlDataReader = cmd.ExecuteReader()
                    If Not reader.Read() Then Return Nothing
                    Dim stParameter As New StoreParameterDto
                    For i As Integer = 0 To reader.FieldCount - 1
                        ' PostgreSQL folds unquoted column names to lower case, so the reader
                        ' yields names like psn_lpono, and IgnoreCase matches them to the
                        ' upper-case properties. Columns with no property, such as PS_STCODE and
                        ' MH_CODE, are skipped.
                        Dim member As PropertyInfo = GetType(StoreParameterDto).GetProperty(reader.GetName(i), BindingFlags.IgnoreCase Or BindingFlags.Public Or BindingFlags.Instance)
                        ' The raw value is stored untouched, DBNull included, so a later save
                        ' sends a null column back as NULL.
                        If member IsNot Nothing Then member.SetValue(stParameter, reader.GetValue(i), Nothing)
                    Next
                    Return stParameter
                End Using
            End Using
        End Function

        ''' <summary>
        ''' Writes the store columns under stCode, then the hospital columns under hoCode, and
        ''' commits both or neither.
        ''' </summary>
        Public Function SaveCommonParameters(ByVal stParameter As StoreParameterDto, ByVal stCode As String, ByVal hoCode As String) As Boolean
            Return Save(stParameter, stCode, CommonStoreColumns, hoCode, CommonHospitalColumns)
        End Function

        Public Function SaveGrnParameters(ByVal stParameter As StoreParameterDto, ByVal stCode As String, ByVal hoCode As String) As Boolean
            Return Save(stParameter, stCode, GrnStoreColumns, hoCode, GrnHospitalColumns)
        End Function

        ''' <summary>
        ''' No hospital list is passed, so Save skips the MASTER_HOSPITAL update and hoCode stays
        ''' Nothing.
        ''' </summary>
        Public Function SavePOParameters(ByVal stParameter As StoreParameterDto, ByVal stCode As String) As Boolean
            Return Save(stParameter, stCode, POStoreColumns)
        End Function

        Public Function SaveIndentVsQuotationParameters(ByVal stParameter As StoreParameterDto, ByVal stCode As String) As Boolean
            Return Save(stParameter, stCode, IndentVsQuotationStoreColumns)
        End Function

        Public Function SaveStoreRequestIssueParameters(ByVal stParameter As StoreParameterDto, ByVal stCode As String, ByVal hoCode As String) As Boolean
            Return Save(stParameter, stCode, StoreRequestIssueStoreColumns, hoCode, StoreRequestIssueHospitalColumns)
        End Function

        Public Function SaveReorderLevelParameters(ByVal stParameter As StoreParameterDto, ByVal stCode As String) As Boolean
            Return Save(stParameter, stCode, ReorderLevelStoreColumns)
        End Function

        ''' <summary>
        ''' Writes the section's store columns under the store counter and its hospital columns
        ''' under the hospital code, in one transaction: False, and nothing written, unless every
        ''' update finds its row.
        ''' </summary>
        Private Function Save(ByVal stParameter As StoreParameterDto, ByVal stCode As String, ByVal storeColumns As String(), Optional ByVal hoCode As String = Nothing, Optional ByVal hospitalColumns As String() = Nothing) As Boolean
            ' Both updates run inside this connection's transaction. Leaving the Using block
            ' without Commit disposes the transaction, which rolls back whatever the store update
            ' changed.
            Using con As NpgsqlConnection = Connect(), tran As NpgsqlTransaction = con.BeginTransaction()
                ' For example, stCode NOSUCH matches no row, so written is False. The hospital
                ' update is then skipped, nothing commits, and the caller gets False.
                Dim written As Boolean = Update(con, "STORE_PARAMETER", "PS_STCODE", stCode, stParameter, storeColumns)
                ' AndAlso keeps a failed store update from reaching the hospital table. Sections
                ' without hospital columns stop here.
                If written AndAlso hospitalColumns IsNot Nothing Then
                    ' If the store row was written but hoCode matches nothing, this False still
                    ' prevents the commit, so the store change is undone as well.
                    written = Update(con, "MASTER_HOSPITAL", "MH_CODE", hoCode, stParameter, hospitalColumns)
                End If
                If written Then tran.Commit()
                Return written
            End Using
        End Function

        ''' <summary>
        ''' Each value goes as an untyped text parameter, so PostgreSQL converts it to its column's
        ''' type as SQL Server converted the original's.
        ''' </summary>
        Private Function Update(ByVal con As NpgsqlConnection, ByVal table As String, ByVal keyColumn As String, ByVal key As String, ByVal stParameter As StoreParameterDto, ByVal columns As String()) As Boolean
            ' There is one SET fragment per column, in the array's order, and each column's name
            ' doubles as its parameter placeholder.
            Dim assignments(columns.Length - 1) As String
            Using cmd As New NpgsqlCommand()
                cmd.Connection = con
                ' The key parameter is bound first under the name key, which no listed column
                ' uses, so it cannot collide with a column parameter.
                cmd.Parameters.AddWithValue("key", key)
                For i As Integer = 0 To columns.Length - 1
                    assignments(i) = columns(i) & " = @" & columns(i)
                    ' This is a late-bound read of the DTO property that has the column's name, so
                    ' a listed column without a matching property fails here at run time.
                    Dim value As Object = CallByName(stParameter, columns(i), CallType.Get)
                    ' Dates are tested first so they go out as date-only yyyy-MM-dd text, which
                    ' PostgreSQL reads the same whatever its date style. Any time part is dropped.
                    If TypeOf value Is Date Then
                        value = CDate(value).ToString("yyyy-MM-dd", CultureInfo.InvariantCulture)
                    ElseIf value IsNot Nothing AndAlso Not IsDBNull(value) Then
                        ' Numbers and strings become invariant text, so a Decimal of 2.5 is sent
                        ' as 2.5 and not 2,5 when the current culture uses comma decimals.
                        value = Convert.ToString(value, CultureInfo.InvariantCulture)
                    Else
                        ' Nothing and DBNull both become SQL NULL, so a property that was never
                        ' set clears its column.
                        value = DBNull.Value
                    End If
                    ' NpgsqlDbType.Unknown sends the text untyped, and the server casts it to the
                    ' column's type. For example, "45" lands in a numeric column and "Y" in a
                    ' character one.
                    cmd.Parameters.Add(New NpgsqlParameter(columns(i), NpgsqlDbType.Unknown) With {.Value = value})
                Next
                ' For the reorder section this builds UPDATE STORE_PARAMETER SET PSN_MIN_DAYS =
                ' @PSN_MIN_DAYS, … WHERE PS_STCODE = @key. The table, key and column names all
                ' come from this class's own literals.
                cmd.CommandText = "UPDATE " & table & " SET " & String.Join(", ", assignments) & " WHERE " & keyColumn & " = @key"
                ' Save tests this count: zero means the key matched no row.
                Return cmd.ExecuteNonQuery() > 0
            End Using
        End Function

        Private Function Fill(ByVal sql As String, Optional ByVal hoCode As String = Nothing) As DataTable
            Dim dt As New DataTable
            Using con As NpgsqlConnection = Connect(), adapter As New NpgsqlDataAdapter(sql, con)
                If hoCode IsNot Nothing Then adapter.SelectCommand.Parameters.AddWithValue("hoCode", hoCode)
                adapter.Fill(dt)
            End Using
            Return dt
        End Function

        Public Function GetHospitals() As DataTable
            ' The quoted aliases keep the DataTable's column names upper case, instead of the
            ' lower-case names PostgreSQL would return for them.
            Return Fill("SELECT MH_CODE AS ""MH_CODE"", MHC_DESC AS ""MHC_DESC"" FROM MASTER_HOSPITAL ORDER BY MHC_DESC")
        End Function

        Public Function GetUserGroup() As DataTable
            Return Fill("SELECT GRP_KEY AS ""GRP_KEY"", USER_GROUP AS ""USER_GROUP"" FROM USER_GROUP ORDER BY USER_GROUP")
        End Function

        ''' <summary>
        ''' The hospital's user-group approval mappings: SR_APRLVL is the level's name, aprcode its
        ''' code (SS, OS).
        ''' </summary>
        Public Function GetMultipleUserApprvl(ByVal hoCode As String) As DataTable
            ' The inner joins list a mapping only when both its hospital and its user group exist.
            ' The CASE turns SS and OS into labels and leaves any other code as stored, while
            ' aprcode keeps the raw code.
            Return Fill("SELECT u.MHCODE AS ""MHCODE"", h.MHC_ALIAS AS ""MHC_ALIAS"", u.CMODULE AS ""CMODULE"", u.GRP_KEY AS ""GRP_KEY"", g.USER_GROUP AS ""USER_GROUP"", " &
                        "CASE u.SR_APRLVL WHEN 'SS' THEN 'Store to store request' WHEN 'OS' THEN 'Outlet to store request' ELSE u.SR_APRLVL END AS ""SR_APRLVL"", u.SR_APRLVL AS ""aprcode"" " &
                        "FROM UGSRAPRLEVEL u JOIN MASTER_HOSPITAL h ON h.MH_CODE = u.MHCODE JOIN USER_GROUP g ON g.GRP_KEY = u.GRP_KEY " &
                        "WHERE u.MHCODE = @hoCode ORDER BY g.USER_GROUP, u.SR_APRLVL", hoCode)
        End Function

        Public Function SaveMultipleUserApprvl(ByVal usrApprvl As StoreParameterDto) As Boolean
            ' Inserts one mapping built from the DTO's four UGSRAPRLEVEL_ members, and returns
            ' True when the row went in.
            Return ExecuteMapping("INSERT INTO UGSRAPRLEVEL (MHCODE, CMODULE, GRP_KEY, SR_APRLVL) VALUES (@mhCode, @cModule, @grpKey, @srAprLvl)", usrApprvl)
        End Function

        Public Function DeleteMultipleUserApprvl(ByVal usrApprvl As StoreParameterDto) As Boolean
            ' All four values must match. Deleting a mapping that is already gone affects no rows
            ' and gives False.
            Return ExecuteMapping("DELETE FROM UGSRAPRLEVEL WHERE MHCODE = @mhCode AND CMODULE = @cModule AND GRP_KEY = @grpKey AND SR_APRLVL = @srAprLvl", usrApprvl)
        End Function

        ''' <summary>
        ''' The insert and the delete both use the same four named parameters, bound here from the
        ''' DTO as strings.
        ''' </summary>
        Private Function ExecuteMapping(ByVal sql As String, ByVal usrApprvl As StoreParameterDto) As Boolean
            Using con As NpgsqlConnection = Connect(), cmd As New NpgsqlCommand(sql, con)
                cmd.Parameters.AddWithValue("mhCode", CStr(usrApprvl.UGSRAPRLEVEL_MHCODE))
                cmd.Parameters.AddWithValue("cModule", CStr(usrApprvl.UGSRAPRLEVEL_CMODULE))
                cmd.Parameters.AddWithValue("grpKey", CStr(usrApprvl.UGSRAPRLEVEL_GRPKEY))
                cmd.Parameters.AddWithValue("srAprLvl", CStr(usrApprvl.UGSRAPRLEVEL_SR_APRLVL))
                Return cmd.ExecuteNonQuery() > 0
            End Using
        End Function
    End Class
End Namespace
