''' <summary>
''' Form class whose Resize handler has an empty body, so resizing the form runs no custom layout or
''' other code.
''' </summary>
Public Class frmToolbox

  Private Sub frmToolbox_Resize(sender As Object, e As EventArgs) Handles Me.Resize

  End Sub

End Class
