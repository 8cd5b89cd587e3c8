''' <summary>
''' Exposes the inherited RemoteDataService base class under its own name, adding no members.
''' </summary>
Public Class RemoteService
    Inherits C1.Data.RemoteDataService
End Class
