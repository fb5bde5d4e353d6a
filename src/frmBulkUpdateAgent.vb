''' <summary>
''' Declares a form class whose body adds no fields, methods or event handlers.
''' </summary>
Public Class frmBulkUpdateAgent

End Class
