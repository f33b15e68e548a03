<%@ Page Language="VB" AutoEventWireup="false" Inherits="Store_StoreParameter"
    EnableEventValidation="false" CodeFile="StoreParameter.aspx.vb" %>

<!DOCTYPE html>

<html xmlns="http://www.w3.org/1999/xhtml">
<head runat="server" id="Head1">
    <title>Store :: Parameter Settings </title>
    <link rel="shortcut icon" href="../Img/favicon.ico" />
    <link href="../css/EMRStyle.css" rel="stylesheet" type="text/css" />
    <link href="../CSS/EMRPatientRecord.css" rel="stylesheet" type="text/css" />
    <link href="../css/NSStyle.css" rel="stylesheet" type="text/css" />
    <link href="../jqueryui/css/cupertino/jquery-ui-1.10.0.custom.css" rel="stylesheet" />
    <style>
        .ReportField {
            width: 97% !important;
        }
    </style>
    <script src="../Script/jquery.js" type="text/javascript"></script>
    <script src="../Script/json2.js"></script>
    <script src="../Script/jquery.autocomplete_new.js" type="text/javascript"></script>
    <script src="../Script/Common.js"></script>
    <script src="../jqueryui/jquery-ui-1.8.20.min.js"></script>
    <script src="../jqueryui/jquery.ui.core.min.js"></script>
    <script src="../jqueryui/jquery.ui.widget.min.js"></script>
    <script src="../jqueryui/jquery.ui.button.min.js"></script>
    <script src="../jqueryui/jquery.ui.position.min.js"></script>
    <script src="../jqueryui/jquery.ui.autocomplete.min.js"></script>
    <script src="../jqueryui/jquery.ui.mouse.min.js"></script>
    <script src="../jqueryui/jquery.ui.draggable.min.js"></script>
    <script src="../jqueryui/jquery.ui.sortable.min.js"></script>
    <script src="../jqueryui/jquery.ui.accordion.min.js"></script>
    <script src="../jqueryui/jquery.ui.datepicker.min.js"></script>
    <script src="../jqueryui/jquery.ui.tooltip.min.js"></script>
    <script src="../Script/DateFromat.js" type="text/javascript"></script>
    <script src="../Script/PopupCommon.js" type="text/javascript"></script>

