''' <summary>
''' Base of the platform clients.
''' </summary>
Public MustInherit Class AbstractClient
End Class
