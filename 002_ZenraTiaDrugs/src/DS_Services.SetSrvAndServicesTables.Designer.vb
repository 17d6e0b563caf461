Option Strict Off
Option Explicit On

Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblSetSrvDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblSetSrvRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DS_Services = New DS_Services
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TblSetSrvDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class TblServicesDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblServicesRow)
        
        Private columnSrvID As Global.System.Data.DataColumn
        
        Private columnSrvPazCode As Global.System.Data.DataColumn
        
        Private columnSrvName As Global.System.Data.DataColumn
        
        Private columnShortSrvName As Global.System.Data.DataColumn
        
        Private columnBarCode As Global.System.Data.DataColumn
        
        Private columnSectionId As Global.System.Data.DataColumn
        
        Private columnTakhasosID As Global.System.Data.DataColumn
        
        Private columnKarAmali As Global.System.Data.DataColumn
        
        Private columnTarefeUserDef As Global.System.Data.DataColumn
        
        Private columnDarsadMoaref As Global.System.Data.DataColumn
        
        Private columnMojoodiAnbar As Global.System.Data.DataColumn
        
        Private columnCalcType As Global.System.Data.DataColumn
        
        Private columnDandanShow As Global.System.Data.DataColumn
        
        Private columnMasrafiPrice As Global.System.Data.DataColumn
        
        Private columnTimeForDo As Global.System.Data.DataColumn
        
        Private columnImageShow As Global.System.Data.DataColumn
        
        Private columnIsBimeh As Global.System.Data.DataColumn
        
        Private columnSrvColor As Global.System.Data.DataColumn
        
        Private columnIsShiri As Global.System.Data.DataColumn
        
        Private columnDrugCadrShow As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnAcc_ID As Global.System.Data.DataColumn
        
        Private columnPrintShortNameInResult As Global.System.Data.DataColumn
        
        Private columnPartID As Global.System.Data.DataColumn
        
        Private columnUnitId As Global.System.Data.DataColumn
        
        Private columnHaveSubLabs As Global.System.Data.DataColumn
        
        Private columnIsInResult As Global.System.Data.DataColumn
        
        Private columnMinForAll As Global.System.Data.DataColumn
        
        Private columnMaxForAll As Global.System.Data.DataColumn
        
        Private columnMinForMan As Global.System.Data.DataColumn
        
        Private columnMaxForMan As Global.System.Data.DataColumn
        
        Private columnMinForWomens As Global.System.Data.DataColumn
        
        Private columnMaxForWomens As Global.System.Data.DataColumn
        
        Private columnMinForAtfal As Global.System.Data.DataColumn
        
        Private columnMaxForAtfal As Global.System.Data.DataColumn
        
        Private columnMinForNovzad As Global.System.Data.DataColumn
        
        Private columnMaxForNovzad As Global.System.Data.DataColumn
        
        Private columnKitID As Global.System.Data.DataColumn
        
        Private columnDayCountForResult As Global.System.Data.DataColumn
        
        Private columnDefaultResult As Global.System.Data.DataColumn
        
        Private columnApplyPercentHema As Global.System.Data.DataColumn
        
        Private columnIsInMicroscopic As Global.System.Data.DataColumn
        
        Private columnNacionalCode As Global.System.Data.DataColumn
        
        Private columnDrugIsTarkibi As Global.System.Data.DataColumn
        
        Private columnDrugIsHospitaly As Global.System.Data.DataColumn
        
        Private columnDrugUnitShomareshID As Global.System.Data.DataColumn
        
        Private columnDrugTypeCategoryID As Global.System.Data.DataColumn
        
        Private columnResultTxt As Global.System.Data.DataColumn
        
        Private columnAlarmTedad As Global.System.Data.DataColumn
        
        Private columnPercentAddForSale As Global.System.Data.DataColumn
        
        Private columnTazrighKadrShow As Global.System.Data.DataColumn
        
        Private columnHaveFormula As Global.System.Data.DataColumn
        
        Private columnZaribK As Global.System.Data.DataColumn
        
        Private columnIsDentalLabSrv As Global.System.Data.DataColumn
        
        Private columnDrugTypeCategoryID1 As Global.System.Data.DataColumn
        
        Private columnTedadDarkhasti As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblServices"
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
        Public ReadOnly Property SrvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SrvPazCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrvPazCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SrvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShortSrvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShortSrvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BarCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBarCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SectionIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSectionId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TakhasosIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTakhasosID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KarAmaliColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKarAmali
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TarefeUserDefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarefeUserDef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarsadMoarefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarsadMoaref
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MojoodiAnbarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMojoodiAnbar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CalcTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCalcType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DandanShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDandanShow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MasrafiPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMasrafiPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeForDoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeForDo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ImageShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageShow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsBimehColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsBimeh
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SrvColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrvColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsShiriColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsShiri
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugCadrShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugCadrShow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Acc_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcc_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrintShortNameInResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrintShortNameInResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HaveSubLabsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaveSubLabs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsInResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsInResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinForAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinForAll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxForAllColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxForAll
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinForManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinForMan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxForManColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxForMan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinForWomensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinForWomens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxForWomensColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxForWomens
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinForAtfalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinForAtfal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxForAtfalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxForAtfal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MinForNovzadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMinForNovzad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MaxForNovzadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxForNovzad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KitIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKitID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DayCountForResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDayCountForResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefaultResultColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefaultResult
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApplyPercentHemaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplyPercentHema
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsInMicroscopicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsInMicroscopic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NacionalCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNacionalCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugIsTarkibiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugIsTarkibi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugIsHospitalyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugIsHospitaly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugUnitShomareshIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugUnitShomareshID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugTypeCategoryIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugTypeCategoryID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ResultTxtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnResultTxt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AlarmTedadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlarmTedad
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PercentAddForSaleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPercentAddForSale
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TazrighKadrShowColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTazrighKadrShow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HaveFormulaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHaveFormula
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZaribKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaribK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsDentalLabSrvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsDentalLabSrv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DrugTypeCategoryID1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDrugTypeCategoryID1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TedadDarkhastiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTedadDarkhasti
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblServicesRow
            Get
                Return CType(Me.Rows(index),TblServicesRow)
            End Get
        End Property
        
        Public Event TblServicesRowChanging As TblServicesRowChangeEventHandler
        
        Public Event TblServicesRowChanged As TblServicesRowChangeEventHandler
        
        Public Event TblServicesRowDeleting As TblServicesRowChangeEventHandler
        
        Public Event TblServicesRowDeleted As TblServicesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblServicesRow(ByVal row As TblServicesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblServicesRow(ByVal SrvID As Integer, ByVal SrvPazCode As String, ByVal SrvName As String, ByVal ShortSrvName As String, ByVal BarCode As String, ByVal parentTblSectionRowByFK_TblServices_TblSection As TblSectionRow, ByVal TakhasosID As Short, ByVal KarAmali As Boolean, ByVal TarefeUserDef As Boolean, ByVal DarsadMoaref As Single, ByVal MojoodiAnbar As Boolean, ByVal CalcType As Short, ByVal DandanShow As Boolean, ByVal MasrafiPrice As Integer, ByVal TimeForDo As Byte, ByVal ImageShow As Boolean, ByVal IsBimeh As Boolean, ByVal SrvColor As String, ByVal IsShiri As Boolean, ByVal DrugCadrShow As Boolean, ByVal Deleted As Boolean, ByVal Acc_ID As String, ByVal PrintShortNameInResult As Boolean, ByVal PartID As Byte, ByVal UnitId As Short, ByVal HaveSubLabs As Boolean, ByVal IsInResult As Boolean, ByVal MinForAll As Single, ByVal MaxForAll As Single, ByVal MinForMan As Single, ByVal MaxForMan As Single, ByVal MinForWomens As Single, ByVal MaxForWomens As Single, ByVal MinForAtfal As Single, ByVal MaxForAtfal As Single, ByVal MinForNovzad As Single, ByVal MaxForNovzad As Single, ByVal KitID As Short, ByVal DayCountForResult As Byte, ByVal DefaultResult As String, ByVal ApplyPercentHema As Boolean, ByVal IsInMicroscopic As Boolean, ByVal NacionalCode As String, ByVal DrugIsTarkibi As Boolean, ByVal DrugIsHospitaly As Boolean, ByVal DrugUnitShomareshID As Short, ByVal DrugTypeCategoryID As Short, ByVal ResultTxt As String, ByVal AlarmTedad As Short, ByVal PercentAddForSale As Single, ByVal TazrighKadrShow As Boolean, ByVal HaveFormula As Boolean, ByVal ZaribK As Decimal, ByVal IsDentalLabSrv As Boolean, ByVal DrugTypeCategoryID1 As Byte, ByVal TedadDarkhasti As Short) As TblServicesRow
            Dim rowTblServicesRow As TblServicesRow = CType(Me.NewRow,TblServicesRow)
            Dim columnValuesArray() As Object = New Object() {SrvID, SrvPazCode, SrvName, ShortSrvName, BarCode, Nothing, TakhasosID, KarAmali, TarefeUserDef, DarsadMoaref, MojoodiAnbar, CalcType, DandanShow, MasrafiPrice, TimeForDo, ImageShow, IsBimeh, SrvColor, IsShiri, DrugCadrShow, Deleted, Acc_ID, PrintShortNameInResult, PartID, UnitId, HaveSubLabs, IsInResult, MinForAll, MaxForAll, MinForMan, MaxForMan, MinForWomens, MaxForWomens, MinForAtfal, MaxForAtfal, MinForNovzad, MaxForNovzad, KitID, DayCountForResult, DefaultResult, ApplyPercentHema, IsInMicroscopic, NacionalCode, DrugIsTarkibi, DrugIsHospitaly, DrugUnitShomareshID, DrugTypeCategoryID, ResultTxt, AlarmTedad, PercentAddForSale, TazrighKadrShow, HaveFormula, ZaribK, IsDentalLabSrv, DrugTypeCategoryID1, TedadDarkhasti}
            If (Not (parentTblSectionRowByFK_TblServices_TblSection) Is Nothing) Then
                columnValuesArray(5) = parentTblSectionRowByFK_TblServices_TblSection(0)
            End If
            rowTblServicesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblServicesRow)
            Return rowTblServicesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySrvID(ByVal SrvID As Integer) As TblServicesRow
            Return CType(Me.Rows.Find(New Object() {SrvID}),TblServicesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblServicesDataTable = CType(MyBase.Clone,TblServicesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblServicesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSrvID = MyBase.Columns("SrvID")
            Me.columnSrvPazCode = MyBase.Columns("SrvPazCode")
            Me.columnSrvName = MyBase.Columns("SrvName")
            Me.columnShortSrvName = MyBase.Columns("ShortSrvName")
            Me.columnBarCode = MyBase.Columns("BarCode")
            Me.columnSectionId = MyBase.Columns("SectionId")
            Me.columnTakhasosID = MyBase.Columns("TakhasosID")
            Me.columnKarAmali = MyBase.Columns("KarAmali")
            Me.columnTarefeUserDef = MyBase.Columns("TarefeUserDef")
            Me.columnDarsadMoaref = MyBase.Columns("DarsadMoaref")
            Me.columnMojoodiAnbar = MyBase.Columns("MojoodiAnbar")
            Me.columnCalcType = MyBase.Columns("CalcType")
            Me.columnDandanShow = MyBase.Columns("DandanShow")
            Me.columnMasrafiPrice = MyBase.Columns("MasrafiPrice")
            Me.columnTimeForDo = MyBase.Columns("TimeForDo")
            Me.columnImageShow = MyBase.Columns("ImageShow")
            Me.columnIsBimeh = MyBase.Columns("IsBimeh")
            Me.columnSrvColor = MyBase.Columns("SrvColor")
            Me.columnIsShiri = MyBase.Columns("IsShiri")
            Me.columnDrugCadrShow = MyBase.Columns("DrugCadrShow")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnAcc_ID = MyBase.Columns("Acc_ID")
            Me.columnPrintShortNameInResult = MyBase.Columns("PrintShortNameInResult")
            Me.columnPartID = MyBase.Columns("PartID")
            Me.columnUnitId = MyBase.Columns("UnitId")
            Me.columnHaveSubLabs = MyBase.Columns("HaveSubLabs")
            Me.columnIsInResult = MyBase.Columns("IsInResult")
            Me.columnMinForAll = MyBase.Columns("MinForAll")
            Me.columnMaxForAll = MyBase.Columns("MaxForAll")
            Me.columnMinForMan = MyBase.Columns("MinForMan")
            Me.columnMaxForMan = MyBase.Columns("MaxForMan")
            Me.columnMinForWomens = MyBase.Columns("MinForWomens")
            Me.columnMaxForWomens = MyBase.Columns("MaxForWomens")
            Me.columnMinForAtfal = MyBase.Columns("MinForAtfal")
            Me.columnMaxForAtfal = MyBase.Columns("MaxForAtfal")
            Me.columnMinForNovzad = MyBase.Columns("MinForNovzad")
            Me.columnMaxForNovzad = MyBase.Columns("MaxForNovzad")
            Me.columnKitID = MyBase.Columns("KitID")
            Me.columnDayCountForResult = MyBase.Columns("DayCountForResult")
            Me.columnDefaultResult = MyBase.Columns("DefaultResult")
            Me.columnApplyPercentHema = MyBase.Columns("ApplyPercentHema")
            Me.columnIsInMicroscopic = MyBase.Columns("IsInMicroscopic")
            Me.columnNacionalCode = MyBase.Columns("NacionalCode")
            Me.columnDrugIsTarkibi = MyBase.Columns("DrugIsTarkibi")
            Me.columnDrugIsHospitaly = MyBase.Columns("DrugIsHospitaly")
            Me.columnDrugUnitShomareshID = MyBase.Columns("DrugUnitShomareshID")
            Me.columnDrugTypeCategoryID = MyBase.Columns("DrugTypeCategoryID")
            Me.columnResultTxt = MyBase.Columns("ResultTxt")
            Me.columnAlarmTedad = MyBase.Columns("AlarmTedad")
            Me.columnPercentAddForSale = MyBase.Columns("PercentAddForSale")
            Me.columnTazrighKadrShow = MyBase.Columns("TazrighKadrShow")
            Me.columnHaveFormula = MyBase.Columns("HaveFormula")
            Me.columnZaribK = MyBase.Columns("ZaribK")
            Me.columnIsDentalLabSrv = MyBase.Columns("IsDentalLabSrv")
            Me.columnDrugTypeCategoryID1 = MyBase.Columns("DrugTypeCategoryID1")
            Me.columnTedadDarkhasti = MyBase.Columns("TedadDarkhasti")
        End Sub
        
    End Class
    
End Class
