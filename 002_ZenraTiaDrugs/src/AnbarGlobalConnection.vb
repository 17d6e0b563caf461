''' <summary>
''' The one connection the warehouse forms share. FrmAnbarMain sets its connection string and
''' opens it; BDAL uses it when no other connection was given.
''' </summary>
Public Module AnbarGlobalConnection
    Public con As New SqlConnection

    ''' <summary>
    ''' Opens the shared connection when it is closed.
    ''' </summary>
    Public Sub OpenConnection()
        If con.State = ConnectionState.Closed Then con.Open()
    End Sub
End Module
