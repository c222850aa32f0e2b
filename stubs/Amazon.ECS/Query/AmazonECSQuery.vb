' Stand-in for the Amazon ECS web service: each operation is answered from the catalog in
' catalog.xml instead of the service. Access keys are not checked.
Imports Amazon.ECS.Model

Namespace Query

    Public Class AmazonECSQuery
        Implements AmazonECS

        Private Const PageSize As Integer = 10
        Private Shared ReadOnly Catalog As XDocument = XDocument.Load(GetType(AmazonECSQuery).Assembly.GetManifestResourceStream("catalog.xml"))
        Private ReadOnly associateTag As String

        ''' <summary>
        ''' The locale argument is ignored here, so every locale reads the same catalog; the real
        ''' client uses the locale to pick the regional service endpoint it sends requests to.
        ''' </summary>
        Public Sub New(ByVal accessKeyId As String, ByVal associateTag As String, ByVal locale As AmazonECSLocale)
            Me.associateTag = associateTag
        End Sub

        Public Function Help(ByVal ParamArray request() As HelpRequest) As HelpResponse Implements AmazonECS.Help
            Dim response As New HelpResponse()
            response.OperationRequest = Answer("Help", request, Sub(r, op) response.Information.Add(HelpFor(r, op)))
            Return response
        End Function

        Public Function ItemSearch(ByVal ParamArray request() As ItemSearchRequest) As ItemSearchResponse Implements AmazonECS.ItemSearch
            Dim response As New ItemSearchResponse()
            response.OperationRequest = Answer("ItemSearch", request, Sub(r, op) response.Items.Add(Search(r)))
            Return response
        End Function

        Public Function SimilarityLookup(ByVal ParamArray request() As SimilarityLookupRequest) As SimilarityLookupResponse Implements AmazonECS.SimilarityLookup
            Dim response As New SimilarityLookupResponse()
            response.OperationRequest = Answer("SimilarityLookup", request, Sub(r, op) response.Items.Add(Similar(r, op)))
            Return response
        End Function

        ''' <summary>
        ''' Records each request's arguments, refuses a request that lacks a parameter the catalog's
        ''' help names as required, and lets answer fill the response.
        ''' </summary>
        Private Function Answer(Of T)(ByVal operation As String, ByVal requests() As T, ByVal answerOne As Action(Of T, OperationRequest)) As OperationRequest
            Dim watch As Diagnostics.Stopwatch = Diagnostics.Stopwatch.StartNew()
            Dim op As New OperationRequest With {.RequestId = Guid.NewGuid().ToString(), .Arguments = New Arguments()}
            op.Arguments.Argument.Add(New Argument With {.Name = "Operation", .Value = operation})
            op.Arguments.Argument.Add(New Argument With {.Name = "AssociateTag", .Value = associateTag})
            Dim required As IEnumerable(Of String) = Find("OperationInformation", "Name", operation).Element("RequiredParameters").Elements("Parameter").Select(Function(p) p.Value)
            For Each request As T In requests
                Dim arguments As List(Of Argument) = GetType(T).GetProperties().Where(Function(p) p.GetValue(request) IsNot Nothing).Select(Function(p) New Argument With {.Name = p.Name, .Value = CStr(p.GetValue(request))}).ToList()
                op.Arguments.Argument.AddRange(arguments)
                For Each name As String In required
                    If Not arguments.Any(Function(a) a.Name = name) Then
                        Throw Refuse(op, "MissingParameter", "Your request is missing the required parameter " & name & ".")
                    End If
                Next
                answerOne(request, op)
            Next
            op.RequestProcessingTime = CDec(watch.Elapsed.TotalSeconds)
            Return op
        End Function

        Private Function HelpFor(ByVal request As HelpRequest, ByVal op As OperationRequest) As Information
            Dim information As New Information()
            Select Case request.HelpType
                Case "Operation"
                    information.OperationInformation.Add(Read(Of OperationInformation)(Known("OperationInformation", "Name", request.About, "About", op)))
                Case "ResponseGroup"
                    information.ResponseGroupInformation.Add(Read(Of ResponseGroupInformation)(Known("ResponseGroupInformation", "Name", request.About, "About", op)))
                Case Else
                    Throw Invalid(op, request.HelpType, "HelpType")
            End Select
            Return information
        End Function

        ''' <summary>The items whose ASIN or attribute text holds every word of the Keywords.</summary>
        Private Function Search(ByVal request As ItemSearchRequest) As Items
            Dim words() As String = request.Keywords.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            Return Page(Catalog.Root.Elements("Item").Where(Function(item)
                                                                Dim text As String = SearchText(item)
                                                                Return (request.SearchIndex = "Blended" OrElse CStr(item.Element("ItemAttributes").Element("ProductGroup")) = request.SearchIndex) AndAlso
                                                                    words.All(Function(word) text.IndexOf(word, StringComparison.OrdinalIgnoreCase) >= 0)
                                                            End Function))
        End Function

        Private Shared Function SearchText(ByVal item As XElement) As String
            Return String.Join(" ", item.Elements("ASIN").Concat(item.Elements("ItemAttributes").Descendants()).Where(Function(e) Not e.HasElements).Select(Function(e) e.Value))
        End Function

        ''' <summary>The catalog items that the given item lists among its similar products.</summary>
        Private Function Similar(ByVal request As SimilarityLookupRequest, ByVal op As OperationRequest) As Items
            Dim similarASINs As List(Of String) = Known("Item", "ASIN", request.ItemId, "ItemId", op).Descendants("SimilarProduct").Select(Function(s) CStr(s.Element("ASIN"))).ToList()
            Return Page(Catalog.Root.Elements("Item").Where(Function(item) similarASINs.Contains(CStr(item.Element("ASIN")))))
        End Function

        Private Shared Function Page(ByVal matches As IEnumerable(Of XElement)) As Items
            Dim found As List(Of XElement) = matches.ToList()
            Dim items As New Items With {.TotalResults = found.Count}
            items.TotalPages = (items.TotalResults + PageSize - 1) \ PageSize
            ' Only the first ten matches are ever returned, whatever page a request asks for,
            ' whereas the real ItemSearch returns the page named by its ItemPage parameter.
            items.Item.AddRange(found.Take(PageSize).Select(Function(e) Read(Of Item)(e)))
            Return items
        End Function

        Private Shared Function Find(ByVal entry As String, ByVal key As String, ByVal value As String) As XElement
            Return Catalog.Root.Elements(entry).FirstOrDefault(Function(e) CStr(e.Element(key)) = value)
        End Function

        Private Shared Function Known(ByVal entry As String, ByVal key As String, ByVal value As String, ByVal parameter As String, ByVal op As OperationRequest) As XElement
            Dim found As XElement = Find(entry, key, value)
            If found Is Nothing Then Throw Invalid(op, value, parameter)
            Return found
        End Function

        Private Shared Function Read(Of T)(ByVal element As XElement) As T
            Return CType(New XmlSerializer(GetType(T)).Deserialize(element.CreateReader()), T)
        End Function

        Private Shared Function Invalid(ByVal op As OperationRequest, ByVal value As String, ByVal parameter As String) As AmazonECSException
            Return Refuse(op, "InvalidParameterValue", value & " is not a valid value for " & parameter & ".")
        End Function

        Private Shared Function Refuse(ByVal op As OperationRequest, ByVal errorCode As String, ByVal message As String) As AmazonECSException
            Dim xml As New XElement("ErrorResponse",
                New XElement("Error", New XElement("Code", errorCode), New XElement("Message", message)),
                New XElement("RequestId", op.RequestId))
            Return New AmazonECSException(message, Net.HttpStatusCode.BadRequest, errorCode, op.RequestId, xml.ToString(SaveOptions.DisableFormatting))
        End Function

    End Class

End Namespace
