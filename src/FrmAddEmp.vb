Public Class FrmAddEmp
    Dim cn As New MainMod.connectdatabase
    ''' <summary>
    ''' Saves the employee when every field is filled, then empties the fields.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        cn.SaveFields(Me, "employees", TextBox1, TextBox2, TextBox3, TextBox4)
    End Sub
End Class
