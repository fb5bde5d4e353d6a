' Designer half of a DevExpress XtraForm: the constructor builds every control through
' InitializeComponent, and Dispose releases the components container before the base form cleans
' up. The WithEvents fields expose the text editors, labels, buttons and the cmbTahun and cmbBulan
' combo boxes to the form's other partial code. Most text editors come in sets named Lalu,
' Sebelum, Berjalan and a total. The six Integer fields at the end are shared state for that code.
Imports MySql.Data.MySqlClient
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPendapatanKolektor2021
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' InitializeComponent must run first so that every WithEvents field refers to a live control
    ''' before any load or event code reads it.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when the designer added no non-visual components, so this check
        ' avoids a null call; when disposing is False, managed objects are left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the form's handle and child controls are always released.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls; assigning a new control to a field
    ''' moves its handlers to that control.
    ''' </summary>
    Friend WithEvents txtBRISebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBriLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBCATotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBCABerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBCASebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBCALalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPiutangAwalGrandTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPiutangAwalBulanBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPiutangAwalBulanSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPiutangAwalBulanLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtFeeAwalGrandTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeAwalBulanBerjalan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeAwalBulanSebelum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeAwalBulanLalu As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTahun As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBulan As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnHitungPiutangFeeAwal As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SimpleButton9 As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' Class-level Dim fields are Private and start at 0 until assigned.
    ''' </summary>
    Dim BulanBerjalan, BulanSebelum, BulanLalu As Integer
    Dim TahunBerjalan, TahunSebelum, TahunLalu As Integer
End Class
