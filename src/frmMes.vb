''' <summary>
''' A message window; Program.Message reads its lblMes text while it shows and then closes it.
''' </summary>
Public Class frmMes
End Class
