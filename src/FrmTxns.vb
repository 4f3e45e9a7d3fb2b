''' <summary>
''' Empty form, opened by the main menu's My Transactions item.
''' </summary>
Public Class FrmTxns

End Class
