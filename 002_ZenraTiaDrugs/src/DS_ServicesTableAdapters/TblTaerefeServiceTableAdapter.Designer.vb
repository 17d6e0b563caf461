Namespace DS_ServicesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TblTaerefeServiceTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "TblTaerefeService"
            tableMapping.ColumnMappings.Add("SrvID", "SrvID")
            tableMapping.ColumnMappings.Add("InsID", "InsID")
            tableMapping.ColumnMappings.Add("InsTypeId", "InsTypeId")
            tableMapping.ColumnMappings.Add("Tarefe", "Tarefe")
            tableMapping.ColumnMappings.Add("Tafavot", "Tafavot")
            tableMapping.ColumnMappings.Add("DarsadIn", "DarsadIn")
            tableMapping.ColumnMappings.Add("DarsadBime", "DarsadBime")
            tableMapping.ColumnMappings.Add("ZaribK", "ZaribK")
            tableMapping.ColumnMappings.Add("InsCode", "InsCode")
            tableMapping.ColumnMappings.Add("SrvType", "SrvType")
            tableMapping.ColumnMappings.Add("D_EzafeBime", "D_EzafeBime")
            tableMapping.ColumnMappings.Add("EzafeTarefeSrvHamrah", "EzafeTarefeSrvHamrah")
            tableMapping.ColumnMappings.Add("CommentsForBime", "CommentsForBime")
            tableMapping.ColumnMappings.Add("MavadPrice", "MavadPrice")
            tableMapping.ColumnMappings.Add("MavadPriceApplyMohasebat", "MavadPriceApplyMohasebat")
            tableMapping.ColumnMappings.Add("MavadZaribK", "MavadZaribK")
            tableMapping.ColumnMappings.Add("MavadApplyZaribK", "MavadApplyZaribK")
            tableMapping.ColumnMappings.Add("SaghfCount", "SaghfCount")
            tableMapping.ColumnMappings.Add("ChangeDate", "ChangeDate")
            tableMapping.ColumnMappings.Add("ZaribKHerfeii", "ZaribKHerfeii")
            tableMapping.ColumnMappings.Add("KasrFromSahmBimar", "KasrFromSahmBimar")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM TblTaerefeService"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SrvID = @SrvID) AND (InsID = @InsID) AND "& _ 
                "(InsTypeId = @InsTypeId)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "InsID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsTypeId", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InsTypeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO TblTaerefeService"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SrvID, InsID, InsTypeId, Tarefe, Tafavot, "& _ 
                "DarsadIn, DarsadBime, ZaribK, ZaribKHerfeii, InsCode, SrvType, D_EzafeBime, Ezaf"& _ 
                "eTarefeSrvHamrah, KasrFromSahmBimar, CommentsForBime, MavadPrice, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      MavadPriceApplyMohasebat, MavadZaribK, MavadApplyZaribK, SaghfCount, ChangeDate)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES        (@SrvID,@InsID,@InsTypeId,@Tarefe,@Tafa"& _ 
                "vot,@DarsadIn,@DarsadBime,@ZaribK,@ZaribKHerfeii,@InsCode,@SrvType,@D_EzafeBime,"& _ 
                "@EzafeTarefeSrvHamrah,@KasrFromSahmBimar,@CommentsForBime,@MavadPrice,@MavadPric"& _ 
                "eApplyMohasebat,@MavadZaribK,@MavadApplyZaribK,@SaghfCount,@ChangeDate); "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SEL"& _ 
                "ECT SrvID, InsID, InsTypeId, Tarefe, Tafavot, DarsadIn, DarsadBime, ZaribK, Zarib"& _ 
                "KHerfeii, InsCode, SrvType, D_EzafeBime, EzafeTarefeSrvHamrah, KasrFromSahmBimar"& _ 
                ", CommentsForBime, MavadPrice, MavadPriceApplyMohasebat, MavadZaribK, MavadApplyZ"& _ 
                "aribK, SaghfCount, ChangeDate FROM TblTaerefeService WHERE (InsID = @InsID) AND ("& _ 
                "InsTypeId = @InsTypeId) AND (SrvID = @SrvID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "InsID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsTypeId", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InsTypeId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tarefe", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "Tarefe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tafavot", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "Tafavot", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DarsadIn", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "DarsadIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DarsadBime", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DarsadBime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZaribK", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "ZaribK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZaribKHerfeii", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "ZaribKHerfeii", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsCode", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "InsCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvType", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D_EzafeBime", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "D_EzafeBime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EzafeTarefeSrvHamrah", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "EzafeTarefeSrvHamrah", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KasrFromSahmBimar", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "KasrFromSahmBimar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CommentsForBime", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "CommentsForBime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadPrice", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "MavadPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadPriceApplyMohasebat", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "MavadPriceApplyMohasebat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadZaribK", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "MavadZaribK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadApplyZaribK", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "MavadApplyZaribK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaghfCount", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "SaghfCount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChangeDate", Global.System.Data.SqlDbType.Char, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "ChangeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       TblTaerefeService"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                Tarefe = @Tarefe, Tafavot = @Tafavot, DarsadIn"& _ 
                " = @DarsadIn, DarsadBime = @DarsadBime, ZaribK = @ZaribK, ZaribKHerfeii = @Zarib"& _ 
                "KHerfeii, InsCode = @InsCode, SrvType = @SrvType, D_EzafeBime = @D_EzafeBime, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "EzafeTarefeSrvHamrah = @EzafeTarefeSrvHamrah, KasrFromSahmBimar = @KasrFromSahmBimar"& _ 
                ", CommentsForBime = @CommentsForBime, MavadPrice = @MavadPrice, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                    "& _ 
                "     MavadPriceApplyMohasebat = @MavadPriceApplyMohasebat, MavadZaribK = @MavadZarib"& _ 
                "K, MavadApplyZaribK = @MavadApplyZaribK, SaghfCount = @SaghfCount, ChangeDate = @"& _ 
                "ChangeDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SrvID = @SrvID) AND (InsID = @InsID) AND (InsType"& _ 
                "Id = @InsTypeId);  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT SrvID, InsID, InsTypeId, Tarefe, Tafavot, DarsadIn, "& _ 
                "DarsadBime, ZaribK, ZaribKHerfeii, InsCode, SrvType, D_EzafeBime, EzafeTarefeSrv"& _ 
                "Hamrah, KasrFromSahmBimar, CommentsForBime, MavadPrice, MavadPriceApplyMohasebat"& _ 
                ", MavadZaribK, MavadApplyZaribK, SaghfCount, ChangeDate FROM TblTaerefeService WH"& _ 
                "ERE (InsID = @InsID) AND (InsTypeId = @InsTypeId) AND (SrvID = @SrvID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tarefe", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "Tarefe", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Tafavot", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "Tafavot", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DarsadIn", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "DarsadIn", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DarsadBime", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "DarsadBime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZaribK", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "ZaribK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ZaribKHerfeii", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "ZaribKHerfeii", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsCode", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "InsCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvType", Global.System.Data.SqlDbType.VarChar, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvType", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@D_EzafeBime", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "D_EzafeBime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EzafeTarefeSrvHamrah", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "EzafeTarefeSrvHamrah", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@KasrFromSahmBimar", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "KasrFromSahmBimar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CommentsForBime", Global.System.Data.SqlDbType.NVarChar, 2147483647, Global.System.Data.ParameterDirection.Input, 0, 0, "CommentsForBime", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadPrice", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "MavadPrice", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadPriceApplyMohasebat", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 0, "MavadPriceApplyMohasebat", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadZaribK", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "MavadZaribK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MavadApplyZaribK", Global.System.Data.SqlDbType.Decimal, 9, Global.System.Data.ParameterDirection.Input, 18, 2, "MavadApplyZaribK", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SaghfCount", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "SaghfCount", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ChangeDate", Global.System.Data.SqlDbType.Char, 10, Global.System.Data.ParameterDirection.Input, 0, 0, "ChangeDate", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "InsID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@InsTypeId", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "InsTypeId", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.DandanpezeshkiConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        SrvID, InsID, InsTypeId, Tarefe, Tafavot, DarsadIn, DarsadBime"& _ 
                ", ZaribK, ZaribKHerfeii, InsCode, SrvType, D_EzafeBime, EzafeTarefeSrvHamrah, Ka"& _ 
                "srFromSahmBimar, CommentsForBime, MavadPrice, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         MavadP"& _ 
                "riceApplyMohasebat, MavadZaribK, MavadApplyZaribK, SaghfCount, ChangeDate"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM      "& _ 
                "      TblTaerefeService"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SrvID = @srvID)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(0).Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@srvID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_Services.TblTaerefeServiceDataTable, ByVal srvID As Integer) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(srvID,Integer)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData(ByVal srvID As Integer) As DS_Services.TblTaerefeServiceDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Me.Adapter.SelectCommand.Parameters(0).Value = CType(srvID,Integer)
            Dim dataTable As DS_Services.TblTaerefeServiceDataTable = New DS_Services.TblTaerefeServiceDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_Services.TblTaerefeServiceDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_Services) As Integer
            Return Me.Adapter.Update(dataSet, "TblTaerefeService")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Return Me.Adapter.Update(dataRows)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal SrvID As Integer, ByVal InsID As Short, ByVal InsTypeId As Byte) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(SrvID,Integer)
            Me.Adapter.DeleteCommand.Parameters(1).Value = CType(InsID,Short)
            Me.Adapter.DeleteCommand.Parameters(2).Value = CType(InsTypeId,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal SrvID As Integer, ByVal InsID As Short, ByVal InsTypeId As Byte, ByVal Tarefe As Global.System.Nullable(Of Decimal), ByVal Tafavot As Global.System.Nullable(Of Decimal), ByVal DarsadIn As Global.System.Nullable(Of Decimal), ByVal DarsadBime As Global.System.Nullable(Of Single), ByVal ZaribK As Global.System.Nullable(Of Decimal), ByVal ZaribKHerfeii As Global.System.Nullable(Of Decimal), ByVal InsCode As String, ByVal SrvType As String, ByVal D_EzafeBime As Global.System.Nullable(Of Decimal), ByVal EzafeTarefeSrvHamrah As Global.System.Nullable(Of Decimal), ByVal KasrFromSahmBimar As Global.System.Nullable(Of Decimal), ByVal CommentsForBime As String, ByVal MavadPrice As Global.System.Nullable(Of Decimal), ByVal MavadPriceApplyMohasebat As Global.System.Nullable(Of Decimal), ByVal MavadZaribK As Global.System.Nullable(Of Decimal), ByVal MavadApplyZaribK As Global.System.Nullable(Of Decimal), ByVal SaghfCount As Global.System.Nullable(Of Byte), ByVal ChangeDate As String) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(SrvID,Integer)
            Me.Adapter.InsertCommand.Parameters(1).Value = CType(InsID,Short)
            Me.Adapter.InsertCommand.Parameters(2).Value = CType(InsTypeId,Byte)
            If (Tarefe.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(Tarefe.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (Tafavot.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(Tafavot.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (DarsadIn.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(DarsadIn.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (DarsadBime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(DarsadBime.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (ZaribK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(ZaribK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (ZaribKHerfeii.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(ZaribKHerfeii.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (InsCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(InsCode,String)
            End If
            If (SrvType Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(SrvType,String)
            End If
            If (D_EzafeBime.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(D_EzafeBime.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (EzafeTarefeSrvHamrah.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(EzafeTarefeSrvHamrah.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (KasrFromSahmBimar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(KasrFromSahmBimar.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (CommentsForBime Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(CommentsForBime,String)
            End If
            If (MavadPrice.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(MavadPrice.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (MavadPriceApplyMohasebat.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(16).Value = CType(MavadPriceApplyMohasebat.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (MavadZaribK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(17).Value = CType(MavadZaribK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(17).Value = Global.System.DBNull.Value
            End If
            If (MavadApplyZaribK.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(18).Value = CType(MavadApplyZaribK.Value,Decimal)
            Else
                Me.Adapter.InsertCommand.Parameters(18).Value = Global.System.DBNull.Value
            End If
            If (SaghfCount.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(19).Value = CType(SaghfCount.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(19).Value = Global.System.DBNull.Value
            End If
            If (ChangeDate Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(20).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(20).Value = CType(ChangeDate,String)
            End If
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Tarefe As Global.System.Nullable(Of Decimal), ByVal Tafavot As Global.System.Nullable(Of Decimal), ByVal DarsadIn As Global.System.Nullable(Of Decimal), ByVal DarsadBime As Global.System.Nullable(Of Single), ByVal ZaribK As Global.System.Nullable(Of Decimal), ByVal ZaribKHerfeii As Global.System.Nullable(Of Decimal), ByVal InsCode As String, ByVal SrvType As String, ByVal D_EzafeBime As Global.System.Nullable(Of Decimal), ByVal EzafeTarefeSrvHamrah As Global.System.Nullable(Of Decimal), ByVal KasrFromSahmBimar As Global.System.Nullable(Of Decimal), ByVal CommentsForBime As String, ByVal MavadPrice As Global.System.Nullable(Of Decimal), ByVal MavadPriceApplyMohasebat As Global.System.Nullable(Of Decimal), ByVal MavadZaribK As Global.System.Nullable(Of Decimal), ByVal MavadApplyZaribK As Global.System.Nullable(Of Decimal), ByVal SaghfCount As Global.System.Nullable(Of Byte), ByVal ChangeDate As String, ByVal SrvID As Integer, ByVal InsID As Short, ByVal InsTypeId As Byte) As Integer
            If (Tarefe.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(Tarefe.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            End If
            If (Tafavot.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Tafavot.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            End If
            If (DarsadIn.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(DarsadIn.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            End If
            If (DarsadBime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(DarsadBime.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            End If
            If (ZaribK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(ZaribK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (ZaribKHerfeii.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(ZaribKHerfeii.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (InsCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(InsCode,String)
            End If
            If (SrvType Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(SrvType,String)
            End If
            If (D_EzafeBime.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(D_EzafeBime.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (EzafeTarefeSrvHamrah.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(EzafeTarefeSrvHamrah.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (KasrFromSahmBimar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(KasrFromSahmBimar.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (CommentsForBime Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(CommentsForBime,String)
            End If
            If (MavadPrice.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(MavadPrice.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (MavadPriceApplyMohasebat.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(MavadPriceApplyMohasebat.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (MavadZaribK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(MavadZaribK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (MavadApplyZaribK.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(15).Value = CType(MavadApplyZaribK.Value,Decimal)
            Else
                Me.Adapter.UpdateCommand.Parameters(15).Value = Global.System.DBNull.Value
            End If
            If (SaghfCount.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(16).Value = CType(SaghfCount.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(16).Value = Global.System.DBNull.Value
            End If
            If (ChangeDate Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(17).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(17).Value = CType(ChangeDate,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(18).Value = CType(SrvID,Integer)
            Me.Adapter.UpdateCommand.Parameters(19).Value = CType(InsID,Short)
            Me.Adapter.UpdateCommand.Parameters(20).Value = CType(InsTypeId,Byte)
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
    End Class
    
End Namespace
