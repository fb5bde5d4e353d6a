' Stand-in for DevExpress WinForms (LookAndFeel): the program-wide skin choice, kept by name.

Namespace DevExpress.LookAndFeel

    ''' <summary>The look of the program; Default is the one all forms share.</summary>
    Public Class UserLookAndFeel
        Private Shared ReadOnly _default As New UserLookAndFeel
        Private _skinName As String = "DevExpress Style"

        Public Event StyleChanged As EventHandler

        Public Shared ReadOnly Property [Default] As UserLookAndFeel
            Get
                Return _default
            End Get
        End Property

        Public ReadOnly Property SkinName As String
            Get
                Return _skinName
            End Get
        End Property

        Public Property UseDefaultLookAndFeel As Boolean = True

        Public Sub SetSkinStyle(skinName As String)
            If String.IsNullOrEmpty(skinName) OrElse skinName = _skinName Then Return
            _skinName = skinName
            RaiseEvent StyleChanged(Me, EventArgs.Empty)
        End Sub
    End Class

End Namespace
