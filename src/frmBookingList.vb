' Declares part of a DevExpress form that holds grids, tab pages, text edits, buttons, two timers,
' a MySQL connection and reader, and fields for totals and a letter table. The constructor builds
' the controls, and Dispose releases the designer's component container.
Imports MySql.Data.MySqlClient
Imports MessagingToolkit.QRCode.Codec
Imports EASendMail
Imports System.IO.Ports
Imports Microsoft.Reporting.WinForms
Imports System.ComponentModel
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmBookingList
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so managed components are left
        ' alone; components stays Nothing if nothing was added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in both cases so the form's own controls and handle are released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents fields stay Nothing until InitializeComponent assigns them, and Handles clauses
    ''' attach only at that assignment.
    ''' </summary>
    Friend WithEvents GridRefund As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CariToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtKataKunci As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridTransaksiOpen As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView8 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents txtKodePencarianChekcin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ckKantor As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnClearSearch As System.Windows.Forms.PictureBox
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTotalSementara As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents AccOnlyToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SimpleButton8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridPrebooking As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView9 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents SimpleButton11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtGrandTotalCheckin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnMember As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDitlala As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' This one reader is shared across the form, and a MySqlConnection allows only one open reader
    ''' at a time.
    ''' </summary>
    Dim dr As MySqlDataReader
    ''' <summary>
    ''' Created with no connection string, so one must be set before Open.
    ''' </summary>
    Private con As New MySqlConnection
    Dim JamBerangkat, TanggalBerangkat, TanggaldanJamBerangkat As String
    ''' <summary>
    ''' All four start at 0 and are limited to the Integer range.
    ''' </summary>
    Dim TotalLocal, TotalAsing, TotalInfant, TOtalPenumpang As Integer
    ''' <summary>
    ''' It has 26 entries, from index 0 ("A") to 25 ("Z"); index 26 throws IndexOutOfRangeException.
    ''' </summary>
    Dim AkhiranTiket() As String = {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"}

    ''' <summary>
    ''' InitializeComponent must run first, since every control field is Nothing before it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