</head>
<body>
    <form id="form1" runat="server">
        <asp:ScriptManager ID="scripmanager1" runat="server" />
        <div id="Content" class="ui-widget" style="padding-left: 0px; vertical-align: central;">
            <table style="width: 50%; margin-top: 40px;">
                <tr>
                    <td class="BLTHead" colspan="4" align="center">Inventory Maintenance
                    </td>
                </tr>

                <tr style="height: 15px;">
                    <td colspan="4"></td>
                </tr>

                <tr>
                    <td colspan="4" class="BLTHead">Last Inventory Numbers
                     
                    </td>
                </tr>

                <tr style="height: 15px;">
                    <td colspan="4"></td>
                </tr>
                <tr>
                    <td colspan="4">
                        <table id="Table1" runat="server" width="100%">
                            <tr>
                                    <td width="25%">
                                        <label id="lblPurchaseOrder">
                                            Purchase Order</label><br />
                                        <input type="text" maxlength="6" onkeypress="return numOnly(event);" id="txtPurchaseOrder" runat="server" style="width: 75px;" data-info="Last purchase order number" />
                                    </td>
                                    <td width="25%">
                                        <label id="lblPurchase">
                                            Purchase</label><br />
                                        <input type="text" maxlength="6" onkeypress="return numOnly(event);" id="txtPurchase" runat="server" style="width: 75px; " data-info="Last purchase number" />
                                    </td>
                                    <td width="25%">
                                        <label id="lblDamage">
                                            Damage</label><br />
                                        <input type="text" maxlength="6" onkeypress="return numOnly(event);" id="txtDamage" runat="server" style="width: 75px;" data-info="Last damage medicine number" />
                                    </td>
                                    <td style="width:25%;"> 
                                        <label id="Label1">
                                            Purchase Claim</label><br />
                                        <input type="text" maxlength="6" onkeypress="return numOnly(event);" id="txtPurchaseClaim" runat="server" style="width: 75px; " data-info="Last purchase claim number" />
                                    </td>
                            </tr>
                            <tr>
                                    <td style="width:25%;">
                                        <label id="Label2">
                                            GRN</label><br />
                                        <input type="text" id="txtGRN" runat="server" maxlength="6" onkeypress="return numOnly(event);" style="width: 75px; " data-info="Last GRN number" />
                                    </td>
                                    <td style="width:25%;">
                                        <label id="Label3">
                                            Store Issue</label><br />
                                        <input type="text" id="txtStoreIssue" runat="server" maxlength="6" onkeypress="return numOnly(event);" style="width: 75px; " data-info="Last store issue number" />
                                    </td>
                                    <td style="width:25%;">
                                        <label id="Label4">
                                            Purchase Return</label><br />
                                        <input type="text" id="txtPurchaseReturn" runat="server" maxlength="3" onkeypress="return numOnly(event);" style="width: 75px;" data-info="Last purchase return number" />
                                    </td>
                                    <td style="width:25%;">
                                        <label id="Label5">
                                            Indent</label><br />
                                        <input type="text" id="txtIndent" runat="server" maxlength="3" onkeypress="return numOnly(event);" style="width: 75px; " data-info="Last indent number" />
                                    </td>
                            </tr>
                        </table>
                    </td>
                </tr>
            </table>
            <table style="width: 50%; padding-top: 2.5%;" align="center">
                <tr>
                    <td class="BLTHead">Expiry
                    </td>
                </tr>
                <tr style="height: 15px;">
                    <td></td>
                </tr>
                <tr>
                    <td>
                        <table id="Table2" runat="server" width="100%">
                            <tr>
                                    <td width="33%">
                                        <label id="Label6">
                                            Expiry Grace Days</label><br />
                                        <input type="text" maxlength="3" onkeypress="return numOnly(event);" id="txtExpiryGraceDays" runat="server" style="width: 75px; " data-info="Expiry grace days" />
                                    </td>
                                    <td width="33%">
                                        <label id="Label14">
                                            Store Expiry</label><br />
                                        <input type="text" id="txtStoreExpiry" runat="server" maxlength="3" onkeypress="return numOnly(event);" style="width: 75px; " data-info="Store expiry in days" />Days
                                    </td>
                                    <td class="BLT">
                                        <label id="Label15" style="font-weight: bold;">
                                            Pharmacy Drug Liscence nos.</label>
                                    </td>
                            </tr>
                            <tr>
                                    <td>
                                        <label id="Label7">
                                            Barcode Generation</label><br />
                                        <select class="YesNo" id="cmbBarcodeGeneration" runat="server" data-info="Barcode generation required">
                                            <option value="Y">Yes</option>
                                            <asp:ListItem Value="N" Text="No"></asp:ListItem>
                                        </select>
                                    </td>
                                    <td>
                                        <label id="Label8">
                                            Supply Item in MRP</label><br />
                                        <select id="cmbSupplyItemInMRP" runat="server" class="YesNo" data-info="Supplly item">
                                            <option value="Y">Yes</option>
                                            <asp:ListItem Value="N" Text="No"></asp:ListItem>
                                        </select>
                                    </td>
                            </tr>

                            <tr>
                                <td style="padding-left: 2.5%">
                                    <label id="Label13">
                                        Partial Issue</label><br />
                                    <select id="cmbPartialIssue" runat="server" class="YesNo" style="height: 25px; width: 200px" data-info="Partial issue required">
                                        <option value="Y">Yes</option>
                                        <asp:ListItem Value="N" Text="No"></asp:ListItem>
                                    </select>

                                </td>
                                <td>
                                    <label id="lblMRPGivenhere">
                                        MRP Given here</label><br />
                                    <select class="YesNo" id="cmbMRPGivenhere" data-info="MRP to be printed here">
                                        <option value="Y">Yes</option>
                                        <option value="N">No</option>
                                    </select>
                                </td>
                            </tr>
                            <tr>
                                <td colspan="2" style="padding-left: 2%;">

                                    <label>
                                        Store Item Mapping</label><br />
                                    <div>
                                        <input type="radio" id="rbnItemMapping1" name="ItemMappingparaType" value="I" data-info="Item master" />&nbsp<label for="rbnItemMapping1">Item Master</label>&nbsp&nbsp&nbsp&nbsp&nbsp  
                                <input type="radio" id="rbnItemMapping2" name="ItemMappingparaType" value="S" data-info="Store item master" />&nbsp<label for="rbnItemMapping2">Store Item Master</label>
                                    </div>
                                </td>
                            </tr>

                            <tr>
                                <td colspan="2" style="padding-left: 2%;">

                                    <label>
                                        Drug Master File</label><br />
                                    <div>
                                        <input type="radio" id="rbnDrugMaster1" name="DrugMasterparaType" value="U" data-info="UPMC" />&nbsp<label for="rbnDrugMaster1">UPMC</label>&nbsp&nbsp&nbsp&nbsp&nbsp      
                                <input type="radio" id="rbnDrugMaster2" name="DrugMasterparaType" value="B" data-info="B3" />&nbsp<label for="rbnDrugMaster2">B3</label>
                                    </div>
                                </td>
                            </tr>

                            <tr>
                                <td colspan="2" style="padding-left: 2%;">

                                    <label>
                                        Item Supplier Mapping</label><br />
                                    <div>
                                        <input type="radio" id="rbnSupplierMapping1" name="ItemSupplierMappingparaType" value="I" data-info="Item master" />&nbsp<label for="rbnSupplierMapping1">Item Master</label>&nbsp&nbsp&nbsp&nbsp&nbsp  
                                <input type="radio" id="rbnSupplierMapping2" name="ItemSupplierMappingparaType" value="S" data-info="Store item master" />&nbsp<label for="rbnSupplierMapping2">Store Item Master</label>
                                    </div>
                                </td>
                            </tr>
                        </table>
                    </td>
                </tr>
            </table>

            <table style="width: 50%; padding-top: 2.5%;" align="center">
                <tr>
                    <td class="BLTHead">Excel Import Path
                    </td>
                </tr>

                <tr style="height: 15px;">
                    <td></td>
                </tr>

                <tr>
                    <td style="padding-left: 2.5%">
                        <textarea id="txtExcelImportPath" style="margin-top: 10px; margin-bottom: 10px;" class="ReportField" rows="3" data-info="Excel import file path"></textarea></td>
                </tr>
            </table>
        </div>
    </form>
</body>
</html>
