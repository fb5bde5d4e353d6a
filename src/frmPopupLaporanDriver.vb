''' <summary>
''' Declares a Windows Forms class whose body here holds no members.
''' </summary>
Public Class frmPopupLaporanDriver
End Class
