Imports Amazon.ECS
Imports Amazon.ECS.Model


Public Class HelpSample
        ''' <summary>
        ''' Sends the help request and prints the response to the console as an indented tree. Each
        ''' nesting level adds four spaces, and a value sits four spaces below its label. Only
        ''' AmazonECSException is caught here; any other exception reaches the caller.
        ''' </summary>
        Public Shared Sub InvokeHelp(ByVal service As AmazonECS, ByVal ParamArray request() As HelpRequest)
        Try
            ' Nothing is printed until this call returns, so a failed call prints only the error
            ' block below, never a partial tree.
            Dim response As HelpResponse = service.Help(request)

            Console.WriteLine("Service Response")
            Console.WriteLine("=============================================================================")
            Console.WriteLine()

            Console.WriteLine("        HelpResponse")
            ' Optional elements are printed only when the IsSet check passes, so an absent element
            ' leaves no label at all rather than an empty one.
            If response.IsSetOperationRequest Then
                Console.WriteLine("            OperationRequest")
                Dim opRequest As OperationRequest = response.OperationRequest
                ' Only the label is printed for headers; their contents are not written out.
                If opRequest.IsSetHTTPHeaders Then
                    Console.WriteLine("                HTTPHeaders")
                    Dim headers As HTTPHeaders = opRequest.HTTPHeaders
                End If
                If opRequest.IsSetRequestId Then
                    Console.WriteLine("                RequestId")
                    Console.WriteLine("                    {0}", opRequest.RequestId)
                End If
                If opRequest.IsSetArguments Then
                    Console.WriteLine("                Arguments")
                    Dim requestArguments As Arguments = opRequest.Arguments
                End If
                If opRequest.IsSetRequestProcessingTime Then
                    Console.WriteLine("                RequestProcessingTime")
                    Console.WriteLine("                    {0}", opRequest.RequestProcessingTime)
                End If
            End If
            ' Within each Information block, all operations are printed first, then all response
            ' groups.
            Dim informationList As List(Of Information)
            informationList = response.Information
            For Each information_ As Information In informationList
                Console.WriteLine("            Information")
                Dim operationInformationList As List(Of OperationInformation)
                operationInformationList = information_.OperationInformation
                For Each operationInformation_ As OperationInformation In operationInformationList
                    Console.WriteLine("                OperationInformation")
                    If operationInformation_.IsSetName Then
                        Console.WriteLine("                    Name")
                        Console.WriteLine("                        {0}", operationInformation_.Name)
                    End If
                    If operationInformation_.IsSetDescription Then
                        Console.WriteLine("                    Description")
                        Console.WriteLine("                        {0}", operationInformation_.Description)
                    End If
                    ' Required and available parameters go under separate labels, so the reader
                    ' can tell which ones a request must carry.
                    If operationInformation_.IsSetRequiredParameters Then
                        Console.WriteLine("                    RequiredParameters")
                        Dim required As RequiredParameters = operationInformation_.RequiredParameters
                        Dim parameter As List(Of String)
                        parameter = required.Parameter
                        For Each parameter_ As String In parameter
                            Console.WriteLine("                        Parameter")
                            Console.WriteLine("                            {0}", parameter_)
                        Next
                    End If
                    If operationInformation_.IsSetAvailableParameters Then
                        Console.WriteLine("                    AvailableParameters")
                        Dim available As AvailableParameters = operationInformation_.AvailableParameters
                        ' This name is declared inside its own If block, so it can be reused in
                        ' the sibling blocks without clashing.
                        Dim parameter As List(Of String)
                        parameter = available.Parameter
                        For Each parameter_ As String In parameter
                            Console.WriteLine("                        Parameter")
                            Console.WriteLine("                            {0}", parameter_)
                        Next
                    End If
                    If operationInformation_.IsSetDefaultResponseGroups Then
                        Console.WriteLine("                    DefaultResponseGroups")
                        Dim defaultGroups As DefaultResponseGroups = operationInformation_.DefaultResponseGroups
                        Dim responseGroup As List(Of String)
                        responseGroup = defaultGroups.ResponseGroup
                        For Each responseGroup_ As String In responseGroup
                            Console.WriteLine("                        ResponseGroup")
                            Console.WriteLine("                            {0}", responseGroup_)
                        Next
                    End If
                    If operationInformation_.IsSetAvailableResponseGroups Then
                        Console.WriteLine("                    AvailableResponseGroups")
                        Dim availableGroups As AvailableResponseGroups = operationInformation_.AvailableResponseGroups
                        Dim responseGroup As List(Of String)
                        responseGroup = availableGroups.ResponseGroup
                        For Each responseGroup_ As String In responseGroup
                            Console.WriteLine("                        ResponseGroup")
                            Console.WriteLine("                            {0}", responseGroup_)
                        Next
                    End If
                Next

                ' Response groups are listed only after every operation in the same Information
                ' block has been printed.
                Dim responseGroupInformationList As List(Of ResponseGroupInformation)
                responseGroupInformationList = information_.ResponseGroupInformation
                For Each responseGroupInformation_ As ResponseGroupInformation In responseGroupInformationList
                    Console.WriteLine("                ResponseGroupInformation")
                    If responseGroupInformation_.IsSetName Then
                        Console.WriteLine("                    Name")
                        Console.WriteLine("                        {0}", responseGroupInformation_.Name)
                    End If
                    If responseGroupInformation_.IsSetCreationDate Then
                        Console.WriteLine("                    CreationDate")
                        ' The date is written with the default formatting of the format string.
                        Console.WriteLine("                        {0}", responseGroupInformation_.CreationDate)
                    End If
                    If responseGroupInformation_.IsSetValidOperations Then
                        Console.WriteLine("                    ValidOperations")
                        Dim validOperations As ResponseGroupValidOperations = responseGroupInformation_.ValidOperations
                        Dim operation As List(Of String)
                        operation = validOperations.Operation
                        For Each operation_ As String In operation
                            Console.WriteLine("                        Operation")
                            Console.WriteLine("                            {0}", operation_)
                        Next
                    End If
                    If responseGroupInformation_.IsSetElements Then
                        Console.WriteLine("                    Elements")
                        Dim elements As ResponseGroupElements = responseGroupInformation_.Elements
                        Dim element As List(Of String)
                        element = elements.Element
                        For Each element_ As String In element
                            Console.WriteLine("                        Element")
                            Console.WriteLine("                            {0}", element_)
                        Next
                    End If
                Next
            Next
        Catch ex As AmazonECSException
            Console.WriteLine("Caught Exception: " & ex.Message)
            ' The status code is converted to an integer so it prints as a number rather than an
            ' enum name.
            Console.WriteLine("Response Status Code: " & CStr(CInt(ex.StatusCode)))
            Console.WriteLine("Error Code: " & ex.ErrorCode)
            Console.WriteLine("Request ID: " & ex.RequestId)
            ' The raw error XML is printed for diagnosing failures that the message and error code
            ' do not fully explain.
            Console.WriteLine("XML: " & ex.XML)
        End Try
    End Sub

End Class
