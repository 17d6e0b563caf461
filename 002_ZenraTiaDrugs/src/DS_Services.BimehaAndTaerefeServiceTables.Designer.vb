Option Strict Off
Option Explicit On

Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblBimehaDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblBimehaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblBimehaRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblBimehaRowDeleting(Me, New TblBimehaRowChangeEvent(CType(e.Row,TblBimehaRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblBimehaRow(ByVal row As TblBimehaRow)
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
            attribute2.FixedValue = "TblBimehaDataTable"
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
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblTaerefeServiceDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblTaerefeServiceRow)
        
        Private columnSrvID As Global.System.Data.DataColumn
        
        Private columnInsID As Global.System.Data.DataColumn
        
        Private columnInsTypeId As Global.System.Data.DataColumn
        
        Private columnTarefe As Global.System.Data.DataColumn
        
        Private columnTafavot As Global.System.Data.DataColumn
        
        Private columnDarsadIn As Global.System.Data.DataColumn
        
        Private columnDarsadBime As Global.System.Data.DataColumn
        
        Private columnZaribK As Global.System.Data.DataColumn
        
        Private columnInsCode As Global.System.Data.DataColumn
        
        Private columnSrvType As Global.System.Data.DataColumn
        
        Private columnD_EzafeBime As Global.System.Data.DataColumn
        
        Private columnEzafeTarefeSrvHamrah As Global.System.Data.DataColumn
        
        Private columnCommentsForBime As Global.System.Data.DataColumn
        
        Private columnMavadPrice As Global.System.Data.DataColumn
        
        Private columnMavadPriceApplyMohasebat As Global.System.Data.DataColumn
        
        Private columnMavadZaribK As Global.System.Data.DataColumn
        
        Private columnMavadApplyZaribK As Global.System.Data.DataColumn
        
        Private columnSaghfCount As Global.System.Data.DataColumn
        
        Private columnChangeDate As Global.System.Data.DataColumn
        
        Private columnZaribKHerfeii As Global.System.Data.DataColumn
        
        Private columnKasrFromSahmBimar As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblTaerefeService"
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
        Public ReadOnly Property InsIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsTypeIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsTypeId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TarefeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTarefe
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TafavotColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTafavot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarsadInColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarsadIn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarsadBimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarsadBime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZaribKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaribK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InsCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInsCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SrvTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSrvType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property D_EzafeBimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnD_EzafeBime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EzafeTarefeSrvHamrahColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEzafeTarefeSrvHamrah
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommentsForBimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommentsForBime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MavadPriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMavadPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MavadPriceApplyMohasebatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMavadPriceApplyMohasebat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MavadZaribKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMavadZaribK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MavadApplyZaribKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMavadApplyZaribK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SaghfCountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSaghfCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChangeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChangeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZaribKHerfeiiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZaribKHerfeii
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KasrFromSahmBimarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKasrFromSahmBimar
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblTaerefeServiceRow
            Get
                Return CType(Me.Rows(index),TblTaerefeServiceRow)
            End Get
        End Property
        
        Public Event TblTaerefeServiceRowChanging As TblTaerefeServiceRowChangeEventHandler
        
        Public Event TblTaerefeServiceRowChanged As TblTaerefeServiceRowChangeEventHandler
        
        Public Event TblTaerefeServiceRowDeleting As TblTaerefeServiceRowChangeEventHandler
        
        Public Event TblTaerefeServiceRowDeleted As TblTaerefeServiceRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblTaerefeServiceRow(ByVal row As TblTaerefeServiceRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblTaerefeServiceRow(ByVal parentTblServicesRowByFK_TblTaerefeService_TblServices As TblServicesRow, ByVal parentTblBimehaRowByFK_TblTaerefeService_TblBimeha As TblBimehaRow, ByVal InsTypeId As Byte, ByVal Tarefe As Decimal, ByVal Tafavot As Decimal, ByVal DarsadIn As Decimal, ByVal DarsadBime As Single, ByVal ZaribK As Decimal, ByVal InsCode As String, ByVal SrvType As String, ByVal D_EzafeBime As Decimal, ByVal EzafeTarefeSrvHamrah As Decimal, ByVal CommentsForBime As String, ByVal MavadPrice As Decimal, ByVal MavadPriceApplyMohasebat As Decimal, ByVal MavadZaribK As Decimal, ByVal MavadApplyZaribK As Decimal, ByVal SaghfCount As Byte, ByVal ChangeDate As String, ByVal ZaribKHerfeii As Decimal, ByVal KasrFromSahmBimar As Decimal) As TblTaerefeServiceRow
            Dim rowTblTaerefeServiceRow As TblTaerefeServiceRow = CType(Me.NewRow,TblTaerefeServiceRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Nothing, InsTypeId, Tarefe, Tafavot, DarsadIn, DarsadBime, ZaribK, InsCode, SrvType, D_EzafeBime, EzafeTarefeSrvHamrah, CommentsForBime, MavadPrice, MavadPriceApplyMohasebat, MavadZaribK, MavadApplyZaribK, SaghfCount, ChangeDate, ZaribKHerfeii, KasrFromSahmBimar}
            If (Not (parentTblServicesRowByFK_TblTaerefeService_TblServices) Is Nothing) Then
                columnValuesArray(0) = parentTblServicesRowByFK_TblTaerefeService_TblServices(0)
            End If
            If (Not (parentTblBimehaRowByFK_TblTaerefeService_TblBimeha) Is Nothing) Then
                columnValuesArray(1) = parentTblBimehaRowByFK_TblTaerefeService_TblBimeha(0)
            End If
            rowTblTaerefeServiceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblTaerefeServiceRow)
            Return rowTblTaerefeServiceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySrvIDInsIDInsTypeId(ByVal SrvID As Integer, ByVal InsID As Short, ByVal InsTypeId As Byte) As TblTaerefeServiceRow
            Return CType(Me.Rows.Find(New Object() {SrvID, InsID, InsTypeId}),TblTaerefeServiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblTaerefeServiceDataTable = CType(MyBase.Clone,TblTaerefeServiceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblTaerefeServiceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSrvID = MyBase.Columns("SrvID")
            Me.columnInsID = MyBase.Columns("InsID")
            Me.columnInsTypeId = MyBase.Columns("InsTypeId")
            Me.columnTarefe = MyBase.Columns("Tarefe")
            Me.columnTafavot = MyBase.Columns("Tafavot")
            Me.columnDarsadIn = MyBase.Columns("DarsadIn")
            Me.columnDarsadBime = MyBase.Columns("DarsadBime")
            Me.columnZaribK = MyBase.Columns("ZaribK")
            Me.columnInsCode = MyBase.Columns("InsCode")
            Me.columnSrvType = MyBase.Columns("SrvType")
            Me.columnD_EzafeBime = MyBase.Columns("D_EzafeBime")
            Me.columnEzafeTarefeSrvHamrah = MyBase.Columns("EzafeTarefeSrvHamrah")
            Me.columnCommentsForBime = MyBase.Columns("CommentsForBime")
            Me.columnMavadPrice = MyBase.Columns("MavadPrice")
            Me.columnMavadPriceApplyMohasebat = MyBase.Columns("MavadPriceApplyMohasebat")
            Me.columnMavadZaribK = MyBase.Columns("MavadZaribK")
            Me.columnMavadApplyZaribK = MyBase.Columns("MavadApplyZaribK")
            Me.columnSaghfCount = MyBase.Columns("SaghfCount")
            Me.columnChangeDate = MyBase.Columns("ChangeDate")
            Me.columnZaribKHerfeii = MyBase.Columns("ZaribKHerfeii")
            Me.columnKasrFromSahmBimar = MyBase.Columns("KasrFromSahmBimar")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSrvID = New Global.System.Data.DataColumn("SrvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrvID)
            Me.columnInsID = New Global.System.Data.DataColumn("InsID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsID)
            Me.columnInsTypeId = New Global.System.Data.DataColumn("InsTypeId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsTypeId)
            Me.columnTarefe = New Global.System.Data.DataColumn("Tarefe", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTarefe)
            Me.columnTafavot = New Global.System.Data.DataColumn("Tafavot", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTafavot)
            Me.columnDarsadIn = New Global.System.Data.DataColumn("DarsadIn", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarsadIn)
            Me.columnDarsadBime = New Global.System.Data.DataColumn("DarsadBime", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarsadBime)
            Me.columnZaribK = New Global.System.Data.DataColumn("ZaribK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaribK)
            Me.columnInsCode = New Global.System.Data.DataColumn("InsCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInsCode)
            Me.columnSrvType = New Global.System.Data.DataColumn("SrvType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSrvType)
            Me.columnD_EzafeBime = New Global.System.Data.DataColumn("D_EzafeBime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnD_EzafeBime)
            Me.columnEzafeTarefeSrvHamrah = New Global.System.Data.DataColumn("EzafeTarefeSrvHamrah", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEzafeTarefeSrvHamrah)
            Me.columnCommentsForBime = New Global.System.Data.DataColumn("CommentsForBime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommentsForBime)
            Me.columnMavadPrice = New Global.System.Data.DataColumn("MavadPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMavadPrice)
            Me.columnMavadPriceApplyMohasebat = New Global.System.Data.DataColumn("MavadPriceApplyMohasebat", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMavadPriceApplyMohasebat)
            Me.columnMavadZaribK = New Global.System.Data.DataColumn("MavadZaribK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMavadZaribK)
            Me.columnMavadApplyZaribK = New Global.System.Data.DataColumn("MavadApplyZaribK", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMavadApplyZaribK)
            Me.columnSaghfCount = New Global.System.Data.DataColumn("SaghfCount", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaghfCount)
            Me.columnChangeDate = New Global.System.Data.DataColumn("ChangeDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChangeDate)
            Me.columnZaribKHerfeii = New Global.System.Data.DataColumn("ZaribKHerfeii", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZaribKHerfeii)
            Me.columnKasrFromSahmBimar = New Global.System.Data.DataColumn("KasrFromSahmBimar", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKasrFromSahmBimar)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSrvID, Me.columnInsID, Me.columnInsTypeId}, true))
            Me.columnSrvID.AllowDBNull = false
            Me.columnInsID.AllowDBNull = false
            Me.columnInsTypeId.AllowDBNull = false
            Me.columnInsCode.MaxLength = 10
            Me.columnSrvType.MaxLength = 10
            Me.columnCommentsForBime.MaxLength = 2147483647
            Me.columnChangeDate.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblTaerefeServiceRow() As TblTaerefeServiceRow
            Return CType(Me.NewRow,TblTaerefeServiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblTaerefeServiceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblTaerefeServiceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblTaerefeServiceRowChangedEvent) Is Nothing) Then
                RaiseEvent TblTaerefeServiceRowChanged(Me, New TblTaerefeServiceRowChangeEvent(CType(e.Row,TblTaerefeServiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblTaerefeServiceRowChangingEvent) Is Nothing) Then
                RaiseEvent TblTaerefeServiceRowChanging(Me, New TblTaerefeServiceRowChangeEvent(CType(e.Row,TblTaerefeServiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblTaerefeServiceRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblTaerefeServiceRowDeleted(Me, New TblTaerefeServiceRowChangeEvent(CType(e.Row,TblTaerefeServiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblTaerefeServiceRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblTaerefeServiceRowDeleting(Me, New TblTaerefeServiceRowChangeEvent(CType(e.Row,TblTaerefeServiceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblTaerefeServiceRow(ByVal row As TblTaerefeServiceRow)
            Me.Rows.Remove(row)
        End Sub
    End Class
    
End Class
