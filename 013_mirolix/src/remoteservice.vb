' Declares a subclass of RemoteDataService that adds no members and keeps all inherited behavior.
Imports C1.Data

Public Class RemoteService
    Inherits RemoteDataService
End Class
