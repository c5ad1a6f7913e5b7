Partial Public Class Insurance_InsReimbursment
    Inherits Page

    Protected Span1, Span2, Span3, Span4, Span6, AppSearch, SearchListDiv As HtmlGenericControl
    Protected txtFDate, txtTDate, txt_ptno, txtpatientname, txtBillno As HtmlInputText
    Protected hidTPACode, hidInsCode, hdnDateMode, hdnPeriodRange As HtmlInputHidden
    Protected btnClear, btnSearch0, btnrptclear As HtmlInputButton
    Protected UpdatePanel1, UpdatePanelFooter As UpdatePanel
    Protected divLoadMessage As UpdateProgress

    ' The claims that the search bar's fields match; an empty field does not filter.
    <WebMethod()>
    Public Shared Function SearchClaims(ByVal fromDate As String, ByVal toDate As String, ByVal patientId As String, ByVal patientName As String, ByVal billNo As String) As List(Of Dictionary(Of String, Object))
        ' Either bound may be empty, which leaves that end of the range open. A malformed bound
        ' throws, and the page method answers that as an HTTP 500 whose JSON Message carries the
        ' text.
        Dim firstDay As Date? = ParseDate(fromDate, "From")
        Dim lastDay As Date? = ParseDate(toDate, "To")
        Dim claims As New DataSet()
        ' The claims are read from the XML file again on every call, so changes to the file show
        ' on the next search.
        claims.ReadXml(HttpContext.Current.Server.MapPath("~/App_Data/Claims.xml"))
        Dim found As New List(Of Dictionary(Of String, Object))
        For Each claim As DataRow In claims.Tables(0).Rows
            ' Stored bill dates go through the same dd/MM/yyyy parse, so one badly formatted row
            ' makes the whole search throw.
            Dim billDate As Date = ParseDate(claim("BILLDATE"), "Bill")
            ' Both bounds are inclusive. Patient ID and bill number must match whole, ignoring
            ' case. The name only has to appear somewhere in the stored name, and an empty name
            ' matches every row because IndexOf of an empty string returns 0.
            If (firstDay Is Nothing OrElse billDate >= firstDay.Value) AndAlso (lastDay Is Nothing OrElse billDate <= lastDay.Value) AndAlso
                    (patientId = "" OrElse String.Equals(claim("PATIENTID"), patientId, StringComparison.OrdinalIgnoreCase)) AndAlso
                    (billNo = "" OrElse String.Equals(claim("BILLNO"), billNo, StringComparison.OrdinalIgnoreCase)) AndAlso
                    claim("PATIENTNAME").IndexOf(patientName, StringComparison.OrdinalIgnoreCase) >= 0 Then
                ' Each row becomes a map from column name to value, which the page method
                ' serializes as one JSON object per claim.
                found.Add(claims.Tables(0).Columns.Cast(Of DataColumn)().ToDictionary(Function(column) column.ColumnName, Function(column) claim(column)))
            End If
        Next
        Return found
    End Function

    ' A dd/mm/yyyy date, or Nothing when the text is empty.
    Private Shared Function ParseDate(ByVal text As String, ByVal field As String) As Date?
        If String.IsNullOrEmpty(text) Then Return Nothing
        Dim value As Date
        ' The exact format with the invariant culture rejects impossible dates such as 31/02/2026
        ' instead of rolling them over, and it also rejects single-digit days such as 1/12/2026.
        If Not Date.TryParseExact(text, "dd/MM/yyyy", CultureInfo.InvariantCulture, DateTimeStyles.None, value) Then
            ' The field label yields messages such as "From date '31/02/2026' ...", which the
            ' tests look for.
            Throw New ArgumentException(field & " date '" & text & "' is not a valid date (dd/mm/yyyy).")
        End If
        Return value
    End Function

End Class
