''' <summary>
''' The form class body is empty and holds no behaviour of its own.
''' </summary>
Public Class frmUnbound

End Class
