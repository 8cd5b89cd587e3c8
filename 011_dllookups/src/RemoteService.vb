''' <summary>
''' Adds no members, so all behavior comes from its inherited base class.
''' </summary>
Public Class RemoteService
    Inherits C1.Data.RemoteDataService
End Class
