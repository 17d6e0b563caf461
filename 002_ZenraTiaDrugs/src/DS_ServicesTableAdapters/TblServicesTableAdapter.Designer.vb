Namespace DS_ServicesTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class TblServicesTableAdapter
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
            tableMapping.DataSetTable = "TblServices"
            tableMapping.ColumnMappings.Add("SrvID", "SrvID")
            tableMapping.ColumnMappings.Add("SrvPazCode", "SrvPazCode")
            tableMapping.ColumnMappings.Add("SrvName", "SrvName")
            tableMapping.ColumnMappings.Add("ShortSrvName", "ShortSrvName")
            tableMapping.ColumnMappings.Add("BarCode", "BarCode")
            tableMapping.ColumnMappings.Add("SectionId", "SectionId")
            tableMapping.ColumnMappings.Add("TakhasosID", "TakhasosID")
            tableMapping.ColumnMappings.Add("KarAmali", "KarAmali")
            tableMapping.ColumnMappings.Add("TarefeUserDef", "TarefeUserDef")
            tableMapping.ColumnMappings.Add("DarsadMoaref", "DarsadMoaref")
            tableMapping.ColumnMappings.Add("MojoodiAnbar", "MojoodiAnbar")
            tableMapping.ColumnMappings.Add("CalcType", "CalcType")
            tableMapping.ColumnMappings.Add("DandanShow", "DandanShow")
            tableMapping.ColumnMappings.Add("MasrafiPrice", "MasrafiPrice")
            tableMapping.ColumnMappings.Add("TimeForDo", "TimeForDo")
            tableMapping.ColumnMappings.Add("ImageShow", "ImageShow")
            tableMapping.ColumnMappings.Add("IsBimeh", "IsBimeh")
            tableMapping.ColumnMappings.Add("SrvColor", "SrvColor")
            tableMapping.ColumnMappings.Add("IsShiri", "IsShiri")
            tableMapping.ColumnMappings.Add("DrugCadrShow", "DrugCadrShow")
            tableMapping.ColumnMappings.Add("Deleted", "Deleted")
            tableMapping.ColumnMappings.Add("Acc_ID", "Acc_ID")
            tableMapping.ColumnMappings.Add("PrintShortNameInResult", "PrintShortNameInResult")
            tableMapping.ColumnMappings.Add("PartID", "PartID")
            tableMapping.ColumnMappings.Add("UnitId", "UnitId")
            tableMapping.ColumnMappings.Add("HaveSubLabs", "HaveSubLabs")
            tableMapping.ColumnMappings.Add("IsInResult", "IsInResult")
            tableMapping.ColumnMappings.Add("MinForAll", "MinForAll")
            tableMapping.ColumnMappings.Add("MaxForAll", "MaxForAll")
            tableMapping.ColumnMappings.Add("MinForMan", "MinForMan")
            tableMapping.ColumnMappings.Add("MaxForMan", "MaxForMan")
            tableMapping.ColumnMappings.Add("MinForWomens", "MinForWomens")
            tableMapping.ColumnMappings.Add("MaxForWomens", "MaxForWomens")
            tableMapping.ColumnMappings.Add("MinForAtfal", "MinForAtfal")
            tableMapping.ColumnMappings.Add("MaxForAtfal", "MaxForAtfal")
            tableMapping.ColumnMappings.Add("MinForNovzad", "MinForNovzad")
            tableMapping.ColumnMappings.Add("MaxForNovzad", "MaxForNovzad")
            tableMapping.ColumnMappings.Add("KitID", "KitID")
            tableMapping.ColumnMappings.Add("DayCountForResult", "DayCountForResult")
            tableMapping.ColumnMappings.Add("DefaultResult", "DefaultResult")
            tableMapping.ColumnMappings.Add("ApplyPercentHema", "ApplyPercentHema")
            tableMapping.ColumnMappings.Add("IsInMicroscopic", "IsInMicroscopic")
            tableMapping.ColumnMappings.Add("NacionalCode", "NacionalCode")
            tableMapping.ColumnMappings.Add("DrugIsTarkibi", "DrugIsTarkibi")
            tableMapping.ColumnMappings.Add("DrugIsHospitaly", "DrugIsHospitaly")
            tableMapping.ColumnMappings.Add("DrugUnitShomareshID", "DrugUnitShomareshID")
            tableMapping.ColumnMappings.Add("ResultTxt", "ResultTxt")
            tableMapping.ColumnMappings.Add("AlarmTedad", "AlarmTedad")
            tableMapping.ColumnMappings.Add("PercentAddForSale", "PercentAddForSale")
            tableMapping.ColumnMappings.Add("TazrighKadrShow", "TazrighKadrShow")
            tableMapping.ColumnMappings.Add("HaveFormula", "HaveFormula")
            tableMapping.ColumnMappings.Add("ZaribK", "ZaribK")
            tableMapping.ColumnMappings.Add("IsDentalLabSrv", "IsDentalLabSrv")
            tableMapping.ColumnMappings.Add("DrugTypeCategoryID", "DrugTypeCategoryID")
            tableMapping.ColumnMappings.Add("TedadDarkhasti", "TedadDarkhasti")
            Me._adapter.TableMappings.Add(tableMapping)
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM TblServices"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SrvID = @SrvID)"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            Me._adapter.InsertCommand.CommandText = "INSERT INTO TblServices"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (SrvID, SrvPazCode, SrvName, ShortSrvName, BarCod"& _ 
                "e, SectionId, MojoodiAnbar, Deleted, NacionalCode, DrugIsTarkibi, DrugIsHospitaly"& _ 
                ", DrugUnitShomareshID, DrugTypeCategoryID, AlarmTedad, PercentAddForSale, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                        "& _ 
                " TedadDarkhasti)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"VALUES        (@SrvID,@SrvPazCode,@SrvName,@ShortSrvName,@BarCode,@SectionId,@Moj"& _ 
                "oodiAnbar,@Deleted,@NacionalCode,@DrugIsTarkibi,@DrugIsHospitaly,@DrugUnitShomar"& _ 
                "eshID,@DrugTypeCategoryID,@AlarmTedad,@PercentAddForSale,@TedadDarkhasti);  "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT SrvID, SrvP"& _ 
                "azCode, SrvName, ShortSrvName, BarCode, SectionId, TakhasosID, ZaribK, KarAmali, "& _ 
                "TarefeUserDef, DarsadMoaref, MojoodiAnbar, CalcType, DandanShow, MasrafiPrice, Ti"& _ 
                "meForDo, ImageShow, IsBimeh, SrvColor, IsShiri, DrugCadrShow, TazrighKadrShow, De"& _ 
                "leted, Acc_ID, PrintShortNameInResult, PartID, UnitId, HaveSubLabs, IsInResult, M"& _ 
                "inForAll, MaxForAll, MinForMan, MaxForMan, MinForWomens, MaxForWomens, MinForAtfa"& _ 
                "l, MaxForAtfal, MinForNovzad, MaxForNovzad, KitID, DayCountForResult, DefaultResu"& _ 
                "lt, ApplyPercentHema, IsInMicroscopic, NacionalCode, DrugIsTarkibi, DrugIsHospita"& _ 
                "ly, DrugUnitShomareshID, DrugTypeCategoryID, ResultTxt, AlarmTedad, PercentAddFor"& _ 
                "Sale, HaveFormula, IsDentalLabSrv FROM TblServices WHERE (SrvID = @SrvID)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvPazCode", Global.System.Data.SqlDbType.[Char], 10, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvPazCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvName", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShortSrvName", Global.System.Data.SqlDbType.NVarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, "ShortSrvName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SectionId", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "SectionId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MojoodiAnbar", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "MojoodiAnbar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deleted", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Deleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NacionalCode", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "NacionalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugIsTarkibi", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugIsTarkibi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugIsHospitaly", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugIsHospitaly", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugUnitShomareshID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugUnitShomareshID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugTypeCategoryID", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugTypeCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlarmTedad", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "AlarmTedad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercentAddForSale", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PercentAddForSale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TedadDarkhasti", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "TedadDarkhasti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            Me._adapter.UpdateCommand.CommandText = "UPDATE       TblServices"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SET                SrvPazCode = @SrvPazCode, SrvName = @SrvName, Sh"& _ 
                "ortSrvName = @ShortSrvName, BarCode = @BarCode, SectionId = @SectionId, MojoodiAn"& _ 
                "bar = @MojoodiAnbar, Deleted = @Deleted, NacionalCode = @NacionalCode, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   " & _ 
                "      DrugIsTarkibi = @DrugIsTarkibi, DrugIsHospitaly = @DrugIsHospitaly, DrugUnitSh"& _ 
                "omareshID = @DrugUnitShomareshID, DrugTypeCategoryID = @DrugTypeCategoryID, Alarm"& _ 
                "Tedad = @AlarmTedad, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         PercentAddForSale = @PercentAddForSale, "& _ 
                "TedadDarkhasti = @TedadDarkhasti"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SrvID = @SrvID);   "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _ 
                "CT SrvID, SrvPazCode, SrvName, ShortSrvName, BarCode, SectionId, TakhasosID, Zari"& _ 
                "bK, KarAmali, TarefeUserDef, DarsadMoaref, MojoodiAnbar, CalcType, DandanShow, Ma"& _ 
                "srafiPrice, TimeForDo, ImageShow, IsBimeh, SrvColor, IsShiri, DrugCadrShow, Tazri"& _ 
                "ghKadrShow, Deleted, Acc_ID, PrintShortNameInResult, PartID, UnitId, HaveSubLabs,"& _ 
                " IsInResult, MinForAll, MaxForAll, MinForMan, MaxForMan, MinForWomens, MaxForWome"& _ 
                "ns, MinForAtfal, MaxForAtfal, MinForNovzad, MaxForNovzad, KitID, DayCountForResul"& _ 
                "t, DefaultResult, ApplyPercentHema, IsInMicroscopic, NacionalCode, DrugIsTarkibi,"& _ 
                " DrugIsHospitaly, DrugUnitShomareshID, DrugTypeCategoryID, ResultTxt, AlarmTedad,"& _ 
                " PercentAddForSale, HaveFormula, IsDentalLabSrv FROM TblServices WHERE (SrvID = @"& _ 
                "SrvID)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvPazCode", Global.System.Data.SqlDbType.[Char], 10, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvPazCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvName", Global.System.Data.SqlDbType.NVarChar, 100, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@ShortSrvName", Global.System.Data.SqlDbType.NVarChar, 25, Global.System.Data.ParameterDirection.Input, 0, 0, "ShortSrvName", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@BarCode", Global.System.Data.SqlDbType.NVarChar, 50, Global.System.Data.ParameterDirection.Input, 0, 0, "BarCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SectionId", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "SectionId", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@MojoodiAnbar", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "MojoodiAnbar", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Deleted", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "Deleted", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@NacionalCode", Global.System.Data.SqlDbType.VarChar, 15, Global.System.Data.ParameterDirection.Input, 0, 0, "NacionalCode", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugIsTarkibi", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugIsTarkibi", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugIsHospitaly", Global.System.Data.SqlDbType.Bit, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugIsHospitaly", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugUnitShomareshID", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugUnitShomareshID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@DrugTypeCategoryID", Global.System.Data.SqlDbType.TinyInt, 1, Global.System.Data.ParameterDirection.Input, 0, 0, "DrugTypeCategoryID", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@AlarmTedad", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "AlarmTedad", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@PercentAddForSale", Global.System.Data.SqlDbType.Real, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "PercentAddForSale", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@TedadDarkhasti", Global.System.Data.SqlDbType.SmallInt, 2, Global.System.Data.ParameterDirection.Input, 0, 0, "TedadDarkhasti", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@SrvID", Global.System.Data.SqlDbType.Int, 4, Global.System.Data.ParameterDirection.Input, 0, 0, "SrvID", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            Me._connection.ConnectionString = My.MySettings.Default.DandanpezeshkiConnectionString
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(7) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        SrvID, SrvPazCode, SrvName, ShortSrvName, BarCode, SectionId, T"& _ 
                "akhasosID, ZaribK, KarAmali, TarefeUserDef, DarsadMoaref, MojoodiAnbar, CalcType,"& _ 
                " DandanShow, MasrafiPrice, TimeForDo, ImageShow, IsBimeh, SrvColor, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                  "& _ 
                "       IsShiri, DrugCadrShow, TazrighKadrShow, Deleted, Acc_ID, PrintShortNameInR"& _ 
                "esult, PartID, UnitId, HaveSubLabs, IsInResult, MinForAll, MaxForAll, MinForMan,"& _ 
                " MaxForMan, MinForWomens, MaxForWomens, MinForAtfal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         MaxForAtfa"& _ 
                "l, MinForNovzad, MaxForNovzad, KitID, DayCountForResult, DefaultResult, ApplyPerc"& _ 
                "entHema, IsInMicroscopic, NacionalCode, DrugIsTarkibi, DrugIsHospitaly, DrugUnitS"& _ 
                "homareshID, DrugTypeCategoryID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         ResultTxt, AlarmTedad, TedadDarkhasti, "& _ 
                "PercentAddForSale, HaveFormula, IsDentalLabSrv"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            TblServices"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(1) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(1).Connection = Me.Connection
            Me._commandCollection(1).CommandText = "SELECT Acc_ID, AlarmTedad, ApplyPercentHema, BarCode, CalcType, DandanShow, DarsadM"& _ 
                "oaref, DayCountForResult, DefaultResult, Deleted, DrugCadrShow, DrugIsHospitaly, "& _ 
                "DrugIsTarkibi, DrugTypeCategoryID, DrugUnitShomareshID, HaveFormula, HaveSubLabs,"& _ 
                " ImageShow, IsBimeh, IsDentalLabSrv, IsInMicroscopic, IsInResult, IsShiri, KarAmal"& _ 
                "i, KitID, MasrafiPrice, MaxForAll, MaxForAtfal, MaxForMan, MaxForNovzad, MaxForWo"& _ 
                "mens, MinForAll, MinForAtfal, MinForMan, MinForNovzad, MinForWomens, MojoodiAnbar"& _ 
                ", NacionalCode, PartID, PercentAddForSale, PrintShortNameInResult, ResultTxt, Sec"& _ 
                "tionId, ShortSrvName, SrvColor, SrvID, SrvName, SrvPazCode, TakhasosID, TarefeUse"& _ 
                "rDef, TazrighKadrShow, TimeForDo, UnitId, ZaribK FROM TblServices"
            Me._commandCollection(1).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(2) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(2).Connection = Me.Connection
            Me._commandCollection(2).CommandText = "SELECT Acc_ID, AlarmTedad, ApplyPercentHema, BarCode, CalcType, DandanShow, DarsadM"& _ 
                "oaref, DayCountForResult, DefaultResult, Deleted, DrugCadrShow, DrugIsHospitaly, "& _ 
                "DrugIsTarkibi, DrugTypeCategoryID, DrugUnitShomareshID, HaveFormula, HaveSubLabs,"& _ 
                " ImageShow, IsBimeh, IsDentalLabSrv, IsInMicroscopic, IsInResult, IsShiri, KarAmal"& _ 
                "i, KitID, MasrafiPrice, MaxForAll, MaxForAtfal, MaxForMan, MaxForNovzad, MaxForWo"& _ 
                "mens, MinForAll, MinForAtfal, MinForMan, MinForNovzad, MinForWomens, MojoodiAnbar"& _ 
                ", NacionalCode, PartID, PercentAddForSale, PrintShortNameInResult, ResultTxt, Sec"& _ 
                "tionId, ShortSrvName, SrvColor, SrvID, SrvName, SrvPazCode, TakhasosID, TarefeUse"& _ 
                "rDef, TazrighKadrShow, TimeForDo, UnitId, ZaribK FROM TblServices WHERE (SectionI"& _ 
                "d IN (SELECT SecId FROM TblSection WHERE (DarmangahDental = 'True')))"
            Me._commandCollection(2).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(3) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(3).Connection = Me.Connection
            Me._commandCollection(3).CommandText = "SELECT        Acc_ID, AlarmTedad, ApplyPercentHema, BarCode, CalcType, DandanSh"& _ 
                "ow, DarsadMoaref, DayCountForResult, DefaultResult, Deleted, DrugCadrShow, DrugIs"& _ 
                "Hospitaly, DrugIsTarkibi, DrugTypeCategoryID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         DrugUnitShomaresh"& _ 
                "ID, HaveFormula, HaveSubLabs, ImageShow, IsBimeh, IsDentalLabSrv, IsInMicroscopic"& _ 
                ", IsInResult, IsShiri, KarAmali, KitID, MasrafiPrice, MaxForAll, MaxForAtfal, Max"& _ 
                "ForMan, MaxForNovzad, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         MaxForWomens, MinForAll, MinForAtfal,"& _ 
                " MinForMan, MinForNovzad, MinForWomens, MojoodiAnbar, NacionalCode, PartID, Perce"& _ 
                "ntAddForSale, PrintShortNameInResult, ResultTxt, SectionId, ShortSrvName, SrvColor, SrvID, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SrvName, SrvPazCode, TakhasosID, Tarefe"& _ 
                "UserDef, TazrighKadrShow, TimeForDo, UnitId, ZaribK, TedadDarkhasti"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM   "& _ 
                "         TblServices"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (SectionId IN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "              (SELECT        SecId"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                FROM            TblS"& _ 
                "ection"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                WHERE        AnbarSec = 'True'))"
            Me._commandCollection(3).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(4) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(4).Connection = Me.Connection
            Me._commandCollection(4).CommandText = "SELECT Acc_ID, AlarmTedad, ApplyPercentHema, BarCode, CalcType, DandanShow, DarsadM"& _ 
                "oaref, DayCountForResult, DefaultResult, Deleted, DrugCadrShow, DrugIsHospitaly, "& _ 
                "DrugIsTarkibi, DrugTypeCategoryID, DrugUnitShomareshID, HaveFormula, HaveSubLabs,"& _ 
                " ImageShow, IsBimeh, IsDentalLabSrv, IsInMicroscopic, IsInResult, IsShiri, KarAmal"& _ 
                "i, KitID, MasrafiPrice, MaxForAll, MaxForAtfal, MaxForMan, MaxForNovzad, MaxForWo"& _ 
                "mens, MinForAll, MinForAtfal, MinForMan, MinForNovzad, MinForWomens, MojoodiAnbar"& _ 
                ", NacionalCode, PartID, PercentAddForSale, PrintShortNameInResult, ResultTxt, Sec"& _ 
                "tionId, ShortSrvName, SrvColor, SrvID, SrvName, SrvPazCode, TakhasosID, TarefeUse"& _ 
                "rDef, TazrighKadrShow, TimeForDo, UnitId, ZaribK FROM TblServices WHERE (SectionI"& _ 
                "d IN (SELECT SecId FROM TblSection WHERE (DarmangahLab = 'true')))"
            Me._commandCollection(4).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(5) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(5).Connection = Me.Connection
            Me._commandCollection(5).CommandText = "SELECT Acc_ID, AlarmTedad, ApplyPercentHema, BarCode, CalcType, DandanShow, DarsadM"& _ 
                "oaref, DayCountForResult, DefaultResult, Deleted, DrugCadrShow, DrugIsHospitaly, "& _ 
                "DrugIsTarkibi, DrugTypeCategoryID, DrugUnitShomareshID, HaveFormula, HaveSubLabs,"& _ 
                " ImageShow, IsBimeh, IsDentalLabSrv, IsInMicroscopic, IsInResult, IsShiri, KarAmal"& _ 
                "i, KitID, MasrafiPrice, MaxForAll, MaxForAtfal, MaxForMan, MaxForNovzad, MaxForWo"& _ 
                "mens, MinForAll, MinForAtfal, MinForMan, MinForNovzad, MinForWomens, MojoodiAnbar"& _ 
                ", NacionalCode, PartID, PercentAddForSale, PrintShortNameInResult, ResultTxt, Sec"& _ 
                "tionId, ShortSrvName, SrvColor, SrvID, SrvName, SrvPazCode, TakhasosID, TarefeUse"& _ 
                "rDef, TazrighKadrShow, TimeForDo, UnitId, ZaribK FROM TblServices WHERE (SectionI"& _ 
                "d IN (SELECT SecId FROM TblSection WHERE (DarmangahOmoomi = 'True')))"
            Me._commandCollection(5).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(6) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(6).Connection = Me.Connection
            Me._commandCollection(6).CommandText = "SELECT Acc_ID, AlarmTedad, ApplyPercentHema, BarCode, CalcType, DandanShow, DarsadM"& _ 
                "oaref, DayCountForResult, DefaultResult, Deleted, DrugCadrShow, DrugIsHospitaly, "& _ 
                "DrugIsTarkibi, DrugTypeCategoryID, DrugUnitShomareshID, HaveFormula, HaveSubLabs,"& _ 
                " ImageShow, IsBimeh, IsDentalLabSrv, IsInMicroscopic, IsInResult, IsShiri, KarAmal"& _ 
                "i, KitID, MasrafiPrice, MaxForAll, MaxForAtfal, MaxForMan, MaxForNovzad, MaxForWo"& _ 
                "mens, MinForAll, MinForAtfal, MinForMan, MinForNovzad, MinForWomens, MojoodiAnbar"& _ 
                ", NacionalCode, PartID, PercentAddForSale, PrintShortNameInResult, ResultTxt, Sec"& _ 
                "tionId, ShortSrvName, SrvColor, SrvID, SrvName, SrvPazCode, TakhasosID, TarefeUse"& _ 
                "rDef, TazrighKadrShow, TimeForDo, UnitId, ZaribK FROM TblServices WHERE (SectionI"& _ 
                "d IN (SELECT SecId FROM TblSection WHERE (DarmangahPhisio = 'True')))"
            Me._commandCollection(6).CommandType = Global.System.Data.CommandType.Text
            Me._commandCollection(7) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(7).Connection = Me.Connection
            Me._commandCollection(7).CommandText = "SELECT Acc_ID, AlarmTedad, ApplyPercentHema, BarCode, CalcType, DandanShow, DarsadM"& _ 
                "oaref, DayCountForResult, DefaultResult, Deleted, DrugCadrShow, DrugIsHospitaly, "& _ 
                "DrugIsTarkibi, DrugTypeCategoryID, DrugUnitShomareshID, HaveFormula, HaveSubLabs,"& _ 
                " ImageShow, IsBimeh, IsDentalLabSrv, IsInMicroscopic, IsInResult, IsShiri, KarAmal"& _ 
                "i, KitID, MasrafiPrice, MaxForAll, MaxForAtfal, MaxForMan, MaxForNovzad, MaxForWo"& _ 
                "mens, MinForAll, MinForAtfal, MinForMan, MinForNovzad, MinForWomens, MojoodiAnbar"& _ 
                ", NacionalCode, PartID, PercentAddForSale, PrintShortNameInResult, ResultTxt, Sec"& _ 
                "tionId, ShortSrvName, SrvColor, SrvID, SrvName, SrvPazCode, TakhasosID, TarefeUse"& _ 
                "rDef, TazrighKadrShow, TimeForDo, UnitId, ZaribK FROM TblServices WHERE (SectionI"& _ 
                "d IN (SELECT SecId FROM TblSection WHERE (DarmangahRadio = 'True')))"
            Me._commandCollection(7).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBy(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBy() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(1)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillByDentalSrv(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataByDentalSrv() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(2)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySrvDrug(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySrvDrug() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(3)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySrvLab(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySrvLab() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(4)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySrvOmoomi(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySrvOmoomi() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(5)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySrvPhisio(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySrvPhisio() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(6)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, false)>  _
        Public Overloads Overridable Function FillBySrvRadio(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], false)>  _
        Public Overloads Overridable Function GetDataBySrvRadio() As DS_Services.TblServicesDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(7)
            Dim dataTable As DS_Services.TblServicesDataTable = New DS_Services.TblServicesDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DS_Services.TblServicesDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DS_Services) As Integer
            Return Me.Adapter.Update(dataSet, "TblServices")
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
        Public Overloads Overridable Function Delete(ByVal SrvID As Integer) As Integer
            Me.Adapter.DeleteCommand.Parameters(0).Value = CType(SrvID,Integer)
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
        Public Overloads Overridable Function Insert(ByVal SrvID As Integer, ByVal SrvPazCode As String, ByVal SrvName As String, ByVal ShortSrvName As String, ByVal BarCode As String, ByVal SectionId As Global.System.Nullable(Of Byte), ByVal MojoodiAnbar As Global.System.Nullable(Of Boolean), ByVal Deleted As Global.System.Nullable(Of Boolean), ByVal NacionalCode As String, ByVal DrugIsTarkibi As Global.System.Nullable(Of Boolean), ByVal DrugIsHospitaly As Global.System.Nullable(Of Boolean), ByVal DrugUnitShomareshID As Global.System.Nullable(Of Short), ByVal DrugTypeCategoryID As Global.System.Nullable(Of Byte), ByVal AlarmTedad As Global.System.Nullable(Of Short), ByVal PercentAddForSale As Global.System.Nullable(Of Single), ByVal TedadDarkhasti As Global.System.Nullable(Of Short)) As Integer
            Me.Adapter.InsertCommand.Parameters(0).Value = CType(SrvID,Integer)
            If (SrvPazCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(SrvPazCode,String)
            End If
            If (SrvName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(SrvName,String)
            End If
            If (ShortSrvName Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(3).Value = CType(ShortSrvName,String)
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(4).Value = CType(BarCode,String)
            End If
            If (SectionId.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(5).Value = CType(SectionId.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (MojoodiAnbar.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(6).Value = CType(MojoodiAnbar.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (Deleted.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(7).Value = CType(Deleted.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(7).Value = Global.System.DBNull.Value
            End If
            If (NacionalCode Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(8).Value = CType(NacionalCode,String)
            End If
            If (DrugIsTarkibi.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(9).Value = CType(DrugIsTarkibi.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DrugIsHospitaly.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(10).Value = CType(DrugIsHospitaly.Value,Boolean)
            Else
                Me.Adapter.InsertCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DrugUnitShomareshID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(11).Value = CType(DrugUnitShomareshID.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (DrugTypeCategoryID.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(12).Value = CType(DrugTypeCategoryID.Value,Byte)
            Else
                Me.Adapter.InsertCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (AlarmTedad.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(13).Value = CType(AlarmTedad.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (PercentAddForSale.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(14).Value = CType(PercentAddForSale.Value,Single)
            Else
                Me.Adapter.InsertCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            If (TedadDarkhasti.HasValue = true) Then
                Me.Adapter.InsertCommand.Parameters(15).Value = CType(TedadDarkhasti.Value,Short)
            Else
                Me.Adapter.InsertCommand.Parameters(15).Value = Global.System.DBNull.Value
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
        Public Overloads Overridable Function Update(ByVal SrvPazCode As String, ByVal SrvName As String, ByVal ShortSrvName As String, ByVal BarCode As String, ByVal SectionId As Global.System.Nullable(Of Byte), ByVal MojoodiAnbar As Global.System.Nullable(Of Boolean), ByVal Deleted As Global.System.Nullable(Of Boolean), ByVal NacionalCode As String, ByVal DrugIsTarkibi As Global.System.Nullable(Of Boolean), ByVal DrugIsHospitaly As Global.System.Nullable(Of Boolean), ByVal DrugUnitShomareshID As Global.System.Nullable(Of Short), ByVal DrugTypeCategoryID As Global.System.Nullable(Of Byte), ByVal AlarmTedad As Global.System.Nullable(Of Short), ByVal PercentAddForSale As Global.System.Nullable(Of Single), ByVal TedadDarkhasti As Global.System.Nullable(Of Short), ByVal SrvID As Integer) As Integer
            If (SrvPazCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(0).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(SrvPazCode,String)
            End If
            If (SrvName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(SrvName,String)
            End If
            If (ShortSrvName Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(ShortSrvName,String)
            End If
            If (BarCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(3).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(3).Value = CType(BarCode,String)
            End If
            If (SectionId.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(4).Value = CType(SectionId.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(4).Value = Global.System.DBNull.Value
            End If
            If (MojoodiAnbar.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(5).Value = CType(MojoodiAnbar.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(5).Value = Global.System.DBNull.Value
            End If
            If (Deleted.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Deleted.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = Global.System.DBNull.Value
            End If
            If (NacionalCode Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(NacionalCode,String)
            End If
            If (DrugIsTarkibi.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(DrugIsTarkibi.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            End If
            If (DrugIsHospitaly.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(DrugIsHospitaly.Value,Boolean)
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = Global.System.DBNull.Value
            End If
            If (DrugUnitShomareshID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(DrugUnitShomareshID.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            End If
            If (DrugTypeCategoryID.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(11).Value = CType(DrugTypeCategoryID.Value,Byte)
            Else
                Me.Adapter.UpdateCommand.Parameters(11).Value = Global.System.DBNull.Value
            End If
            If (AlarmTedad.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(12).Value = CType(AlarmTedad.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(12).Value = Global.System.DBNull.Value
            End If
            If (PercentAddForSale.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(13).Value = CType(PercentAddForSale.Value,Single)
            Else
                Me.Adapter.UpdateCommand.Parameters(13).Value = Global.System.DBNull.Value
            End If
            If (TedadDarkhasti.HasValue = true) Then
                Me.Adapter.UpdateCommand.Parameters(14).Value = CType(TedadDarkhasti.Value,Short)
            Else
                Me.Adapter.UpdateCommand.Parameters(14).Value = Global.System.DBNull.Value
            End If
            Me.Adapter.UpdateCommand.Parameters(15).Value = CType(SrvID,Integer)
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
