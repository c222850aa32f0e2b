' Calls the ECS Help operation once and writes the reply to the console as an indented tree of
' labels and values. Each nesting level adds four spaces, and a value sits one level below its
' label. Optional elements are printed only when their IsSet check is true. Operation and
' response-group details are printed for every Information entry. Service errors raised as
' AmazonECSException are caught and their details printed, so the method never passes those
' exceptions on to its caller.
Imports Amazon.ECS
Imports Amazon.ECS.Model


Public Class HelpSample
        ''' <summary>
        ''' The caller supplies a ready service client and the requests; the method builds nothing
        ''' itself and returns nothing, so console output is its only result.
        ''' </summary>
        Public Shared Sub InvokeHelp(ByVal service As AmazonECS, ByVal ParamArray request() As HelpRequest)
        Try
            ' The whole ParamArray goes to a single Help call, so several requests share one
            ' response. An empty argument list still makes the call, with a zero-length array.
            Dim response As HelpResponse = service.Help(request)

            Console.WriteLine("Service Response")
            Console.WriteLine("=============================================================================")
            Console.WriteLine()

            Console.WriteLine("        HelpResponse")
            ' Each IsSet test skips both the label and the value when an element is absent, so the
            ' printed tree can differ in shape from one response to the next.
            If response.IsSetOperationRequest Then
                Console.WriteLine("            OperationRequest")
                Dim opRequest As OperationRequest = response.OperationRequest
                ' For HTTPHeaders and Arguments, only the label line is written; no header or
                ' argument values follow it.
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
            ' Unlike the optional elements above, this list is iterated without an IsSet check, so
            ' the code depends on Information being a list object. An empty list prints nothing
            ' after the OperationRequest block.
            Dim informationList As List(Of Information)
            informationList = response.Information
            For Each information As Information In informationList
                Console.WriteLine("            Information")
                Dim operationInformationList As List(Of OperationInformation)
                operationInformationList = information.OperationInformation
                ' Every operation in the entry prints its own OperationInformation label, followed
                ' only by the fields that are set.
                For Each operationInformation As OperationInformation In operationInformationList
                    Console.WriteLine("                OperationInformation")
                    If operationInformation.IsSetName Then
                        Console.WriteLine("                    Name")
                        Console.WriteLine("                        {0}", operationInformation.Name)
                    End If
                    If operationInformation.IsSetDescription Then
                        Console.WriteLine("                    Description")
                        Console.WriteLine("                        {0}", operationInformation.Description)
                    End If
                    ' Required and available parameters use the same pattern: a section label,
                    ' then a Parameter label and an indented value per string. A list of two names
                    ' gives four lines under the section label.
                    If operationInformation.IsSetRequiredParameters Then
                        Console.WriteLine("                    RequiredParameters")
                        Dim required As RequiredParameters = operationInformation.RequiredParameters
                        Dim parameterList As List(Of String)
                        parameterList = required.Parameter
                        For Each parameter As String In parameterList
                            Console.WriteLine("                        Parameter")
                            Console.WriteLine("                            {0}", parameter)
                        Next
                    End If
                    If operationInformation.IsSetAvailableParameters Then
                        Console.WriteLine("                    AvailableParameters")
                        Dim available As AvailableParameters = operationInformation.AvailableParameters
                        Dim parameterList As List(Of String)
                        parameterList = available.Parameter
                        For Each parameter As String In parameterList
                            Console.WriteLine("                        Parameter")
                            Console.WriteLine("                            {0}", parameter)
                        Next
                    End If
                    ' Default and available response groups repeat the parameter pattern, with
                    ' ResponseGroup labels in place of Parameter.
                    If operationInformation.IsSetDefaultResponseGroups Then
                        Console.WriteLine("                    DefaultResponseGroups")
                        Dim defaultGroups As DefaultResponseGroups = operationInformation.DefaultResponseGroups
                        Dim responseGroupList As List(Of String)
                        responseGroupList = defaultGroups.ResponseGroup
                        For Each responseGroup As String In responseGroupList
                            Console.WriteLine("                        ResponseGroup")
                            Console.WriteLine("                            {0}", responseGroup)
                        Next
                    End If
                    If operationInformation.IsSetAvailableResponseGroups Then
                        Console.WriteLine("                    AvailableResponseGroups")
                        Dim availableGroups As AvailableResponseGroups = operationInformation.AvailableResponseGroups
                        Dim responseGroupList As List(Of String)
                        responseGroupList = availableGroups.ResponseGroup
                        For Each responseGroup As String In responseGroupList
                            Console.WriteLine("                        ResponseGroup")
                            Console.WriteLine("                            {0}", responseGroup)
                        Next
                    End If
                Next

                ' This loop runs only after all operations of the current Information entry, so
                ' the output groups operations and response groups per entry rather than
                ' interleaving them.
                Dim responseGroupInformationList As List(Of ResponseGroupInformation)
                responseGroupInformationList = information.ResponseGroupInformation
                For Each responseGroupInformation As ResponseGroupInformation In responseGroupInformationList
                    Console.WriteLine("                ResponseGroupInformation")
                    If responseGroupInformation.IsSetName Then
                        Console.WriteLine("                    Name")
                        Console.WriteLine("                        {0}", responseGroupInformation.Name)
                    End If
                    If responseGroupInformation.IsSetCreationDate Then
                        Console.WriteLine("                    CreationDate")
                        ' The date is passed to composite formatting, so its printed text follows
                        ' the value's own string conversion and the current culture.
                        Console.WriteLine("                        {0}", responseGroupInformation.CreationDate)
                    End If
                    If responseGroupInformation.IsSetValidOperations Then
                        Console.WriteLine("                    ValidOperations")
                        Dim validOperations As ResponseGroupValidOperations = responseGroupInformation.ValidOperations
                        Dim operationList As List(Of String)
                        operationList = validOperations.Operation
                        ' Each valid operation name prints under its own Operation label, listing
                        ' the operations that this response group applies to.
                        For Each operation As String In operationList
                            Console.WriteLine("                        Operation")
                            Console.WriteLine("                            {0}", operation)
                        Next
                    End If
                    If responseGroupInformation.IsSetElements Then
                        Console.WriteLine("                    Elements")
                        Dim elements As ResponseGroupElements = responseGroupInformation.Elements
                        Dim elementList As List(Of String)
                        elementList = elements.Element
                        ' Elements are listed one per Element label, in the order the response
                        ' holds them.
                        For Each element As String In elementList
                            Console.WriteLine("                        Element")
                            Console.WriteLine("                            {0}", element)
                        Next
                    End If
                Next
            Next
        Catch ex As AmazonECSException
            ' Only service exceptions of this type reach this handler; any other exception thrown
            ' inside the Try leaves the method unhandled.
            Console.WriteLine("Caught Exception: " & ex.Message)
            ' CInt turns the status code into its integer value before CStr, so the line shows a
            ' number rather than a name.
            Console.WriteLine("Response Status Code: " & CStr(CInt(ex.StatusCode)))
            Console.WriteLine("Error Code: " & ex.ErrorCode)
            Console.WriteLine("Request ID: " & ex.RequestId)
            ' The raw XML carried by the exception is printed last, after the parsed fields above
            ' it.
            Console.WriteLine("XML: " & ex.XML)
        End Try
    End Sub

End Class
