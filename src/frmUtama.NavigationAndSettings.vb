' Routes navigation-bar links and ribbon buttons of the main window to the program's other
' screens, reaching each form through its Visual Basic default instance. Report, ledger and
' monitoring screens become MDI children of this form and are shown modelessly, so several can
' stay open inside it at once. Price, monitoring and setup dialogs are opened with ShowDialog
' instead and block the main window until they close. The handlers keep no state of their own; the
' default form instances are the only shared state, so two links that name the same form reach the
' same window.
Imports System.Data.OleDb
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports DevExpress.XtraGrid
Imports DevExpress.XTraGrid.Views
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports ZenneRix.modKoneksi
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XTraGrid.Columns
Imports DevExpress.XTraGrid.Views.Base
Imports DevExpress.XtraBars

Partial Public Class frmUtama
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' ShowDialog runs a modal loop and returns only after the dialog closes, so the main window
    ''' takes no input meanwhile. No MdiParent is set because a form shown modally cannot be an MDI
    ''' child.
    ''' </summary>
    Private Sub NavBarItem38_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem38.LinkClicked
        frmCargoOnly.ShowDialog()
    End Sub

    Private Sub NavBarItem39_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem39.LinkClicked
        ' Assigning MdiParent to Me works only while this form is an MDI container; the child is
        ' then drawn inside the main window's client area and closes along with it. Show returns
        ' at once, and calling it again on a still-open default instance brings back the same
        ' window rather than a second one.
        With frmCetakDataAgent
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem40_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem40.LinkClicked
        With frmPendapatanKolektor
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem42_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem42.LinkClicked
        With frmLaporanDownPayment
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem43_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem43.LinkClicked
        frmLaporanPiutangEDC.ShowDialog()
    End Sub

    Private Sub NavBarItem14_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem14.LinkClicked
        With frmSaldoAgent
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem45_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem45.LinkClicked
        With frmLaporanAccOnly
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem44_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem44.LinkClicked
        With frmPopUpCargoDetails
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem23_ItemChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavBarItem23.ItemChanged

    End Sub

    Private Sub NavBarItem46_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem46.LinkClicked
        With frmLaporanKeuangan
            .MdiParent = Me
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' This link and NavBarItem47 below open the same default instance of frmMember. Whichever one
    ''' is clicked second just shows the window the first one already opened.
    ''' </summary>
    Private Sub btnMember_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnMember.LinkClicked
        With frmMember
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem47_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem47.LinkClicked
        With frmMember
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub lblHargaLembonganChild_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles lblHargaLembonganChild.ItemClick

    End Sub

    ''' <summary>
    ''' The price dialog is modal, so neither the main window nor any of its MDI children respond
    ''' until it is closed.
    ''' </summary>
    Private Sub btnPrice_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnPrice.ItemClick
        frmDirectPrice.ShowDialog()
    End Sub

    Private Sub btnNett_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnNett.ItemClick
        frmMonitoringEasybook.ShowDialog()
    End Sub

    Private Sub NavBarItem49_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem49.LinkClicked
        frmMasterPengeluaran.ShowDialog()
    End Sub

    Private Sub NavBarItem50_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem50.LinkClicked
        With frmTransaksiPengeluaranAccounting
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem51_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem51.LinkClicked
        With frmJurnalCashBank
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub ribbonControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ribbonControl.Click

    End Sub

    Private Sub NavBarItem52_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem52.LinkClicked
        With frmRekapanCashdanBank
            .MdiParent = Me
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Unlike the report screens, the connection settings form is shown modelessly with no
    ''' MdiParent. It therefore opens as a separate top-level window, and the main window stays
    ''' usable while it is open.
    ''' </summary>
    Private Sub btnSettingKoneksi_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles btnSettingKoneksi.ItemClick
        frmKonfigurasiKoneksi.Show()
    End Sub

    Private Sub btnEstimasiPickupDrop_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnEstimasiPickupDrop.LinkClicked
        With frmEstimasiPickupDrop
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub btnNewArea_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnNewArea.LinkClicked
        ' Shown the same way as the other MDI screens; if this window was closed earlier, its
        ' default instance was disposed and a fresh one is created on this access.
        With frmAreaDinamis
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem53_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem53.LinkClicked
        With frmRekapLaporan
            .MdiParent = Me
            .Show()
        End With
    End Sub

    ''' <summary>
    ''' Both monitoring links share frmMonitoringAcc's default instance. After that window is
    ''' closed, the disposed instance is replaced on the next access, so the form starts again from
    ''' its initial state.
    ''' </summary>
    Private Sub btnMonitoringAccRev_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnMonitoringAccRev.LinkClicked
        With frmMonitoringAcc
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub btnMonitoringAccAcc_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles btnMonitoringAccAcc.LinkClicked
        With frmMonitoringAcc
            .MdiParent = Me
            .Show()
        End With
    End Sub

    Private Sub NavBarItem5_LinkPressed(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem5.LinkPressed

    End Sub

    ''' <summary>
    ''' Modal, like frmCargoOnly. A form closed after ShowDialog is hidden rather than disposed, so
    ''' its default instance survives. The next click therefore reopens that same instance with
    ''' whatever values it last held.
    ''' </summary>
    Private Sub NavBarItem54_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem54.LinkClicked
        frmKontrolNewTrip.ShowDialog()
    End Sub
End Class
