' Stand-ins for the report layouts (.rpt files and the classes generated from them) that are not in the files.
' Each is a bare report of the Crystal Reports stand-in: it keeps the rows and parameters the forms give it.
' The invoice reports hold their line-item sub-report at index 0, which FrmSabtGardeshAnbar fills.

''' <summary>Stock of the items in one store (FrmReport).</summary>
Public Class RptAnbarMovjoodi
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Receipt, issue and movement documents (FrmReport).</summary>
Public Class RptAsnad
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Purchases, sales and profit (FrmReport).</summary>
Public Class RptSood
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Item card (FrmReport).</summary>
Public Class RptKardexInOne
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Stock of the items in every store (FrmReport).</summary>
Public Class RptAnbarMovjoodiAllAnbar
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Store movements (FrmReport).</summary>
Public Class RptAnbarGardesh
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Alarm count and stock of each item (FrmReport).</summary>
Public Class RptMojoodiAlarm1
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Sales, receipts and balance of each customer (FrmReport).</summary>
Public Class RptAmalkarCustomersInOneView
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class

''' <summary>Invoice, full size; lines in Subreports(0).</summary>
Public Class RptFactor
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public Sub New()
        Subreports.Add(New CrystalDecisions.CrystalReports.Engine.ReportDocument)
    End Sub
End Class

''' <summary>Invoice, A5; lines in Subreports(0).</summary>
Public Class RptFactorA5
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public Sub New()
        Subreports.Add(New CrystalDecisions.CrystalReports.Engine.ReportDocument)
    End Sub
End Class

''' <summary>Invoice without prices; lines in Subreports(0).</summary>
Public Class RptFactorWithoutPrice
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
    Public Sub New()
        Subreports.Add(New CrystalDecisions.CrystalReports.Engine.ReportDocument)
    End Sub
End Class

''' <summary>Goods request (FrmDarkhastKala); its one table already joins header and lines.</summary>
Public Class RptDarkhastKala
    Inherits CrystalDecisions.CrystalReports.Engine.ReportDocument
End Class
