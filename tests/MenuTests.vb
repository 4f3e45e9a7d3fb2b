Imports Credit_card_management_system
Imports MySqlConnector

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test opens its form through FrmMain's menu, as the program does, on the tests' own database.
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' Runs once, before the first test instance is built. It rewrites the program's
    ''' ConnectionString setting by replacing the database name MYONLINEDB with MYONLINEDB_test. If
    ''' that name is absent, Replace leaves the string unchanged.
    ''' </summary>
    Shared Sub New()
        Dim settings = Credit_card_management_system.My.Settings
        settings("ConnectionString") = settings.ConnectionString.Replace("MYONLINEDB", "MYONLINEDB_test")
    End Sub

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test starts with all four tables
    ''' emptied.
    ''' </summary>
    Public Sub New()
        For Each table In {"customers", "employees", "crdcard", "transactions"}
            Exec("DELETE FROM " & table)
        Next
    End Sub

    ''' <summary>
    ''' Closing FrmMain after each test lets My.Forms hand the next test a fresh default instance,
    ''' with CustomerId and its MDI children reset.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Main.Close()
    End Sub

    ''' <summary>
    ''' All tests share this default form and one database, which is why test parallelization is
    ''' disabled for the assembly.
    ''' </summary>
    Private Shared Function Main() As FrmMain
        Return Credit_card_management_system.My.Forms.FrmMain
    End Function

    ''' <summary>
    ''' Each value is added as an unnamed parameter in order, so the values fill the ? placeholders
    ''' by position. For example, four values fill "VALUES (?, ?, ?, ?)" left to right.
    ''' </summary>
    Private Shared Sub Exec(sql As String, ParamArray values() As Object)
        Dim cmd As New MySqlCommand(sql, New MainMod.connectdatabase().connect().Inner)
        For Each value In values
            cmd.Parameters.AddWithValue("", value)
        Next
        cmd.ExecuteNonQuery()
    End Sub

    ''' <summary>
    ''' Each row comes back as its ItemArray, so a whole table can be compared with Assert.Equal
    ''' against nested arrays in column order.
    ''' </summary>
    Private Shared Function Rows(sql As String) As Object()()
        Dim dt As New DataTable
        Call New MySqlDataAdapter(sql, New MainMod.connectdatabase().connect().Inner).Fill(dt)
        Return dt.Rows.Cast(Of DataRow).Select(Function(row) row.ItemArray).ToArray()
    End Function

    Private Shared Function Column(grid As DataGridView, index As Integer) As Object()
        Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(row) row.Cells(index).Value).ToArray()
    End Function

    ''' <summary>
    ''' Shows FrmMain as the program does and clicks one of its menu items; returns the form it opens.
    ''' </summary>
    Private Shared Function OpenFromMenu(Of T As Form)(item As String) As T
        ' Showing FrmMain runs its Load the way program start does, before any menu item is
        ' clicked.
        Main.Show()
        Dim menus = Main.MenuStrip1.Items.Cast(Of ToolStripMenuItem)
        ' Only drop-down entries of top-level menus are searched. Single throws if the name is
        ' missing or appears twice.
        menus.SelectMany(Function(menu) menu.DropDownItems.Cast(Of ToolStripItem)).Single(Function(entry) entry.Name = item).PerformClick()
        ' The form the handler opens must be an active MDI child. If a different type opens,
        ' DirectCast throws.
        Return DirectCast(Main.ActiveMdiChild, T)
    End Function

    ''' <summary>
    ''' Clicks the button while a timer closes the message box that it raises; tells whether one came.
    ''' </summary>
    Private Shared Function ClickPastMessage(button As Button) As Boolean
        Dim shown = False
        ' A WinForms Timer ticks on the UI thread, so it keeps firing while PerformClick is
        ' blocked in a modal loop. About 300 ms in, it closes the first open modal form it finds.
        Dim timer As New Timer With {.Interval = 300}
        AddHandler timer.Tick, Sub()
                                   Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(form) form.Modal)
                                   If box IsNot Nothing Then
                                       shown = True
                                       box.Close()
                                   End If
                               End Sub
        timer.Start()
        button.PerformClick()
        ' If the click raised nothing, it returns before the first tick and the timer is disposed,
        ' so shown stays False.
        timer.Dispose()
        Return shown
    End Function

    <Fact>
    Sub StartShowsMdiWallInsideFrmMain()
        Main.Show()
        ' Single fails if FrmMain starts with no MDI child or with more than one.
        Assert.IsType(Of MdiWall)(Main.MdiChildren.Single())
    End Sub

    <Theory>
    <InlineData("AddCustomersToolStripMenuItem", "customers")>
    <InlineData("AddEmployeesToolStripMenuItem", "employees")>
    Sub SaveAddsTheRowAndClearsTheFields_AnEmptyFieldIsRefused(item As String, table As String)
        ' The Controls indexer finds direct children of the form by name.
        Dim fields = OpenFromMenu(Of Form)(item).Controls
        fields("TextBox1").Text = "X1"
        fields("TextBox2").Text = "Ann"
        fields("TextBox3").Text = "1 Main St"
        ' With TextBox4 still empty, the click must raise a message and write no row.
        Assert.True(ClickPastMessage(fields("Button1")))
        Assert.Empty(Rows("SELECT * FROM " & table))
        fields("TextBox4").Text = "555-0101"
        Assert.False(ClickPastMessage(fields("Button1")))
        Assert.Equal({New Object() {"X1", "Ann", "1 Main St", "555-0101"}}, Rows("SELECT * FROM " & table))
        Assert.Equal("", fields("TextBox1").Text & fields("TextBox2").Text & fields("TextBox3").Text & fields("TextBox4").Text)
    End Sub

    <Fact>
    Sub ApplySavesAnNRowAndMakesItsCustomerCurrent_NothingPickedIsRefused()
        Exec("INSERT INTO customers VALUES (?, ?, ?, ?)", "C1", "Ann", "1 Main St", "555-0101")
        Dim form = OpenFromMenu(Of FrmcrdApply)("ApplyACardToolStripMenuItem")
        ' ComboBox1 is filled at form load, so C1, inserted before the form opens, is its only
        ' item at index 0.
        form.ComboBox1.SelectedIndex = 0
        Assert.True(ClickPastMessage(form.Button1))
        Assert.Empty(Rows("SELECT * FROM crdcard"))
        form.ComboBox2.SelectedIndex = 1
        form.Button1.PerformClick()
        ' Index 1 of ComboBox2 is expected to be the card type Gold.
        Assert.Equal({New Object() {"C1", "Gold", "N"}}, Rows("SELECT var_crd_cus_id, var_crd_type, var_crd_status FROM crdcard"))
        Assert.Equal("C1", Main.CustomerId)
        Assert.Equal("", form.ComboBox1.Text & form.ComboBox2.Text)
    End Sub

    <Fact>
    Sub CheckStatusShowsTheMessageOfTheCurrentCustomersStatus()
        Dim messages As New Dictionary(Of String, String) From {
            {"N", "Your application not opened"},
            {"E", "Your application is verified. Your card is dispatched"},
            {"D", "Your application is Denied"}}
        Main.CustomerId = "C1"
        For Each status In messages.Keys
            Exec("DELETE FROM crdcard")
            ' C2's D row sits beside C1's row, so the message must come from the current
            ' customer's row. Each pass opens a new status form from the menu.
            Exec("INSERT INTO crdcard (var_crd_cus_id, var_crd_type, var_crd_status) VALUES (?, ?, ?), (?, ?, ?)",
                 "C2", "Gold", "D", "C1", "Gold", status)
            Assert.Equal(messages(status), OpenFromMenu(Of FrmStatusView)("CheckStatusToolStripMenuItem").Label1.Text)
        Next
    End Sub

    <Fact>
    Sub PendingApprovalsListsTheNRows_ApproveSetsE_DenySetsD()
        Exec("INSERT INTO crdcard (var_crd_cus_id, var_crd_type, var_crd_status) VALUES (?, ?, ?), (?, ?, ?), (?, ?, ?)",
             "C1", "Gold", "N", "C2", "Gold", "E", "C3", "Gold", "N")
        Dim form = OpenFromMenu(Of FrmEmpAppr)("PendingApprovalsToolStripMenuItem1")
        ' Column 1 holds var_crd_cus_id, and column 0 holds the id that SetStatus reads. Only the
        ' two N rows, C1 and C3, are listed.
        Assert.Equal({"C1", "C3"}, Column(form.DataGridView1, 1))
        ' Rows(1) is C3's row, so approving sets C3 to E. The relisted grid then has only C1,
        ' whose row Button2 denies.
        form.DataGridView1.CurrentCell = form.DataGridView1.Rows(1).Cells(0)
        form.Button1.PerformClick()
        Assert.Equal({"C1"}, Column(form.DataGridView1, 1))
        form.Button2.PerformClick()
        Assert.Empty(Column(form.DataGridView1, 1))
        Assert.Equal({New Object() {"C1", "D"}, New Object() {"C2", "E"}, New Object() {"C3", "E"}},
                     Rows("SELECT var_crd_cus_id, var_crd_status FROM crdcard ORDER BY var_crd_cus_id"))
    End Sub

    <Fact>
    Sub MyTransactionsShowsTheCurrentCustomersRowsAlone()
        Exec("INSERT INTO transactions (var_txn_cus_id, var_txn_date, var_txn_details, var_txn_amount) VALUES (?, ?, ?, ?), (?, ?, ?, ?), (?, ?, ?, ?)",
             "C1", "2026-12-01", "Grocer", 42.5, "C2", "2026-12-02", "Books", 15, "C1", "2026-12-03", "Fuel", 60)
        Main.CustomerId = "C1"
        ' The stub viewer is a DataGridView, so its column 3, the details, can be read directly.
        ' C2's Books row must be left out.
        Assert.Equal({"Grocer", "Fuel"}, Column(OpenFromMenu(Of FrmTxns)("MyTransactionsToolStripMenuItem").CrystalReportViewer1, 3))
    End Sub
End Class
