' Declares part of a DevExpress XtraForm: the constructor runs InitializeComponent, and Dispose
' releases the designer's component container before the base form cleans up. The class also holds
' text editors, labels and six private integer fields.
Imports System.Data.DataTable
Imports MySql.Data.MySqlClient
Imports System.Collections.Generic
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmLaporanKeuangan
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Each instance runs InitializeComponent inside its constructor, so whatever it sets up is
    ''' done before the caller receives the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and managed objects must not
        ' be touched. components stays Nothing when no container was ever created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs whether or not disposing is True, so the base form always releases its own
        ' resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Because these fields are WithEvents, any handler bound with Handles follows the field.
    ''' Assigning a new control moves the handlers to it.
    ''' </summary>
    Friend WithEvents txtInvoiceCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInvoiceBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInvoiceBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCollectTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtCollectBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtGrandTotalTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGrandTotalCash As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGrandTotalBRI As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtGrandTotalBCA As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBruto As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtSisaPiutang As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPaidBySaldo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtNet As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotalKomisiAwal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtCollectDP As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtTotal As DevExpress.XtraEditors.TextEdit

    ''' <summary>
    ''' Dim at class level makes these fields Private, and each one reads 0 until it is assigned.
    ''' </summary>
    Dim BulanBerjalan As Integer
    Dim BulanSebelum As Integer
    Dim BulanLalu As Integer
    Dim TahunBerjalan As Integer
    Dim TahunSebelum As Integer
    Dim TahunLalu As Integer

End Class
