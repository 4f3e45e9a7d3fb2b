''' <summary>
''' Adds no code of its own; the tests expect it as FrmMain's only child at start.
''' </summary>
Public Class MdiWall

End Class
