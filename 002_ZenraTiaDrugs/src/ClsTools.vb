''' <summary>
''' Warehouse lookups (stock and alarm level of an item) and Shamsi date helpers.
''' </summary>
Public Class ClsTools
    ''' <summary>
    ''' Days of the Shamsi week.
    ''' </summary>
    Public Class ShamsiDays
    End Class

    Private Function Scalar(ByVal Sql As String, ByVal KalaId As Integer, Optional ByVal AnbarId As Integer = 0) As Object
        OpenConnection()
        Using Cmd As New SqlCommand(Sql, con)
            Cmd.Parameters.AddWithValue("@KalaID", KalaId)
            Cmd.Parameters.AddWithValue("@AnbarID", AnbarId)
            Return Cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Stock of an item in a store: receipts count for their destination store, issues (stored
    ''' with negative Tedad) for their source store.
    ''' </summary>
    Public Function GetMovjoodi(ByVal KalaId As Integer, ByVal AnbarId As Integer) As Decimal
        Return Val(Scalar("Select Sum(Tedad) From (Select AnbarID, KalaID, Tedad From ViewAnbarAsnadKhorooji Union All " &
                          "Select AnbarIDDestination, KalaID, Tedad From ViewAnbarAsnadVoroodi) As T Where AnbarID=@AnbarID And KalaID=@KalaID", KalaId, AnbarId).ToString)
    End Function

    ''' <summary>
    ''' The item's alarm level (TblServices.AlarmTedad); 0 means none is set.
    ''' </summary>
    Public Function GetAlarmTedad(ByVal KalaId As Integer) As Decimal
        Return Val(If(Scalar("Select AlarmTedad From TblServices Where SrvID=@KalaID", KalaId), "").ToString)
    End Function

    ''' <summary>
    ''' Day of the week of a Shamsi date yyyy/MM/dd: 1 = Saturday … 7 = Friday.
    ''' </summary>
    Public Function DateToDay_IntValue(ByVal ShamsiDate As String) As Integer
        Dim P() As String = ShamsiDate.Split("/"c)
        Dim D As Date = New Globalization.PersianCalendar().ToDateTime(P(0), P(1), P(2), 0, 0, 0, 0)
        Return (D.DayOfWeek + 1) Mod 7 + 1
    End Function
End Class
