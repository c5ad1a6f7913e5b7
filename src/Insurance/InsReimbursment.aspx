<%@ Page Title="" Language="VB" AutoEventWireup="false" MasterPageFile="~/Insurance/InsHome.master" CodeFile="InsReimbursment.aspx.vb" Inherits="Insurance_InsReimbursment" %>

<asp:Content ContentPlaceHolderID="Masterhead" runat="Server">
    <script type="text/javascript">
        $(document).ready(function () {
            $.session.set("CURRENTSCREENNAME", "InsReimburement");
            $("#txtFDate").datepicker(
            {
                dateFormat: 'dd/mm/yy',
                showTimepicker: false,
                minDate: null || (new Date())
            });

            $("#txtTDate").datepicker(
            {
                dateFormat: 'dd/mm/yy',
                showTimepicker: false,
                minDate: null || (new Date())
            });

            fSetDefaultDate();
            $('#btnSearch0').click(fSearch);

            $('#divPatientGrid').css("height", $('#SearchListDiv').height() - 68);
            $('#txtSelectedDate').val('<%= DateTime.Today.ToString("dd MMM yyyy") %>');

            //$('#txtSelectedDate').val('<%= DateTime.Today.ToString("dd-MM-yyyy") %>');

        });

    </script>

</asp:Content>

