Imports Amazon.ECS
Imports Amazon.ECS.Model

Public Class AmazonECSSamples

    ''' <summary>
    ''' With no arguments the link generator window opens. "Help About HelpType" and
    ''' "SimilarityLookup ItemId" run the console samples against the service.
    ''' </summary>
    <STAThread()>
    Public Shared Sub Main(ByVal args() As String)
        If args.Length = 0 Then
            Application.Run(New frmlinkgenerator())
            Return
        End If

        Dim service As AmazonECS = New Amazon.ECS.Query.AmazonECSQuery("<Your Access Key>", "<Your Associate Tag>", AmazonECSLocale.DE)
        Dim argument As Func(Of Integer, String) = Function(i) If(i < args.Length, args(i), Nothing)
        Select Case args(0)
            Case "Help"
                HelpSample.InvokeHelp(service, New HelpRequest With {.About = argument(1), .HelpType = argument(2)})
            Case "SimilarityLookup"
                SimilarityLookupSample.InvokeSimilarityLookup(service, New SimilarityLookupRequest With {.ItemId = argument(1)})
            Case Else
                Console.WriteLine("Usage: AmazonECSSamples.exe [Help <About> <HelpType> | SimilarityLookup <ItemId>]")
        End Select
    End Sub

End Class
