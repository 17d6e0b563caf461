' Shared helpers used across the program's forms. Most methods point the single module-level BDAL
' instance at the shared connection con, run one query or field lookup, and return a DataTable or
' a scalar. Several methods skip that assignment and use whatever connection BDAL already holds,
' so one of the other methods must have run first. The rest compute fees from tariff rows, check
' national codes, format numbers and times, and walk a form's control tree to clear, lock or
' recolour its inputs.
Imports System.Data.SqlClient
Imports System.Net
Imports System.Net.Mail
Imports BaseComponent

Module ClsNested
    ''' <summary>
    ''' ClsTools instance used only by ShowDayName and DayIsFryday, which call DateToDay_IntValue on
    ''' it to turn date text into a day number.
    ''' </summary>
    Dim DateNow As New ClsTools
    ''' <summary>
    ''' One BDAL object is shared by every method in the module, so its BaseConnection is whatever
    ''' was set last.
    ''' </summary>
    Dim BDAL As New BDAL

   ''' <summary>
   ''' Returns the total outstanding Remind amount for a patient. When FolderCode is exactly six
   ''' characters it matches on the folder. Otherwise it matches rows with an empty FolderCode by
   ''' trimmed first and last name. The result is built up by assigning to the function name.
   ''' </summary>
   Public Function CalcBdehi(ByVal FolderCode As String, Optional ByVal Fname As String = "", Optional ByVal Lname As String = "") As Double

        ' Opens the shared connection if it is closed and leaves it open afterwards, because
        ' ExecuteScalar needs an open connection.
        If con.State = ConnectionState.Closed Then con.Open()

        If Len(FolderCode) = 6 Then
            Dim CmdSumTarefe As New SqlCommand("Select Sum(Remind) from TblPaziresh Where FolderCode=@FolderCode", con)
            CmdSumTarefe.Parameters.AddWithValue("@FolderCode", FolderCode)
            ' When no rows match, Sum returns NULL. ToString then gives "" and Val turns that into
            ' 0, so a patient with no rows owes 0.
            CalcBdehi = Val(CmdSumTarefe.ExecuteScalar.ToString)
        Else
            ' Callers without a six-character folder code must pass names; with the default empty
            ' names only rows with empty FolderCode, Fname and Lname are summed.
            Dim CmdSumTarefeNoFolder As New SqlCommand("Select Sum(Remind) from TblPaziresh Where FolderCode='' And Fname=@Fname And Lname=@Lname", con)
            CmdSumTarefeNoFolder.Parameters.AddWithValue("@Fname", Fname.Trim)
            CmdSumTarefeNoFolder.Parameters.AddWithValue("@Lname", Lname.Trim)
            CalcBdehi = Val(CmdSumTarefeNoFolder.ExecuteScalar.ToString())
        End If


    End Function

    ''' <summary>
    ''' Builds the local time as a zero-padded 24-hour "HH:mm" string. For example, 9 hours and 5
    ''' minutes gives "09:05". GetHaghFani compares times as text, so the fixed width matters there.
    ''' </summary>
    Public Function GetNowTime() As String

        Dim Spl As String = ""
        Dim H As String = Now.TimeOfDay.Hours.ToString
        If Val(H) < 10 Then H = "0" & H
        Dim m As String = Now.TimeOfDay.Minutes.ToString
        If Val(m) < 10 Then m = "0" & m
        Spl = H & ":" & m
        Return Spl

    End Function

    Public Function FechParvandeInfo(ByVal FolderCode As String) As DataTable
        FechParvandeInfo = New DataTable
        BDAL.BaseConnection = con
        ' Val reads only the leading number of FolderCode, so "00123" becomes 123, "12ab" becomes
        ' 12, and text with no leading digits becomes 0. The value is placed in the SQL without
        ' quotes.
        BDAL.RunSelectQuery("Select * from Parvandeha where foldercode=" & Val(FolderCode), FechParvandeInfo)
    End Function

    Public Function FechParvandeInfoForVaghtDehi(ByVal FolderCode As String) As DataTable
        FechParvandeInfoForVaghtDehi = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select Fname,Lname,Tel,Mobile,InsID,Sex,InsBookNumber,MelliCode from Parvandeha  where foldercode=" & Val(FolderCode), FechParvandeInfoForVaghtDehi)
    End Function

    ''' <summary>
    ''' Finds the main FolderCode that owns a section-level folder code by joining Parvandeha to
    ''' TblParvandeCodeOnSections. Single quotes in the code are doubled before it is placed inside
    ''' the quoted SQL literal. The fallback argument passed is 0.
    ''' </summary>
    Public Function FechParvandeInfoForVaghtDehiOnSecFolder(ByVal FolderCodeOnSec As String) As Long
        BDAL.BaseConnection = con
        BDAL.DLookField("Parvandeha LEFT OUTER JOIN  " & _
                        "                     dbo.TblParvandeCodeOnSections ON dbo.Parvandeha.FolderCode = dbo.TblParvandeCodeOnSections.FolderCode ", _
                             "Parvandeha.FolderCode", FechParvandeInfoForVaghtDehiOnSecFolder, 0, "  TblParvandeCodeOnSections.ParvandeSecCode='" & Replace(FolderCodeOnSec, "'", "''") & "'")
    End Function

    ''' <summary>
    ''' Runs two separate lookups, one for the first name and one for the last. With no matching row
    ''' both stay "" and the result is a single space.
    ''' </summary>
    Public Function GetPatientName(ByVal FolderCode As String) As String
        Dim Fname As String = ""
        Dim Lname As String = ""

        BDAL.BaseConnection = con
        BDAL.DLookField("Parvandeha", "Fname", Fname, "", "FolderCode=" & Val(FolderCode))
        BDAL.DLookField("Parvandeha", "Lname", Lname, "", "FolderCode=" & Val(FolderCode))
        Return Fname & " " & Lname

    End Function

    ''' <summary>
    ''' Returns one more than the current maximum of FldName in tblName, optionally filtered by a
    ''' raw SQL condition, for use as the next ID.
    ''' </summary>
    Public Function GetMaxID(ByVal tblName As String, ByVal FldName As String, Optional ByVal StrWhere As String = "") As Integer

        ' This local connection hides the shared con. It is built from the AnbarGlobalConnection
        ' connection string, so this method never changes the shared connection's state.
        Dim con As New SqlConnection
        con.ConnectionString = AnbarGlobalConnection.con.ConnectionString
        con.Open()
        ' tblName, FldName and StrWhere are pasted into the SQL as they are, so callers must pass
        ' valid identifiers and a valid condition. An empty StrWhere drops the Where clause.
        Dim CmdMaxID As New SqlCommand(" Select Max(" & FldName & ")" & " from " & tblName & IIf(StrWhere <> "", " Where " & StrWhere, ""), con)
        '-----------------------------------
        Try
            ' Max over an empty table is NULL, which ToString turns into "", so Val gives 0 and
            ' the result is 1. If the query throws, the connection is closed and the error is
            ' passed on to the caller.
            GetMaxID = CInt(Val(CmdMaxID.ExecuteScalar.ToString)) + 1
        Catch ex As Exception
            con.Close()
            Throw
        End Try
        con.Close()

    End Function

    ''' <summary>
    ''' Resolves the local host name and returns the first address in its address list. That address
    ''' may be IPv4 or IPv6, depending on the list order.
    ''' </summary>
    Public Function ComputerIP() As IPAddress
        ComputerIP = IPAddress.Parse(Dns.GetHostByName(Dns.GetHostName).AddressList(0).ToString)
    End Function


    ''' <summary>
    ''' Each combo loader below follows the same pattern: a new DataTable, the shared connection,
    ''' then one select whose first column is the ID and whose second is the display text.
    ''' </summary>
    Public Function getDaysForCombo() As DataTable
        getDaysForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select DayID,DayName  from TblDays", getDaysForCombo)
    End Function

    ''' <summary>
    ''' Uses con without opening it, so the shared connection must already be open. The DateNow
    ''' parameter hides the module field of the same name.
    ''' </summary>
    Public Sub GetDateAndTimeFromServer(ByRef DateNow As String, ByRef TimeNow As String)
        Dim CmdGetNowDateTime As New SqlCommand("Exec Sp_GetServerDateTime", con)
        Dim DateTime As String = CmdGetNowDateTime.ExecuteScalar
        ' Splits the procedure's string result by position. The first 10 characters become the
        ' date, and characters 12 to 16 (the 5 after a one-character separator) become the "HH:mm"
        ' time.
        DateNow = Left(DateTime, 10)
        TimeNow = Mid(DateTime, 12, 5)
    End Sub

    Public Function getInsTypeForCombo() As DataTable
        getInsTypeForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select InsTypeId,TypeName  from TblInsType", getInsTypeForCombo)
    End Function

    Public Function getInsuranceForCombo() As DataTable
        getInsuranceForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select InsuranceID,InsuraceCompany  from TblBimeha", getInsuranceForCombo)
    End Function

    ''' <summary>
    ''' With GiveFirstName True, DocName is "First Last" in table order. With False, it is the last
    ''' name alone, sorted by LastName. Both forms include the Deleted column so callers can filter.
    ''' </summary>
    Public Function getDoctorForCombo(Optional ByVal GiveFirstName As Boolean = True) As DataTable
        getDoctorForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID," & IIf(GiveFirstName, " FirstName + ' ' + LastName as DocName", " LastName as DocName ") & ",Deleted from TblDoctors " & IIf(GiveFirstName, " ", " Order By LastName"), getDoctorForCombo)
    End Function

    ''' <summary>
    ''' DarmangahOP is pasted in as a raw condition on TblSection. An empty value returns every
    ''' doctor; otherwise it returns only doctors who work in a section matching the condition.
    ''' </summary>
    Public Function GetDoctorForComboFilterDarmangah(ByVal DarmangahOP As String) As DataTable
        GetDoctorForComboFilterDarmangah = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,FirstName + ' ' + LastName as DocName from TblDoctors " & IIf(DarmangahOP <> "", " Where Id In (Select DocId From TblDoctorWorkSections Where SecId in (Select SecID From TblSection Where " & DarmangahOP & " )) ", ""), GetDoctorForComboFilterDarmangah)
    End Function

    Public Function getOnlyDoctorForCombo() As DataTable
        getOnlyDoctorForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,FirstName + ' ' + LastName as DocName from TblDoctors Where Karshenas='false'", getOnlyDoctorForCombo)
    End Function

    Public Function GetDoctorsForVaghtDehi(Optional ByVal SecId As Int16 = 0) As DataTable
        GetDoctorsForVaghtDehi = New DataTable
        BDAL.BaseConnection = con
        ' With SecId 0, doctors who are not deleted and have at least one shift are returned.
        ' Distinct is needed because the join yields one row per shift. Any other SecId also
        ' requires the doctor to work in that section.
        If SecId = 0 Then
            BDAL.RunSelectQuery("Select distinct ID, LastName as DocName from TblDoctors inner join TblShiftDoctors on id=docid Where Deleted='False' ", GetDoctorsForVaghtDehi)
        Else
            BDAL.RunSelectQuery("Select ID, LastName as DocName from TblDoctors Where Deleted='False' And ID in (Select DocID From TblShiftDoctors) And id in (Select DocID From TblDoctorWorkSections Where SecID=" & SecId & ")", GetDoctorsForVaghtDehi)
        End If
    End Function

    Public Function GetWorksForCombo() As DataTable
        GetWorksForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select SrvId,SrvName from TblServices ", GetWorksForCombo)
    End Function

    Public Function GetDarmanhaForCombo() As DataTable
        GetDarmanhaForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=12", GetDarmanhaForCombo)
    End Function

    ''' <summary>
    ''' Returns the TimeForDo of a service as an Integer boxed in Object, or 0 when the service is
    ''' not found.
    ''' </summary>
    Public Function GetModatSrv(ByVal SrvId As Integer) As Object
        Dim Modat As Integer = 0
        BDAL.BaseConnection = con
        BDAL.DLookField("TblServices", "TimeForDo", Modat, 0, "SrvId=" & SrvId)
        Return Modat
    End Function

    Public Function GetSexForCombo() As DataTable
        GetSexForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=1", GetSexForCombo)
    End Function

    Public Function GetEllatMorajeForCombo() As DataTable
        GetEllatMorajeForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=16", GetEllatMorajeForCombo)
    End Function

    Public Function GetSetSrvForCombo(ByVal SetType As Byte) As DataTable
        GetSetSrvForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select SetSrvID,SetSrvName from TblSetSrv Where SetType=" & SetType, GetSetSrvForCombo)
    End Function

    Public Function GetSrvIDInSetSrv(ByVal SetSrvID As Integer) As DataTable
        GetSrvIDInSetSrv = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select SrvID from TblSrvInSetSrv Where SetSrvID=" & SetSrvID, GetSrvIDInSetSrv)
    End Function

    ''' <summary>
    ''' DarmangahFld names a TblSection column that is compared with 'True', so it must be a column
    ''' name, not a value.
    ''' </summary>
    Public Function GetSrvIDInDarmangah(ByVal DarmangahFld As String) As DataTable
        GetSrvIDInDarmangah = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select SrvID,SrvName,ShortSrvName from TblServices Where " & _
                            "SectionId in (Select SecId from TblSection Where " & DarmangahFld & "='True')", GetSrvIDInDarmangah)
    End Function

    Public Function GetResultLab() As DataTable
        GetResultLab = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ResultId,ResultName from TblLabDefineResults ", GetResultLab)
    End Function

    Public Function GetLabParts() As DataTable
        GetLabParts = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select PartID,PartName from TblLabParts ", GetLabParts)
    End Function

    Public Function GetZarib() As DataTable
        GetZarib = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=7", GetZarib)
    End Function

    ''' <summary>
    ''' Generic form of the fixed-TypeID loaders in this module. It aliases [Desc] as InfoName and
    ''' sorts by it.
    ''' </summary>
    Public Function GetBasicInfoForComboByTypeID(ByVal TypeId As Integer) As DataTable
        GetBasicInfoForComboByTypeID = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID ,[Desc] As InfoName from TblInfoBasic Where TypeID=" & TypeId & " Order by InfoName", GetBasicInfoForComboByTypeID)
    End Function

    ''' <summary>
    ''' An ID of 0 returns "" at once without querying.
    ''' </summary>
    Public Function GetBasicInfoDesc(ByVal BasicID As Integer) As String
        If BasicID = 0 Then Return ""
        BDAL.BaseConnection = con
        BDAL.DLookField("TblInfoBasic", "[Desc]", GetBasicInfoDesc, "", "ID=" & BasicID)
    End Function

    Public Function GetDrgTypeForCombo() As DataTable
        GetDrgTypeForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=8", GetDrgTypeForCombo)
    End Function

    Public Function GetDrgOrderForCombo() As DataTable
        GetDrgOrderForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=9", GetDrgOrderForCombo)
    End Function

    Public Function GetCCForCombo() As DataTable
        GetCCForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=10", GetCCForCombo)
    End Function

    Public Function GetBimarihaForCombo() As DataTable
        GetBimarihaForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=11 Order By [Desc]", GetBimarihaForCombo)
    End Function

    Public Function GetTakhassosForCombo() As DataTable
        GetTakhassosForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=3 Order By [Desc]", GetTakhassosForCombo)
    End Function

    Public Function GetMoarefinForCombo() As DataTable
        GetMoarefinForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=15 Order By [Desc]", GetMoarefinForCombo)
    End Function

     Public Function GetDocsShiftForCombo() As DataTable
        GetDocsShiftForCombo = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID,[Desc] from TblInfoBasic Where TypeID=17", GetDocsShiftForCombo)
    End Function

    ''' <summary>
    ''' Clears every input on a form or container, recursing into any control that has children. F
    ''' and Ctrl are late-bound Objects, so property names are resolved at run time.
    ''' </summary>
    Public Sub EmptyControl(ByVal F As Object)
        ' Any error, such as a control lacking a property assigned below, skips that statement and
        ' moves on instead of aborting the clear.
        On Error Resume Next
        For Each Ctrl In F.Controls

            ' A container is recursed first and then also tested against the types below, because
            ' the checks are separate Ifs.
            If Ctrl.Controls.Count > 0 Then
                Call EmptyControl(Ctrl)
            End If
            If TypeOf Ctrl Is TextBox Or TypeOf Ctrl Is BaseComponent.TorlaliaTextBox Then
                Ctrl.Text = ""
            End If
            ' Sets SelectedValue to 0 first. SelectedIndex is reset to -1 only when the list has
            ' items.
            If TypeOf Ctrl Is BaseComponent.TorlaliaCombo Then
                Ctrl.selectedvalue = 0
                If Ctrl.Items.Count > 0 Then Ctrl.SelectedIndex = -1
            End If
            If TypeOf Ctrl Is BaseComponent.TorlaliaCalendar Then
                Ctrl.Text = ""
            End If
            If TypeOf Ctrl Is MaskedTextBox Then
                Ctrl.Text = ""
            End If
            If TypeOf Ctrl Is CheckBox Then
                Ctrl.checked = False
            End If

        Next Ctrl
    End Sub

    ''' <summary>
    ''' A Flag of True locks inputs and False unlocks them. Text-like controls get ReadOnly, while
    ''' combos, check boxes, radio buttons, grids and lists get Enabled set to the opposite of Flag.
    ''' </summary>
    Public Sub EnabledControl(ByVal F As Object, ByVal Flag As Boolean)
        For Each Ctrl In F.Controls
            ' Because the branches are ElseIf, a control with children, or any DotNetBar
            ' TabControl, is only recursed and never itself locked. Toolbars and labels further
            ' down are always left enabled.
            If Ctrl.Controls.Count > 0 Or TypeOf Ctrl Is DevComponents.DotNetBar.TabControl Then
                Call EnabledControl(Ctrl, Flag)
            ElseIf TypeOf Ctrl Is TextBox Or TypeOf Ctrl Is BaseComponent.TorlaliaTextBox Then
                Ctrl.ReadOnly = Flag
            ElseIf TypeOf Ctrl Is BaseComponent.TorlaliaCombo Then
                Ctrl.IsReadOnly = Flag
            ElseIf TypeOf Ctrl Is ComboBox Then
                Ctrl.enabled = Not Flag
            ElseIf TypeOf Ctrl Is BaseComponent.TorlaliaCalendar Then
                Ctrl.ReadOnly = Flag
            ElseIf TypeOf Ctrl Is MaskedTextBox Then
                Ctrl.ReadOnly = Flag
            ElseIf TypeOf Ctrl Is CheckBox Then
                Ctrl.enabled = Not Flag
            ElseIf TypeOf Ctrl Is RadioButton Then
                Ctrl.enabled = Not Flag
            ElseIf TypeOf Ctrl Is DataGridView Or TypeOf Ctrl Is ListBox Then
                Ctrl.enabled = Not Flag
            ElseIf TypeOf Ctrl Is BaseComponent.TorlaliaToolbar Or TypeOf Ctrl Is Label Then
                Ctrl.enabled = True
            Else

            End If
        Next Ctrl
    End Sub

    ''' <summary>
    ''' Recurses the same way as EnabledControl. Because the type checks are separate Ifs, a
    ''' container that is also an input type is recoloured as well as recursed.
    ''' </summary>
    Public Sub SetBackColorControl(ByVal F As Object, ByVal ColorBak As Color)
        For Each Ctrl In F.Controls
            If Ctrl.Controls.Count > 0 Or TypeOf Ctrl Is DevComponents.DotNetBar.TabControl Then
                Call SetBackColorControl(Ctrl, ColorBak)
            End If
            If TypeOf Ctrl Is TextBox Or TypeOf Ctrl Is BaseComponent.TorlaliaTextBox Then
                Ctrl.BackColor = ColorBak
            End If
            If TypeOf Ctrl Is BaseComponent.TorlaliaCombo Then
                Ctrl.BackColor = ColorBak
            End If
            If TypeOf Ctrl Is ComboBox Then
                Ctrl.BackColor = ColorBak
            End If
            If TypeOf Ctrl Is BaseComponent.TorlaliaCalendar Then
                Ctrl.BackColor = ColorBak
            End If
            If TypeOf Ctrl Is MaskedTextBox Then
                Ctrl.BackColor = ColorBak
            End If
            If TypeOf Ctrl Is DataGridView Or TypeOf Ctrl Is ListBox Then
                Ctrl.BackColor = ColorBak
            End If


        Next Ctrl
    End Sub

    Public Function ShowDayName(ByVal txtDate As String, Optional ByRef I As Int16 = 0) As String
        Dim D As New ClsTools.ShamsiDays
        Dim DayID As Integer = DateNow.DateToDay_IntValue(txtDate)
        Dim DayN As String = ""
        ' Shifts the value from DateToDay_IntValue down by one, so a value of 1 maps to index 0,
        ' the first name in the list.
        DayID -= 1
        Select Case DayID
            Case 0
                DayN = "شنبه"
            Case 1
                DayN = "یکشنبه"
            Case 2
                DayN = "دوشنبه"
            Case 3
                DayN = "سه_شنبه"
            Case 4
                DayN = "چهارشنبه"
            Case 5
                DayN = "پنجشنبه"
            Case 6
                DayN = "جمعه"
            Case Else
        End Select
        I = DayID
        Return DayN
    End Function

    Public Function ShowDayNameWithID(ByVal I As Int16) As String
        Dim DayN As String
        Select Case I
            Case 0
                DayN = "شنبه"
            Case 1
                DayN = "یکشنبه"
            Case 2
                DayN = "دوشنبه"
            Case 3
                DayN = "سه_شنبه"
            Case 4
                DayN = "چهارشنبه"
            Case 5
                DayN = "پنجشنبه"
            Case 6
                DayN = "جمعه"
        End Select
        Return DayN
    End Function

    ''' <summary>
    ''' Returns True only when the shifted day index is 6. Every other path reaches End Function and
    ''' returns the Boolean default, False.
    ''' </summary>
    Public Function DayIsFryday(ByVal txtDate As String) As Boolean
        Dim D As New ClsTools.ShamsiDays
        Dim DayID As Integer = DateNow.DateToDay_IntValue(txtDate)
        Dim DayN As String = ""
        DayID -= 1
        If DayID = 6 Then Return True
    End Function

    ''' <summary>
    ''' Generic single-field lookup with the filter built as FldPrimeryId=FldId, for example
    ''' "SrvId=5". The result starts as "" before the lookup.
    ''' </summary>
    Public Function GetFldName(ByVal TblName As String, ByVal FldName As String, _
                               ByVal FldPrimeryId As String, ByVal FldId As Integer) As String
        GetFldName = ""
        BDAL.BaseConnection = con
        BDAL.DLookField(TblName, FldName, GetFldName, 0, FldPrimeryId & "=" & FldId)
    End Function

    ''' <summary>
    ''' Writes one audit row into TblLogPaziresh for an action on an admission.
    ''' </summary>
    Public Sub InsertToLogPaziresh(ByVal PazireshNo As Integer, ByVal RadifID As Byte, _
                                   ByVal Year As Short, ByVal PazireshDate As String, _
                                   ByVal DarmangahId As Byte, ByVal MarkazId As Byte, _
                                   ByVal ActionType As Byte, ByVal UserID As Integer, _
                                   ByVal LogDate As String, ByVal LogTime As String, _
                                   ByVal Station As String, ByVal FolderCode As Long)
        BDAL.BaseConnection = con
        ' Numeric arguments are concatenated directly. Text arguments are wrapped in single quotes
        ' with inner quotes doubled, so a value a'b becomes 'a''b'.
        BDAL.RunInsertQuery(" INSERT INTO [dbo].[TblLogPaziresh] " & _
                            " ([PazireshNo],[RadifID],[Year],[PazireshDate],[DarmangahId],[MarkazId] " & _
                            " ,[ActionType],[UserID],[LogDate],[LogTime],[Station],FolderCode) " & _
                            "        VALUES(" & PazireshNo & "," & RadifID & "," & Year & ",'" & _
                            Replace(PazireshDate, "'", "''") & "'," & DarmangahId & "," & MarkazId & "," & ActionType & "," & UserID & ",'" & _
                            Replace(LogDate, "'", "''") & "','" & Replace(LogTime, "'", "''") & "','" & Replace(Station, "'", "''") & "'," & FolderCode & ")")
    End Sub

    ''' <summary>
    ''' Compares the name against each installed printer name and stops at the first equal one.
    ''' </summary>
    Public Function ThisPrinterIsInstaled(ByVal PrinterName As String) As Boolean
        For I As Integer = 0 To Printing.PrinterSettings.InstalledPrinters.Count - 1
            If PrinterName = Printing.PrinterSettings.InstalledPrinters(I) Then Return True
        Next I
        Return False
    End Function

    Public Function CalcRoundOthers(ByVal Daryaft As Long, ByRef Rounded As Integer) As Boolean

    End Function

    ''' <summary>
    ''' Does not set BDAL.BaseConnection, so it runs on the connection left by an earlier call.
    ''' </summary>
    Public Function GetBuilderFactoriForCombo() As DataTable
        GetBuilderFactoriForCombo = New DataTable
        BDAL.RunSelectQuery("Select CustomerId,CustomerName From TblAnbarCustomer Where IsBuilderFactory='True' Order By CustomerName", GetBuilderFactoriForCombo)
    End Function

    ''' <summary>
    ''' Computes the technical fee for a drug line from the first TblDrugHaghFani row for the
    ''' insurer, or from the InsId=0 row when ISInsIDCalc is False. It picks one of six columns by
    ''' day type (free date, daytime, night) and by whether TarefeAzad is at most MinTarefe. It
    ''' returns 0 when no row exists. This method also uses BDAL's existing connection.
    ''' </summary>
    Public Function GetHaghFani(ByVal InsID As Integer, ByVal TarefeAzad As Decimal, ByVal PazireshDate As String, ByVal TimeSabt As String, ByVal ISInsIDCalc As Boolean) As Decimal

        Dim T As DataTable
        GetHaghFani = 0
        T = New DataTable
        ' ISCalcForAnyDrug is one way to pick this flag: it returns whether the insurer's row, or
        ' the InsId=0 row when the insurer has none, has CalcForAnyDrug set.
        If ISInsIDCalc = True Then
            BDAL.RunSelectQuery("Select * From TblDrugHaghFani Where InsId=" & InsID, T)
        Else
            BDAL.RunSelectQuery("Select * From TblDrugHaghFani Where InsId=0", T)
        End If

        If T.Rows.Count > 0 Then
            ' A date listed in TblFreeDate uses the free-day columns regardless of time.
            If IsFreeDate(PazireshDate) Then
                If TarefeAzad <= Val(T.Rows(0).Item("MinTarefe").ToString) Then
                    ' A column value below 100 is a percentage of TarefeAzad, rounded to a whole
                    ' number. A value of 100 or more is a fixed amount. For example, TarefeAzad
                    ' 50000 with 15 gives 7500, while 3000 gives exactly 3000.
                    If Val(T.Rows(0).Item("HaghFaniOnFreeDayMin").ToString) < 100 Then
                        GetHaghFani = Math.Round(TarefeAzad * Val(T.Rows(0).Item("HaghFaniOnFreeDayMin").ToString) / 100, 0)
                    Else
                        GetHaghFani = Val(T.Rows(0).Item("HaghFaniOnFreeDayMin").ToString)
                    End If
                Else
                    If Val(T.Rows(0).Item("HaghFaniOnFreeDayMax").ToString) < 100 Then
                        GetHaghFani = Math.Round(TarefeAzad * Val(T.Rows(0).Item("HaghFaniOnFreeDayMax").ToString) / 100, 0)
                    Else
                        GetHaghFani = Val(T.Rows(0).Item("HaghFaniOnFreeDayMax").ToString)
                    End If
                End If
            Else
                ' The time window check compares strings, so TimeSabt and both bounds must share
                ' the zero-padded "HH:mm" form. For example, "09:30" falls between "08:00" and
                ' "14:00", but "9:30" would compare after "14:00". Times outside the inclusive
                ' window use the night columns.
                If TimeSabt >= T.Rows(0).Item("StTimeForDay").ToString And TimeSabt <= T.Rows(0).Item("EndTimeForDay").ToString Then
                    If TarefeAzad <= Val(T.Rows(0).Item("MinTarefe").ToString) Then
                        If Val(T.Rows(0).Item("HaghFaniOnDayMin").ToString) < 100 Then
                            GetHaghFani = Math.Round(TarefeAzad * Val(T.Rows(0).Item("HaghFaniOnDayMin").ToString) / 100, 0)
                        Else
                            GetHaghFani = Val(T.Rows(0).Item("HaghFaniOnDayMin").ToString)
                        End If
                    Else
                        If Val(T.Rows(0).Item("HaghFaniOnDayMax").ToString) < 100 Then
                            GetHaghFani = Math.Round(TarefeAzad * Val(T.Rows(0).Item("HaghFaniOnDayMax").ToString) / 100, 0)
                        Else
                            GetHaghFani = Val(T.Rows(0).Item("HaghFaniOnDayMax").ToString)
                        End If
                    End If
                Else
                    If TarefeAzad <= Val(T.Rows(0).Item("MinTarefe").ToString) Then
                        If Val(T.Rows(0).Item("HaghFaniOnNightMin").ToString) < 100 Then
                            GetHaghFani = Math.Round(TarefeAzad * Val(T.Rows(0).Item("HaghFaniOnNightMin").ToString) / 100, 0)
                        Else
                            GetHaghFani = Val(T.Rows(0).Item("HaghFaniOnNightMin").ToString)
                        End If
                    Else
                        If Val(T.Rows(0).Item("HaghFaniOnNightMax").ToString) < 100 Then
                            GetHaghFani = Math.Round(TarefeAzad * Val(T.Rows(0).Item("HaghFaniOnNightMax").ToString) / 100, 0)
                        Else
                            GetHaghFani = Val(T.Rows(0).Item("HaghFaniOnNightMax").ToString)
                        End If
                    End If
                End If
            End If


        End If

    End Function

    ''' <summary>
    ''' An insurer ID of 0 returns False without a lookup.
    ''' </summary>
    Public Function ISCalcForAnyDrug(ByVal insid As Integer) As Boolean
        If insid = 0 Then Return False
        Dim intInsID As Integer
        BDAL.DLookField("TblDrugHaghFani", "InsID", intInsID, 0, " InsId=" & insid)
        ' When the insurer has no TblDrugHaghFani row, the lookup leaves 0 and the flag is read
        ' from the InsId=0 row instead.
        If intInsID = 0 Then
            BDAL.DLookField("TblDrugHaghFani", "CalcForAnyDrug", ISCalcForAnyDrug, False, " InsId=0")
        Else
            BDAL.DLookField("TblDrugHaghFani", "CalcForAnyDrug", ISCalcForAnyDrug, False, " InsId=" & insid)
        End If
    End Function

    ''' <summary>
    ''' Looks up the date text in TblFreeDate with False as the fallback, and doubles quotes before
    ''' placing it in SQL. GetHaghFani uses this to choose the free-day columns.
    ''' </summary>
    Public Function IsFreeDate(ByVal PazireshDate As String) As Boolean
        IsFreeDate = False
        BDAL.DLookField("TblFreeDate", "FreeDate", IsFreeDate, False, " FreeDate='" & Replace(PazireshDate, "'", "''") & "'")
    End Function

    ''' <summary>
    ''' Builds a fixed message and sends it through SmtpClient. It returns True only when Send
    ''' completes; any exception is caught and discarded, leaving the default False.
    ''' </summary>
    Public Function SendEMail() As Boolean
        Try
            Dim fromAddress As New MailAddress("sender@mail.example")

            Dim toAddress As New MailAddress("recipient@mail.example")

            Dim mail As New MailMessage(fromAddress, toAddress)
            mail.Subject = "THIS IS A TEST 4"
            mail.Body = " متنی که ارسال شده است یک تست است"
            Dim smtpClient As New SmtpClient

            smtpClient.Host = "64.233.166.109"
            Dim SMTPAuth As New NetworkCredential("SMTP_USER", "SMTP_PASSWORD")
            smtpClient.Credentials = SMTPAuth
            smtpClient.Send(mail)
            SendEMail = True

        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Checks an Iranian national code's length, digits and check digit, and shows a message box
    ''' for each failure. It returns True when validation is switched off or the input is null or
    ''' empty.
    ''' </summary>
    Public Function IsValidNationalCode(ByVal nationalCode As String, ByVal IsEnable As Boolean) As Boolean

        If Not IsEnable Then Return True
        If String.IsNullOrEmpty(nationalCode) Then Return True
        If Not Len(nationalCode) = 10 Then
            Msg.Show("طول کد ملی باید ده کاراکتر باشد", Msg.MsgType.OkOnly, "پیام سیستم", Msg.MsgPicture.Information, True)
            Return False
        End If

        ' The ten repeated-digit strings are accepted here, before the digit and check-digit tests
        ' run.
        Dim arrStatic() As Object = {"0000000000", "1111111111", "2222222222", "3333333333", "4444444444", "5555555555", _
            "6666666666", "7777777777", "8888888888", "9999999999"}
        For Each item As String In arrStatic
            If item = nationalCode Then Return True
        Next

        Dim Chms() As Char
        Chms = nationalCode.ToCharArray()
        For Each ch As Char In Chms
            If ch < "0"c Or ch > "9"c Then
                Msg.Show("کد ملی وارد شده معتبر نیست", Msg.MsgType.OkOnly, "پیام سیستم", Msg.MsgPicture.Information, True)
                Return False
            End If
        Next
        ' Only the digits 0 to 9 reach this point, so Convert.ToInt32 does not throw here.
        Dim num0 As Integer = Convert.ToInt32(Chms(0).ToString()) * 10
        Dim num2 As Integer = Convert.ToInt32(Chms(1).ToString()) * 9
        Dim num3 As Integer = Convert.ToInt32(Chms(2).ToString()) * 8
        Dim num4 As Integer = Convert.ToInt32(Chms(3).ToString()) * 7
        Dim num5 As Integer = Convert.ToInt32(Chms(4).ToString()) * 6
        Dim num6 As Integer = Convert.ToInt32(Chms(5).ToString()) * 5
        Dim num7 As Integer = Convert.ToInt32(Chms(6).ToString()) * 4
        Dim num8 As Integer = Convert.ToInt32(Chms(7).ToString()) * 3
        Dim num9 As Integer = Convert.ToInt32(Chms(8).ToString()) * 2
        Dim controlDigit As Integer = Convert.ToInt32(Chms(9).ToString())
        Dim sum As Integer = num0 + num2 + num3 + num4 + num5 + num6 + num7 + num8 + num9
        ' Computes sum Mod 11 by subtracting eleven times the integer quotient.
        Dim remainder As Integer = sum - (sum \ 11) * 11
        ' A remainder below 2 must equal the last digit; otherwise the last digit must be 11 minus
        ' the remainder. For "1234567891", the weighted sum is 1×10+2×9+…+9×2 = 210, 210 mod 11 =
        ' 1, and the last digit is 1, so it passes.
        Dim result As Boolean = (remainder < 2 And controlDigit = remainder) Or (remainder >= 2 And (11 - remainder) = controlDigit)

        If Not result Then
            Msg.Show("کد ملی وارد شده معتبر نیست", Msg.MsgType.OkOnly, "پیام سیستم", Msg.MsgPicture.Information, True)
        End If
        Return result
    End Function

    ''' <summary>
    ''' Same shape as GetBasicInfoForComboByTypeID but reads TblSonatiInfoBasic, with no ordering.
    ''' </summary>
    Public Function GetBasicInfoForComboByTypeIDSonnati(ByVal TypeId As Integer) As DataTable
        GetBasicInfoForComboByTypeIDSonnati = New DataTable
        BDAL.BaseConnection = con
        BDAL.RunSelectQuery("Select ID ,[Desc] As InfoName from TblSonatiInfoBasic Where TypeID=" & TypeId, GetBasicInfoForComboByTypeIDSonnati)
    End Function

    ''' <summary>
    ''' Enforces a section-level folder. A section with no CodeForCreateFolder needs none and
    ''' returns True. Otherwise the patient must have a ParvandeSecCode for that section, or a
    ''' message is shown and False returned. This method uses BDAL's existing connection.
    ''' </summary>
    Public Function CheckForSecFolder(ByVal SecID As Int16, ByVal FolderCode As Int64, ByRef Ctl As Object) As Boolean
        Dim CodeSection As String = ""
        Dim FolderCodeOnSection As String
        BDAL.DLookField("TblSection", "CodeForCreateFolder", CodeSection, "", "SecID=" & SecID)
        If CodeSection = "" Then Return True
        FolderCodeOnSection = ""
        BDAL.DLookField("TblParvandeCodeOnSections", "ParvandeSecCode", FolderCodeOnSection, "", " FolderCode=" & FolderCode & " And SecId=" & SecID)
        If FolderCodeOnSection = "" Then
            Msg.Show("کاربر گرامی! برای این بخش الزام دارید که حتما پرونده بخشی تشکیل داده و آنرا در پذیرشها ثبت کنید!" & vbNewLine & _
                     "برای تشکیل پرونده بخشی لطفا از فرم پرونده پزشکی و سربرگ پرونده بخشی استفاده کنید", Msg.MsgType.OkOnly, "خطای مهلک!", Msg.MsgPicture.Critical, False)
            Return False
        End If
        ' On success the found section folder code is written into the Text of the caller's
        ' control, which is late-bound.
        Ctl.Text = FolderCodeOnSection
        Return True
    End Function

    ''' <summary>
    ''' Formats a numeric string with thousands grouping and zero decimals, using the current
    ''' culture's separators. Strings of three characters or fewer are left as they are. CDbl throws
    ''' on text that is not numeric, including "".
    ''' </summary>
    Public Function SetNumber3(ByVal Num As String) As String
        Dim Nig As Boolean = False
        Dim Digit As String = ""
        Dim Strnow As String = ""
        ' A negative input is made positive before formatting, and the minus sign is appended
        ' after the digits. For example, "-1234567" becomes "1,234,567-" and "-999" becomes
        ' "999-".
        If CDbl(Num) < 0 Then
            Nig = True
            Num = Math.Abs(Val(Num)).ToString
        End If
        If Num.ToString.Length > 3 Then
            Digit = Format(Num.ToString.Replace(",", ""), "")
            Strnow = FormatNumber(Val(Digit), 0)
        Else
            Strnow = Num
        End If
        If Nig Then
            Strnow = Strnow & "-"
        End If
        Return Strnow
    End Function

    ''' <summary>
    ''' Returns the tariff for a service and insurer pair, or 0 when that pair has no row. This
    ''' method uses BDAL's existing connection.
    ''' </summary>
    Public Function GetTarefe(ByVal srvid As Integer, ByVal insid As Short) As Decimal
        GetTarefe = 0
        BDAL.DLookField("TblTaerefeService", "Tarefe", GetTarefe, 0, " SrvID=" & srvid & " And InsId=" & insid)
    End Function

    ''' <summary>
    ''' Blocks the caller for interval milliseconds while still processing window messages. An
    ''' interval of 0 or less returns at once.
    ''' </summary>
    Public Sub wait(ByVal interval As Integer)
        Dim sw As New Stopwatch
        sw.Start()
        Do While sw.ElapsedMilliseconds < interval
            ' DoEvents lets other event handlers run during the wait, so code they trigger can
            ' execute before this method returns.
            Application.DoEvents()
        Loop
        sw.Stop()
    End Sub

End Module
