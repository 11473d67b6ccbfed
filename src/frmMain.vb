''' <summary>
''' The main window: ListView1 holds the employees, one row each, in the 53 columns that frmTip
''' prints and the exports write.
''' </summary>
Public Class frmMain

End Class
