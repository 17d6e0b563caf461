Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblServicesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MaxForNovzad() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.MaxForNovzadColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxForNovzad' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.MaxForNovzadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KitID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.KitIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KitID' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.KitIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DayCountForResult() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DayCountForResultColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DayCountForResult' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DayCountForResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefaultResult() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DefaultResultColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefaultResult' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DefaultResultColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApplyPercentHema() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.ApplyPercentHemaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApplyPercentHema' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.ApplyPercentHemaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsInMicroscopic() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.IsInMicroscopicColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsInMicroscopic' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.IsInMicroscopicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NacionalCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.NacionalCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NacionalCode' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.NacionalCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugIsTarkibi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DrugIsTarkibiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugIsTarkibi' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DrugIsTarkibiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugIsHospitaly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DrugIsHospitalyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugIsHospitaly' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DrugIsHospitalyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugUnitShomareshID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DrugUnitShomareshIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugUnitShomareshID' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DrugUnitShomareshIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugTypeCategoryID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DrugTypeCategoryIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugTypeCategoryID' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DrugTypeCategoryIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ResultTxt() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.ResultTxtColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ResultTxt' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.ResultTxtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AlarmTedad() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.AlarmTedadColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AlarmTedad' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.AlarmTedadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PercentAddForSale() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.PercentAddForSaleColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PercentAddForSale' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.PercentAddForSaleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TazrighKadrShow() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.TazrighKadrShowColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TazrighKadrShow' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.TazrighKadrShowColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HaveFormula() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.HaveFormulaColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HaveFormula' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.HaveFormulaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZaribK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.ZaribKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZaribK' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.ZaribKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsDentalLabSrv() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.IsDentalLabSrvColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsDentalLabSrv' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.IsDentalLabSrvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DrugTypeCategoryID1() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.DrugTypeCategoryID1Column),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DrugTypeCategoryID1' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.DrugTypeCategoryID1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TedadDarkhasti() As Short
            Get
                Try 
                    Return CType(Me(Me.tableTblServices.TedadDarkhastiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TedadDarkhasti' in table 'TblServices' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblServices.TedadDarkhastiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblSectionRow() As TblSectionRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TblServices_TblSection")),TblSectionRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TblServices_TblSection"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvPazCodeNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.SrvPazCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvPazCodeNull()
            Me(Me.tableTblServices.SrvPazCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvNameNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.SrvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvNameNull()
            Me(Me.tableTblServices.SrvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShortSrvNameNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.ShortSrvNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShortSrvNameNull()
            Me(Me.tableTblServices.ShortSrvNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBarCodeNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.BarCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBarCodeNull()
            Me(Me.tableTblServices.BarCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectionIdNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.SectionIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectionIdNull()
            Me(Me.tableTblServices.SectionIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTakhasosIDNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.TakhasosIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTakhasosIDNull()
            Me(Me.tableTblServices.TakhasosIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKarAmaliNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.KarAmaliColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKarAmaliNull()
            Me(Me.tableTblServices.KarAmaliColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarefeUserDefNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.TarefeUserDefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarefeUserDefNull()
            Me(Me.tableTblServices.TarefeUserDefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarsadMoarefNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DarsadMoarefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarsadMoarefNull()
            Me(Me.tableTblServices.DarsadMoarefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMojoodiAnbarNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MojoodiAnbarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMojoodiAnbarNull()
            Me(Me.tableTblServices.MojoodiAnbarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCalcTypeNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.CalcTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCalcTypeNull()
            Me(Me.tableTblServices.CalcTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDandanShowNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DandanShowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDandanShowNull()
            Me(Me.tableTblServices.DandanShowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMasrafiPriceNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MasrafiPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMasrafiPriceNull()
            Me(Me.tableTblServices.MasrafiPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeForDoNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.TimeForDoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeForDoNull()
            Me(Me.tableTblServices.TimeForDoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImageShowNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.ImageShowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImageShowNull()
            Me(Me.tableTblServices.ImageShowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsBimehNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.IsBimehColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsBimehNull()
            Me(Me.tableTblServices.IsBimehColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvColorNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.SrvColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvColorNull()
            Me(Me.tableTblServices.SrvColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsShiriNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.IsShiriColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsShiriNull()
            Me(Me.tableTblServices.IsShiriColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugCadrShowNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DrugCadrShowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugCadrShowNull()
            Me(Me.tableTblServices.DrugCadrShowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletedNull()
            Me(Me.tableTblServices.DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcc_IDNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.Acc_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcc_IDNull()
            Me(Me.tableTblServices.Acc_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrintShortNameInResultNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.PrintShortNameInResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrintShortNameInResultNull()
            Me(Me.tableTblServices.PrintShortNameInResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartIDNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.PartIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartIDNull()
            Me(Me.tableTblServices.PartIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitIdNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.UnitIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitIdNull()
            Me(Me.tableTblServices.UnitIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaveSubLabsNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.HaveSubLabsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaveSubLabsNull()
            Me(Me.tableTblServices.HaveSubLabsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsInResultNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.IsInResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsInResultNull()
            Me(Me.tableTblServices.IsInResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinForAllNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MinForAllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinForAllNull()
            Me(Me.tableTblServices.MinForAllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxForAllNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MaxForAllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxForAllNull()
            Me(Me.tableTblServices.MaxForAllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinForManNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MinForManColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinForManNull()
            Me(Me.tableTblServices.MinForManColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxForManNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MaxForManColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxForManNull()
            Me(Me.tableTblServices.MaxForManColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinForWomensNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MinForWomensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinForWomensNull()
            Me(Me.tableTblServices.MinForWomensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxForWomensNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MaxForWomensColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxForWomensNull()
            Me(Me.tableTblServices.MaxForWomensColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinForAtfalNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MinForAtfalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinForAtfalNull()
            Me(Me.tableTblServices.MinForAtfalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxForAtfalNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MaxForAtfalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxForAtfalNull()
            Me(Me.tableTblServices.MaxForAtfalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMinForNovzadNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MinForNovzadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMinForNovzadNull()
            Me(Me.tableTblServices.MinForNovzadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMaxForNovzadNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.MaxForNovzadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxForNovzadNull()
            Me(Me.tableTblServices.MaxForNovzadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKitIDNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.KitIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKitIDNull()
            Me(Me.tableTblServices.KitIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDayCountForResultNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DayCountForResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDayCountForResultNull()
            Me(Me.tableTblServices.DayCountForResultColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefaultResultNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DefaultResultColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefaultResultNull()
            Me(Me.tableTblServices.DefaultResultColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
