''' <summary>
''' Reuses the inherited RemoteDataService behavior unchanged, adding no members or overrides.
''' </summary>
Public Class RemoteService
Inherits C1.Data.RemoteDataService
End Class
