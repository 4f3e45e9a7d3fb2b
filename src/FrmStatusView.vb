' Shows the card application status for FrmMain.CustomerId by querying the crdcard table over
' OleDb. Load does the whole sequence: connect, query by customer id, map the status code to label
' text and colours, then close the reader and connection.
Imports System.Data.OleDb
Public Class FrmStatusView
    Dim cmd As New OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As New DataSet
    Dim dr As OleDbDataReader
    Dim s As String
    Dim cn As New MainMod.connectdatabase
    Dim con As New OleDbConnection
    Private Sub FrmStatusView_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' This text stays when no row matches or the code is not N, E or D.
        Label1.Text = "Your application status shown here"
        con = cn.connect
        cn.connect()
        s = "SELECT * FROM crdcard WHERE var_crd_cus_id=? "
        Dim cmd As New OleDbCommand(s, con)
        cmd.Parameters.AddWithValue("@cusid", If(FrmMain.CustomerId, ""))
        dr = cmd.ExecuteReader
        ' Only the first matching row is shown.
        If dr.Read Then
            ' dr(3) is the fourth column of SELECT *, so this depends on crdcard's column order.
            Select Case CStr(dr(3))
                Case "N"
                    Label1.Text = "Your application not opened"
                    Label1.ForeColor = Color.White
                Case "E"
                    Label1.Text = "Your application is verified. Your card is dispatched"
                    Label1.ForeColor = Color.White
                    Panel1.BackColor = Color.LawnGreen
                Case "D"
                    Label1.Text = "Your application is Denied"
                    Panel1.BackColor = Color.Red
                    Label1.ForeColor = Color.White
            End Select

        End If
        dr.Close()
        con.Close()
    End Sub
End Class
