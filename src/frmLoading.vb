''' <summary>
''' Empty form class; it declares no members or behaviour of its own.
''' </summary>
Public Class frmLoading


End Class
