Imports Amazon
Imports Amazon.ECS
Imports Amazon.ECS.Model

Partial Public Class ListSearchSample

End Class
