' Stands in for SAP Crystal Reports' WinForms viewer (CrystalDecisions.Windows.Forms), which can't be had.
' No layout engine, no export, no printer: the report's parameters and rows, and each sub-report's, are shown in plain grids.
Imports CrystalDecisions.CrystalReports.Engine

Namespace CrystalDecisions.Windows.Forms

    ''' <summary>
    ''' Shows a ReportDocument as grids docked one under another: for the report and then each
    ''' sub-report a title, its parameter values and its rows. Setting ReportSource to Nothing clears it.
    ''' </summary>
    Public Class CrystalReportViewer
        Inherits UserControl

        Private _ReportSource As Object

        Public Property ActiveViewIndex As Integer = -1
        Public Property DisplayGroupTree As Boolean = True
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""

        Public Sub New()
            AutoScroll = True
        End Sub

        Public Property ReportSource As Object
            Get
                Return _ReportSource
            End Get
            Set(ByVal value As Object)
                _ReportSource = value
                For Each c As Control In Controls.Cast(Of Control)().ToList()
                    c.Dispose()
                Next
                Dim Rpt = TryCast(value, ReportDocument)
                If Rpt Is Nothing Then Return
                AddReport(Rpt, "گزارش")
                For i = 0 To Rpt.Subreports.Count - 1
                    AddReport(Rpt.Subreports(i), "زیرگزارش " & (i + 1))
                Next
            End Set
        End Property

        Private Sub AddReport(ByVal rpt As ReportDocument, ByVal title As String)
            AddTop(New Label With {.Text = title, .AutoSize = False, .Height = 20})
            If rpt.ParameterValues.Count > 0 Then
                Dim g = NewGrid()
                g.Columns.Add("Name", "پارامتر")
                g.Columns.Add("Value", "مقدار")
                For Each p In rpt.ParameterValues
                    g.Rows.Add(p.Key, p.Value)
                Next
                AddTop(FitHeight(g))
            End If
            If rpt.DataSource IsNot Nothing Then
                Dim g = NewGrid()
                For Each col As DataColumn In rpt.DataSource.Columns
                    g.Columns.Add(col.ColumnName, col.Caption)
                Next
                For Each row As DataRow In rpt.DataSource.Rows
                    If row.RowState <> DataRowState.Deleted Then g.Rows.Add(row.ItemArray)
                Next
                AddTop(FitHeight(g))
            End If
        End Sub

        Private Shared Function NewGrid() As DataGridView
            Return New DataGridView With {.ReadOnly = True, .AllowUserToAddRows = False, .AllowUserToDeleteRows = False, .RowHeadersVisible = False}
        End Function

        ''' <summary>Tall enough for every row, at most 400 pixels (the grid scrolls beyond).</summary>
        Private Shared Function FitHeight(ByVal g As DataGridView) As DataGridView
            g.Height = Math.Min(400, g.ColumnHeadersHeight + (g.Rows.Count + 1) * g.RowTemplate.Height)
            Return g
        End Function

        ''' <summary>Docks the control at the top, under the ones added before it.</summary>
        Private Sub AddTop(ByVal c As Control)
            c.Dock = DockStyle.Top
            Controls.Add(c)
            c.BringToFront()
        End Sub
    End Class
End Namespace
