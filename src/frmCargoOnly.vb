' Declares a DevExpress XtraForm partial class with its on-screen controls, a random number
' generator and a boolean flag; the constructor builds the controls and Dispose releases the
' designer's component container.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmCargoOnly
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' A class-level Dim is private, and one Random per form means successive draws come from one
    ''' sequence.
    ''' </summary>
    Dim generator As New Random()
    ''' <summary>
    ''' Starts False for every new form instance.
    ''' </summary>
    Private isHilang As Boolean = False

    ''' <summary>
    ''' The WithEvents control fields stay Nothing until InitializeComponent runs, so it must come
    ''' first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components container can be Nothing. Managed parts are released only when disposing
        ' is True, not from a finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call runs in every case so the form's own resources are freed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these controls, and Friend exposes them within the
    ''' assembly.
    ''' </summary>
    Friend WithEvents LabelControl56 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents lblTicketHilang As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTicketNumber_Belakang As DevExpress.XtraEditors.TextEdit
    Friend WithEvents PictureEdit2 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents cmbAgent As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtPenerima As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPengirim As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtHPBooked As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl54 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblResi As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTicketNumber_Depan As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubTotal1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubTotal6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubTotal5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubTotal4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSubTotal3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSubTotal2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' This is a standard Windows Forms CheckBox rather than a DevExpress editor.
    ''' </summary>
    Friend WithEvents CkOtomatis As System.Windows.Forms.CheckBox
End Class
