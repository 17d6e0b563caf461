''' <summary>
''' Base of the data-access classes: gives them a ready BDAL on the shared connection.
''' </summary>
Public Class BaseDac
    Protected BDAL As New BDAL
End Class
