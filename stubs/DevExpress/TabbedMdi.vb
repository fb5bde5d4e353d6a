' Stand-in for DevExpress WinForms (XtraTabbedMdi): the tabbed MDI manager in its plainest form.
' The MDI children of MdiParent show as ordinary MDI windows in its MDI client area.
Imports System.ComponentModel

Namespace DevExpress.XtraTabbedMdi

    <ToolboxItem(False), DesignTimeVisible(False)>
    Public Class XtraTabbedMdiManager
        Inherits Component
        Implements ISupportInitialize

        Private _mdiParent As Form

        Public Sub New()
        End Sub

        Public Sub New(container As IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub

        ''' <summary>The MDI container whose children this manager shows.</summary>
        Public Property MdiParent As Form
            Get
                Return _mdiParent
            End Get
            Set(value As Form)
                _mdiParent = value
            End Set
        End Property

        Public Property Name As String = ""

        ''' <summary>The child forms, in the order they were opened.</summary>
        Public ReadOnly Property Pages As Form()
            Get
                If _mdiParent Is Nothing Then Return New Form() {}
                Return _mdiParent.MdiChildren
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _mdiParent = Nothing
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
