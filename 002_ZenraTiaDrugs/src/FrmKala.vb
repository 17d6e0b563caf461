' Shows the items of warehouse sections in a grid, where they can be edited in place, and adds new
' item records from the text boxes below it. Load sets up the data layer, hides the price fields,
' binds the two unit lists and then fills the grid. FillDgv rebuilds TaKala on every call, so the
' command builder in the OK handler always works from the latest select. The toolbar buttons
' switch modes: OK writes grid edits back through the adapter and Cancel discards them. Clicking a
' row copies its values into the edit boxes, and Add proposes the next id.
Imports System.Data.SqlClient
Imports BaseComponent
Public Class FrmKala

  Dim DtKala As New DataTable
  Dim TaKala As New SqlDataAdapter
  Dim DtAnbar As New DataTable
  Dim TaAnbar As New SqlDataAdapter("Select * From TblAnbarDef", AnbarGlobalConnection.con)
  Dim FillAnbar As Boolean = False
  Dim DataLayer As New BDAL
  Dim WithOutPrice As Boolean = False

  Private Sub FrmKala_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    MonoGrid.NamedCombos(DgvKala)

    DataLayer.BaseConnection = AnbarGlobalConnection.con

    ' WithOutPrice falls back to False when the setting cannot be read, and True hides the markup
    ' percent column and box.
    DataLayer.DLookField("TblAnbarSettings", "WithOutPrice", WithOutPrice, False, "")
    DgvKala.Columns("PercentAddForSale").Visible = Not WithOutPrice
    LbPercentForoosh.Visible = Not WithOutPrice
    txtPercentAddForSale.Visible = Not WithOutPrice

    ' The unit price boxes are always hidden, so they stay empty and Val turns them into 0 in the
    ' insert.
    txtGheymatForooshOnUnit.Visible = False
    txtGheymatKharidOnUnit.Visible = False
    LbGheymatForoosh.Visible = False
    LbGheymatKharid.Visible = False

    DgvKala.Columns("GheymatForooshOnUnit").Visible = False
    DgvKala.Columns("GheymatKharidOnUnit").Visible = False

    ' Each combo gets its own table, so the two lists never share one current position.
    Dim DTUnitID As New DataTable
    Dim DTUnitID2 As New DataTable
    DataLayer.RunSelectQuery(" Select Id,[Desc] As UnitName From TblAnbarInfoBasic", DTUnitID)
    UnitID.DataSource = DTUnitID
    UnitID.DisplayMember = "UnitName"
    UnitID.ValueMember = "ID"


    DataLayer.RunSelectQuery(" Select Id,[Desc] As UnitName From TblAnbarInfoBasic", DTUnitID2)
    CmbUnitID.DataSource = DTUnitID2
    CmbUnitID.DisplayMember = "UnitName"
    CmbUnitID.ValueMember = "ID"
    ' Setting the value to 0 leaves no unit picked unless an Id of 0 exists, the same value a row
    ' click gives for an empty unit cell.
    CmbUnitID.SelectedValue = 0

    FillAnbar = True
    FillDgv()

  End Sub
  Private Sub FillDgv()
    ' The rows are cleared before Fill, so a refresh replaces the rows instead of adding
    ' duplicates.
    DtKala.Clear()
    TaKala = New SqlDataAdapter(" SELECT     SrvID AS KalaId, SrvName AS KalaName, DrugUnitShomareshID as [UnitID], AlarmTedad, PercentAddForSale " & _
     " FROM         dbo.TblServices " & _
     " WHERE     (SectionId IN " & _
     "                          (SELECT     SecId " & _
     "                           FROM         dbo.TblSection " & _
     "                           WHERE     (AnbarSec = 'true'))) ", AnbarGlobalConnection.con)
    TaKala.Fill(DtKala)
    DgvKala.DataSource = DtKala
  End Sub

  Private Sub TorlaliaToolbar1_BtnCancel_Click() Handles TorlaliaToolbar1.BtnCancel_Click
    DtKala.RejectChanges()
    TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Move
  End Sub

  Private Sub TorlaliaToolbar1_BtnEdit_Click() Handles TorlaliaToolbar1.BtnEdit_Click
    TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Edit
  End Sub

  Private Sub TorlaliaToolbar1_BtnOK_Click() Handles TorlaliaToolbar1.BtnOK_Click
    Try
      ' The builder derives its update commands from TaKala's select, so the aliased columns are
      ' written back to TblServices.
      Dim Cmb As New SqlClient.SqlCommandBuilder(TaKala)
      Cmb.DataAdapter.Update(DtKala)
      TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Move
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try


  End Sub

  Private Sub LstAnbar_SelectedValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

  End Sub

  Private Sub BtnAddKala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddKala.Click
    ' Val gives 0 for text that is not a number, so the id must parse to a positive value.
    If Val(txtKalaId.Text) > 0 And txtKalaName.Text <> "" Then
      ' Quotes in the name are doubled, and the numbers come from Val, so they need no quoting.
      DataLayer.RunInsertQuery("INSERT INTO [dbo].[TblAnbarKala]  " & _
       "([KalaID],[KalaName],[AlarmTedad],[GheymatKharidOnUnit],PercentAddForSale,[GheymatForooshOnUnit])  " & _
       "VALUES(" & Val(txtKalaId.Text) & ",'" & txtKalaName.Text.Replace("'", "''") & "'," & Val(txtAlarmTedad.Text) & "," & Val(txtGheymatKharidOnUnit.Text) & "," & Val(txtPercentAddForSale.Text) & "," & Val(txtGheymatForooshOnUnit.Text) & ")")
      FillDgv()
      EmptyCtl()
      txtKalaId.Text = GetMaxKalaId()
      txtKalaId.Select()
    End If

  End Sub
  Private Sub EmptyCtl()
    txtKalaId.Text = ""
    txtKalaName.Text = ""
    txtGheymatForooshOnUnit.Text = ""
    txtGheymatKharidOnUnit.Text = ""
    txtAlarmTedad.Text = ""
  End Sub
  Private Sub TorlaliaToolbar1_BtnAdd_Click() Handles TorlaliaToolbar1.BtnAdd_Click
    TorlaliaToolbar1.ToolbarMode = TorlaliaToolbar.Mode.Add
    txtKalaId.Text = GetMaxKalaId()
    txtKalaId.Select()
  End Sub
  ''' <summary>
  ''' The next id is the current maximum plus one: a maximum of 41 gives 42.
  ''' </summary>
  Private Function GetMaxKalaId() As Integer
    Dim Max As Integer
    DataLayer.DMax("TblAnbarKala", "KalaId", Max, 0, "")
    Max = Max + 1
    Return Max
  End Function

  Private Sub DgvKala_DataError(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles DgvKala.DataError
    ' Cancelling stops the grid's default error dialog, for example when a UnitID has no match in
    ' the unit list.
    e.Cancel = True
  End Sub

  Private Sub BtnSearchKala_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearchKala.Click
    If txtKalaNameSearch.Text = "" Then
      ' An empty search clears the filter and shows every row.
      DtKala.DefaultView.RowFilter = ""
    Else
      ' Doubling quotes keeps a name containing an apostrophe from breaking the filter expression,
      ' and brackets keep [, ], * and % as plain characters.
      DtKala.DefaultView.RowFilter = " KalaName Like '%" & System.Text.RegularExpressions.Regex.Replace(txtKalaNameSearch.Text, "[\[\]*%]", "[$0]").Replace("'", "''") & "%'"
    End If

  End Sub
  Private Sub txtGheymatForooshOnUnit_Enter( _
    ByVal sender As Object, ByVal e As System.EventArgs) Handles txtGheymatForooshOnUnit.Enter
    ' The markup is applied only when the percent is non-zero: a price of 200 at 15 percent gives
    ' 200 + 3000/100 = 230.
    If Not Val(txtPercentAddForSale.Text) = 0 Then
      txtGheymatForooshOnUnit.Text = Val(txtGheymatKharidOnUnit.Text) + _
      (Val(txtGheymatKharidOnUnit.Text) * Val(txtPercentAddForSale.Text)) / 100
    End If
  End Sub
  Private Sub DgvKala_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgvKala.CellClick
    If DgvKala.RowCount = 0 Then
      Exit Sub
    End If
    Dim CurRow As DataGridViewRow = DgvKala.CurrentRow()
    txtKalaId.Text = CurRow.Cells("KalaID").Value.ToString()
    txtKalaName.Text = CurRow.Cells("KalaName").Value.ToString()
    txtAlarmTedad.Text = CurRow.Cells("AlarmTedad").Value.ToString()
    txtPercentAddForSale.Text = CurRow.Cells("PercentAddForSale").Value.ToString()
    ' A null cell becomes an empty string and then Val gives 0, so the combo shows no unit.
    CmbUnitID.SelectedValue = Val(CurRow.Cells("UnitID").Value.ToString())
  End Sub
End Class
