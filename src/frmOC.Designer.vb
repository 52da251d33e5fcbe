<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOC
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOC))
        Me.btnOps = New System.Windows.Forms.Button()
        Me.btnSearch = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnPlay = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblRan = New System.Windows.Forms.Label()
        Me.pbMin = New System.Windows.Forms.PictureBox()
        Me.pbCls = New System.Windows.Forms.PictureBox()
        Me.WebM = New System.Windows.Forms.WebBrowser()
        Me.IList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.mnuRad = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.mnuTuck = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuFav = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCStation = New System.Windows.Forms.ToolStripComboBox()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuPlay = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuSStation = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuRStation = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuLinks = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuShoutcast = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuVote = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuAboutHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.mnuExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.PB2 = New System.Windows.Forms.PictureBox()
        Me.PB3 = New System.Windows.Forms.PictureBox()
        Me.PB4 = New System.Windows.Forms.PictureBox()
        Me.PB5 = New System.Windows.Forms.PictureBox()
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.PB6 = New System.Windows.Forms.PictureBox()
        Me.PB10 = New System.Windows.Forms.PictureBox()
        Me.PB9 = New System.Windows.Forms.PictureBox()
        Me.PB8 = New System.Windows.Forms.PictureBox()
        Me.PB7 = New System.Windows.Forms.PictureBox()
        Me.PB11 = New System.Windows.Forms.PictureBox()
        Me.PB15 = New System.Windows.Forms.PictureBox()
        Me.PB14 = New System.Windows.Forms.PictureBox()
        Me.PB13 = New System.Windows.Forms.PictureBox()
        Me.PB12 = New System.Windows.Forms.PictureBox()
        CType(Me.pbMin, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCls, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.mnuRad.SuspendLayout()
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnOps
        '
        Me.btnOps.BackColor = System.Drawing.Color.Black
        Me.btnOps.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnOps.FlatAppearance.BorderSize = 5
        Me.btnOps.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnOps.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnOps.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnOps.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnOps.ForeColor = System.Drawing.Color.Navy
        Me.btnOps.Location = New System.Drawing.Point(24, 275)
        Me.btnOps.Name = "btnOps"
        Me.btnOps.Size = New System.Drawing.Size(70, 21)
        Me.btnOps.TabIndex = 107
        Me.btnOps.Text = "Opções"
        Me.btnOps.UseVisualStyleBackColor = False
        '
        'btnSearch
        '
        Me.btnSearch.BackColor = System.Drawing.Color.Black
        Me.btnSearch.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSearch.FlatAppearance.BorderSize = 5
        Me.btnSearch.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnSearch.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnSearch.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnSearch.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSearch.ForeColor = System.Drawing.Color.Navy
        Me.btnSearch.Location = New System.Drawing.Point(271, 275)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(81, 21)
        Me.btnSearch.TabIndex = 106
        Me.btnSearch.Text = "Procurar"
        Me.btnSearch.UseVisualStyleBackColor = False
        '
        'btnStop
        '
        Me.btnStop.BackColor = System.Drawing.Color.Black
        Me.btnStop.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnStop.FlatAppearance.BorderSize = 5
        Me.btnStop.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnStop.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnStop.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnStop.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStop.ForeColor = System.Drawing.Color.Navy
        Me.btnStop.Location = New System.Drawing.Point(190, 275)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(54, 21)
        Me.btnStop.TabIndex = 105
        Me.btnStop.Text = "Parar"
        Me.btnStop.UseVisualStyleBackColor = False
        '
        'btnPlay
        '
        Me.btnPlay.BackColor = System.Drawing.Color.Black
        Me.btnPlay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPlay.FlatAppearance.BorderSize = 5
        Me.btnPlay.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnPlay.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Red
        Me.btnPlay.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnPlay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPlay.ForeColor = System.Drawing.Color.Navy
        Me.btnPlay.Location = New System.Drawing.Point(127, 275)
        Me.btnPlay.Name = "btnPlay"
        Me.btnPlay.Size = New System.Drawing.Size(54, 21)
        Me.btnPlay.TabIndex = 104
        Me.btnPlay.Text = "Tocar"
        Me.btnPlay.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(268, 215)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 14)
        Me.Label12.TabIndex = 103
        Me.Label12.Text = "Country"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(148, 215)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(82, 14)
        Me.Label11.TabIndex = 102
        Me.Label11.Text = "RnB / Urban"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(46, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 14)
        Me.Label10.TabIndex = 101
        Me.Label10.Text = "Pop"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label9.Location = New System.Drawing.Point(268, 199)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(93, 14)
        Me.Label9.TabIndex = 100
        Me.Label9.Text = "Easy Listening"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label8.Location = New System.Drawing.Point(148, 199)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 14)
        Me.Label8.TabIndex = 99
        Me.Label8.Text = "Electronic"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label7.Location = New System.Drawing.Point(46, 199)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(75, 14)
        Me.Label7.TabIndex = 98
        Me.Label7.Text = "Rap"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Black
        Me.Label6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label6.Location = New System.Drawing.Point(24, 46)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(328, 45)
        Me.Label6.TabIndex = 91
        Me.Label6.Text = "OutCast Radio"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Visible = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label5.Location = New System.Drawing.Point(268, 182)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(93, 14)
        Me.Label5.TabIndex = 90
        Me.Label5.Text = "Goth"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(148, 165)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(71, 14)
        Me.Label4.TabIndex = 89
        Me.Label4.Text = "Hair Metal"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label3.Location = New System.Drawing.Point(148, 182)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(66, 14)
        Me.Label3.TabIndex = 88
        Me.Label3.Text = "Grunge"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label2.Location = New System.Drawing.Point(46, 165)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 14)
        Me.Label2.TabIndex = 87
        Me.Label2.Text = "Hard Rock"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(268, 165)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(82, 14)
        Me.Label1.TabIndex = 86
        Me.Label1.Text = "Heavy Metal"
        '
        'lblRan
        '
        Me.lblRan.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.lblRan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRan.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.lblRan.Location = New System.Drawing.Point(46, 182)
        Me.lblRan.Name = "lblRan"
        Me.lblRan.Size = New System.Drawing.Size(73, 14)
        Me.lblRan.TabIndex = 80
        Me.lblRan.Text = "Black Metal"
        '
        'pbMin
        '
        Me.pbMin.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbMin.Location = New System.Drawing.Point(329, 11)
        Me.pbMin.Name = "pbMin"
        Me.pbMin.Size = New System.Drawing.Size(15, 14)
        Me.pbMin.TabIndex = 78
        Me.pbMin.TabStop = False
        '
        'pbCls
        '
        Me.pbCls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.pbCls.Location = New System.Drawing.Point(350, 11)
        Me.pbCls.Name = "pbCls"
        Me.pbCls.Size = New System.Drawing.Size(15, 14)
        Me.pbCls.TabIndex = 77
        Me.pbCls.TabStop = False
        '
        'WebM
        '
        Me.WebM.Location = New System.Drawing.Point(24, 50)
        Me.WebM.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebM.Name = "WebM"
        Me.WebM.ScrollBarsEnabled = False
        Me.WebM.Size = New System.Drawing.Size(328, 100)
        Me.WebM.TabIndex = 76
        '
        'IList1
        '
        Me.IList1.ImageStream = CType(resources.GetObject("IList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IList1.TransparentColor = System.Drawing.Color.Transparent
        Me.IList1.Images.SetKeyName(0, "rectangle_button_0044.jpg")
        Me.IList1.Images.SetKeyName(1, "btnUP.jpg")
        Me.IList1.Images.SetKeyName(2, "chkOff.jpg")
        Me.IList1.Images.SetKeyName(3, "chkOn.jpg")
        Me.IList1.Images.SetKeyName(4, "clsUP.jpg")
        Me.IList1.Images.SetKeyName(5, "minUp.jpg")
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(46, 232)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 14)
        Me.Label13.TabIndex = 123
        Me.Label13.Text = "80's"
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.ErrorImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(377, 306)
        Me.PictureBox1.TabIndex = 75
        Me.PictureBox1.TabStop = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(148, 232)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(37, 14)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "90's"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(268, 232)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(37, 14)
        Me.Label15.TabIndex = 125
        Me.Label15.Text = "00's"
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(270, 253)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 17)
        Me.Label23.TabIndex = 137
        Me.Label23.Text = "8"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(245, 253)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 17)
        Me.Label22.TabIndex = 136
        Me.Label22.Text = "7"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(220, 253)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(24, 17)
        Me.Label21.TabIndex = 135
        Me.Label21.Text = "6"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(195, 253)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(24, 17)
        Me.Label20.TabIndex = 134
        Me.Label20.Text = "5"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label19.Location = New System.Drawing.Point(170, 253)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 17)
        Me.Label19.TabIndex = 133
        Me.Label19.Text = "4"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(145, 253)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 17)
        Me.Label18.TabIndex = 132
        Me.Label18.Text = "3"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label17.Location = New System.Drawing.Point(120, 253)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(24, 17)
        Me.Label17.TabIndex = 131
        Me.Label17.Text = "2"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label16.Location = New System.Drawing.Point(95, 253)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 17)
        Me.Label16.TabIndex = 130
        Me.Label16.Text = "1"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(295, 253)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(24, 17)
        Me.Label24.TabIndex = 129
        Me.Label24.Text = "9"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label25.Location = New System.Drawing.Point(320, 253)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(28, 17)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "10"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(36, Byte), Integer), CType(CType(62, Byte), Integer))
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(24, 253)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(70, 17)
        Me.Label26.TabIndex = 127
        Me.Label26.Text = "Canais"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(403, 11)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(53, 17)
        Me.ListBox1.TabIndex = 138
        Me.ListBox1.Visible = False
        '
        'mnuRad
        '
        Me.mnuRad.BackColor = System.Drawing.SystemColors.Control
        Me.mnuRad.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.mnuRad.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTuck, Me.ToolStripSeparator1, Me.mnuFav, Me.ToolStripSeparator2, Me.mnuLinks, Me.ToolStripSeparator6, Me.mnuAboutHelp, Me.ToolStripSeparator8, Me.mnuExit})
        Me.mnuRad.Name = "mnuRad"
        Me.mnuRad.RenderMode = System.Windows.Forms.ToolStripRenderMode.System
        Me.mnuRad.ShowCheckMargin = True
        Me.mnuRad.ShowImageMargin = False
        Me.mnuRad.Size = New System.Drawing.Size(144, 138)
        '
        'mnuTuck
        '
        Me.mnuTuck.Name = "mnuTuck"
        Me.mnuTuck.Size = New System.Drawing.Size(143, 22)
        Me.mnuTuck.Text = "Tuck Away"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(140, 6)
        '
        'mnuFav
        '
        Me.mnuFav.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuCStation, Me.ToolStripSeparator3, Me.mnuPlay, Me.ToolStripSeparator5, Me.mnuSStation, Me.ToolStripSeparator4, Me.mnuRStation})
        Me.mnuFav.Name = "mnuFav"
        Me.mnuFav.Size = New System.Drawing.Size(143, 22)
        Me.mnuFav.Text = "Favorites"
        '
        'mnuCStation
        '
        Me.mnuCStation.BackColor = System.Drawing.SystemColors.Control
        Me.mnuCStation.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.mnuCStation.Name = "mnuCStation"
        Me.mnuCStation.Size = New System.Drawing.Size(121, 23)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(178, 6)
        '
        'mnuPlay
        '
        Me.mnuPlay.BackColor = System.Drawing.SystemColors.Control
        Me.mnuPlay.Name = "mnuPlay"
        Me.mnuPlay.Size = New System.Drawing.Size(181, 22)
        Me.mnuPlay.Text = "Play Selected"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(178, 6)
        '
        'mnuSStation
        '
        Me.mnuSStation.BackColor = System.Drawing.SystemColors.Control
        Me.mnuSStation.Name = "mnuSStation"
        Me.mnuSStation.Size = New System.Drawing.Size(181, 22)
        Me.mnuSStation.Text = "Save Station"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(178, 6)
        '
        'mnuRStation
        '
        Me.mnuRStation.BackColor = System.Drawing.SystemColors.Control
        Me.mnuRStation.Name = "mnuRStation"
        Me.mnuRStation.Size = New System.Drawing.Size(181, 22)
        Me.mnuRStation.Text = "Remove Station"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(140, 6)
        '
        'mnuLinks
        '
        Me.mnuLinks.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuShoutcast, Me.ToolStripSeparator7, Me.mnuVote})
        Me.mnuLinks.Name = "mnuLinks"
        Me.mnuLinks.Size = New System.Drawing.Size(143, 22)
        Me.mnuLinks.Text = "Links"
        '
        'mnuShoutcast
        '
        Me.mnuShoutcast.BackColor = System.Drawing.SystemColors.Control
        Me.mnuShoutcast.Name = "mnuShoutcast"
        Me.mnuShoutcast.Size = New System.Drawing.Size(126, 22)
        Me.mnuShoutcast.Text = "Shoutcast"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(123, 6)
        '
        'mnuVote
        '
        Me.mnuVote.BackColor = System.Drawing.SystemColors.Control
        Me.mnuVote.Name = "mnuVote"
        Me.mnuVote.Size = New System.Drawing.Size(126, 22)
        Me.mnuVote.Text = "Vote"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(140, 6)
        '
        'mnuAboutHelp
        '
        Me.mnuAboutHelp.Name = "mnuAboutHelp"
        Me.mnuAboutHelp.Size = New System.Drawing.Size(143, 22)
        Me.mnuAboutHelp.Text = "About / Help"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(140, 6)
        '
        'mnuExit
        '
        Me.mnuExit.Name = "mnuExit"
        Me.mnuExit.Size = New System.Drawing.Size(143, 22)
        Me.mnuExit.Text = "Exit"
        '
        'PB2
        '
        Me.PB2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB2.Location = New System.Drawing.Point(127, 165)
        Me.PB2.Name = "PB2"
        Me.PB2.Size = New System.Drawing.Size(15, 14)
        Me.PB2.TabIndex = 139
        Me.PB2.TabStop = False
        '
        'PB3
        '
        Me.PB3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB3.Location = New System.Drawing.Point(247, 165)
        Me.PB3.Name = "PB3"
        Me.PB3.Size = New System.Drawing.Size(15, 14)
        Me.PB3.TabIndex = 140
        Me.PB3.TabStop = False
        '
        'PB4
        '
        Me.PB4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB4.Location = New System.Drawing.Point(25, 182)
        Me.PB4.Name = "PB4"
        Me.PB4.Size = New System.Drawing.Size(15, 14)
        Me.PB4.TabIndex = 141
        Me.PB4.TabStop = False
        '
        'PB5
        '
        Me.PB5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB5.Location = New System.Drawing.Point(127, 182)
        Me.PB5.Name = "PB5"
        Me.PB5.Size = New System.Drawing.Size(15, 14)
        Me.PB5.TabIndex = 142
        Me.PB5.TabStop = False
        '
        'PB1
        '
        Me.PB1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB1.Location = New System.Drawing.Point(25, 165)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(15, 14)
        Me.PB1.TabIndex = 144
        Me.PB1.TabStop = False
        '
        'PB6
        '
        Me.PB6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB6.Location = New System.Drawing.Point(247, 182)
        Me.PB6.Name = "PB6"
        Me.PB6.Size = New System.Drawing.Size(15, 14)
        Me.PB6.TabIndex = 149
        Me.PB6.TabStop = False
        '
        'PB10
        '
        Me.PB10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB10.Location = New System.Drawing.Point(25, 215)
        Me.PB10.Name = "PB10"
        Me.PB10.Size = New System.Drawing.Size(15, 14)
        Me.PB10.TabIndex = 148
        Me.PB10.TabStop = False
        '
        'PB9
        '
        Me.PB9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB9.Location = New System.Drawing.Point(247, 199)
        Me.PB9.Name = "PB9"
        Me.PB9.Size = New System.Drawing.Size(15, 14)
        Me.PB9.TabIndex = 147
        Me.PB9.TabStop = False
        '
        'PB8
        '
        Me.PB8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB8.Location = New System.Drawing.Point(127, 199)
        Me.PB8.Name = "PB8"
        Me.PB8.Size = New System.Drawing.Size(15, 14)
        Me.PB8.TabIndex = 146
        Me.PB8.TabStop = False
        '
        'PB7
        '
        Me.PB7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB7.Location = New System.Drawing.Point(25, 199)
        Me.PB7.Name = "PB7"
        Me.PB7.Size = New System.Drawing.Size(15, 14)
        Me.PB7.TabIndex = 145
        Me.PB7.TabStop = False
        '
        'PB11
        '
        Me.PB11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB11.Location = New System.Drawing.Point(127, 215)
        Me.PB11.Name = "PB11"
        Me.PB11.Size = New System.Drawing.Size(15, 14)
        Me.PB11.TabIndex = 154
        Me.PB11.TabStop = False
        '
        'PB15
        '
        Me.PB15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB15.Location = New System.Drawing.Point(247, 232)
        Me.PB15.Name = "PB15"
        Me.PB15.Size = New System.Drawing.Size(15, 14)
        Me.PB15.TabIndex = 153
        Me.PB15.TabStop = False
        '
        'PB14
        '
        Me.PB14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB14.Location = New System.Drawing.Point(127, 232)
        Me.PB14.Name = "PB14"
        Me.PB14.Size = New System.Drawing.Size(15, 14)
        Me.PB14.TabIndex = 152
        Me.PB14.TabStop = False
        '
        'PB13
        '
        Me.PB13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB13.Location = New System.Drawing.Point(25, 232)
        Me.PB13.Name = "PB13"
        Me.PB13.Size = New System.Drawing.Size(15, 14)
        Me.PB13.TabIndex = 151
        Me.PB13.TabStop = False
        '
        'PB12
        '
        Me.PB12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PB12.Location = New System.Drawing.Point(247, 215)
        Me.PB12.Name = "PB12"
        Me.PB12.Size = New System.Drawing.Size(15, 14)
        Me.PB12.TabIndex = 150
        Me.PB12.TabStop = False
        '
        'frmOC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(382, 311)
        Me.Controls.Add(Me.PB11)
        Me.Controls.Add(Me.PB15)
        Me.Controls.Add(Me.PB14)
        Me.Controls.Add(Me.PB13)
        Me.Controls.Add(Me.PB12)
        Me.Controls.Add(Me.PB6)
        Me.Controls.Add(Me.PB10)
        Me.Controls.Add(Me.PB9)
        Me.Controls.Add(Me.PB8)
        Me.Controls.Add(Me.PB7)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.PB5)
        Me.Controls.Add(Me.PB4)
        Me.Controls.Add(Me.PB3)
        Me.Controls.Add(Me.PB2)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnOps)
        Me.Controls.Add(Me.btnSearch)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnPlay)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblRan)
        Me.Controls.Add(Me.pbMin)
        Me.Controls.Add(Me.pbCls)
        Me.Controls.Add(Me.WebM)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOC"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "OutCast Radio"
        Me.TopMost = True
        Me.TransparencyKey = System.Drawing.Color.Silver
        CType(Me.pbMin, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCls, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.mnuRad.ResumeLayout(False)
        CType(Me.PB2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PB12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOps As System.Windows.Forms.Button
    Friend WithEvents btnSearch As System.Windows.Forms.Button
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnPlay As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblRan As System.Windows.Forms.Label
    Friend WithEvents pbMin As System.Windows.Forms.PictureBox
    Friend WithEvents pbCls As System.Windows.Forms.PictureBox
    Friend WithEvents WebM As System.Windows.Forms.WebBrowser
    Friend WithEvents IList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents mnuRad As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents mnuTuck As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuFav As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCStation As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuPlay As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuSStation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuRStation As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuLinks As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuShoutcast As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents mnuVote As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAboutHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PB2 As System.Windows.Forms.PictureBox
    Friend WithEvents PB3 As System.Windows.Forms.PictureBox
    Friend WithEvents PB4 As System.Windows.Forms.PictureBox
    Friend WithEvents PB5 As System.Windows.Forms.PictureBox
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents PB6 As System.Windows.Forms.PictureBox
    Friend WithEvents PB10 As System.Windows.Forms.PictureBox
    Friend WithEvents PB9 As System.Windows.Forms.PictureBox
    Friend WithEvents PB8 As System.Windows.Forms.PictureBox
    Friend WithEvents PB7 As System.Windows.Forms.PictureBox
    Friend WithEvents PB11 As System.Windows.Forms.PictureBox
    Friend WithEvents PB15 As System.Windows.Forms.PictureBox
    Friend WithEvents PB14 As System.Windows.Forms.PictureBox
    Friend WithEvents PB13 As System.Windows.Forms.PictureBox
    Friend WithEvents PB12 As System.Windows.Forms.PictureBox

End Class
