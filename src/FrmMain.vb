''' <summary>
''' Acts as the MDI container: on load it opens the MdiWall child, and each menu item builds a new
''' child form parented to it, so repeated clicks open separate copies. CustomerId is shared state
''' that child forms read through the default instance, as FrmStatusView does when it looks up card
''' status.
''' </summary>
Public Class FrmMain
    ''' <summary>
    ''' Nothing until assigned; FrmStatusView turns Nothing into an empty string before querying.
    ''' </summary>
    Public CustomerId As String
    Private Sub FrmMain_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' MdiWall is opened at startup, before any menu choice.
        Dim obj As New MdiWall
        obj.MdiParent = Me
        obj.Show()
    End Sub

    ''' <summary>
    ''' End stops the process at once, so open child forms receive no FormClosing or FormClosed
    ''' events.
    ''' </summary>
    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        End
    End Sub

    Private Sub AddCustomersToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddCustomersToolStripMenuItem.Click
        ' A new instance is created on each click, and earlier copies stay open.
        Dim form As New FrmAddCustomer
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub AddEmployeesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AddEmployeesToolStripMenuItem.Click
        Dim form As New FrmAddEmp
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub ApplyACardToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ApplyACardToolStripMenuItem.Click
        Dim form As New FrmcrdApply
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub CheckStatusToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles CheckStatusToolStripMenuItem.Click
        Dim form As New FrmStatusView
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub PendingApprovalsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles PendingApprovalsToolStripMenuItem1.Click
        Dim form As New FrmEmpAppr
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub PendingApprovalsToolStripMenuItem_Click(sender As Object, e As EventArgs)
        Dim form As New FrmAdmApp
        form.MdiParent = Me
        form.Show()
    End Sub

    Private Sub MyTransactionsToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles MyTransactionsToolStripMenuItem.Click
        Dim form As New FrmTxns
        form.MdiParent = Me
        form.Show()
    End Sub
End Class
