Public Class FrmAddCustomer
    Dim cn As New MainMod.connectdatabase
    ''' <summary>
    ''' Saves the customer when every field is filled, then empties the fields.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        cn.SaveFields(Me, "customers", TextBox1, TextBox2, TextBox3, TextBox4)
    End Sub
End Class
