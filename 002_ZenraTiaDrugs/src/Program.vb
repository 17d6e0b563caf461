''' <summary>
''' The start: opens the warehouse menu as its caller does, with the connection string, today's
''' Shamsi date, the user and the centre name from My.Settings.
''' </summary>
Module Program
    Sub Main()
        Application.EnableVisualStyles()
        Application.Run(NewMainForm())
    End Sub

    ''' <summary>
    ''' FrmAnbarMain with ConStr, DateNow (yyyy/MM/dd, zero-padded), ActiveUserId and MarkazName set.
    ''' </summary>
    Function NewMainForm() As FrmAnbarMain
        Dim Pc As New Globalization.PersianCalendar
        Return New FrmAnbarMain With {
            .ConStr = My.Settings.DandanpezeshkiConnectionString,
            .DateNow = Format(Pc.GetYear(Today), "0000") & "/" & Format(Pc.GetMonth(Today), "00") & "/" & Format(Pc.GetDayOfMonth(Today), "00"),
            .ActiveUserId = My.Settings.ActiveUserID,
            .MarkazName = My.Settings.MarkazName}
    End Function
End Module
