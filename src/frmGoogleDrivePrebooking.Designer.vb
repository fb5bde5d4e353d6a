<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGoogleDrivePrebooking
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl2 = New DevExpress.XtraGrid.GridControl
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl3 = New DevExpress.XtraGrid.GridControl
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl4 = New DevExpress.XtraGrid.GridControl
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl5 = New DevExpress.XtraGrid.GridControl
        Me.GridView5 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl6 = New DevExpress.XtraGrid.GridControl
        Me.GridView6 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl7 = New DevExpress.XtraGrid.GridControl
        Me.GridView7 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl8 = New DevExpress.XtraGrid.GridControl
        Me.GridView8 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl9 = New DevExpress.XtraGrid.GridControl
        Me.GridView9 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl10 = New DevExpress.XtraGrid.GridControl
        Me.GridView10 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage11 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl11 = New DevExpress.XtraGrid.GridControl
        Me.GridView11 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage12 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl12 = New DevExpress.XtraGrid.GridControl
        Me.GridView12 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage13 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl13 = New DevExpress.XtraGrid.GridControl
        Me.GridView13 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage14 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl14 = New DevExpress.XtraGrid.GridControl
        Me.GridView14 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage15 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl15 = New DevExpress.XtraGrid.GridControl
        Me.GridView15 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage16 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl16 = New DevExpress.XtraGrid.GridControl
        Me.GridView16 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage17 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl17 = New DevExpress.XtraGrid.GridControl
        Me.GridView17 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage18 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl18 = New DevExpress.XtraGrid.GridControl
        Me.GridView18 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage19 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl19 = New DevExpress.XtraGrid.GridControl
        Me.GridView19 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage20 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl20 = New DevExpress.XtraGrid.GridControl
        Me.GridView20 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage21 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl21 = New DevExpress.XtraGrid.GridControl
        Me.GridView21 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage22 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl22 = New DevExpress.XtraGrid.GridControl
        Me.GridView22 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage23 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl23 = New DevExpress.XtraGrid.GridControl
        Me.GridView23 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage24 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl24 = New DevExpress.XtraGrid.GridControl
        Me.GridView24 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage25 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl25 = New DevExpress.XtraGrid.GridControl
        Me.GridView25 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage26 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl25 = New DevExpress.XtraGrid.GridControl
        Me.GridView26 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage27 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl26 = New DevExpress.XtraGrid.GridControl
        Me.GridView27 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage28 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl27 = New DevExpress.XtraGrid.GridControl
        Me.GridView28 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage29 = New DevExpress.XtraTab.XtraTabPage
        Me.GridControl28 = New DevExpress.XtraGrid.GridControl
        Me.GridView29 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage30 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl30 = New DevExpress.XtraGrid.GridControl
        Me.GridView30 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.XtraTabPage31 = New DevExpress.XtraTab.XtraTabPage
        Me.GridTgl31 = New DevExpress.XtraGrid.GridControl
        Me.GridView31 = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl
        Me.cmbBulan = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblJam = New DevExpress.XtraEditors.LabelControl
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton
        Me.pgGooglrDrive = New System.Windows.Forms.ProgressBar
        Me.lblKeterangan = New DevExpress.XtraEditors.LabelControl
        Me.cmbTahun = New DevExpress.XtraEditors.ComboBoxEdit
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridTgl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.GridTgl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.GridTgl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.GridTgl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage6.SuspendLayout()
        CType(Me.GridTgl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        CType(Me.GridTgl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage8.SuspendLayout()
        CType(Me.GridTgl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage9.SuspendLayout()
        CType(Me.GridTgl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage10.SuspendLayout()
        CType(Me.GridTgl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage11.SuspendLayout()
        CType(Me.GridTgl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage12.SuspendLayout()
        CType(Me.GridTgl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage13.SuspendLayout()
        CType(Me.GridTgl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage14.SuspendLayout()
        CType(Me.GridTgl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage15.SuspendLayout()
        CType(Me.GridTgl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage16.SuspendLayout()
        CType(Me.GridTgl16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage17.SuspendLayout()
        CType(Me.GridTgl17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage18.SuspendLayout()
        CType(Me.GridTgl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage19.SuspendLayout()
        CType(Me.GridTgl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage20.SuspendLayout()
        CType(Me.GridTgl20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView20, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage21.SuspendLayout()
        CType(Me.GridTgl21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView21, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage22.SuspendLayout()
        CType(Me.GridTgl22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView22, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage23.SuspendLayout()
        CType(Me.GridTgl23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView23, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage24.SuspendLayout()
        CType(Me.GridTgl24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView24, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage25.SuspendLayout()
        CType(Me.GridTgl25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView25, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage26.SuspendLayout()
        CType(Me.GridControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView26, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage27.SuspendLayout()
        CType(Me.GridControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView27, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage28.SuspendLayout()
        CType(Me.GridControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView28, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage29.SuspendLayout()
        CType(Me.GridControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView29, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage30.SuspendLayout()
        CType(Me.GridTgl30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView30, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage31.SuspendLayout()
        CType(Me.GridTgl31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureEdit1
        '
        Me.PictureEdit1.EditValue = My.Resources.Resources.btnInfo
        Me.PictureEdit1.Location = New System.Drawing.Point(12, 16)
        Me.PictureEdit1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Properties.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.PictureEdit1.Properties.Appearance.Options.UseBackColor = True
        Me.PictureEdit1.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PictureEdit1.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.PictureEdit1.Size = New System.Drawing.Size(37, 39)
        Me.PictureEdit1.TabIndex = 6
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl2.Location = New System.Drawing.Point(56, 38)
        Me.LabelControl2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(244, 18)
        Me.LabelControl2.TabIndex = 5
        Me.LabelControl2.Text = "Generate file excel untuk google drive"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl1.Location = New System.Drawing.Point(56, 15)
        Me.LabelControl1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(111, 21)
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Google Drive"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GridTgl2)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl2
        '
        Me.GridTgl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl2.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl2.MainView = Me.GridView2
        Me.GridTgl2.Name = "GridTgl2"
        Me.GridTgl2.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl2.TabIndex = 8
        Me.GridTgl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.GridControl = Me.GridTgl2
        Me.GridView2.Name = "GridView2"
        Me.GridView2.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridTgl3)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl3
        '
        Me.GridTgl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl3.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl3.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl3.MainView = Me.GridView3
        Me.GridTgl3.Name = "GridTgl3"
        Me.GridTgl3.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl3.TabIndex = 9
        Me.GridTgl3.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.GridControl = Me.GridTgl3
        Me.GridView3.Name = "GridView3"
        Me.GridView3.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.GridTgl4)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl4
        '
        Me.GridTgl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl4.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl4.MainView = Me.GridView4
        Me.GridTgl4.Name = "GridTgl4"
        Me.GridTgl4.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl4.TabIndex = 9
        Me.GridTgl4.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.GridControl = Me.GridTgl4
        Me.GridView4.Name = "GridView4"
        Me.GridView4.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.GridTgl5)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl5
        '
        Me.GridTgl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl5.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl5.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl5.MainView = Me.GridView5
        Me.GridTgl5.Name = "GridTgl5"
        Me.GridTgl5.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl5.TabIndex = 9
        Me.GridTgl5.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.GridControl = Me.GridTgl5
        Me.GridView5.Name = "GridView5"
        Me.GridView5.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage6
        '
        Me.XtraTabPage6.Controls.Add(Me.GridTgl6)
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl6
        '
        Me.GridTgl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl6.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl6.MainView = Me.GridView6
        Me.GridTgl6.Name = "GridTgl6"
        Me.GridTgl6.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl6.TabIndex = 9
        Me.GridTgl6.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.GridControl = Me.GridTgl6
        Me.GridView6.Name = "GridView6"
        Me.GridView6.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage7
        '
        Me.XtraTabPage7.Controls.Add(Me.GridTgl7)
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl7
        '
        Me.GridTgl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl7.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl7.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl7.MainView = Me.GridView7
        Me.GridTgl7.Name = "GridTgl7"
        Me.GridTgl7.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl7.TabIndex = 9
        Me.GridTgl7.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.GridControl = Me.GridTgl7
        Me.GridView7.Name = "GridView7"
        Me.GridView7.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage8
        '
        Me.XtraTabPage8.Controls.Add(Me.GridTgl8)
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl8
        '
        Me.GridTgl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl8.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl8.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl8.MainView = Me.GridView8
        Me.GridTgl8.Name = "GridTgl8"
        Me.GridTgl8.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl8.TabIndex = 9
        Me.GridTgl8.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        '
        'GridView8
        '
        Me.GridView8.GridControl = Me.GridTgl8
        Me.GridView8.Name = "GridView8"
        Me.GridView8.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage9
        '
        Me.XtraTabPage9.Controls.Add(Me.GridTgl9)
        Me.XtraTabPage9.Name = "XtraTabPage9"
        Me.XtraTabPage9.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl9
        '
        Me.GridTgl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl9.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl9.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl9.MainView = Me.GridView9
        Me.GridTgl9.Name = "GridTgl9"
        Me.GridTgl9.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl9.TabIndex = 9
        Me.GridTgl9.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'GridView9
        '
        Me.GridView9.GridControl = Me.GridTgl9
        Me.GridView9.Name = "GridView9"
        Me.GridView9.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage10
        '
        Me.XtraTabPage10.Controls.Add(Me.GridTgl10)
        Me.XtraTabPage10.Name = "XtraTabPage10"
        Me.XtraTabPage10.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl10
        '
        Me.GridTgl10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl10.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl10.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl10.MainView = Me.GridView10
        Me.GridTgl10.Name = "GridTgl10"
        Me.GridTgl10.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl10.TabIndex = 9
        Me.GridTgl10.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView10})
        '
        'GridView10
        '
        Me.GridView10.GridControl = Me.GridTgl10
        Me.GridView10.Name = "GridView10"
        Me.GridView10.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage11
        '
        Me.XtraTabPage11.Controls.Add(Me.GridTgl11)
        Me.XtraTabPage11.Name = "XtraTabPage11"
        Me.XtraTabPage11.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl11
        '
        Me.GridTgl11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl11.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl11.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl11.MainView = Me.GridView11
        Me.GridTgl11.Name = "GridTgl11"
        Me.GridTgl11.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl11.TabIndex = 9
        Me.GridTgl11.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView11})
        '
        'GridView11
        '
        Me.GridView11.GridControl = Me.GridTgl11
        Me.GridView11.Name = "GridView11"
        Me.GridView11.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage12
        '
        Me.XtraTabPage12.Controls.Add(Me.GridTgl12)
        Me.XtraTabPage12.Name = "XtraTabPage12"
        Me.XtraTabPage12.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl12
        '
        Me.GridTgl12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl12.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl12.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl12.MainView = Me.GridView12
        Me.GridTgl12.Name = "GridTgl12"
        Me.GridTgl12.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl12.TabIndex = 9
        Me.GridTgl12.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView12})
        '
        'GridView12
        '
        Me.GridView12.GridControl = Me.GridTgl12
        Me.GridView12.Name = "GridView12"
        Me.GridView12.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage13
        '
        Me.XtraTabPage13.Controls.Add(Me.GridTgl13)
        Me.XtraTabPage13.Name = "XtraTabPage13"
        Me.XtraTabPage13.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl13
        '
        Me.GridTgl13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl13.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl13.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl13.MainView = Me.GridView13
        Me.GridTgl13.Name = "GridTgl13"
        Me.GridTgl13.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl13.TabIndex = 9
        Me.GridTgl13.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView13})
        '
        'GridView13
        '
        Me.GridView13.GridControl = Me.GridTgl13
        Me.GridView13.Name = "GridView13"
        Me.GridView13.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage14
        '
        Me.XtraTabPage14.Controls.Add(Me.GridTgl14)
        Me.XtraTabPage14.Name = "XtraTabPage14"
        Me.XtraTabPage14.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl14
        '
        Me.GridTgl14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl14.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl14.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl14.MainView = Me.GridView14
        Me.GridTgl14.Name = "GridTgl14"
        Me.GridTgl14.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl14.TabIndex = 9
        Me.GridTgl14.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView14})
        '
        'GridView14
        '
        Me.GridView14.GridControl = Me.GridTgl14
        Me.GridView14.Name = "GridView14"
        Me.GridView14.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage15
        '
        Me.XtraTabPage15.Controls.Add(Me.GridTgl15)
        Me.XtraTabPage15.Name = "XtraTabPage15"
        Me.XtraTabPage15.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl15
        '
        Me.GridTgl15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl15.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl15.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl15.MainView = Me.GridView15
        Me.GridTgl15.Name = "GridTgl15"
        Me.GridTgl15.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl15.TabIndex = 9
        Me.GridTgl15.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView15})
        '
        'GridView15
        '
        Me.GridView15.GridControl = Me.GridTgl15
        Me.GridView15.Name = "GridView15"
        Me.GridView15.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage16
        '
        Me.XtraTabPage16.Controls.Add(Me.GridTgl16)
        Me.XtraTabPage16.Name = "XtraTabPage16"
        Me.XtraTabPage16.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl16
        '
        Me.GridTgl16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl16.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl16.MainView = Me.GridView16
        Me.GridTgl16.Name = "GridTgl16"
        Me.GridTgl16.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl16.TabIndex = 9
        Me.GridTgl16.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView16})
        '
        'GridView16
        '
        Me.GridView16.GridControl = Me.GridTgl16
        Me.GridView16.Name = "GridView16"
        Me.GridView16.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage17
        '
        Me.XtraTabPage17.Controls.Add(Me.GridTgl17)
        Me.XtraTabPage17.Name = "XtraTabPage17"
        Me.XtraTabPage17.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl17
        '
        Me.GridTgl17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl17.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl17.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl17.MainView = Me.GridView17
        Me.GridTgl17.Name = "GridTgl17"
        Me.GridTgl17.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl17.TabIndex = 9
        Me.GridTgl17.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView17})
        '
        'GridView17
        '
        Me.GridView17.GridControl = Me.GridTgl17
        Me.GridView17.Name = "GridView17"
        Me.GridView17.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage18
        '
        Me.XtraTabPage18.Controls.Add(Me.GridTgl18)
        Me.XtraTabPage18.Name = "XtraTabPage18"
        Me.XtraTabPage18.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl18
        '
        Me.GridTgl18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl18.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl18.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl18.MainView = Me.GridView18
        Me.GridTgl18.Name = "GridTgl18"
        Me.GridTgl18.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl18.TabIndex = 9
        Me.GridTgl18.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView18})
        '
        'GridView18
        '
        Me.GridView18.GridControl = Me.GridTgl18
        Me.GridView18.Name = "GridView18"
        Me.GridView18.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage19
        '
        Me.XtraTabPage19.Controls.Add(Me.GridTgl19)
        Me.XtraTabPage19.Name = "XtraTabPage19"
        Me.XtraTabPage19.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl19
        '
        Me.GridTgl19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl19.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl19.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl19.MainView = Me.GridView19
        Me.GridTgl19.Name = "GridTgl19"
        Me.GridTgl19.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl19.TabIndex = 9
        Me.GridTgl19.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView19})
        '
        'GridView19
        '
        Me.GridView19.GridControl = Me.GridTgl19
        Me.GridView19.Name = "GridView19"
        Me.GridView19.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage20
        '
        Me.XtraTabPage20.Controls.Add(Me.GridTgl20)
        Me.XtraTabPage20.Name = "XtraTabPage20"
        Me.XtraTabPage20.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl20
        '
        Me.GridTgl20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl20.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl20.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl20.MainView = Me.GridView20
        Me.GridTgl20.Name = "GridTgl20"
        Me.GridTgl20.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl20.TabIndex = 9
        Me.GridTgl20.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView20})
        '
        'GridView20
        '
        Me.GridView20.GridControl = Me.GridTgl20
        Me.GridView20.Name = "GridView20"
        Me.GridView20.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage21
        '
        Me.XtraTabPage21.Controls.Add(Me.GridTgl21)
        Me.XtraTabPage21.Name = "XtraTabPage21"
        Me.XtraTabPage21.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl21
        '
        Me.GridTgl21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl21.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl21.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl21.MainView = Me.GridView21
        Me.GridTgl21.Name = "GridTgl21"
        Me.GridTgl21.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl21.TabIndex = 9
        Me.GridTgl21.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView21})
        '
        'GridView21
        '
        Me.GridView21.GridControl = Me.GridTgl21
        Me.GridView21.Name = "GridView21"
        Me.GridView21.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage22
        '
        Me.XtraTabPage22.Controls.Add(Me.GridTgl22)
        Me.XtraTabPage22.Name = "XtraTabPage22"
        Me.XtraTabPage22.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl22
        '
        Me.GridTgl22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl22.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl22.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl22.MainView = Me.GridView22
        Me.GridTgl22.Name = "GridTgl22"
        Me.GridTgl22.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl22.TabIndex = 9
        Me.GridTgl22.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView22})
        '
        'GridView22
        '
        Me.GridView22.GridControl = Me.GridTgl22
        Me.GridView22.Name = "GridView22"
        Me.GridView22.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage23
        '
        Me.XtraTabPage23.Controls.Add(Me.GridTgl23)
        Me.XtraTabPage23.Name = "XtraTabPage23"
        Me.XtraTabPage23.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl23
        '
        Me.GridTgl23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl23.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl23.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl23.MainView = Me.GridView23
        Me.GridTgl23.Name = "GridTgl23"
        Me.GridTgl23.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl23.TabIndex = 9
        Me.GridTgl23.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView23})
        '
        'GridView23
        '
        Me.GridView23.GridControl = Me.GridTgl23
        Me.GridView23.Name = "GridView23"
        Me.GridView23.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage24
        '
        Me.XtraTabPage24.Controls.Add(Me.GridTgl24)
        Me.XtraTabPage24.Name = "XtraTabPage24"
        Me.XtraTabPage24.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl24
        '
        Me.GridTgl24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl24.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl24.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl24.MainView = Me.GridView24
        Me.GridTgl24.Name = "GridTgl24"
        Me.GridTgl24.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl24.TabIndex = 9
        Me.GridTgl24.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView24})
        '
        'GridView24
        '
        Me.GridView24.GridControl = Me.GridTgl24
        Me.GridView24.Name = "GridView24"
        Me.GridView24.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage25
        '
        Me.XtraTabPage25.Controls.Add(Me.GridTgl25)
        Me.XtraTabPage25.Name = "XtraTabPage25"
        Me.XtraTabPage25.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl25
        '
        Me.GridTgl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl25.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl25.MainView = Me.GridView25
        Me.GridTgl25.Name = "GridTgl25"
        Me.GridTgl25.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl25.TabIndex = 9
        Me.GridTgl25.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView25})
        '
        'GridView25
        '
        Me.GridView25.GridControl = Me.GridTgl25
        Me.GridView25.Name = "GridView25"
        Me.GridView25.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage26
        '
        Me.XtraTabPage26.Controls.Add(Me.GridControl25)
        Me.XtraTabPage26.Name = "XtraTabPage26"
        Me.XtraTabPage26.Size = New System.Drawing.Size(904, 447)
        '
        'GridControl25
        '
        Me.GridControl25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl25.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl25.Location = New System.Drawing.Point(0, 0)
        Me.GridControl25.MainView = Me.GridView26
        Me.GridControl25.Name = "GridControl25"
        Me.GridControl25.Size = New System.Drawing.Size(904, 447)
        Me.GridControl25.TabIndex = 9
        Me.GridControl25.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView26})
        '
        'GridView26
        '
        Me.GridView26.GridControl = Me.GridControl25
        Me.GridView26.Name = "GridView26"
        Me.GridView26.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage27
        '
        Me.XtraTabPage27.Controls.Add(Me.GridControl26)
        Me.XtraTabPage27.Name = "XtraTabPage27"
        Me.XtraTabPage27.Size = New System.Drawing.Size(904, 447)
        '
        'GridControl26
        '
        Me.GridControl26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl26.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl26.Location = New System.Drawing.Point(0, 0)
        Me.GridControl26.MainView = Me.GridView27
        Me.GridControl26.Name = "GridControl26"
        Me.GridControl26.Size = New System.Drawing.Size(904, 447)
        Me.GridControl26.TabIndex = 9
        Me.GridControl26.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView27})
        '
        'GridView27
        '
        Me.GridView27.GridControl = Me.GridControl26
        Me.GridView27.Name = "GridView27"
        Me.GridView27.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage28
        '
        Me.XtraTabPage28.Controls.Add(Me.GridControl27)
        Me.XtraTabPage28.Name = "XtraTabPage28"
        Me.XtraTabPage28.Size = New System.Drawing.Size(904, 447)
        '
        'GridControl27
        '
        Me.GridControl27.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl27.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl27.Location = New System.Drawing.Point(0, 0)
        Me.GridControl27.MainView = Me.GridView28
        Me.GridControl27.Name = "GridControl27"
        Me.GridControl27.Size = New System.Drawing.Size(904, 447)
        Me.GridControl27.TabIndex = 9
        Me.GridControl27.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView28})
        '
        'GridView28
        '
        Me.GridView28.GridControl = Me.GridControl27
        Me.GridView28.Name = "GridView28"
        Me.GridView28.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage29
        '
        Me.XtraTabPage29.Controls.Add(Me.GridControl28)
        Me.XtraTabPage29.Name = "XtraTabPage29"
        Me.XtraTabPage29.Size = New System.Drawing.Size(904, 447)
        '
        'GridControl28
        '
        Me.GridControl28.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl28.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridControl28.Location = New System.Drawing.Point(0, 0)
        Me.GridControl28.MainView = Me.GridView29
        Me.GridControl28.Name = "GridControl28"
        Me.GridControl28.Size = New System.Drawing.Size(904, 447)
        Me.GridControl28.TabIndex = 9
        Me.GridControl28.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView29})
        '
        'GridView29
        '
        Me.GridView29.GridControl = Me.GridControl28
        Me.GridView29.Name = "GridView29"
        Me.GridView29.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage30
        '
        Me.XtraTabPage30.Controls.Add(Me.GridTgl30)
        Me.XtraTabPage30.Name = "XtraTabPage30"
        Me.XtraTabPage30.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl30
        '
        Me.GridTgl30.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl30.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl30.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl30.MainView = Me.GridView30
        Me.GridTgl30.Name = "GridTgl30"
        Me.GridTgl30.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl30.TabIndex = 9
        Me.GridTgl30.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView30})
        '
        'GridView30
        '
        Me.GridView30.GridControl = Me.GridTgl30
        Me.GridView30.Name = "GridView30"
        Me.GridView30.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'XtraTabPage31
        '
        Me.XtraTabPage31.Controls.Add(Me.GridTgl31)
        Me.XtraTabPage31.Name = "XtraTabPage31"
        Me.XtraTabPage31.Size = New System.Drawing.Size(904, 447)
        '
        'GridTgl31
        '
        Me.GridTgl31.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridTgl31.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GridTgl31.Location = New System.Drawing.Point(0, 0)
        Me.GridTgl31.MainView = Me.GridView31
        Me.GridTgl31.Name = "GridTgl31"
        Me.GridTgl31.Size = New System.Drawing.Size(904, 447)
        Me.GridTgl31.TabIndex = 9
        Me.GridTgl31.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView31})
        '
        'GridView31
        '
        Me.GridView31.GridControl = Me.GridTgl31
        Me.GridView31.Name = "GridView31"
        Me.GridView31.VertScrollVisibility = DevExpress.XtraGrid.Views.Base.ScrollVisibility.Always
        '
        'LabelControl9
        '
        Me.LabelControl9.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl9.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.LabelControl9.Location = New System.Drawing.Point(16, 81)
        Me.LabelControl9.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(80, 18)
        Me.LabelControl9.TabIndex = 74
        Me.LabelControl9.Text = "Pilih Bulan"
        '
        'cmbBulan
        '
        Me.cmbBulan.EditValue = "Januari"
        Me.cmbBulan.Location = New System.Drawing.Point(97, 74)
        Me.cmbBulan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbBulan.Name = "cmbBulan"
        Me.cmbBulan.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cmbBulan.Properties.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.cmbBulan.Properties.Appearance.Options.UseFont = True
        Me.cmbBulan.Properties.Appearance.Options.UseForeColor = True
        Me.cmbBulan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbBulan.Properties.Items.AddRange(New Object() {"Januari", "Februari", "Maret", "April", "Mei", "Juni", "Juli", "Agustus", "September", "Oktober", "November", "Desember"})
        Me.cmbBulan.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cmbBulan.Size = New System.Drawing.Size(306, 28)
        Me.cmbBulan.TabIndex = 75
        '
        'lblJam
        '
        Me.lblJam.Appearance.Font = New System.Drawing.Font("Tahoma", 10.5!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle))
        Me.lblJam.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblJam.Location = New System.Drawing.Point(164, 15)
        Me.lblJam.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblJam.Name = "lblJam"
        Me.lblJam.Size = New System.Drawing.Size(50, 21)
        Me.lblJam.TabIndex = 76
        Me.lblJam.Text = "00:00"
        Me.lblJam.Visible = False
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SimpleButton1.Appearance.ForeColor = System.Drawing.Color.Navy
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Appearance.Options.UseForeColor = True
        Me.SimpleButton1.Image = My.Resources.Resources.News_icon
        Me.SimpleButton1.Location = New System.Drawing.Point(560, 71)
        Me.SimpleButton1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(131, 31)
        Me.SimpleButton1.TabIndex = 77
        Me.SimpleButton1.Text = "Save Excel"
        '
        'pgGooglrDrive
        '
        Me.pgGooglrDrive.Location = New System.Drawing.Point(12, 111)
        Me.pgGooglrDrive.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pgGooglrDrive.Name = "pgGooglrDrive"
        Me.pgGooglrDrive.Size = New System.Drawing.Size(679, 28)
        Me.pgGooglrDrive.TabIndex = 78
        '
        'lblKeterangan
        '
        Me.lblKeterangan.Appearance.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblKeterangan.Appearance.ForeColor = System.Drawing.Color.Red
        Me.lblKeterangan.Location = New System.Drawing.Point(12, 142)
        Me.lblKeterangan.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.lblKeterangan.Name = "lblKeterangan"
        Me.lblKeterangan.Size = New System.Drawing.Size(6, 17)
        Me.lblKeterangan.TabIndex = 79
        Me.lblKeterangan.Text = "-"
        '
        'cmbTahun
        '
        Me.cmbTahun.Location = New System.Drawing.Point(409, 74)
        Me.cmbTahun.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbTahun.Name = "cmbTahun"
        Me.cmbTahun.Properties.Appearance.Font = New System.Drawing.Font("Tahoma", 11.0!)
        Me.cmbTahun.Properties.Appearance.Options.UseFont = True
        Me.cmbTahun.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cmbTahun.Properties.Items.AddRange(New Object() {"2022", "2023", "2024", "2025"})
        Me.cmbTahun.Size = New System.Drawing.Size(141, 28)
        Me.cmbTahun.TabIndex = 342
        '
        'frmGoogleDrivePrebooking
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 170)
        Me.Controls.Add(Me.cmbTahun)
        Me.Controls.Add(Me.lblKeterangan)
        Me.Controls.Add(Me.pgGooglrDrive)
        Me.Controls.Add(Me.SimpleButton1)
        Me.Controls.Add(Me.lblJam)
        Me.Controls.Add(Me.cmbBulan)
        Me.Controls.Add(Me.LabelControl9)
        Me.Controls.Add(Me.PictureEdit1)
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.LabelControl1)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmGoogleDrivePrebooking"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form Generate File Google Drive"
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.GridTgl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.GridTgl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.GridTgl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.GridTgl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage6.ResumeLayout(False)
        CType(Me.GridTgl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        CType(Me.GridTgl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage8.ResumeLayout(False)
        CType(Me.GridTgl8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage9.ResumeLayout(False)
        CType(Me.GridTgl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage10.ResumeLayout(False)
        CType(Me.GridTgl10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage11.ResumeLayout(False)
        CType(Me.GridTgl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage12.ResumeLayout(False)
        CType(Me.GridTgl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage13.ResumeLayout(False)
        CType(Me.GridTgl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage14.ResumeLayout(False)
        CType(Me.GridTgl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView14, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage15.ResumeLayout(False)
        CType(Me.GridTgl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage16.ResumeLayout(False)
        CType(Me.GridTgl16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage17.ResumeLayout(False)
        CType(Me.GridTgl17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage18.ResumeLayout(False)
        CType(Me.GridTgl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage19.ResumeLayout(False)
        CType(Me.GridTgl19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage20.ResumeLayout(False)
        CType(Me.GridTgl20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView20, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage21.ResumeLayout(False)
        CType(Me.GridTgl21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView21, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage22.ResumeLayout(False)
        CType(Me.GridTgl22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView22, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage23.ResumeLayout(False)
        CType(Me.GridTgl23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage24.ResumeLayout(False)
        CType(Me.GridTgl24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView24, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage25.ResumeLayout(False)
        CType(Me.GridTgl25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView25, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage26.ResumeLayout(False)
        CType(Me.GridControl25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView26, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage27.ResumeLayout(False)
        CType(Me.GridControl26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView27, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage28.ResumeLayout(False)
        CType(Me.GridControl27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView28, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage29.ResumeLayout(False)
        CType(Me.GridControl28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView29, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage30.ResumeLayout(False)
        CType(Me.GridTgl30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView30, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage31.ResumeLayout(False)
        CType(Me.GridTgl31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbBulan.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cmbTahun.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbBulan As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage6 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage7 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage8 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage9 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage10 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage11 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage12 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage13 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage14 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage15 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage16 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage17 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage18 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage19 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage20 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage21 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage22 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage23 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage24 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage25 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage26 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage27 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage28 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage29 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage30 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage31 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridTgl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl3 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView3 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl4 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl5 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl6 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView6 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl7 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView7 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl8 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView8 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl9 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView9 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl10 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView10 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl11 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView11 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl12 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView12 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl13 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView13 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl14 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView14 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl15 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView15 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl16 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView16 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl17 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView17 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl18 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView18 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl19 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView19 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl20 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView20 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl21 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView21 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl22 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView22 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl23 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView23 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl24 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView24 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl25 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView25 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl25 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView26 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl26 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView27 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl27 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView28 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridControl28 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView29 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl30 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView30 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents GridTgl31 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView31 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents lblJam As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SimpleButton1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents pgGooglrDrive As System.Windows.Forms.ProgressBar
    Friend WithEvents lblKeterangan As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cmbTahun As DevExpress.XtraEditors.ComboBoxEdit
End Class
