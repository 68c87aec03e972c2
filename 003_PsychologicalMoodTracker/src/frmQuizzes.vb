''' <summary>
''' All controls and layout are built in this class's designer partial.
''' </summary>
Public Class frmQuizzes

End Class
