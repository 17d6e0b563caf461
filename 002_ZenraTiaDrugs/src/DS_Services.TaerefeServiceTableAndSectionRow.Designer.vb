Option Strict Off
Option Explicit On

Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    Partial Public Class TblTaerefeServiceDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblTaerefeServiceRow)
        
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
            attribute2.FixedValue = "TblTaerefeServiceDataTable"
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
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TblSectionRow
        Inherits Global.System.Data.DataRow
        
        Private tableTblSection As TblSectionDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTblSection = CType(Me.Table,TblSectionDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecId() As Byte
            Get
                Return CType(Me(Me.tableTblSection.SecIdColumn),Byte)
            End Get
            Set
                Me(Me.tableTblSection.SecIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SecName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.SecNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SecName' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.SecNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DoctorView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DoctorViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DoctorView' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DoctorViewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DescView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DescViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DescView' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DescViewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SetTypeCodeBime() As String
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.SetTypeCodeBimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SetTypeCodeBime' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.SetTypeCodeBimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DastyarView() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DastyarViewColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DastyarView' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DastyarViewColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AnbarSec() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.AnbarSecColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnbarSec' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.AnbarSecColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FillDrugCombo() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.FillDrugComboColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FillDrugCombo' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.FillDrugComboColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deleted() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DeletedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deleted' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DeletedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ejbar_Doctors() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.Ejbar_DoctorsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ejbar_Doctors' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.Ejbar_DoctorsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ejbar_Dastyar() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.Ejbar_DastyarColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ejbar_Dastyar' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.Ejbar_DastyarColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarmangahOmoomi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DarmangahOmoomiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarmangahOmoomi' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DarmangahOmoomiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarmangahDental() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DarmangahDentalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarmangahDental' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DarmangahDentalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarmangahPhisio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DarmangahPhisioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarmangahPhisio' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DarmangahPhisioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarmangahRadio() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DarmangahRadioColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarmangahRadio' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DarmangahRadioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarmangahDrug() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DarmangahDrugColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarmangahDrug' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DarmangahDrugColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DarmangahSurgery() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.DarmangahSurgeryColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DarmangahSurgery' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.DarmangahSurgeryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForGlobal() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForGlobalColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForGlobal' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForGlobalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForHoteling() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForHotelingColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForHoteling' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForHotelingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForDrugs() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForDrugsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForDrugs' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForDrugsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForMasrafi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForMasrafiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForMasrafi' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForMasrafiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForParaClinic() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForParaClinicColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForParaClinic' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForParaClinicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForKhadamat() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForKhadamatColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForKhadamat' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForKhadamatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForBihooshi() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForBihooshiColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForBihooshi' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForBihooshiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForSurgeryOperation() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.ForSurgeryOperationColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ForSurgeryOperation' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.ForSurgeryOperationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StSrvID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.StSrvIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StSrvID' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.StSrvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndSrvID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTblSection.EndSrvIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndSrvID' in table 'TblSection' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTblSection.EndSrvIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSecNameNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.SecNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSecNameNull()
            Me(Me.tableTblSection.SecNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDoctorViewNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DoctorViewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDoctorViewNull()
            Me(Me.tableTblSection.DoctorViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescViewNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DescViewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescViewNull()
            Me(Me.tableTblSection.DescViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSetTypeCodeBimeNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.SetTypeCodeBimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSetTypeCodeBimeNull()
            Me(Me.tableTblSection.SetTypeCodeBimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDastyarViewNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DastyarViewColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDastyarViewNull()
            Me(Me.tableTblSection.DastyarViewColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAnbarSecNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.AnbarSecColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAnbarSecNull()
            Me(Me.tableTblSection.AnbarSecColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFillDrugComboNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.FillDrugComboColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFillDrugComboNull()
            Me(Me.tableTblSection.FillDrugComboColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeletedNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DeletedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeletedNull()
            Me(Me.tableTblSection.DeletedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEjbar_DoctorsNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.Ejbar_DoctorsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEjbar_DoctorsNull()
            Me(Me.tableTblSection.Ejbar_DoctorsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEjbar_DastyarNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.Ejbar_DastyarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEjbar_DastyarNull()
            Me(Me.tableTblSection.Ejbar_DastyarColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarmangahOmoomiNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DarmangahOmoomiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarmangahOmoomiNull()
            Me(Me.tableTblSection.DarmangahOmoomiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarmangahDentalNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DarmangahDentalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarmangahDentalNull()
            Me(Me.tableTblSection.DarmangahDentalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarmangahPhisioNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DarmangahPhisioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarmangahPhisioNull()
            Me(Me.tableTblSection.DarmangahPhisioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarmangahRadioNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DarmangahRadioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarmangahRadioNull()
            Me(Me.tableTblSection.DarmangahRadioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarmangahDrugNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DarmangahDrugColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarmangahDrugNull()
            Me(Me.tableTblSection.DarmangahDrugColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarmangahSurgeryNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.DarmangahSurgeryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarmangahSurgeryNull()
            Me(Me.tableTblSection.DarmangahSurgeryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForGlobalNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForGlobalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForGlobalNull()
            Me(Me.tableTblSection.ForGlobalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForHotelingNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForHotelingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForHotelingNull()
            Me(Me.tableTblSection.ForHotelingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForDrugsNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForDrugsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForDrugsNull()
            Me(Me.tableTblSection.ForDrugsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForMasrafiNull() As Boolean
            Return Me.IsNull(Me.tableTblSection.ForMasrafiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForMasrafiNull()
            Me(Me.tableTblSection.ForMasrafiColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
