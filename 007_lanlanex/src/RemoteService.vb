''' <summary>
''' Exposes the inherited C1 remote data service unchanged, adding no members of its own.
''' </summary>
Public Class RemoteService
    Inherits C1.Data.RemoteDataService

End Class
