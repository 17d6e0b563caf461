Partial Public Class DS_Services
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub TblBimehaRowChangeEventHandler(ByVal sender As Object, ByVal e As TblBimehaRowChangeEvent)
    
    Public Delegate Sub TblSectionRowChangeEventHandler(ByVal sender As Object, ByVal e As TblSectionRowChangeEvent)
    
    Public Delegate Sub TblServicesRowChangeEventHandler(ByVal sender As Object, ByVal e As TblServicesRowChangeEvent)
    
    Public Delegate Sub TblSetSrvRowChangeEventHandler(ByVal sender As Object, ByVal e As TblSetSrvRowChangeEvent)
    
    Public Delegate Sub TblTaerefeServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As TblTaerefeServiceRowChangeEvent)
    
    Partial Public Class TblTaerefeServiceRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarsadInNull()
            Me(Me.tableTblTaerefeService.DarsadInColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDarsadBimeNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.DarsadBimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDarsadBimeNull()
            Me(Me.tableTblTaerefeService.DarsadBimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZaribKNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.ZaribKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZaribKNull()
            Me(Me.tableTblTaerefeService.ZaribKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInsCodeNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.InsCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInsCodeNull()
            Me(Me.tableTblTaerefeService.InsCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSrvTypeNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.SrvTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSrvTypeNull()
            Me(Me.tableTblTaerefeService.SrvTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsD_EzafeBimeNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.D_EzafeBimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetD_EzafeBimeNull()
            Me(Me.tableTblTaerefeService.D_EzafeBimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEzafeTarefeSrvHamrahNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.EzafeTarefeSrvHamrahColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEzafeTarefeSrvHamrahNull()
            Me(Me.tableTblTaerefeService.EzafeTarefeSrvHamrahColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommentsForBimeNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.CommentsForBimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommentsForBimeNull()
            Me(Me.tableTblTaerefeService.CommentsForBimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMavadPriceNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.MavadPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMavadPriceNull()
            Me(Me.tableTblTaerefeService.MavadPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMavadPriceApplyMohasebatNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.MavadPriceApplyMohasebatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMavadPriceApplyMohasebatNull()
            Me(Me.tableTblTaerefeService.MavadPriceApplyMohasebatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMavadZaribKNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.MavadZaribKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMavadZaribKNull()
            Me(Me.tableTblTaerefeService.MavadZaribKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMavadApplyZaribKNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.MavadApplyZaribKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMavadApplyZaribKNull()
            Me(Me.tableTblTaerefeService.MavadApplyZaribKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSaghfCountNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.SaghfCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSaghfCountNull()
            Me(Me.tableTblTaerefeService.SaghfCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChangeDateNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.ChangeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChangeDateNull()
            Me(Me.tableTblTaerefeService.ChangeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZaribKHerfeiiNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.ZaribKHerfeiiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZaribKHerfeiiNull()
            Me(Me.tableTblTaerefeService.ZaribKHerfeiiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsKasrFromSahmBimarNull() As Boolean
            Return Me.IsNull(Me.tableTblTaerefeService.KasrFromSahmBimarColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetKasrFromSahmBimarNull()
            Me(Me.tableTblTaerefeService.KasrFromSahmBimarColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblSectionRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblSectionRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblSectionRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblSectionRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblSetSrvRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblSetSrvRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblSetSrvRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblSetSrvRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblServicesRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblServicesRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblServicesRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblServicesRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblBimehaRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblBimehaRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblBimehaRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblBimehaRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TblTaerefeServiceRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TblTaerefeServiceRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TblTaerefeServiceRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TblTaerefeServiceRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
