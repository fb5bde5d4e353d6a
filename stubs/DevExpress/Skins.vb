' Stand-in for DevExpress WinForms (Skins, UserSkins): the list of skin names the program can pick.
' Skins change no drawing here; the chosen name is kept by UserLookAndFeel.

Namespace DevExpress.Skins

    Public Class SkinContainer
        Public Sub New(skinName As String)
            Me.SkinName = skinName
        End Sub

        Public ReadOnly Property SkinName As String
    End Class

    Public Class SkinManager
        Private Shared ReadOnly _default As New SkinManager
        Private ReadOnly _skins As New List(Of SkinContainer)
        Private Shared _formSkins As Boolean

        Private Sub New()
            RegisterSkins({"DevExpress Style", "Office 2010 Blue", "Office 2010 Black", "Office 2010 Silver", "Seven Classic", "VS2010"})
        End Sub

        Public Shared ReadOnly Property [Default] As SkinManager
            Get
                Return _default
            End Get
        End Property

        Public ReadOnly Property Skins As List(Of SkinContainer)
            Get
                Return _skins
            End Get
        End Property

        ''' <summary>The names of the listed skins, in order.</summary>
        Public ReadOnly Property SkinNames As IEnumerable(Of String)
            Get
                Return _skins.Select(Function(s) s.SkinName).ToList()
            End Get
        End Property

        Public Shared ReadOnly Property AllowFormSkins As Boolean
            Get
                Return _formSkins
            End Get
        End Property

        Public Shared Sub EnableFormSkins()
            _formSkins = True
        End Sub

        ''' <summary>Adds the names not yet listed.</summary>
        Public Sub RegisterSkins(names As IEnumerable(Of String))
            For Each n In names
                If Not _skins.Exists(Function(s) s.SkinName = n) Then _skins.Add(New SkinContainer(n))
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.UserSkins

    Public NotInheritable Class BonusSkins
        Private Sub New()
        End Sub

        ''' <summary>Adds the bonus skin names to SkinManager.Default.Skins.</summary>
        Public Shared Sub Register()
            DevExpress.Skins.SkinManager.Default.RegisterSkins({"Money Twins", "Coffee", "Liquid Sky", "London Liquid Sky", "Glass Oceans", "Stardust", "Lilian", "Caramel", "Blue", "Black", "Darkroom", "Foggy", "Springtime", "Summer 2008", "Valentine", "Xmas 2008 Blue", "McSkin", "Pumpkin", "High Contrast"})
        End Sub
    End Class

End Namespace
