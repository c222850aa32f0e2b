Imports Amazon.ECS
Imports Amazon.ECS.Model

Partial Public Class SimilarityLookupSample


End Class
