Imports System.Data.OleDb
Public Class FrmEmpAppr
    Dim cn As New MainMod.connectdatabase
    ''' <summary>
    ''' Lists the applications that wait for an answer, those with status N.
    ''' </summary>
    Private Sub ListPending() Handles MyBase.Load
        Dim cmd As New OleDbCommand("SELECT * FROM crdcard WHERE var_crd_status=?", cn.connect)
        cmd.Parameters.AddWithValue("@status", "N")
        Dim dt As New DataTable
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(dt)
        DataGridView1.DataSource = dt
    End Sub

    ''' <summary>
    ''' Gives the selected application its answer, E or D, and lists the pending ones again.
    ''' </summary>
    Private Sub SetStatus(status As String)
        If DataGridView1.CurrentRow Is Nothing Then Exit Sub
        Dim cmd As New OleDbCommand("UPDATE crdcard SET var_crd_status=? WHERE var_crd_id=?", cn.connect)
        cmd.Parameters.AddWithValue("@status", status)
        cmd.Parameters.AddWithValue("@id", DataGridView1.CurrentRow.Cells(0).Value)
        cmd.ExecuteNonQuery()
        ListPending()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        SetStatus("E")
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        SetStatus("D")
    End Sub
End Class
