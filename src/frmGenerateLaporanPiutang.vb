' Declares part of a DevExpress form: text and label controls, a MySQL connection and reader kept
' as fields, and eight Integer fields. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container.
Imports MySql.Data.MySqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmGenerateLaporanPiutang
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtPembayaranFeeLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalGrandTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBulanLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl

    ''' <summary>
    ''' The reader and the connection are form-level fields, so they persist between calls. The
    ''' connection is created with the form but is not opened here.
    ''' </summary>
    Dim dr As MySqlDataReader
    Dim con As New MySqlConnection

    Dim bulanjalan As Integer
    Dim bulansebelum As Integer
    Dim bulanlalu As Integer
    Dim bulanlalusekali As Integer

    Dim tahunjalan As Integer
    Dim tahunsebelum As Integer
    Dim tahunlalu As Integer
    Dim tahunlalusekali As Integer

    ''' <summary>
    ''' InitializeComponent runs first so that the WithEvents control fields exist before the form
    ''' is used.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, managed components are left alone. Otherwise components is
        ' checked for Nothing before it is released.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose runs whether disposing is True or False.
        MyBase.Dispose(disposing)
    End Sub

End Class
