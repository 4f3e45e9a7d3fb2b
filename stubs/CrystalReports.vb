' Stand-in for Crystal Reports, a renderer that is not rebuilt: a report holds the rows handed to
' SetDataSource, and the viewer shows its ReportSource's rows in a plain grid.
Namespace Global.CrystalDecisions.CrystalReports.Engine
    Public Class ReportClass
        Public Property DataSource As Object

        Public Sub SetDataSource(dataSource As Object)
            Me.DataSource = dataSource
        End Sub
    End Class
End Namespace

Namespace Global.CrystalDecisions.Windows.Forms
    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.DataGridView
        Private report As CrystalReports.Engine.ReportClass

        Public Sub New()
            AllowUserToAddRows = False
            [ReadOnly] = True
        End Sub

        Public Property ActiveViewIndex As Integer

        Public Property ReportSource As Object
            Get
                Return report
            End Get
            Set(value As Object)
                report = value
                DataSource = report.DataSource
            End Set
        End Property
    End Class
End Namespace
