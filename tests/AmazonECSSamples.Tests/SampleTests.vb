''' <summary>Runs the console samples through Main, as a user starts them, and reads what they print.</summary>
Public Class SampleTests

    ''' <summary>
    ''' Console.Out is swapped for a string writer around Main and restored in Finally even when a
    ''' sample throws; CRLF becomes LF so expectations can be written with vbLf.
    ''' </summary>
    Private Shared Function Run(ByVal ParamArray args() As String) As String
        Dim output As New IO.StringWriter()
        Dim console As IO.TextWriter = System.Console.Out
        System.Console.SetOut(output)
        Try
            AmazonECSSamples.Main(args)
        Finally
            System.Console.SetOut(console)
        End Try
        Return output.ToString().Replace(vbCrLf, vbLf)
    End Function

    ''' <summary>
    ''' One printed node: the label indented four spaces per depth and its value one level deeper,
    ''' e.g. Entry("Name", "X", 5) gives 20 spaces, Name, LF, 24 spaces, X, LF.
    ''' </summary>
    Private Shared Function Entry(ByVal label As String, ByVal value As String, ByVal depth As Integer) As String
        Return New String(" "c, 4 * depth) & label & vbLf & New String(" "c, 4 * depth + 4) & value & vbLf
    End Function

    <Fact>
    Public Sub HelpForAnOperationPrintsItsParametersAndResponseGroups()
        ' After the operation name come About and then HelpType, as the two-argument
        ' MissingParameter row below shows.
        Dim output As String = Run("Help", "SimilarityLookup", "Operation")
        Assert.Contains("            Information" & vbLf & "                OperationInformation" & vbLf & Entry("Name", "SimilarityLookup", 5), output)
        ' AvailableParameters directly after the ItemId entry shows that ItemId is the only
        ' required parameter.
        Assert.Contains("                    RequiredParameters" & vbLf & Entry("Parameter", "ItemId", 6) & "                    AvailableParameters", output)
        Assert.Contains("                    DefaultResponseGroups" & vbLf & Entry("ResponseGroup", "Request", 6) & Entry("ResponseGroup", "Small", 6), output)
        ' Only the section named by HelpType is filled, so the other kind of information must not
        ' appear.
        Assert.DoesNotContain("ResponseGroupInformation", output)
    End Sub

    <Fact>
    Public Sub HelpForAResponseGroupPrintsItsOperationsAndElements()
        Dim output As String = Run("Help", "Request", "ResponseGroup")
        Assert.Contains("                ResponseGroupInformation" & vbLf & Entry("Name", "Request", 5) & "                    CreationDate", output)
        Assert.Contains("                    ValidOperations" & vbLf & Entry("Operation", "Help", 6) & Entry("Operation", "ItemSearch", 6) & Entry("Operation", "SimilarityLookup", 6), output)
        Assert.Contains(Entry("Element", "OperationRequest/RequestId", 6), output)
        Assert.DoesNotContain("OperationInformation", output)
    End Sub

    <Fact>
    Public Sub SimilarityLookupPrintsTheSimilarItemsWithTheirAttributes()
        Dim output As String = Run("SimilarityLookup", "3150000017")
        Assert.Contains("        SimilarityLookupResponse" & vbLf & "            OperationRequest" & vbLf & "                RequestId", output)
        ' The catalog lists two similar products for 3150000017; at ten items per page, (2 + 9) \
        ' 10 gives one page.
        Assert.Contains("            Items" & vbLf & Entry("TotalResults", "2", 4) & Entry("TotalPages", "1", 4), output)
        Assert.Contains("                Item" & vbLf & Entry("ASIN", "3150000025", 5), output)
        Assert.Contains("                Item" & vbLf & Entry("ASIN", "3150000157", 5), output)
        Assert.Contains(Entry("Title", "Die Räuber", 6), output)
        ' The 16-space indent and the trailing LF restrict the split to Item header lines, so
        ' Items and ItemAttributes lines are not counted; pieces minus one is the number of items.
        Assert.Equal(2, output.Split(New String() {"                Item" & vbLf}, StringSplitOptions.None).Length - 1)
    End Sub

    ''' <summary>
    ''' Itemsearch differs from the catalog's ItemSearch only in case and is still refused; the
    ''' two-argument Help row fails the required-parameter check before any lookup.
    ''' </summary>
    <Theory>
    <InlineData("InvalidParameterValue", "Itemsearch is not a valid value for About.", "Help", "Itemsearch", "Operation")>
    <InlineData("InvalidParameterValue", "Operations is not a valid value for HelpType.", "Help", "ItemSearch", "Operations")>
    <InlineData("MissingParameter", "Your request is missing the required parameter HelpType.", "Help", "ItemSearch")>
    <InlineData("InvalidParameterValue", "3150000018 is not a valid value for ItemId.", "SimilarityLookup", "3150000018")>
    Public Sub ABadRequestPrintsTheCaughtExceptionBlock(ByVal errorCode As String, ByVal message As String, ByVal ParamArray args() As String)
        ' A caught service exception prints exactly five non-empty lines; dropping empty entries
        ' ignores blank lines around the block.
        Dim lines() As String = Run(args).Split(New Char() {vbLf(0)}, StringSplitOptions.RemoveEmptyEntries)
        Assert.Equal(5, lines.Length)
        Assert.Equal("Caught Exception: " & message, lines(0))
        ' 400 is the BadRequest status that every refusal from the query stub carries.
        Assert.Equal("Response Status Code: 400", lines(1))
        Assert.Equal("Error Code: " & errorCode, lines(2))
        Dim requestId As String = lines(3).Substring("Request ID: ".Length)
        ' The request id is a fresh GUID per call, so only its form is checked, and it is reused
        ' to build the expected XML.
        Assert.True(Guid.TryParse(requestId, Nothing))
        ' The error XML is printed unformatted on one line, with code, message and request id in
        ' that order.
        Assert.Equal("XML: <ErrorResponse><Error><Code>" & errorCode & "</Code><Message>" & message & "</Message></Error><RequestId>" & requestId & "</RequestId></ErrorResponse>", lines(4))
    End Sub

End Class
