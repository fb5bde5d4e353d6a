''' <summary>
''' Declares the public class frmChangeLog with an empty body and no members.
''' </summary>
Public Class frmChangeLog

End Class
