Imports ZenraTiaDrugs

''' <summary>
''' The rules the jobs rest on, through the program's own data classes on a fresh database.
''' </summary>
<TestFixture>
Public Class DataLayerTests
    <SetUp>
    Public Sub Open()
        ' Each test starts from a fresh database: item 7 has alarm 5 and item 8 alarm 0, document
        ' 1 brings 20 of item 7 and 4 of item 8 from store 0 into store 1, and document 2 moves 6
        ' of item 7 from store 1 to store 2 as a line of Tedad -6.
        Db.Fresh()
        Db.Sql("INSERT INTO TblServices (SrvID, SrvName, SectionId, AlarmTedad) VALUES (7, 'آموکسی سیلین', 1, 5); " &
               "INSERT INTO TblServices (SrvID, SrvName, SectionId, AlarmTedad) VALUES (8, 'استامینوفن', 1, 0); " &
               "INSERT INTO TblAnbarGardeshHeader (SanadID, AnbarID, AnbarIDDestination, FactorNo, FactorDate, GardeshType) VALUES (1, 0, 1, 1, '1403/01/10', 1); " &
               "INSERT INTO TblAnbarGardeshHeader (SanadID, AnbarID, AnbarIDDestination, FactorNo, FactorDate, GardeshType) VALUES (2, 1, 2, 1, '1403/01/11', 2); " &
               "INSERT INTO TblAnbarGardeshDetails (SanadId, KalaId, Tedad, GheymatVahed, GheymatKol) VALUES (1, 7, 20, 1000, 20000); " &
               "INSERT INTO TblAnbarGardeshDetails (SanadId, KalaId, Tedad, GheymatVahed, GheymatKol) VALUES (1, 8, 4, 500, 2000); " &
               "INSERT INTO TblAnbarGardeshDetails (SanadId, KalaId, Tedad, GheymatVahed, GheymatKol) VALUES (2, 7, -6, 1000, -6000)")
    End Sub

    <Test>
    Public Sub UserPermAnbarReadsTheSlotOfTheActiveUser()
        Dim U As New Dac_Users()
        Assert.That(U.UserPermAnbar(3), [Is].True, "an empty string allows all")
        ' The expected list pins which store numbers the value '0102' admits for user 1.
        Db.Sql("UPDATE TblUsers SET UsPermAnbar = '0102' WHERE UserID = 1")
        Assert.That({U.UserPermAnbar(2), U.UserPermAnbar(3), U.UserPermAnbar(4), U.UserPermAnbar(10), U.UserPermAnbar(18)},
                    [Is].EqualTo({False, True, True, True, False}))
    End Sub

    <Test>
    Public Sub StockOfAnItemPerStoreIsWhatEnteredLessWhatLeft()
        Dim T As New ClsTools()
        ' Item 7: 20 entered store 1 and 6 left it, giving 14, and store 2 received those 6; item
        ' 8 only ever reached store 1.
        Assert.That({T.GetMovjoodi(7, 1), T.GetMovjoodi(7, 2), T.GetMovjoodi(8, 1), T.GetMovjoodi(8, 2)}, [Is].EqualTo({14D, 6D, 4D, 0D}))
    End Sub

    <Test>
    Public Sub AlarmLevelAndDayOfWeek()
        Dim T As New ClsTools()
        ' Item 99 has no row in TblServices, so its alarm level comes back as 0.
        Assert.That({T.GetAlarmTedad(7), T.GetAlarmTedad(8), T.GetAlarmTedad(99)}, [Is].EqualTo({5D, 0D, 0D}))
        Assert.That(T.DateToDay_IntValue("1403/01/01"), [Is].EqualTo(5), "1403/01/01 is a Wednesday")
        Assert.That(T.DateToDay_IntValue("1403/01/03"), [Is].EqualTo(7), "and 1403/01/03 a Friday")
    End Sub

    <Test>
    Public Sub LookupsGiveTheDefaultWithoutARowAndAggregateRealRows()
        Dim B As New BDAL()
        Dim Name As Object = Nothing, Max As Object = Nothing, Sum As Object = Nothing, Count As Object = Nothing
        ' DLookField fills Name through its ByRef argument, and it falls back to the given default
        ' when no row meets the criteria.
        B.DLookField("TblServices", "SrvName", Name, "هیچ", "SrvID=99")
        Assert.That(Name, [Is].EqualTo("هیچ"))
        B.DLookField("TblServices", "SrvName", Name, "", "SrvID=8")
        Assert.That(Name, [Is].EqualTo("استامینوفن"))
        B.DMax("TblAnbarGardeshHeader", "SanadID", Max, 0)
        B.DSum("TblAnbarGardeshDetails", "Tedad", Sum, 0, "KalaId=7")
        B.DCount("TblAnbarGardeshDetails", Count, "SanadId=1")
        ' The largest SanadID is 2, item 7's Tedad sums to 20 + (-6) = 14, and document 1 has two
        ' lines.
        Assert.That({CInt(Max), CDec(Sum), CInt(Count)}, [Is].EqualTo({2, 14D, 2}))
    End Sub
End Class
