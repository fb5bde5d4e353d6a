''' <summary>
''' Form class with no members, so it adds no behavior of its own.
''' </summary>
Public Class frmUpdateFeePiutang

End Class
