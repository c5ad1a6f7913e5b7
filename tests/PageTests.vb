Imports System.Globalization
Imports System.Net
Imports System.Net.Http
Imports System.Text.RegularExpressions
Imports Xunit

' Runs over HTTP against the site that test.sh starts; SITE_URL is its address.
Public Class PageTests
    Private Shared ReadOnly Site As New HttpClient With {.BaseAddress = New Uri(Environment.GetEnvironmentVariable("SITE_URL"))}

    <Fact>
    Public Async Function PageServesTheSearchBarInsideTheMasterWithItsScripts() As Task
        Dim response = Await Site.GetAsync("/Insurance/InsReimbursment.aspx")
        Assert.Equal(HttpStatusCode.OK, response.StatusCode)
        Dim html = Await response.Content.ReadAsStringAsync()
        Assert.Matches("(?s)<head>.*\$\(document\)\.ready.*</head>\s*<body>\s*<form [^>]*id=""form1"".*<div id=""AppSearch"">.*</form>", html)
        For Each id In {"txtFDate", "txtTDate", "txt_ptno", "txtpatientname", "txtBillno"}
            Assert.Matches($"<input [^>]*id=""{id}"" type=""text""", html)
        Next
        Assert.Matches("<input [^>]*id=""btnSearch0"" type=""button"" [^>]*value=""Search""", html)
        Assert.Contains($"function fSetDefaultDate() {{{vbLf}{vbLf}            $('#txtFDate').val('{Date.Today.ToString("dd/MM/yyyy", CultureInfo.InvariantCulture)}');", html)

        Dim assets As New HashSet(Of String)
        For Each reference As Match In Regex.Matches(html, "(?:src|href)=""(/[^""]+)""")
            assets.Add(WebUtility.HtmlDecode(reference.Groups(1).Value))
        Next
        Assert.Superset(New HashSet(Of String) From {"/node_modules/jquery/dist/jquery.min.js", "/node_modules/jquery-ui-dist/jquery-ui.min.js",
                        "/node_modules/jquery-ui-dist/jquery-ui.min.css", "/node_modules/jquery.session/jquery.session.js"}, assets)
        For Each asset In assets
            Assert.Equal(HttpStatusCode.OK, (Await Site.GetAsync(asset)).StatusCode)
        Next
    End Function
End Class
