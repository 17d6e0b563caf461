Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DS_Services"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Private tableTblSection As TblSectionDataTable
    
    Private tableTblSetSrv As TblSetSrvDataTable
    
    Private tableTblServices As TblServicesDataTable
    
    Private tableTblBimeha As TblBimehaDataTable
    
    Private tableTblTaerefeService As TblTaerefeServiceDataTable
    
    Private relationFK_TblServices_TblSection As Global.System.Data.DataRelation
    
    Private relationFK_TblTaerefeService_TblBimeha As Global.System.Data.DataRelation
    
    Private relationFK_TblTaerefeService_TblServices As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TblSection")) Is Nothing) Then
                MyBase.Tables.Add(New TblSectionDataTable(ds.Tables("TblSection")))
            End If
            If (Not (ds.Tables("TblSetSrv")) Is Nothing) Then
                MyBase.Tables.Add(New TblSetSrvDataTable(ds.Tables("TblSetSrv")))
            End If
            If (Not (ds.Tables("TblServices")) Is Nothing) Then
                MyBase.Tables.Add(New TblServicesDataTable(ds.Tables("TblServices")))
            End If
            If (Not (ds.Tables("TblBimeha")) Is Nothing) Then
                MyBase.Tables.Add(New TblBimehaDataTable(ds.Tables("TblBimeha")))
            End If
            If (Not (ds.Tables("TblTaerefeService")) Is Nothing) Then
                MyBase.Tables.Add(New TblTaerefeServiceDataTable(ds.Tables("TblTaerefeService")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblSection() As TblSectionDataTable
        Get
            Return Me.tableTblSection
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblSetSrv() As TblSetSrvDataTable
        Get
            Return Me.tableTblSetSrv
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblServices() As TblServicesDataTable
        Get
            Return Me.tableTblServices
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBimeha() As TblBimehaDataTable
        Get
            Return Me.tableTblBimeha
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblTaerefeService() As TblTaerefeServiceDataTable
        Get
            Return Me.tableTblTaerefeService
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DS_Services = CType(MyBase.Clone,DS_Services)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TblSection")) Is Nothing) Then
                MyBase.Tables.Add(New TblSectionDataTable(ds.Tables("TblSection")))
            End If
            If (Not (ds.Tables("TblSetSrv")) Is Nothing) Then
                MyBase.Tables.Add(New TblSetSrvDataTable(ds.Tables("TblSetSrv")))
            End If
            If (Not (ds.Tables("TblServices")) Is Nothing) Then
                MyBase.Tables.Add(New TblServicesDataTable(ds.Tables("TblServices")))
            End If
            If (Not (ds.Tables("TblBimeha")) Is Nothing) Then
                MyBase.Tables.Add(New TblBimehaDataTable(ds.Tables("TblBimeha")))
            End If
            If (Not (ds.Tables("TblTaerefeService")) Is Nothing) Then
                MyBase.Tables.Add(New TblTaerefeServiceDataTable(ds.Tables("TblTaerefeService")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTblSection = CType(MyBase.Tables("TblSection"),TblSectionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblSection) Is Nothing) Then
                Me.tableTblSection.InitVars
            End If
        End If
        Me.tableTblSetSrv = CType(MyBase.Tables("TblSetSrv"),TblSetSrvDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblSetSrv) Is Nothing) Then
                Me.tableTblSetSrv.InitVars
            End If
        End If
        Me.tableTblServices = CType(MyBase.Tables("TblServices"),TblServicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblServices) Is Nothing) Then
                Me.tableTblServices.InitVars
            End If
        End If
        Me.tableTblBimeha = CType(MyBase.Tables("TblBimeha"),TblBimehaDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBimeha) Is Nothing) Then
                Me.tableTblBimeha.InitVars
            End If
        End If
        Me.tableTblTaerefeService = CType(MyBase.Tables("TblTaerefeService"),TblTaerefeServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblTaerefeService) Is Nothing) Then
                Me.tableTblTaerefeService.InitVars
            End If
        End If
        Me.relationFK_TblServices_TblSection = Me.Relations("FK_TblServices_TblSection")
        Me.relationFK_TblTaerefeService_TblBimeha = Me.Relations("FK_TblTaerefeService_TblBimeha")
        Me.relationFK_TblTaerefeService_TblServices = Me.Relations("FK_TblTaerefeService_TblServices")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DS_Services"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DS_Services.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTblSection = New TblSectionDataTable()
        MyBase.Tables.Add(Me.tableTblSection)
        Me.tableTblSetSrv = New TblSetSrvDataTable()
        MyBase.Tables.Add(Me.tableTblSetSrv)
        Me.tableTblServices = New TblServicesDataTable()
        MyBase.Tables.Add(Me.tableTblServices)
        Me.tableTblBimeha = New TblBimehaDataTable()
        MyBase.Tables.Add(Me.tableTblBimeha)
        Me.tableTblTaerefeService = New TblTaerefeServiceDataTable()
        MyBase.Tables.Add(Me.tableTblTaerefeService)
        Me.relationFK_TblServices_TblSection = New Global.System.Data.DataRelation("FK_TblServices_TblSection", New Global.System.Data.DataColumn() {Me.tableTblSection.SecIdColumn}, New Global.System.Data.DataColumn() {Me.tableTblServices.SectionIdColumn}, false)
        Me.Relations.Add(Me.relationFK_TblServices_TblSection)
        Me.relationFK_TblTaerefeService_TblBimeha = New Global.System.Data.DataRelation("FK_TblTaerefeService_TblBimeha", New Global.System.Data.DataColumn() {Me.tableTblBimeha.InsuranceIDColumn}, New Global.System.Data.DataColumn() {Me.tableTblTaerefeService.InsIDColumn}, false)
        Me.Relations.Add(Me.relationFK_TblTaerefeService_TblBimeha)
        Me.relationFK_TblTaerefeService_TblServices = New Global.System.Data.DataRelation("FK_TblTaerefeService_TblServices", New Global.System.Data.DataColumn() {Me.tableTblServices.SrvIDColumn}, New Global.System.Data.DataColumn() {Me.tableTblTaerefeService.SrvIDColumn}, false)
        Me.Relations.Add(Me.relationFK_TblTaerefeService_TblServices)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblSection() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblSetSrv() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblServices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblBimeha() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTblTaerefeService() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DS_Services = New DS_Services()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblSectionDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblSectionRow)
        
        Private columnSecId As Global.System.Data.DataColumn
        
        Private columnSecName As Global.System.Data.DataColumn
        
        Private columnDoctorView As Global.System.Data.DataColumn
        
        Private columnDescView As Global.System.Data.DataColumn
        
        Private columnSetTypeCodeBime As Global.System.Data.DataColumn
        
        Private columnDastyarView As Global.System.Data.DataColumn
        
        Private columnAnbarSec As Global.System.Data.DataColumn
        
        Private columnFillDrugCombo As Global.System.Data.DataColumn
        
        Private columnDeleted As Global.System.Data.DataColumn
        
        Private columnEjbar_Doctors As Global.System.Data.DataColumn
        
        Private columnEjbar_Dastyar As Global.System.Data.DataColumn
        
        Private columnDarmangahOmoomi As Global.System.Data.DataColumn
        
        Private columnDarmangahDental As Global.System.Data.DataColumn
        
        Private columnDarmangahPhisio As Global.System.Data.DataColumn
        
        Private columnDarmangahRadio As Global.System.Data.DataColumn
        
        Private columnDarmangahDrug As Global.System.Data.DataColumn
        
        Private columnDarmangahSurgery As Global.System.Data.DataColumn
        
        Private columnForGlobal As Global.System.Data.DataColumn
        
        Private columnForHoteling As Global.System.Data.DataColumn
        
        Private columnForDrugs As Global.System.Data.DataColumn
        
        Private columnForMasrafi As Global.System.Data.DataColumn
        
        Private columnForParaClinic As Global.System.Data.DataColumn
        
        Private columnForKhadamat As Global.System.Data.DataColumn
        
        Private columnForBihooshi As Global.System.Data.DataColumn
        
        Private columnForSurgeryOperation As Global.System.Data.DataColumn
        
        Private columnStSrvID As Global.System.Data.DataColumn
        
        Private columnEndSrvID As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblSection"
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
        Public ReadOnly Property SecIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SecNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSecName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DoctorViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoctorView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DescViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SetTypeCodeBimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSetTypeCodeBime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DastyarViewColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDastyarView
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AnbarSecColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAnbarSec
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FillDrugComboColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFillDrugCombo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeletedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeleted
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ejbar_DoctorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEjbar_Doctors
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ejbar_DastyarColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEjbar_Dastyar
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarmangahOmoomiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarmangahOmoomi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarmangahDentalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarmangahDental
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarmangahPhisioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarmangahPhisio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarmangahRadioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarmangahRadio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarmangahDrugColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarmangahDrug
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DarmangahSurgeryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDarmangahSurgery
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForGlobalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForGlobal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForHotelingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForHoteling
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForDrugsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForDrugs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForMasrafiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForMasrafi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForParaClinicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForParaClinic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForKhadamatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForKhadamat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForBihooshiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForBihooshi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForSurgeryOperationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForSurgeryOperation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StSrvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStSrvID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndSrvIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndSrvID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblSectionRow
            Get
                Return CType(Me.Rows(index),TblSectionRow)
            End Get
        End Property
        
        Public Event TblSectionRowChanging As TblSectionRowChangeEventHandler
        
        Public Event TblSectionRowChanged As TblSectionRowChangeEventHandler
        
        Public Event TblSectionRowDeleting As TblSectionRowChangeEventHandler
        
        Public Event TblSectionRowDeleted As TblSectionRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTblSectionRow(ByVal row As TblSectionRow)
            Me.Rows.Add(row)
        End Sub
        
    End Class
    
End Class
