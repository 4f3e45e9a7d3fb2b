Imports System.Data.OleDb
''' <summary>
''' The transactions report, standing for the report designer's class and its .rpt: it holds the
''' transactions of the current customer, FrmMain.CustomerId.
''' </summary>
Public Class RptTxns
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass
    Dim cn As New MainMod.connectdatabase

    Public Sub New()
        Dim cmd As New OleDbCommand("SELECT * FROM transactions WHERE var_txn_cus_id=?", cn.connect)
        cmd.Parameters.AddWithValue("@cusid", If(FrmMain.CustomerId, ""))
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(dt)
        SetDataSource(dt)
    End Sub
End Class
