' Designer-side half of a DevExpress form: it declares the form's controls and its MySQL and
' editor fields, releases the component container on disposal, and builds the controls in the
' constructor.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraEditors.Repository

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLaporanPickupDrop
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Nothing check covers a form whose designer created no container components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both disposal paths, so the base form always releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cmbTimeDrop As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton

    Dim Result As String
    Dim ResultTimeDrop As String
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection
    Dim DescDriverSanur As New RepositoryItemComboBox
    Dim DescDriverLembongan As New RepositoryItemComboBox

    ''' <summary>
    ''' The controls are created here, so they exist only after InitializeComponent returns.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
