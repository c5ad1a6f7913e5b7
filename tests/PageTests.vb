Imports System.Globalization
Imports System.Net
Imports System.Net.Http
Imports System.Text
Imports System.Text.Json
Imports System.Text.RegularExpressions
Imports Xunit

' Runs over HTTP against the site that test.sh starts; SITE_URL is its address.
Public Class PageTests
    ''' <summary>
    ''' One client is shared by every test, and relative paths resolve against SITE_URL. If SITE_URL
    ''' is unset, the Uri constructor throws and no test can run.
    ''' </summary>
    Private Shared ReadOnly Site As New HttpClient With {.BaseAddress = New Uri(Environment.GetEnvironmentVariable("SITE_URL"))}

    <Fact>
    Public Async Function PageServesTheSearchBarInsideTheMasterWithItsScripts() As Task
        Dim response = Await Site.GetAsync("/Insurance/InsReimbursment.aspx")
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Dim html = Await response.Content.ReadAsStringAsync()
        ' (?s) lets the dot span newlines. The pattern requires the ready handler inside head,
        ' form1 directly inside body, and the AppSearch div inside the form.
        Assert.Matches("(?s)<head>.*\$\(document\)\.ready.*</head>\s*<body>\s*<form [^>]*id=""form1"".*<div id=""AppSearch"">.*</form>", html)
        For Each id In {"txtFDate", "txtTDate", "txt_ptno", "txtpatientname", "txtBillno"}
            ' The ids must render exactly as written, because the page script selects them as
            ' #txtFDate and so on.
            Assert.Matches($"<input [^>]*id=""{id}"" type=""text""", html)
        Next
        Assert.Matches("<input [^>]*id=""btnSearch0"" type=""button"" [^>]*value=""Search""", html)
        ' The doubled braces escape a literal brace. The text must match exactly, with two line
        ' feeds and twelve spaces, and it must carry today's date in dd/MM/yyyy.
        Assert.Contains($"function fSetDefaultDate() {{{vbLf}{vbLf}            $('#txtFDate').val('{Date.Today.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)}');", html)

        Dim assets As New HashSet(Of String)
        ' Only root-relative src and href values are collected. HtmlDecode turns entities such as
        ' &amp; back into characters, and the set drops duplicates.
        For Each reference As Match In Regex.Matches(html, "(?:src|href)=""(/[^""]+)""")
            assets.Add(WebUtility.HtmlDecode(reference.Groups(1).Value))
        Next
        ' The page must reference at least these three scripts and one stylesheet, and it may
        ' reference more.
        Assert.Superset(New HashSet(Of String) From {"/node_modules/jquery/dist/jquery.min.js", "/node_modules/jquery-ui-dist/jquery-ui.min.js",
                        "/node_modules/jquery-ui-dist/jquery-ui.min.css", "/node_modules/jquery.session/jquery.session.js"}, assets)
        For Each asset In assets
            ' Every collected reference must load, not just the four listed.
            Assert.Equal(HttpStatusCode.OK, (Await Site.GetAsync(asset)).StatusCode)
        Next
    End Function

    <Fact>
    Public Async Function SearchTakesBothEndsOfTheDateRangeAndNarrowsByEachField() As Task
        ' Results come back in file order. B1005 and B1006 fall outside this range but return once
        ' both dates are empty.
        Assert.Equal({"B1001", "B1002", "B1003", "B1004"}, Await BillNumbersAsync("01/12/2026", "05/12/2026"))
        Assert.Equal({"B1001", "B1002", "B1003", "B1004", "B1005", "B1006"}, Await BillNumbersAsync("", ""))
        ' The lower-case id still matches because the comparison ignores case.
        Assert.Equal({"B1001", "B1003"}, Await BillNumbersAsync("01/12/2026", "05/12/2026", patientId:="p0001"))
        ' A prefix of an id matches nothing, since the whole id must be equal.
        Assert.Empty(Await BillNumbersAsync("01/12/2026", "05/12/2026", patientId:="P000"))
        ' The name is matched as a case-insensitive substring.
        Assert.Equal({"B1001", "B1003", "B1004"}, Await BillNumbersAsync("01/12/2026", "05/12/2026", patientName:="SHARMA"))
        Assert.Equal({"B1004"}, Await BillNumbersAsync("01/12/2026", "05/12/2026", billNo:="b1004"))
    End Function

    <Fact>
    Public Async Function SearchWithAnImpossibleDateAnswersItsErrorMessage() As Task
        ' 31 February does not exist, so the strict parse rejects it.
        Dim response = Await SearchAsync("31/02/2026", "")
        Assert.Equal(HttpStatusCode.InternalServerError, response.StatusCode)
        Using json = JsonDocument.Parse(Await response.Content.ReadAsStringAsync())
            ' The page method returns the exception's text in the Message property of its JSON
            ' error body.
            Assert.Contains("From date '31/02/2026'", json.RootElement.GetProperty("Message").GetString())
        End Using
    End Function

    ' Posts the search bar's fields to the page method, as the page's script does.
    Private Shared Function SearchAsync(fromDate As String, toDate As String, Optional patientId As String = "", Optional patientName As String = "", Optional billNo As String = "") As Task(Of HttpResponseMessage)
        ' The anonymous type's property names become the JSON keys, and these must equal the page
        ' method's parameter names.
        Dim fields = JsonSerializer.Serialize(New With {fromDate, toDate, patientId, patientName, billNo})
        Return Site.PostAsync("/Insurance/InsReimbursment.aspx/SearchClaims", New StringContent(fields, Encoding.UTF8, "application/json"))
    End Function

    Private Shared Async Function BillNumbersAsync(fromDate As String, toDate As String, Optional patientId As String = "", Optional patientName As String = "", Optional billNo As String = "") As Task(Of String())
        Dim response = Await SearchAsync(fromDate, toDate, patientId, patientName, billNo)
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Using json = JsonDocument.Parse(Await response.Content.ReadAsStringAsync())
            ' Page methods wrap their return value in a "d" property, here an array of claim
            ' objects.
            Return json.RootElement.GetProperty("d").EnumerateArray().Select(Function(claim) claim.GetProperty("BILLNO").GetString()).ToArray()
        End Using
    End Function
End Class
