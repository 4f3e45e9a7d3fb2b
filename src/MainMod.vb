Imports System.Data.OleDb
Module MainMod
    Public con As New OleDbConnection
    '********** code for connectivity
    Public Class connectdatabase
        Public Function connect() As OleDbConnection
            ' Setting ConnectionString on an open connection throws, so the shared con is closed
            ' first, which also closes it for every other caller.
            If con.State = ConnectionState.Open Then con.Close()
            con.ConnectionString = My.Settings.ConnectionString
            Try
                con.Open()
            Catch ex As Exception
                ' On failure con is still returned, but closed.
                MsgBox(ex.Message)
            End Try
            Return con
        End Function
#Region "CLEAR FIELDS"
        Public Sub ClearFields(ByVal frm As Form)
            Dim a As Control
            ' Only direct children are cleared; fields inside panels or group boxes keep their
            ' text.
            For Each a In frm.Controls
                If TypeOf (a) Is TextBox Then a.Text = ""
                If TypeOf (a) Is RichTextBox Then a.Text = ""
                If TypeOf (a) Is ComboBox Then a.Text = ""
            Next
        End Sub
#End Region


    End Class
    Public c As cl
    Public Delegate Sub cl()
End Module
