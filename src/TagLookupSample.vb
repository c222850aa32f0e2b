Imports System.IO.Path
Imports Amazon.ECS
Imports Amazon.ECS.Model

Partial Public Class TagLookupSample
End Class
