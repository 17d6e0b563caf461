Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblSectionDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblSectionRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblSectionRow( _
                    ByVal SecId As Byte,  _
                    ByVal SecName As String,  _
                    ByVal DoctorView As Boolean,  _
                    ByVal DescView As Boolean,  _
                    ByVal SetTypeCodeBime As String,  _
                    ByVal DastyarView As Boolean,  _
                    ByVal AnbarSec As Boolean,  _
                    ByVal FillDrugCombo As Boolean,  _
                    ByVal Deleted As Boolean,  _
                    ByVal Ejbar_Doctors As Boolean,  _
                    ByVal Ejbar_Dastyar As Boolean,  _
                    ByVal DarmangahOmoomi As Boolean,  _
                    ByVal DarmangahDental As Boolean,  _
                    ByVal DarmangahPhisio As Boolean,  _
                    ByVal DarmangahRadio As Boolean,  _
                    ByVal DarmangahDrug As Boolean,  _
                    ByVal DarmangahSurgery As Boolean,  _
                    ByVal ForGlobal As Boolean,  _
                    ByVal ForHoteling As Boolean,  _
                    ByVal ForDrugs As Boolean,  _
                    ByVal ForMasrafi As Boolean,  _
                    ByVal ForParaClinic As Boolean,  _
                    ByVal ForKhadamat As Boolean,  _
                    ByVal ForBihooshi As Boolean,  _
                    ByVal ForSurgeryOperation As Boolean,  _
                    ByVal StSrvID As Integer,  _
                    ByVal EndSrvID As Integer) As TblSectionRow
            Dim rowTblSectionRow As TblSectionRow = CType(Me.NewRow,TblSectionRow)
            Dim columnValuesArray() As Object = New Object() {SecId, SecName, DoctorView, DescView, SetTypeCodeBime, DastyarView, AnbarSec, FillDrugCombo, Deleted, Ejbar_Doctors, Ejbar_Dastyar, DarmangahOmoomi, DarmangahDental, DarmangahPhisio, DarmangahRadio, DarmangahDrug, DarmangahSurgery, ForGlobal, ForHoteling, ForDrugs, ForMasrafi, ForParaClinic, ForKhadamat, ForBihooshi, ForSurgeryOperation, StSrvID, EndSrvID}
            rowTblSectionRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblSectionRow)
            Return rowTblSectionRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySecId(ByVal SecId As Byte) As TblSectionRow
            Return CType(Me.Rows.Find(New Object() {SecId}),TblSectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblSectionDataTable = CType(MyBase.Clone,TblSectionDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblSectionDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSecId = MyBase.Columns("SecId")
            Me.columnSecName = MyBase.Columns("SecName")
            Me.columnDoctorView = MyBase.Columns("DoctorView")
            Me.columnDescView = MyBase.Columns("DescView")
            Me.columnSetTypeCodeBime = MyBase.Columns("SetTypeCodeBime")
            Me.columnDastyarView = MyBase.Columns("DastyarView")
            Me.columnAnbarSec = MyBase.Columns("AnbarSec")
            Me.columnFillDrugCombo = MyBase.Columns("FillDrugCombo")
            Me.columnDeleted = MyBase.Columns("Deleted")
            Me.columnEjbar_Doctors = MyBase.Columns("Ejbar_Doctors")
            Me.columnEjbar_Dastyar = MyBase.Columns("Ejbar_Dastyar")
            Me.columnDarmangahOmoomi = MyBase.Columns("DarmangahOmoomi")
            Me.columnDarmangahDental = MyBase.Columns("DarmangahDental")
            Me.columnDarmangahPhisio = MyBase.Columns("DarmangahPhisio")
            Me.columnDarmangahRadio = MyBase.Columns("DarmangahRadio")
            Me.columnDarmangahDrug = MyBase.Columns("DarmangahDrug")
            Me.columnDarmangahSurgery = MyBase.Columns("DarmangahSurgery")
            Me.columnForGlobal = MyBase.Columns("ForGlobal")
            Me.columnForHoteling = MyBase.Columns("ForHoteling")
            Me.columnForDrugs = MyBase.Columns("ForDrugs")
            Me.columnForMasrafi = MyBase.Columns("ForMasrafi")
            Me.columnForParaClinic = MyBase.Columns("ForParaClinic")
            Me.columnForKhadamat = MyBase.Columns("ForKhadamat")
            Me.columnForBihooshi = MyBase.Columns("ForBihooshi")
            Me.columnForSurgeryOperation = MyBase.Columns("ForSurgeryOperation")
            Me.columnStSrvID = MyBase.Columns("StSrvID")
            Me.columnEndSrvID = MyBase.Columns("EndSrvID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSecId = New Global.System.Data.DataColumn("SecId", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecId)
            Me.columnSecName = New Global.System.Data.DataColumn("SecName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSecName)
            Me.columnDoctorView = New Global.System.Data.DataColumn("DoctorView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoctorView)
            Me.columnDescView = New Global.System.Data.DataColumn("DescView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescView)
            Me.columnSetTypeCodeBime = New Global.System.Data.DataColumn("SetTypeCodeBime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetTypeCodeBime)
            Me.columnDastyarView = New Global.System.Data.DataColumn("DastyarView", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDastyarView)
            Me.columnAnbarSec = New Global.System.Data.DataColumn("AnbarSec", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAnbarSec)
            Me.columnFillDrugCombo = New Global.System.Data.DataColumn("FillDrugCombo", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFillDrugCombo)
            Me.columnDeleted = New Global.System.Data.DataColumn("Deleted", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeleted)
            Me.columnEjbar_Doctors = New Global.System.Data.DataColumn("Ejbar_Doctors", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjbar_Doctors)
            Me.columnEjbar_Dastyar = New Global.System.Data.DataColumn("Ejbar_Dastyar", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEjbar_Dastyar)
            Me.columnDarmangahOmoomi = New Global.System.Data.DataColumn("DarmangahOmoomi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarmangahOmoomi)
            Me.columnDarmangahDental = New Global.System.Data.DataColumn("DarmangahDental", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarmangahDental)
            Me.columnDarmangahPhisio = New Global.System.Data.DataColumn("DarmangahPhisio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarmangahPhisio)
            Me.columnDarmangahRadio = New Global.System.Data.DataColumn("DarmangahRadio", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarmangahRadio)
            Me.columnDarmangahDrug = New Global.System.Data.DataColumn("DarmangahDrug", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarmangahDrug)
            Me.columnDarmangahSurgery = New Global.System.Data.DataColumn("DarmangahSurgery", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDarmangahSurgery)
            Me.columnForGlobal = New Global.System.Data.DataColumn("ForGlobal", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForGlobal)
            Me.columnForHoteling = New Global.System.Data.DataColumn("ForHoteling", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForHoteling)
            Me.columnForDrugs = New Global.System.Data.DataColumn("ForDrugs", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForDrugs)
            Me.columnForMasrafi = New Global.System.Data.DataColumn("ForMasrafi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForMasrafi)
            Me.columnForParaClinic = New Global.System.Data.DataColumn("ForParaClinic", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForParaClinic)
            Me.columnForKhadamat = New Global.System.Data.DataColumn("ForKhadamat", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForKhadamat)
            Me.columnForBihooshi = New Global.System.Data.DataColumn("ForBihooshi", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForBihooshi)
            Me.columnForSurgeryOperation = New Global.System.Data.DataColumn("ForSurgeryOperation", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForSurgeryOperation)
            Me.columnStSrvID = New Global.System.Data.DataColumn("StSrvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStSrvID)
            Me.columnEndSrvID = New Global.System.Data.DataColumn("EndSrvID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndSrvID)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSecId}, true))
            Me.columnSecId.AllowDBNull = false
            Me.columnSecId.Unique = true
            Me.columnSecName.MaxLength = 40
            Me.columnSetTypeCodeBime.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblSectionRow() As TblSectionRow
            Return CType(Me.NewRow,TblSectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblSectionRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblSectionRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblSectionRowChangedEvent) Is Nothing) Then
                RaiseEvent TblSectionRowChanged(Me, New TblSectionRowChangeEvent(CType(e.Row,TblSectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblSectionRowChangingEvent) Is Nothing) Then
                RaiseEvent TblSectionRowChanging(Me, New TblSectionRowChangeEvent(CType(e.Row,TblSectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblSectionRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblSectionRowDeleted(Me, New TblSectionRowChangeEvent(CType(e.Row,TblSectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblSectionRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblSectionRowDeleting(Me, New TblSectionRowChangeEvent(CType(e.Row,TblSectionRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblSectionRow(ByVal row As TblSectionRow)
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
            attribute2.FixedValue = "TblSectionDataTable"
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TblSetSrvDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblSetSrvRow)
        
        Private columnSetSrvID As Global.System.Data.DataColumn
        
        Private columnSetSrvName As Global.System.Data.DataColumn
        
        Private columnSetType As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblSetSrv"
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
        Public ReadOnly Property SetSrvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetSrvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetSrvNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetSrvName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetType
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblSetSrvRow
            Get
                Return CType(Me.Rows(index),TblSetSrvRow)
            End Get
        End Property
        
        Public Event TblSetSrvRowChanging As TblSetSrvRowChangeEventHandler
        
        Public Event TblSetSrvRowChanged As TblSetSrvRowChangeEventHandler
        
        Public Event TblSetSrvRowDeleting As TblSetSrvRowChangeEventHandler
        
        Public Event TblSetSrvRowDeleted As TblSetSrvRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblSetSrvRow(ByVal row As TblSetSrvRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTblSetSrvRow(ByVal SetSrvID As Byte, ByVal SetSrvName As String, ByVal SetType As Byte) As TblSetSrvRow
            Dim rowTblSetSrvRow As TblSetSrvRow = CType(Me.NewRow,TblSetSrvRow)
            Dim columnValuesArray() As Object = New Object() {SetSrvID, SetSrvName, SetType}
            rowTblSetSrvRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblSetSrvRow)
            Return rowTblSetSrvRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySetSrvID(ByVal SetSrvID As Byte) As TblSetSrvRow
            Return CType(Me.Rows.Find(New Object() {SetSrvID}),TblSetSrvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblSetSrvDataTable = CType(MyBase.Clone,TblSetSrvDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblSetSrvDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSetSrvID = MyBase.Columns("SetSrvID")
            Me.columnSetSrvName = MyBase.Columns("SetSrvName")
            Me.columnSetType = MyBase.Columns("SetType")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSetSrvID = New Global.System.Data.DataColumn("SetSrvID", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetSrvID)
            Me.columnSetSrvName = New Global.System.Data.DataColumn("SetSrvName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetSrvName)
            Me.columnSetType = New Global.System.Data.DataColumn("SetType", GetType(Byte), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSetType)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSetSrvID}, true))
            Me.columnSetSrvID.AllowDBNull = false
            Me.columnSetSrvID.Unique = true
            Me.columnSetSrvName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTblSetSrvRow() As TblSetSrvRow
            Return CType(Me.NewRow,TblSetSrvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblSetSrvRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblSetSrvRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblSetSrvRowChangedEvent) Is Nothing) Then
                RaiseEvent TblSetSrvRowChanged(Me, New TblSetSrvRowChangeEvent(CType(e.Row,TblSetSrvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblSetSrvRowChangingEvent) Is Nothing) Then
                RaiseEvent TblSetSrvRowChanging(Me, New TblSetSrvRowChangeEvent(CType(e.Row,TblSetSrvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblSetSrvRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblSetSrvRowDeleted(Me, New TblSetSrvRowChangeEvent(CType(e.Row,TblSetSrvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblSetSrvRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblSetSrvRowDeleting(Me, New TblSetSrvRowChangeEvent(CType(e.Row,TblSetSrvRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTblSetSrvRow(ByVal row As TblSetSrvRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
