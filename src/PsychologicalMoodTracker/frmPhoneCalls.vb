''' <summary>
''' The Phone Calls screen, shown in frmMain's pnlMain.
''' </summary>
Public Class frmPhoneCalls

End Class
