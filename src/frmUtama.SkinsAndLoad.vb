' Applies the skin setup to the main ribbon form. On load it reads a server address from the
' registry, loads settings, and locks navigation in login-settings mode. It then opens the update
' dialog whenever the server's version text differs from ServerTerbaru.
Imports DevExpress.XtraEditors.Filtering.Templates
Imports System.Data.SqlClient
Imports DevExpress.XtraNavBar
Imports MySql.Data.MySqlClient

Partial Public Class frmUtama
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Private ServerTerbaru As String = "V.22.4" '<<<<< Server Terbaru

    Public Sub New()

        ' This call is required by the designer.
        InitSkins()

        InitializeComponent()
        ' Runs after InitializeComponent because it fills rgbiSkins, which the designer creates.
        InitSkinGallery()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Public Sub InitSkins()
        DevExpress.Skins.SkinManager.EnableFormSkins()
        DevExpress.UserSkins.BonusSkins.Register()
        DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("Money Twins")
    End Sub

    Private Sub InitSkinGallery()
        DevExpress.XtraBars.Helpers.SkinHelper.InitSkinGallery(Me.rgbiSkins, True)
    End Sub

    Private Sub frmUtama_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        lblLastUpdate.Caption = "HAPPY NEW YEAR!  ~  Update 1 Januari 2023 [ACCOUNTING FIX SORE]"

        ' A missing key or value gives Nothing, so SetServer is skipped.
        Dim IPServer As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\TALVIVIA", "Server", Nothing)
        If Not String.IsNullOrEmpty(IPServer) Then SetServer(IPServer)
        LoadPengaturan()


        ' In login-settings mode the navigation bar and logout button are disabled.
        If isLoginSettings = 1 Then
            navBarControl.Enabled = False
            btnLogout.Enabled = False
        End If

        'Cek apakah login/update versi
        If GetVersiServer() <> ServerTerbaru Then
            frmNewUpdate.ShowDialog()
        End If

    End Sub

    Private Sub inboxItem_LinkClicked(sender As Object, e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles inboxItem.LinkClicked
        ' The default instance of frmBookingList opens as an MDI child inside this window.
        With frmBookingList
            .MdiParent = Me
            .Show()
        End With
    End Sub

End Class
