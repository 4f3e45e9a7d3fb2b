Imports System.Data.OleDb
Public Class FrmcrdApply
    Dim cn As New MainMod.connectdatabase
    ''' <summary>
    ''' Lists the customers' ids to pick from.
    ''' </summary>
    Private Sub FrmcrdApply_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim cmd As New OleDbCommand("SELECT var_cus_id FROM customers", cn.connect)
        Dim dr As OleDbDataReader = cmd.ExecuteReader
        While dr.Read
            ComboBox1.Items.Add(dr(0))
        End While
        dr.Close()
    End Sub

    ''' <summary>
    ''' Saves the application with status N and makes its customer the current one, FrmMain.CustomerId.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If ComboBox1.Text = "" Or ComboBox2.Text = "" Then
            MsgBox("Pick a customer and a card type")
            Exit Sub
        End If
        Dim cmd As New OleDbCommand("INSERT INTO crdcard (var_crd_cus_id, var_crd_type, var_crd_status) VALUES (?, ?, ?)", cn.connect)
        cmd.Parameters.AddWithValue("@cusid", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@type", ComboBox2.Text)
        cmd.Parameters.AddWithValue("@status", "N")
        cmd.ExecuteNonQuery()
        FrmMain.CustomerId = ComboBox1.Text
        cn.ClearFields(Me)
    End Sub
End Class
