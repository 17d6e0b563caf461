Option Strict Off
Option Explicit On

Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblServicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblServicesRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSrvID = New Global.System.Data.DataColumn("SrvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrvID)
            Me.columnSrvPazCode = New Global.System.Data.DataColumn("SrvPazCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrvPazCode)
            Me.columnSrvName = New Global.System.Data.DataColumn("SrvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrvName)
            Me.columnShortSrvName = New Global.System.Data.DataColumn("ShortSrvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShortSrvName)
            Me.columnBarCode = New Global.System.Data.DataColumn("BarCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBarCode)
            Me.columnSectionId = New Global.System.Data.DataColumn("SectionId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSectionId)
            Me.columnTakhasosID = New Global.System.Data.DataColumn("TakhasosID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTakhasosID)
            Me.columnKarAmali = New Global.System.Data.DataColumn("KarAmali", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKarAmali)
            Me.columnTarefeUserDef = New Global.System.Data.DataColumn("TarefeUserDef", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarefeUserDef)
            Me.columnDarsadMoaref = New Global.System.Data.DataColumn("DarsadMoaref", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarsadMoaref)
            Me.columnMojoodiAnbar = New Global.System.Data.DataColumn("MojoodiAnbar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMojoodiAnbar)
            Me.columnCalcType = New Global.System.Data.DataColumn("CalcType", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCalcType)
            Me.columnDandanShow = New Global.System.Data.DataColumn("DandanShow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDandanShow)
            Me.columnMasrafiPrice = New Global.System.Data.DataColumn("MasrafiPrice", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMasrafiPrice)
            Me.columnTimeForDo = New Global.System.Data.DataColumn("TimeForDo", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeForDo)
            Me.columnImageShow = New Global.System.Data.DataColumn("ImageShow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageShow)
            Me.columnIsBimeh = New Global.System.Data.DataColumn("IsBimeh", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsBimeh)
            Me.columnSrvColor = New Global.System.Data.DataColumn("SrvColor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrvColor)
            Me.columnIsShiri = New Global.System.Data.DataColumn("IsShiri", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsShiri)
            Me.columnDrugCadrShow = New Global.System.Data.DataColumn("DrugCadrShow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugCadrShow)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnAcc_ID = New Global.System.Data.DataColumn("Acc_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcc_ID)
            Me.columnPrintShortNameInResult = New Global.System.Data.DataColumn("PrintShortNameInResult", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrintShortNameInResult)
            Me.columnPartID = New Global.System.Data.DataColumn("PartID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartID)
            Me.columnUnitId = New Global.System.Data.DataColumn("UnitId", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitId)
            Me.columnHaveSubLabs = New Global.System.Data.DataColumn("HaveSubLabs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaveSubLabs)
            Me.columnIsInResult = New Global.System.Data.DataColumn("IsInResult", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInResult)
            Me.columnMinForAll = New Global.System.Data.DataColumn("MinForAll", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinForAll)
            Me.columnMaxForAll = New Global.System.Data.DataColumn("MaxForAll", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxForAll)
            Me.columnMinForMan = New Global.System.Data.DataColumn("MinForMan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinForMan)
            Me.columnMaxForMan = New Global.System.Data.DataColumn("MaxForMan", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxForMan)
            Me.columnMinForWomens = New Global.System.Data.DataColumn("MinForWomens", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinForWomens)
            Me.columnMaxForWomens = New Global.System.Data.DataColumn("MaxForWomens", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxForWomens)
            Me.columnMinForAtfal = New Global.System.Data.DataColumn("MinForAtfal", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinForAtfal)
            Me.columnMaxForAtfal = New Global.System.Data.DataColumn("MaxForAtfal", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxForAtfal)
            Me.columnMinForNovzad = New Global.System.Data.DataColumn("MinForNovzad", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinForNovzad)
            Me.columnMaxForNovzad = New Global.System.Data.DataColumn("MaxForNovzad", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxForNovzad)
            Me.columnKitID = New Global.System.Data.DataColumn("KitID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKitID)
            Me.columnDayCountForResult = New Global.System.Data.DataColumn("DayCountForResult", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDayCountForResult)
            Me.columnDefaultResult = New Global.System.Data.DataColumn("DefaultResult", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDefaultResult)
            Me.columnApplyPercentHema = New Global.System.Data.DataColumn("ApplyPercentHema", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplyPercentHema)
            Me.columnIsInMicroscopic = New Global.System.Data.DataColumn("IsInMicroscopic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsInMicroscopic)
            Me.columnNacionalCode = New Global.System.Data.DataColumn("NacionalCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNacionalCode)
            Me.columnDrugIsTarkibi = New Global.System.Data.DataColumn("DrugIsTarkibi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugIsTarkibi)
            Me.columnDrugIsHospitaly = New Global.System.Data.DataColumn("DrugIsHospitaly", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugIsHospitaly)
            Me.columnDrugUnitShomareshID = New Global.System.Data.DataColumn("DrugUnitShomareshID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugUnitShomareshID)
            Me.columnDrugTypeCategoryID = New Global.System.Data.DataColumn("DrugTypeCategoryID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugTypeCategoryID)
            Me.columnResultTxt = New Global.System.Data.DataColumn("ResultTxt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResultTxt)
            Me.columnAlarmTedad = New Global.System.Data.DataColumn("AlarmTedad", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlarmTedad)
            Me.columnPercentAddForSale = New Global.System.Data.DataColumn("PercentAddForSale", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPercentAddForSale)
            Me.columnTazrighKadrShow = New Global.System.Data.DataColumn("TazrighKadrShow", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTazrighKadrShow)
            Me.columnHaveFormula = New Global.System.Data.DataColumn("HaveFormula", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHaveFormula)
            Me.columnZaribK = New Global.System.Data.DataColumn("ZaribK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaribK)
            Me.columnIsDentalLabSrv = New Global.System.Data.DataColumn("IsDentalLabSrv", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIsDentalLabSrv)
            Me.columnDrugTypeCategoryID1 = New Global.System.Data.DataColumn("DrugTypeCategoryID1", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDrugTypeCategoryID1)
            Me.columnTedadDarkhasti = New Global.System.Data.DataColumn("TedadDarkhasti", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTedadDarkhasti)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSrvID}, true))
            Me.columnSrvID.AllowDBNull = false
            Me.columnSrvID.Unique = true
            Me.columnSrvPazCode.MaxLength = 10
            Me.columnSrvName.MaxLength = 100
            Me.columnShortSrvName.MaxLength = 25
            Me.columnBarCode.MaxLength = 50
            Me.columnSrvColor.MaxLength = 30
            Me.columnAcc_ID.MaxLength = 50
            Me.columnDefaultResult.MaxLength = 50
            Me.columnNacionalCode.MaxLength = 15
            Me.columnResultTxt.MaxLength = 2147483647
            Me.columnDrugTypeCategoryID1.Caption = "DrugTypeCategoryID"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblServicesRow() As TblServicesRow
            Return CType(Me.NewRow,TblServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblServicesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TblServicesRowChanged(Me, New TblServicesRowChangeEvent(CType(e.Row,TblServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TblServicesRowChanging(Me, New TblServicesRowChangeEvent(CType(e.Row,TblServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TblServicesRowDeleted(Me, New TblServicesRowChangeEvent(CType(e.Row,TblServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TblServicesRowDeleting(Me, New TblServicesRowChangeEvent(CType(e.Row,TblServicesRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblServicesRow(ByVal row As TblServicesRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DS_Services = New DS_Services()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TblServicesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TblBimehaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblBimehaRow)
        
        Private columnInsuranceID As Global.System.Data.DataColumn
        
        Private columnInsuraceCompany As Global.System.Data.DataColumn
        
        Private columnInsPercent As Global.System.Data.DataColumn
        
        Private columnInsCode As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblBimeha"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsuranceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsuranceID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsuraceCompanyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsuraceCompany
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsPercentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsPercent
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As TblBimehaRow
            Get
                Return CType(Me.Rows(index),TblBimehaRow)
            End Get
        End Property
        
        Public Event TblBimehaRowChanging As TblBimehaRowChangeEventHandler
        
        Public Event TblBimehaRowChanged As TblBimehaRowChangeEventHandler
        
        Public Event TblBimehaRowDeleting As TblBimehaRowChangeEventHandler
        
        Public Event TblBimehaRowDeleted As TblBimehaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblBimehaRow(ByVal row As TblBimehaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblBimehaRow(ByVal InsuranceID As Short, ByVal InsuraceCompany As String, ByVal InsPercent As Single, ByVal InsCode As String, ByVal Code As Integer, ByVal Deleted As Boolean) As TblBimehaRow
            Dim rowTblBimehaRow As TblBimehaRow = CType(Me.NewRow,TblBimehaRow)
            Dim columnValuesArray() As Object = New Object() {InsuranceID, InsuraceCompany, InsPercent, InsCode, Code, Deleted}
            rowTblBimehaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblBimehaRow)
            Return rowTblBimehaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByInsuranceID(ByVal InsuranceID As Short) As TblBimehaRow
            Return CType(Me.Rows.Find(New Object() {InsuranceID}),TblBimehaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblBimehaDataTable = CType(MyBase.Clone,TblBimehaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblBimehaDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnInsuranceID = MyBase.Columns("InsuranceID")
            Me.columnInsuraceCompany = MyBase.Columns("InsuraceCompany")
            Me.columnInsPercent = MyBase.Columns("InsPercent")
            Me.columnInsCode = MyBase.Columns("InsCode")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnDeleted = MyBase.Columns("Deleted")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnInsuranceID = New Global.System.Data.DataColumn("InsuranceID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsuranceID)
            Me.columnInsuraceCompany = New Global.System.Data.DataColumn("InsuraceCompany", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsuraceCompany)
            Me.columnInsPercent = New Global.System.Data.DataColumn("InsPercent", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsPercent)
            Me.columnInsCode = New Global.System.Data.DataColumn("InsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsCode)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnInsuranceID}, true))
            Me.columnInsuranceID.AllowDBNull = false
            Me.columnInsuranceID.Unique = true
            Me.columnInsuraceCompany.MaxLength = 50
            Me.columnInsCode.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblBimehaRow() As TblBimehaRow
            Return CType(Me.NewRow,TblBimehaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblBimehaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblBimehaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TblBimehaRowChanged(Me, New TblBimehaRowChangeEvent(CType(e.Row,TblBimehaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TblBimehaRowChanging(Me, New TblBimehaRowChangeEvent(CType(e.Row,TblBimehaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TblBimehaRowDeleted(Me, New TblBimehaRowChangeEvent(CType(e.Row,TblBimehaRow), e.Action))
        End Sub
        
    End Class
    
End Class
