' Declares the controls of a DevExpress ribbon form and disposes them. The form has a ribbon with
' login fields, price display items and skin and exit groups, plus navigation bar items, a status
' bar, two timers and a tabbed MDI manager. All controls are held in Friend WithEvents fields, so
' any part of this partial class can bind their events with Handles clauses. A few private fields
' at the end hold per-form state for code elsewhere in the class. Disposal releases the component
' container first and then the base form.
Imports MySql.Data.MySqlClient
Imports System.IO.Ports
Imports EASendMail
Imports System.Security.Permissions
Imports System.Diagnostics
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmUtama
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Try/Finally makes sure the base form is still disposed even if disposing the
        ' component container throws, so the window handle is never left behind.
        Try
            ' When disposing is False the call comes from finalization, and other managed objects
            ' must not be touched. The components container can also be Nothing if no non-visual
            ' component was ever added to it, so both checks are needed before calling Dispose.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This runs last so the container's components are released before the base form tears
            ' down its own handle and child controls.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Each WithEvents field automatically unhooks the Handles-bound handlers from the old object
    ''' and hooks them to the new one whenever the field is reassigned. Replacing a control by
    ''' assignment therefore keeps its event wiring.
    ''' </summary>
    Friend WithEvents ribbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents siStatus As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents fileRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents alignButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents iBoldFontStyle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iItalicFontStyle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iUnderlinedFontStyle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents fontStyleButtonGroup As DevExpress.XtraBars.BarButtonGroup
    Friend WithEvents iLeftTextAlign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iCenterTextAlign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iRightTextAlign As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents skinsRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgbiSkins As DevExpress.XtraBars.RibbonGalleryBarItem
    Friend WithEvents exitRibbonPageGroup As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents iExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents iAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents appMenu As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents ribbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ribbonImageCollection As DevExpress.Utils.ImageCollection
    Friend WithEvents ribbonImageCollectionLarge As DevExpress.Utils.ImageCollection
    Friend WithEvents navbarImageList As System.Windows.Forms.ImageList
    Friend WithEvents navbarImageListLarge As System.Windows.Forms.ImageList
    Friend WithEvents inboxItem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents tasksItem As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' The username box is a ribbon edit item whose editor comes from RepositoryItemTextEdit1. The
    ''' text typed is read through the item's EditValue, which is Nothing until the user enters
    ''' something.
    ''' </summary>
    Friend WithEvents txtUsername As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    ''' <summary>
    ''' The password item uses its own repository item, RepositoryItemTextEdit2, so masking or other
    ''' editor settings can differ from the username box without affecting it.
    ''' </summary>
    Friend WithEvents txtPassword As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemTextEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents btnLogin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnLogout As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The tabbed MDI manager shows MDI child forms as tabs. For it to do anything, this form must
    ''' act as an MDI container and child forms must set it as their MdiParent.
    ''' </summary>
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents lblJam As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update ribbon items
    ''' such as lblJam directly without Invoke.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' This second timer is also UI-thread based. Long work in its Tick handler blocks the form,
    ''' because the next tick and all user input wait for it to finish.
    ''' </summary>
    Friend WithEvents TimerPing As System.Windows.Forms.Timer
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem5 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents navAccounting As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem9 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem10 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem11 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem12 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem13 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem14 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem15 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents homeRibbonPage As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents NavBarItem16 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem17 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem43 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem44 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem45 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem46 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnMember As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem47 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents BarStaticItem8 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem9 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents LocalPrice As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemTextEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit4 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RepositoryItemTextEdit5 As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents BarStaticItem12 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem13 As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' The price items come in Adult and Child pairs, one pair per ribbon group. Their values live
    ''' in each item's Caption, so code that fills them must set both members of a pair to keep them
    ''' consistent.
    ''' </summary>
    Friend WithEvents lblHargaLembonganAdult As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblHargaLembonganChild As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem14 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem15 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem16 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem17 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblHargaBaliAdult As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblHargaBaliChild As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarStaticItem20 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem21 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem22 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem23 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblHargaKitasAdult As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblHargaKitasChild As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem10 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem11 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem18 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents BarStaticItem19 As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblHargaDomestikAdult As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblhargaDomestikChild As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' These ribbon buttons sit beside the price groups, and their Click handlers must be bound
    ''' through Handles or AddHandler somewhere in the class.
    ''' </summary>
    Friend WithEvents btnPrice As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarItem48 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnNett As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents NavBarItem49 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem50 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem51 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem52 As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' The connection settings button is a plain ribbon button. It has no link to the MySQL import
    ''' above except through whatever handler is bound to it.
    ''' </summary>
    Friend WithEvents btnSettingKoneksi As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnEstimasiPickupDrop As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnNewArea As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem53 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnMonitoringAccRev As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents btnMonitoringAccAcc As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem54 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents BarButtonItem4 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem6 As DevExpress.XtraBars.BarButtonItem

    ''' <summary>
    ''' A Dim at class level declares a Private field. This string therefore starts as Nothing, and
    ''' code that reads it before assigning it must allow for that.
    ''' </summary>
    Dim inf As String
    Dim x As Process
    ''' <summary>
    ''' As an Integer field, this counter starts at 0 for each new form instance and keeps its value
    ''' for as long as the form lives.
    ''' </summary>
    Dim Counter As Integer

End Class
