' Stand-in for the Amazon ECS client library: the service interface that the samples call.

Public Interface AmazonECS
    ''' <summary>
    ''' Only three operations are declared here; the real AmazonECS interface also has others, such
    ''' as ItemLookup.
    ''' </summary>
    Function Help(ByVal ParamArray request() As Model.HelpRequest) As Model.HelpResponse
    Function ItemSearch(ByVal ParamArray request() As Model.ItemSearchRequest) As Model.ItemSearchResponse
    Function SimilarityLookup(ByVal ParamArray request() As Model.SimilarityLookupRequest) As Model.SimilarityLookupResponse
End Interface

Public Enum AmazonECSLocale
    DE
End Enum

Public Class AmazonECSException
    Inherits Exception

    Public Sub New(ByVal message As String, ByVal statusCode As Net.HttpStatusCode, ByVal errorCode As String, ByVal requestId As String, ByVal xml As String)
        MyBase.New(message)
        Me.StatusCode = statusCode
        Me.ErrorCode = errorCode
        Me.RequestId = requestId
        Me.XML = xml
    End Sub

    Public ReadOnly Property StatusCode As Net.HttpStatusCode
    Public ReadOnly Property ErrorCode As String
    Public ReadOnly Property RequestId As String
    Public ReadOnly Property XML As String
End Class
