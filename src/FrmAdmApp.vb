''' <summary>
''' The pending approvals of FrmEmpAppr, under the name FrmMain's unwired handler opens.
''' </summary>
Public Class FrmAdmApp
    Inherits FrmEmpAppr
End Class
