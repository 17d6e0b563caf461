Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Public Partial Class TblServicesRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApplyPercentHemaNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.ApplyPercentHemaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApplyPercentHemaNull()
            Me(Me.tableTblServices.ApplyPercentHemaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsInMicroscopicNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.IsInMicroscopicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsInMicroscopicNull()
            Me(Me.tableTblServices.IsInMicroscopicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNacionalCodeNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.NacionalCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNacionalCodeNull()
            Me(Me.tableTblServices.NacionalCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugIsTarkibiNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DrugIsTarkibiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugIsTarkibiNull()
            Me(Me.tableTblServices.DrugIsTarkibiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugIsHospitalyNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DrugIsHospitalyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugIsHospitalyNull()
            Me(Me.tableTblServices.DrugIsHospitalyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugUnitShomareshIDNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DrugUnitShomareshIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugUnitShomareshIDNull()
            Me(Me.tableTblServices.DrugUnitShomareshIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugTypeCategoryIDNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.DrugTypeCategoryIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugTypeCategoryIDNull()
            Me(Me.tableTblServices.DrugTypeCategoryIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsResultTxtNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.ResultTxtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetResultTxtNull()
            Me(Me.tableTblServices.ResultTxtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAlarmTedadNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.AlarmTedadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAlarmTedadNull()
            Me(Me.tableTblServices.AlarmTedadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPercentAddForSaleNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.PercentAddForSaleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPercentAddForSaleNull()
            Me(Me.tableTblServices.PercentAddForSaleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTazrighKadrShowNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.TazrighKadrShowColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTazrighKadrShowNull()
            Me(Me.tableTblServices.TazrighKadrShowColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHaveFormulaNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.HaveFormulaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHaveFormulaNull()
            Me(Me.tableTblServices.HaveFormulaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZaribKNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.ZaribKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZaribKNull()
            Me(Me.tableTblServices.ZaribKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsDentalLabSrvNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.IsDentalLabSrvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsDentalLabSrvNull()
            Me(Me.tableTblServices.IsDentalLabSrvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDrugTypeCategoryID1Null() As Boolean
            Return Me.IsNull(Me.tableTblServices.DrugTypeCategoryID1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDrugTypeCategoryID1Null()
            Me(Me.tableTblServices.DrugTypeCategoryID1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTedadDarkhastiNull() As Boolean
            Return Me.IsNull(Me.tableTblServices.TedadDarkhastiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTedadDarkhastiNull()
            Me(Me.tableTblServices.TedadDarkhastiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblTaerefeServiceRows() As TblTaerefeServiceRow()
            If (Me.Table.ChildRelations("FK_TblTaerefeService_TblServices") Is Nothing) Then
                Return New TblTaerefeServiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TblTaerefeService_TblServices")),TblTaerefeServiceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblBimehaRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblBimeha As TblBimehaDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblBimeha = CType(Me.Table,TblBimehaDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsuranceID() As Short
            Get
                Return CType(Me(Me.tableTblBimeha.InsuranceIDColumn),Short)
            End Get
            Set
                Me(Me.tableTblBimeha.InsuranceIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsuraceCompany() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBimeha.InsuraceCompanyColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsuraceCompany' in table 'TblBimeha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBimeha.InsuraceCompanyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsPercent() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblBimeha.InsPercentColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsPercent' in table 'TblBimeha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBimeha.InsPercentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblBimeha.InsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsCode' in table 'TblBimeha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBimeha.InsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblBimeha.CodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Code' in table 'TblBimeha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBimeha.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblBimeha.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'TblBimeha' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblBimeha.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsuraceCompanyNull() As Boolean
            Return Me.IsNull(Me.tableTblBimeha.InsuraceCompanyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsuraceCompanyNull()
            Me(Me.tableTblBimeha.InsuraceCompanyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsPercentNull() As Boolean
            Return Me.IsNull(Me.tableTblBimeha.InsPercentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsPercentNull()
            Me(Me.tableTblBimeha.InsPercentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsCodeNull() As Boolean
            Return Me.IsNull(Me.tableTblBimeha.InsCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsCodeNull()
            Me(Me.tableTblBimeha.InsCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableTblBimeha.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableTblBimeha.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tableTblBimeha.DeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletedNull()
            Me(Me.tableTblBimeha.DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function GetTblTaerefeServiceRows() As TblTaerefeServiceRow()
            If (Me.Table.ChildRelations("FK_TblTaerefeService_TblBimeha") Is Nothing) Then
                Return New TblTaerefeServiceRow(-1) {}
            Else
                Return CType(MyBase.GetChildRows(Me.Table.ChildRelations("FK_TblTaerefeService_TblBimeha")),TblTaerefeServiceRow())
            End If
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblTaerefeServiceRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblTaerefeService As TblTaerefeServiceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblTaerefeService = CType(Me.Table,TblTaerefeServiceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvID() As Integer
            Get
                Return CType(Me(Me.tableTblTaerefeService.SrvIDColumn),Integer)
            End Get
            Set
                Me(Me.tableTblTaerefeService.SrvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsID() As Short
            Get
                Return CType(Me(Me.tableTblTaerefeService.InsIDColumn),Short)
            End Get
            Set
                Me(Me.tableTblTaerefeService.InsIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsTypeId() As Byte
            Get
                Return CType(Me(Me.tableTblTaerefeService.InsTypeIdColumn),Byte)
            End Get
            Set
                Me(Me.tableTblTaerefeService.InsTypeIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tarefe() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.TarefeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tarefe' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.TarefeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tafavot() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.TafavotColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Tafavot' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.TafavotColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarsadIn() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.DarsadInColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarsadIn' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.DarsadInColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarsadBime() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.DarsadBimeColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarsadBime' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.DarsadBimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZaribK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.ZaribKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZaribK' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.ZaribKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InsCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.InsCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InsCode' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.InsCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SrvType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.SrvTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SrvType' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.SrvTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property D_EzafeBime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.D_EzafeBimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'D_EzafeBime' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.D_EzafeBimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EzafeTarefeSrvHamrah() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.EzafeTarefeSrvHamrahColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EzafeTarefeSrvHamrah' in table 'TblTaerefeService' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.EzafeTarefeSrvHamrahColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CommentsForBime() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.CommentsForBimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CommentsForBime' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.CommentsForBimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MavadPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.MavadPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MavadPrice' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.MavadPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MavadPriceApplyMohasebat() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.MavadPriceApplyMohasebatColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MavadPriceApplyMohasebat' in table 'TblTaerefeService' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.MavadPriceApplyMohasebatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MavadZaribK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.MavadZaribKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MavadZaribK' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.MavadZaribKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MavadApplyZaribK() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.MavadApplyZaribKColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MavadApplyZaribK' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.MavadApplyZaribKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SaghfCount() As Byte
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.SaghfCountColumn),Byte)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SaghfCount' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.SaghfCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChangeDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.ChangeDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChangeDate' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.ChangeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ZaribKHerfeii() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.ZaribKHerfeiiColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZaribKHerfeii' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.ZaribKHerfeiiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KasrFromSahmBimar() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTblTaerefeService.KasrFromSahmBimarColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KasrFromSahmBimar' in table 'TblTaerefeService' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblTaerefeService.KasrFromSahmBimarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblBimehaRow() As TblBimehaRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TblTaerefeService_TblBimeha")),TblBimehaRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TblTaerefeService_TblBimeha"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblServicesRow() As TblServicesRow
            Get
                Return CType(Me.GetParentRow(Me.Table.ParentRelations("FK_TblTaerefeService_TblServices")),TblServicesRow)
            End Get
            Set
                Me.SetParentRow(value, Me.Table.ParentRelations("FK_TblTaerefeService_TblServices"))
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTarefeNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.TarefeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTarefeNull()
            Me(Me.tableTblTaerefeService.TarefeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTafavotNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.TafavotColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTafavotNull()
            Me(Me.tableTblTaerefeService.TafavotColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarsadInNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.DarsadInColumn)
        End Function
        
    End Class
    
End Class
