Imports System.Data.OleDb
Public Class FrmAddEmp
    Dim cn As New MainMod.connectdatabase
    ''' <summary>
    ''' Saves the employee when every field is filled, then empties the fields.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Or TextBox2.Text = "" Or TextBox3.Text = "" Or TextBox4.Text = "" Then
            MsgBox("Fill in every field")
            Exit Sub
        End If
        Dim cmd As New OleDbCommand("INSERT INTO employees VALUES (?, ?, ?, ?)", cn.connect)
        cmd.Parameters.AddWithValue("@id", TextBox1.Text)
        cmd.Parameters.AddWithValue("@name", TextBox2.Text)
        cmd.Parameters.AddWithValue("@address", TextBox3.Text)
        cmd.Parameters.AddWithValue("@phone", TextBox4.Text)
        Try
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            ' An employee id that is taken already.
            MsgBox(ex.Message)
            Exit Sub
        End Try
        cn.ClearFields(Me)
    End Sub
End Class
