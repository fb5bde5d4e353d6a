' Declares the designer half of a DevExpress form: its fields hold the form's controls and two
' plain values used by the rest of the class. The constructor does nothing but call
' InitializeComponent, and Dispose releases the components container before the base form. Most
' fields come in groups of four text boxes with Total, Cash, BRI and BCA suffixes, one group each
' for TotalBerjalan, Invoice, Collect, CollectDP and Fee.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPendapatan
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Only a managed dispose releases the container, and the Nothing check covers a form that
        ' never had components added to it.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths so the base form always releases its own resources, and it comes last
        ' so the container is released first.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses elsewhere in the partial class bind to these controls; a
    ''' CheckedComboBoxEdit lets several items be checked at once.
    ''' </summary>
    Friend WithEvents cmbTimeNew As DevExpress.XtraEditors.CheckedComboBoxEdit
    Friend WithEvents SimpleButton10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalBerjalanTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBerjalanCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBerjalanBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTotalBerjalanBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtInvoiceTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInvoiceCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInvoiceBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInvoiceBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCollectTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCollectDPTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectDPCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectDPBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectDPBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBruto2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPaidbySaldo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBayarFeeGabung As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    ''' <summary>
    ''' The Fee group names its total field FeeOutTotal rather than FeeTotal, so a search on the
    ''' usual suffix pattern will miss it.
    ''' </summary>
    Friend WithEvents txtFeeOutTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtFeeBCA As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' A bare Dim at class level is Private; StatusAll starts False and Result starts Nothing until
    ''' other code assigns them.
    ''' </summary>
    Dim StatusAll As Boolean
    Dim Result As String
End Class
