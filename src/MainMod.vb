' Keeps one shared OleDb connection for the program, plus helpers that insert four text-box values
' as a table row and blank a form's boxes. SaveFields opens the connection through connect, then
' clears the form only after the insert succeeds.
Imports System.Data.OleDb
Module MainMod
    Public con As New OleDbConnection
    '********** code for connectivity
    Public Class connectdatabase
        Public Function connect() As OleDbConnection
            ' A connection string can't be changed while the connection is open, so it is closed
            ' first.
            If con.State = ConnectionState.Open Then con.Close()
            con.ConnectionString = My.Settings.ConnectionString
            Try
                con.Open()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
            ' Returned even when Open failed, which leaves callers with a closed connection.
            Return con
        End Function
#Region "CLEAR FIELDS"
        Public Sub ClearFields(ByVal frm As Form)
            Dim a As Control
            ' Only top-level controls are visited, so boxes inside panels keep their text.
            For Each a In frm.Controls
                If TypeOf (a) Is TextBox Then a.Text = ""
                If TypeOf (a) Is RichTextBox Then a.Text = ""
                If TypeOf (a) Is ComboBox Then a.Text = ""
            Next
        End Sub
#End Region
        ''' <summary>
        ''' Saves the four fields as a row of the table when every one is filled, then empties the
        ''' form's fields.
        ''' </summary>
        Public Sub SaveFields(ByVal frm As Form, ByVal table As String, ByVal ParamArray fields() As TextBox)
            If fields.Any(Function(field) field.Text = "") Then
                MsgBox("Fill in every field")
                Exit Sub
            End If
            ' OleDb binds the four placeholders by position, so the names added below don't
            ' matter.
            Dim cmd As New OleDbCommand("INSERT INTO " & table & " VALUES (?, ?, ?, ?)", connect)
            For Each field In fields
                cmd.Parameters.AddWithValue("@" & field.Name, field.Text)
            Next
            Try
                cmd.ExecuteNonQuery()
            Catch ex As Exception
                ' An id that is taken already.
                MsgBox(ex.Message)
                Exit Sub
            End Try
            ClearFields(frm)
        End Sub


    End Class
    Public c As cl
    Public Delegate Sub cl()
End Module
