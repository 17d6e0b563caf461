Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblSectionRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForParaClinicNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForParaClinicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForParaClinicNull()
            Me(Me.tableTblSection.ForParaClinicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForKhadamatNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForKhadamatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForKhadamatNull()
            Me(Me.tableTblSection.ForKhadamatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForBihooshiNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForBihooshiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForBihooshiNull()
            Me(Me.tableTblSection.ForBihooshiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForSurgeryOperationNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForSurgeryOperationColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForSurgeryOperationNull()
            Me(Me.tableTblSection.ForSurgeryOperationColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStSrvIDNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.StSrvIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStSrvIDNull()
            Me(Me.tableTblSection.StSrvIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndSrvIDNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.EndSrvIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndSrvIDNull()
            Me(Me.tableTblSection.EndSrvIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblServicesRows() As TblServicesRow()
            If (Me.Table.ChildRelations("FK_TblServices_TblSection") Is Nothing) Then
                Return New TblServicesRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TblServices_TblSection")),TblServicesRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblSetSrvRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblSetSrv As TblSetSrvDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblSetSrv = CType(Me.Table,TblSetSrvDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetSrvID() As Byte
            Get
                Return CType(Me(Me.tableTblSetSrv.SetSrvIDColumn),Byte)
            End Get
            Set
                Me(Me.tableTblSetSrv.SetSrvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetSrvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSetSrv.SetSrvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetSrvName' in table 'TblSetSrv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSetSrv.SetSrvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetType() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTblSetSrv.SetTypeColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetType' in table 'TblSetSrv' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSetSrv.SetTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetSrvNameNull() As Boolean
            Return Me.IsNull(Me.tableTblSetSrv.SetSrvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetSrvNameNull()
            Me(Me.tableTblSetSrv.SetSrvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetTypeNull() As Boolean
            Return Me.IsNull(Me.tableTblSetSrv.SetTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetTypeNull()
            Me(Me.tableTblSetSrv.SetTypeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblServicesRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblServices As TblServicesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblServices = CType(Me.Table,TblServicesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvID() As Integer
            Get
                Return CType(Me(Me.tableTblServices.SrvIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTblServices.SrvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvPazCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.SrvPazCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrvPazCode' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.SrvPazCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.SrvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrvName' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.SrvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShortSrvName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.ShortSrvNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShortSrvName' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.ShortSrvNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BarCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.BarCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BarCode' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.BarCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SectionId() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.SectionIdColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SectionId' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.SectionIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TakhasosID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.TakhasosIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TakhasosID' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.TakhasosIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KarAmali() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.KarAmaliColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KarAmali' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.KarAmaliColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TarefeUserDef() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.TarefeUserDefColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TarefeUserDef' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.TarefeUserDefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarsadMoaref() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DarsadMoarefColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarsadMoaref' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DarsadMoarefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MojoodiAnbar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MojoodiAnbarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MojoodiAnbar' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MojoodiAnbarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CalcType() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.CalcTypeColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CalcType' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.CalcTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DandanShow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DandanShowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DandanShow' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DandanShowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MasrafiPrice() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MasrafiPriceColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MasrafiPrice' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MasrafiPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeForDo() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.TimeForDoColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeForDo' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.TimeForDoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ImageShow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.ImageShowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageShow' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.ImageShowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsBimeh() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.IsBimehColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsBimeh' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.IsBimehColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvColor() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.SrvColorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrvColor' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.SrvColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsShiri() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.IsShiriColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsShiri' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.IsShiriColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugCadrShow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DrugCadrShowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugCadrShow' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DrugCadrShowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Acc_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.Acc_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Acc_ID' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.Acc_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrintShortNameInResult() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.PrintShortNameInResultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrintShortNameInResult' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.PrintShortNameInResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartID() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.PartIDColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartID' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.PartIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitId() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.UnitIdColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitId' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.UnitIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HaveSubLabs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.HaveSubLabsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HaveSubLabs' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.HaveSubLabsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsInResult() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.IsInResultColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsInResult' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.IsInResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinForAll() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MinForAllColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinForAll' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MinForAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxForAll() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MaxForAllColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxForAll' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MaxForAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinForMan() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MinForManColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinForMan' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MinForManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxForMan() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MaxForManColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxForMan' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MaxForManColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinForWomens() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MinForWomensColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinForWomens' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MinForWomensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxForWomens() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MaxForWomensColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxForWomens' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MaxForWomensColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinForAtfal() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MinForAtfalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinForAtfal' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MinForAtfalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxForAtfal() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MaxForAtfalColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxForAtfal' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MaxForAtfalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MinForNovzad() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MinForNovzadColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MinForNovzad' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MinForNovzadColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