<asp:Content ContentPlaceHolderID="DoctorContentPlaceHolder" runat="Server">
    <script type="text/javascript">
        function fSetDefaultDate() {

            $('#txtFDate').val('<%= DateTime.Today.ToString("dd/MM/yyyy") %>');
        }

        function fSearch() {
            $('#divLoadStatus').show();
            $.ajax({
                type: "POST",
                url: "InsReimbursment.aspx/SearchClaims",
                contentType: "application/json; charset=utf-8",
                dataType: "json",
                data: JSON.stringify({ fromDate: $('#txtFDate').val(), toDate: $('#txtTDate').val(), patientId: $('#txt_ptno').val(),
                    patientName: $('#txtpatientname').val(), billNo: $('#txtBillno').val() }),
                success: function (response) { fFillGrid(response.d); },
                error: function (xhr) { $('#divPatientGrid').text(xhr.responseJSON ? xhr.responseJSON.Message : xhr.statusText); },
                complete: function () {
                    $('#divLoadStatus').hide();
                    $('#SearchListDiv').show();
                }
            });
        }

        function fFillGrid(claims) {
            if (claims.length == 0) {
                $('#divPatientGrid').text('No records found');
                return;
            }
            var columns = { BILLNO: 'Bill #', BILLDATE: 'Bill Date', PATIENTID: 'Patient ID', PATIENTNAME: 'Name',
                INSCODE: 'Insurance Code', TPACODE: 'TPA Code', BILLAMOUNT: 'Bill Amount' };
            var table = $('<table style="width: 97%; text-align: left"></table>');
            var header = $('<tr></tr>').appendTo(table);
            $.each(columns, function (name, title) { $('<th></th>').text(title).appendTo(header); });
            $.each(claims, function (i, claim) {
                var row = $('<tr></tr>').appendTo(table);
                $.each(columns, function (name) { $('<td></td>').text(claim[name]).appendTo(row); });
            });
            $('#divPatientGrid').empty().append(table);
        }

        function btnClear_onclick() {
            $('#txtFDate, #txtTDate, #txt_ptno, #txtpatientname, #txtBillno').val('');
            $('#divPatientGrid').empty();
            $('#SearchListDiv').hide();
            return false;
        }

    </script>

    <div id="AppSearch" runat="server">
                <asp:UpdatePanel ID="UpdatePanel1" runat="server" style="margin-top: 10px;">
                    <ContentTemplate>
                        <div class="RowBG">
                        <table style="width: 97%; text-align: left">
                            <tr>
                                <td style="width: 2%">
                                    <span id="Span3" runat="server" class="" style="margin-left: 3px; padding-right: 10px;
                                        font-weight: bold; cursor: default;">From</span>
                                </td>
                                <td style="width: 4%">
                                    <input id="txtFDate" runat="server" class="txtFDate" name="name0" style="width: 70px;"
                                        tabindex="9" type="text" value="" placeholder="dd/mm/yyyy">
                                </td>
                                <td style="width: 6%; text-align: right">
                                    <span id="Span4" runat="server" class="" style="margin-left: 3px; padding-right: 10px;
                                        font-weight: bold; cursor: default;">To</span>
                                </td>
                                <td style="width: 4%">
                                    <input id="txtTDate" runat="server" class="txtTDate" name="name1" style="width: 70px;"
                                        tabindex="9" type="text" value="" placeholder="dd/mm/yyyy">
                                </td>
                                <td style="width: 10%; text-align: right">
                                    <span id="Span1" runat="server" class="" style="margin-left: 3px; padding-right: 10px;
                                        font-weight: bold; cursor: default;">Patient ID</span>
                                </td>
                                <td style="width: 15%">
                                    <input id="txt_ptno" runat="server" class="txt_ptno" type="text" autocomplete="off"
                                        tabindex="4" style="width: 98%;" clientidmode="Static" />
                                    <input id="hidTPACode" runat="server" class="TPACODE" type="hidden" />
                                </td>
                                <td style="width: 9%; text-align: right">
                                    <span id="Span2" runat="server" class="" style="margin-left: 3px; padding-right: 10px;
                                        font-weight: bold; cursor: default;">Name</span>
                                </td>
                                <td style="width: 15%">
                                    <input id="txtpatientname" runat="server" class="txtpatientname" type="text" autocomplete="off"
                                        tabindex="5" style="width: 98%" clientidmode="Static" />
                                    <input id="hidInsCode" runat="server" class="INSCODE" type="hidden" />
                                </td>
                                <td style="width: 8%; text-align: right;">
                                    <span id="Span6" runat="server" class="" style="margin-left: 3px; padding-right: 10px;
                                        font-weight: bold; cursor: default;">Bill #</span>
                                </td>
                                <td style="width: 8%">
                                    <input id="txtBillno" runat="server" class="txtBillno" type="text" autocomplete="off"
                                        tabindex="5" style="width: 75%" clientidmode="Static" />
                                </td>
                                
                                <td style="width: 8%">
                                    <input id="btnClear" runat="server" tabindex="7" type="button" value="Clear"
                                        class="NewButton btnClear" style="width: 100px; float: left; margin-top: 1px; display: none"
                                        onclick="return btnClear_onclick()" />
                                    <input id="btnSearch0" runat="server" tabindex="7" type="button" value="Search"
                                        class="Search NewButton" style="width: 60px; float: left; margin-top: 0px;" clientidmode="Static" />
                                    <input type="hidden" id="hdnDateMode" runat="server" clientidmode="Static" />
                                    <input type="button" id="btnrptclear" runat="server" clientidmode="Static"
                                        style="display: none" />
                                </td>
                            </tr>
                        </table>
                            </div>
                    </ContentTemplate>
                </asp:UpdatePanel>
            </div>
            
            <div id="DivContentClaims">
            </div>
            <div class="Clear">
            </div>
            
            <asp:UpdateProgress ID="divLoadMessage" runat="server">
                <ProgressTemplate>
                    <div class="divLoadStatus">
                        Processing.. Please Wait...
                    </div>
                </ProgressTemplate>
            </asp:UpdateProgress>
           <div id="divLoadStatus" class="divLoadStatus" style="display: none;">
        Refreshing....</div>
            <div id="SearchListDiv" runat="server" style="display: none; height: 500px;">
                <div id="divPatientGrid" style="overflow: auto; width: 100%; height: 500px; padding: 15px 0px 0px 0px;">
                    <!--border:1px solid rgb(185, 181, 181)-->
                </div>
            </div>
      
    <div style="width: 100%;">
        <div style="clear: both;">
        </div>
        
        <asp:UpdatePanel ID="UpdatePanelFooter" runat="server">
            <ContentTemplate>
                
                
                
            </ContentTemplate>
        </asp:UpdatePanel>
         
            <input id="hdnPeriodRange" type="hidden" runat="server" clientidmode="Static" />
    </div>
</asp:Content>
