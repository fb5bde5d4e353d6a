' Declares the designer-side half of a DevExpress report form, holding its component cleanup,
' month and year integers, a MySQL reader and connection, and two decimal totals; the constructor
' only builds the controls.
Imports MySql.Data.MySqlClient


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLaporanPiutang2021
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not when finalizing.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim BulanBerjalan As Integer
    Dim BulanSebelum As Integer
    Dim BulanLalu As Integer
    Dim BulanLama As Integer
    Dim BulanDahulu As Integer
    Dim TahunBerjalan As Integer
    Dim TahunSebelum As Integer
    Dim TahunLalu As Integer
    Dim TahunLama As Integer
    Dim TahunDahulu As Integer
    Dim dr As MySqlDataReader
    ''' <summary>
    ''' The connection is created with the form but never opened in this part.
    ''' </summary>
    Dim con As New MySqlConnection
    Dim BCAEDC As Decimal
    Dim BRIEDC As Decimal

    ''' <summary>
    ''' InitializeComponent must run before any control is touched.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
