<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSabtGardeshAnbar
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelHeder As System.Windows.Forms.Panel
    Friend WithEvents PanelToolbar As System.Windows.Forms.Panel
    Friend WithEvents TorlaliaToolbar1 As BaseComponent.TorlaliaToolbar
    Friend WithEvents PanelDetailSum As System.Windows.Forms.Panel
    Friend WithEvents txtFactorNo As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtFactorDate As BaseComponent.TorlaliaCalendar
    Friend WithEvents txtSanadID As BaseComponent.TorlaliaTextBox
    Friend WithEvents LFactorDate As System.Windows.Forms.Label
    Friend WithEvents LFactorNo As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CmbUser As BaseComponent.TorlaliaCombo
    Friend WithEvents txtTimesabt As BaseComponent.TorlaliaMaskTextBox
    Friend WithEvents txtDateSabt As BaseComponent.TorlaliaCalendar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LCustomerName As System.Windows.Forms.Label
    Friend WithEvents DgvDetails As System.Windows.Forms.DataGridView
    Friend WithEvents txtJameAvalie As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtComments As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents PanelSabt As System.Windows.Forms.Panel
    Friend WithEvents BtnSaveHeader As BaseComponent.TorlaliaButton
    Friend WithEvents CmbCustomer As BaseComponent.TorlaliaCombo
    Friend WithEvents PanelSearch As System.Windows.Forms.Panel
    Friend WithEvents CmbCustomerSearch As BaseComponent.TorlaliaCombo
    Friend WithEvents txtFactorDateStSearch As BaseComponent.TorlaliaCalendar
    Friend WithEvents BtnSearch As BaseComponent.TorlaliaButton
    Friend WithEvents txtSanandNoSearch As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents PanelDetails As System.Windows.Forms.Panel
    Friend WithEvents BtnAdd As BaseComponent.TorlaliaButton
    Friend WithEvents CmbKala As BaseComponent.TorlaliaCombo
    Friend WithEvents txtGheymatVahed As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtTedad As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtGheymatKol As BaseComponent.TorlaliaTextBox
    Friend WithEvents txtFactorSum As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtMaliat As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTakhfif As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CmbKalaID As BaseComponent.TorlaliaCombo
    Friend WithEvents txtMarjooee As BaseComponent.TorlaliaTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ChkIsMarjooee As System.Windows.Forms.CheckBox
    Friend WithEvents LbPartAnbar As System.Windows.Forms.Label
    Friend WithEvents CmbPartAnbar As BaseComponent.TorlaliaCombo
    Friend WithEvents CmbUnitID As BaseComponent.TorlaliaCombo
    Friend WithEvents DsAnbar As DsAnbar
    Friend WithEvents TblAnbarGardeshHeaderBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblAnbarGardeshHeaderTableAdapter As DsAnbarTableAdapters.TblAnbarGardeshHeaderTableAdapter
    Friend WithEvents CmbBuilderFactoryId As BaseComponent.TorlaliaCombo
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Private NewCon As New SqlClient.SqlConnection(AnbarGlobalConnection.con.ConnectionString)
    Private DtGardeshHeader As New DataTable
    Private DtGardeshDetails As New DataTable
    Private TaGardeshHeader As New SqlClient.SqlDataAdapter
    Private TaGardeshDetails As New SqlClient.SqlDataAdapter
    Private CmdGardeshHeader As New SqlClient.SqlCommand
    Private CmdGardeshDetails As New SqlClient.SqlCommand
    Private Dac_User As New Dac_Users
    Private _GardeshType As GardeshType_
    Private _FillComplete As Boolean
    Friend WithEvents LbExpireDate As System.Windows.Forms.Label
    Friend WithEvents txtExpireDate As BaseComponent.TorlaliaCalendar
    Friend WithEvents txtFactorDateEndSearch As BaseComponent.TorlaliaCalendar
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Private ClsTools As New ClsTools
    Private Bdal As New BDAL
    Private DontShowCntOnUnit As Boolean
    Private DontShowCodeAmval As Boolean
    Private WithOutPrice As Boolean
    Private PrintCodeAndNameInAnbar As Boolean
    Private AnbarMarkaziID As Byte
    Friend WithEvents BtnSortAsnad As System.Windows.Forms.Button

    Private OnlyOneAnbar As Boolean

    Friend WithEvents CmbAnbarIdDestination As BaseComponent.TorlaliaCombo
    Friend WithEvents CmbAnbarID As BaseComponent.TorlaliaCombo
    Friend WithEvents LbAnbarIdDestination As System.Windows.Forms.Label

    Friend WithEvents LbAnbarID As System.Windows.Forms.Label
    Friend WithEvents CmbAnbarFilter As BaseComponent.TorlaliaCombo
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PanelPrint As System.Windows.Forms.Panel
    Friend WithEvents BtnPrintA4 As System.Windows.Forms.Button
    Friend WithEvents BtnPrintA5 As System.Windows.Forms.Button
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SanadID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalaID1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KalaId As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents BuilderFactoryId As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents CodeAmval As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnitId As System.Windows.Forms.DataGridViewComboBoxColumn
    Friend WithEvents TedadForAnyUnit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tedad As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GheymatVahed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GheymatKol As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ExpireDate As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
