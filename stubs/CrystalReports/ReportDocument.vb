' Stands in for SAP Crystal Reports' engine (CrystalDecisions.CrystalReports.Engine), which can't be had.
' A report here has no layout: it only keeps the table, the parameter values and the sub-reports it is given.
Namespace CrystalDecisions.CrystalReports.Engine

    ''' <summary>
    ''' A report without a layout: keeps the rows and parameter values it receives, for the viewer to show.
    ''' </summary>
    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        ''' <summary>The table last given to SetDataSource; Nothing until then.</summary>
        Public ReadOnly Property DataSource As DataTable

        ''' <summary>Parameter values by name (names compare without case, as Crystal's do).</summary>
        Public ReadOnly Property ParameterValues As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The sub-reports; report classes that have one add it in their New.</summary>
        Public ReadOnly Property Subreports As New List(Of ReportDocument)

        Public Sub SetDataSource(ByVal table As DataTable)
            _DataSource = table
        End Sub

        Public Sub SetParameterValue(ByVal name As String, ByVal value As Object)
            ParameterValues(name) = value
        End Sub

        ''' <summary>Lets go of the table and parameter values it was given, as a closed report frees its data.</summary>
        Public Sub Close()
            _DataSource = Nothing
            ParameterValues.Clear()
        End Sub
    End Class
End Namespace
