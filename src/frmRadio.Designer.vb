Partial Class frmRadio
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRadio))
        Dim TileItemElement1 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement2 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame1 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement3 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame2 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement4 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement5 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame3 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement6 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame4 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement7 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement8 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame5 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement9 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame6 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement10 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement11 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame7 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement12 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame8 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement13 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement14 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame9 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement15 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame10 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement16 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement17 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame11 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement18 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame12 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement19 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement20 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame13 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement21 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame14 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement22 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement23 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame15 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement24 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame16 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement25 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement26 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame17 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement27 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame18 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement28 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement29 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement30 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame19 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement31 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame20 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement32 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement33 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        navbarImageListLarge = New System.Windows.Forms.ImageList(Me.components)
        navbarImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SimpleButton4 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.TrackBarControl1 = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.AxWindowsMediaPlayer1 = New AxWMPLib.AxWindowsMediaPlayer()
        Me.SimpleButton3 = New DevExpress.XtraEditors.SimpleButton()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ShowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.InfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl9 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup7 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem109 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem110 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem111 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem112 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem113 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem114 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem115 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem116 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem117 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem118 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem119 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem120 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem121 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem122 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem123 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem124 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem125 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem126 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem127 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem128 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem129 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem130 = New DevExpress.XtraEditors.TileItem()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem1 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem2 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem3 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem4 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem5 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem6 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem7 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem8 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem9 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem10 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem11 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem12 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem13 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem14 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem15 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem16 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem17 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem18 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem19 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem20 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem21 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem22 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem23 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem24 = New DevExpress.XtraEditors.TileItem()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl4 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup3 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem44 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem45 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem46 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem47 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem48 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem49 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem51 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem52 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem53 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem54 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem55 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem57 = New DevExpress.XtraEditors.TileItem()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl3 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup8 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem131 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem132 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem134 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem135 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem136 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem137 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem138 = New DevExpress.XtraEditors.TileItem()
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl2 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup1 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem25 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem26 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem27 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem28 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem29 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem30 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem31 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem43 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem32 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem33 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem34 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem35 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem36 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem37 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem38 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem39 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem40 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem41 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem42 = New DevExpress.XtraEditors.TileItem()
        Me.XtraTabControl2 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage6 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage7 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl5 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup4 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem50 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem56 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem58 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem59 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem60 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem61 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem62 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem63 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem64 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem65 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem66 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem67 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem68 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem69 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem70 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem71 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem72 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem73 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem74 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem75 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem76 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem77 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem78 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem79 = New DevExpress.XtraEditors.TileItem()
        Me.XtraTabPage8 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl6 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup5 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem80 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem81 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem82 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem83 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem84 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem85 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem86 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem87 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem88 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem89 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem90 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem91 = New DevExpress.XtraEditors.TileItem()
        Me.XtraTabPage9 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl7 = New DevExpress.XtraEditors.TileControl()
        Me.XtraTabPage10 = New DevExpress.XtraTab.XtraTabPage()
        Me.TileControl8 = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup6 = New DevExpress.XtraEditors.TileGroup()
        Me.TileItem92 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem93 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem94 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem95 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem96 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem97 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem98 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem99 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem100 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem101 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem102 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem103 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem104 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem105 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem106 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem107 = New DevExpress.XtraEditors.TileItem()
        Me.TileItem108 = New DevExpress.XtraEditors.TileItem()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage5.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage7.SuspendLayout()
        Me.XtraTabPage8.SuspendLayout()
        Me.XtraTabPage9.SuspendLayout()
        Me.SuspendLayout()
        '
        'navbarImageListLarge
        '
        navbarImageListLarge.ImageStream = CType(resources.GetObject("navbarImageListLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        navbarImageListLarge.TransparentColor = System.Drawing.Color.Transparent
        navbarImageListLarge.Images.SetKeyName(0, "Mail_16x16.png")
        navbarImageListLarge.Images.SetKeyName(1, "Organizer_16x16.png")
        '
        'navbarImageList
        '
        navbarImageList.ImageStream = CType(resources.GetObject("navbarImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        navbarImageList.TransparentColor = System.Drawing.Color.Transparent
        navbarImageList.Images.SetKeyName(0, "Inbox_16x16.png")
        navbarImageList.Images.SetKeyName(1, "Outbox_16x16.png")
        navbarImageList.Images.SetKeyName(2, "Drafts_16x16.png")
        navbarImageList.Images.SetKeyName(3, "Trash_16x16.png")
        navbarImageList.Images.SetKeyName(4, "Calendar_16x16.png")
        navbarImageList.Images.SetKeyName(5, "Tasks_16x16.png")
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.CaptionImage = My.Resources.Resources._1394797885_gnome_status
        Me.GroupControl2.Controls.Add(Me.WebBrowser1)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.SimpleButton4)
        Me.GroupControl2.Controls.Add(Me.SimpleButton2)
        Me.GroupControl2.Controls.Add(Me.LabelControl2)
        Me.GroupControl2.Controls.Add(Me.LabelControl4)
        Me.GroupControl2.Controls.Add(Me.LabelControl1)
        Me.GroupControl2.Controls.Add(Me.SimpleButton1)
        Me.GroupControl2.Controls.Add(Me.TrackBarControl1)
        Me.GroupControl2.Controls.Add(Me.Label1)
        Me.GroupControl2.Location = New System.Drawing.Point(431, 12)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(431, 232)
        Me.GroupControl2.TabIndex = 2
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(8, 190)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.TabIndex = 17
        Me.WebBrowser1.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Gold
        Me.Label2.Location = New System.Drawing.Point(207, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(0, 17)
        Me.Label2.TabIndex = 16
        '
        'SimpleButton4
        '
        Me.SimpleButton4.Image = My.Resources.Resources._1394898345_519672_178_Download
        Me.SimpleButton4.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton4.Location = New System.Drawing.Point(249, 175)
        Me.SimpleButton4.Name = "SimpleButton4"
        Me.SimpleButton4.Size = New System.Drawing.Size(52, 52)
        Me.SimpleButton4.TabIndex = 15
        Me.SimpleButton4.ToolTip = "Minimise To Tray"
        Me.SimpleButton4.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'SimpleButton2
        '
        Me.SimpleButton2.Image = My.Resources.Resources._1394807644_gtk_media_stop1
        Me.SimpleButton2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton2.Location = New System.Drawing.Point(193, 175)
        Me.SimpleButton2.Name = "SimpleButton2"
        Me.SimpleButton2.Size = New System.Drawing.Size(52, 52)
        Me.SimpleButton2.TabIndex = 12
        Me.SimpleButton2.ToolTip = "Stop Playback"
        Me.SimpleButton2.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl2.Appearance.ForeColor = System.Drawing.Color.Gold
        Me.LabelControl2.Location = New System.Drawing.Point(8, 93)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(51, 17)
        Me.LabelControl2.TabIndex = 11
        Me.LabelControl2.Text = "Volume :"
        '
        'LabelControl4
        '
        Me.LabelControl4.Appearance.Font = New System.Drawing.Font("Segoe UI Semibold", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl4.Appearance.ForeColor = System.Drawing.Color.Gold
        Me.LabelControl4.Location = New System.Drawing.Point(94, 66)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(104, 17)
        Me.LabelControl4.TabIndex = 10
        Me.LabelControl4.Text = "No Info Available"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Appearance.ForeColor = System.Drawing.Color.Gold
        Me.LabelControl1.Location = New System.Drawing.Point(8, 66)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(79, 17)
        Me.LabelControl1.TabIndex = 5
        Me.LabelControl1.Text = "Now Playing :"
        '
        'SimpleButton1
        '
        Me.SimpleButton1.Image = My.Resources.Resources._1394806512_Volume_Not_Running
        Me.SimpleButton1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton1.Location = New System.Drawing.Point(129, 175)
        Me.SimpleButton1.Name = "SimpleButton1"
        Me.SimpleButton1.Size = New System.Drawing.Size(52, 52)
        Me.SimpleButton1.TabIndex = 4
        Me.SimpleButton1.ToolTip = "Mute / Unmute"
        Me.SimpleButton1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        '
        'TrackBarControl1
        '
        Me.TrackBarControl1.EditValue = Nothing
        Me.TrackBarControl1.Location = New System.Drawing.Point(0, 112)
        Me.TrackBarControl1.Name = "TrackBarControl1"
        Me.TrackBarControl1.Properties.Maximum = 100
        Me.TrackBarControl1.Properties.ShowValueToolTip = True
        Me.TrackBarControl1.Properties.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.TrackBarControl1.Size = New System.Drawing.Size(414, 45)
        Me.TrackBarControl1.TabIndex = 3
        Me.TrackBarControl1.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.TrackBarControl1.ToolTipTitle = "Volume Controller"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Segoe UI Symbol", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Gold
        Me.Label1.Location = New System.Drawing.Point(151, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(128, 17)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Playback Stopped"
        '
        'GroupControl1
        '
        Me.GroupControl1.Appearance.BackColor = System.Drawing.Color.Black
        Me.GroupControl1.Appearance.BorderColor = System.Drawing.Color.White
        Me.GroupControl1.Appearance.Options.UseBackColor = True
        Me.GroupControl1.Appearance.Options.UseBorderColor = True
        Me.GroupControl1.CaptionImage = My.Resources.Resources._1394797675_YouTube
        Me.GroupControl1.Controls.Add(Me.AxWindowsMediaPlayer1)
        Me.GroupControl1.Controls.Add(Me.SimpleButton3)
        Me.GroupControl1.Location = New System.Drawing.Point(12, 12)
        Me.GroupControl1.LookAndFeel.SkinName = "Metropolis Dark"
        Me.GroupControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(415, 232)
        Me.GroupControl1.TabIndex = 1
        '
        'AxWindowsMediaPlayer1
        '
        Me.AxWindowsMediaPlayer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AxWindowsMediaPlayer1.Enabled = True
        Me.AxWindowsMediaPlayer1.Location = New System.Drawing.Point(2, 32)
        Me.AxWindowsMediaPlayer1.Name = "AxWindowsMediaPlayer1"
        Me.AxWindowsMediaPlayer1.OcxState = CType(resources.GetObject("AxWindowsMediaPlayer1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWindowsMediaPlayer1.Size = New System.Drawing.Size(411, 198)
        Me.AxWindowsMediaPlayer1.TabIndex = 0
        '
        'SimpleButton3
        '
        Me.SimpleButton3.Image = My.Resources.Resources._1394900368_info_g
        Me.SimpleButton3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.SimpleButton3.Location = New System.Drawing.Point(522, 14)
        Me.SimpleButton3.Name = "SimpleButton3"
        Me.SimpleButton3.Size = New System.Drawing.Size(16, 16)
        Me.SimpleButton3.TabIndex = 17
        Me.SimpleButton3.ToolTip = resources.GetString("SimpleButton3.ToolTip")
        Me.SimpleButton3.ToolTipIconType = DevExpress.Utils.ToolTipIconType.Hand
        Me.SimpleButton3.ToolTipTitle = "Information"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Icon = CType(resources.GetObject("NotifyIcon1.Icon"), System.Drawing.Icon)
        Me.NotifyIcon1.Text = "Radio HD+"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowToolStripMenuItem, Me.InfoToolStripMenuItem, Me.ExitToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(104, 70)
        '
        'ShowToolStripMenuItem
        '
        Me.ShowToolStripMenuItem.Image = My.Resources.Resources._1394900207_Eye
        Me.ShowToolStripMenuItem.Name = "ShowToolStripMenuItem"
        Me.ShowToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ShowToolStripMenuItem.Text = "Show"
        '
        'InfoToolStripMenuItem
        '
        Me.InfoToolStripMenuItem.Image = My.Resources.Resources._1394900368_info_g
        Me.InfoToolStripMenuItem.Name = "InfoToolStripMenuItem"
        Me.InfoToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.InfoToolStripMenuItem.Text = "Info"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources._1394900526_exit
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(103, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.XtraTabControl1)
        Me.GroupControl3.Location = New System.Drawing.Point(12, 250)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(850, 192)
        Me.GroupControl3.TabIndex = 3
        Me.GroupControl3.Text = "Station Cataloge"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.XtraTabControl1.AppearancePage.Header.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Options.UseForeColor = True
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl1.Images = navbarImageList
        Me.XtraTabControl1.Location = New System.Drawing.Point(2, 21)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage5
        Me.XtraTabControl1.Size = New System.Drawing.Size(846, 169)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.TileControl9)
        Me.XtraTabPage5.Image = My.Resources.Resources.Englishnew
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(844, 125)
        Me.XtraTabPage5.Text = "International Stations"
        '
        'TileControl9
        '
        Me.TileControl9.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl9.Groups.Add(Me.TileGroup7)
        Me.TileControl9.ItemSize = 100
        Me.TileControl9.Location = New System.Drawing.Point(0, 0)
        Me.TileControl9.LookAndFeel.SkinName = "Metropolis Dark"
        Me.TileControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileControl9.MaxId = 24
        Me.TileControl9.Name = "TileControl9"
        Me.TileControl9.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileControl9.Size = New System.Drawing.Size(844, 125)
        Me.TileControl9.TabIndex = 1
        Me.TileControl9.Text = "TileControl9"
        '
        'TileGroup7
        '
        Me.TileGroup7.Items.Add(Me.TileItem109)
        Me.TileGroup7.Items.Add(Me.TileItem110)
        Me.TileGroup7.Items.Add(Me.TileItem111)
        Me.TileGroup7.Items.Add(Me.TileItem112)
        Me.TileGroup7.Items.Add(Me.TileItem113)
        Me.TileGroup7.Items.Add(Me.TileItem114)
        Me.TileGroup7.Items.Add(Me.TileItem115)
        Me.TileGroup7.Items.Add(Me.TileItem116)
        Me.TileGroup7.Items.Add(Me.TileItem117)
        Me.TileGroup7.Items.Add(Me.TileItem118)
        Me.TileGroup7.Items.Add(Me.TileItem119)
        Me.TileGroup7.Items.Add(Me.TileItem120)
        Me.TileGroup7.Items.Add(Me.TileItem121)
        Me.TileGroup7.Items.Add(Me.TileItem122)
        Me.TileGroup7.Items.Add(Me.TileItem123)
        Me.TileGroup7.Items.Add(Me.TileItem124)
        Me.TileGroup7.Items.Add(Me.TileItem125)
        Me.TileGroup7.Items.Add(Me.TileItem126)
        Me.TileGroup7.Items.Add(Me.TileItem127)
        Me.TileGroup7.Items.Add(Me.TileItem128)
        Me.TileGroup7.Items.Add(Me.TileItem129)
        Me.TileGroup7.Items.Add(Me.TileItem130)
        Me.TileGroup7.Name = "TileGroup7"
        Me.TileGroup7.Text = Nothing
        '
        'TileItem109
        '
        Me.TileItem109.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem109.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem109.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem109.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem109.BackgroundImage = My.Resources.Resources.Classic_Top_Tunes
        Me.TileItem109.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement1.Text = "Classic Top Tunes"
        TileItemElement1.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem109.Elements.Add(TileItemElement1)
        Me.TileItem109.Id = 0
        Me.TileItem109.Name = "TileItem109"
        Me.TileItem109.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem110
        '
        Me.TileItem110.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem110.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem110.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem110.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem110.BackgroundImage = My.Resources.Resources.Cool_Fhrenheit
        Me.TileItem110.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement2.Text = "Cool Fhrenheit"
        TileItemElement2.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem110.Elements.Add(TileItemElement2)
        TileItemFrame1.BackgroundImage = My.Resources.Resources.Cool_Fhrenheit
        TileItemElement3.Text = "Cool Fhrenheit"
        TileItemElement3.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame1.Elements.Add(TileItemElement3)
        TileItemFrame2.BackgroundImage = My.Resources.Resources.Cool_Fhrenheit
        TileItemElement4.Text = "Cool Fhrenheit"
        TileItemElement4.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame2.Elements.Add(TileItemElement4)
        Me.TileItem110.Frames.Add(TileItemFrame1)
        Me.TileItem110.Frames.Add(TileItemFrame2)
        Me.TileItem110.Id = 1
        Me.TileItem110.Name = "TileItem110"
        Me.TileItem110.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem111
        '
        Me.TileItem111.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem111.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem111.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem111.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem111.BackgroundImage = My.Resources.Resources.Magic_FM_Romania
        Me.TileItem111.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement5.Text = "MagicFM Romania"
        TileItemElement5.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem111.Elements.Add(TileItemElement5)
        TileItemFrame3.BackgroundImage = My.Resources.Resources.Magic_FM_Romania
        TileItemElement6.Text = "MagicFM Romania"
        TileItemElement6.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame3.Elements.Add(TileItemElement6)
        TileItemFrame4.BackgroundImage = My.Resources.Resources.Magic_FM_Romania
        TileItemElement7.Text = "MagicFM Romania"
        TileItemElement7.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame4.Elements.Add(TileItemElement7)
        Me.TileItem111.Frames.Add(TileItemFrame3)
        Me.TileItem111.Frames.Add(TileItemFrame4)
        Me.TileItem111.Id = 2
        Me.TileItem111.Name = "TileItem111"
        Me.TileItem111.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem112
        '
        Me.TileItem112.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem112.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem112.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem112.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem112.BackgroundImage = My.Resources.Resources.kiss
        Me.TileItem112.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement8.Text = "KissFM Romania"
        TileItemElement8.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem112.Elements.Add(TileItemElement8)
        TileItemFrame5.BackgroundImage = My.Resources.Resources.kiss
        TileItemElement9.Text = "KissFM Romania"
        TileItemElement9.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame5.Elements.Add(TileItemElement9)
        TileItemFrame6.BackgroundImage = My.Resources.Resources.kiss
        TileItemElement10.Text = "KissFM Romania"
        TileItemElement10.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame6.Elements.Add(TileItemElement10)
        Me.TileItem112.Frames.Add(TileItemFrame5)
        Me.TileItem112.Frames.Add(TileItemFrame6)
        Me.TileItem112.Id = 3
        Me.TileItem112.Name = "TileItem112"
        Me.TileItem112.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem113
        '
        Me.TileItem113.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem113.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem113.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem113.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem113.BackgroundImage = My.Resources.Resources.zu
        Me.TileItem113.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement11.Text = "Radio ZU Live"
        TileItemElement11.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem113.Elements.Add(TileItemElement11)
        TileItemFrame7.BackgroundImage = My.Resources.Resources.zu
        TileItemElement12.Text = "Radio ZU Live"
        TileItemElement12.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame7.Elements.Add(TileItemElement12)
        TileItemFrame8.BackgroundImage = My.Resources.Resources.zu
        TileItemElement13.Text = "Radio ZU Live"
        TileItemElement13.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame8.Elements.Add(TileItemElement13)
        Me.TileItem113.Frames.Add(TileItemFrame7)
        Me.TileItem113.Frames.Add(TileItemFrame8)
        Me.TileItem113.Id = 4
        Me.TileItem113.Name = "TileItem113"
        Me.TileItem113.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem114
        '
        Me.TileItem114.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem114.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem114.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem114.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem114.BackgroundImage = My.Resources.Resources.idobi_Radio
        Me.TileItem114.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement14.Text = "Idobi Radio"
        TileItemElement14.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem114.Elements.Add(TileItemElement14)
        TileItemFrame9.BackgroundImage = My.Resources.Resources.idobi_Radio
        TileItemElement15.Text = "Idobi Radio"
        TileItemElement15.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame9.Elements.Add(TileItemElement15)
        TileItemFrame10.BackgroundImage = My.Resources.Resources.idobi_Radio
        TileItemElement16.Text = "Idobi Radio"
        TileItemElement16.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame10.Elements.Add(TileItemElement16)
        Me.TileItem114.Frames.Add(TileItemFrame9)
        Me.TileItem114.Frames.Add(TileItemFrame10)
        Me.TileItem114.Id = 5
        Me.TileItem114.Name = "TileItem114"
        Me.TileItem114.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem115
        '
        Me.TileItem115.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem115.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem115.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem115.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem115.BackgroundImage = My.Resources.Resources.Adom_1063FM
        Me.TileItem115.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement17.Text = "Adom 106.3FM"
        TileItemElement17.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem115.Elements.Add(TileItemElement17)
        TileItemFrame11.BackgroundImage = My.Resources.Resources.Adom_1063FM
        TileItemElement18.Text = "Adom 106.3FM"
        TileItemElement18.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame11.Elements.Add(TileItemElement18)
        TileItemFrame12.BackgroundImage = My.Resources.Resources.Adom_1063FM
        TileItemElement19.Text = "Adom 106.3FM"
        TileItemElement19.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame12.Elements.Add(TileItemElement19)
        Me.TileItem115.Frames.Add(TileItemFrame11)
        Me.TileItem115.Frames.Add(TileItemFrame12)
        Me.TileItem115.Id = 6
        Me.TileItem115.Name = "TileItem115"
        Me.TileItem115.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem116
        '
        Me.TileItem116.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem116.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem116.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem116.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem116.BackgroundImage = My.Resources.Resources.requestradio
        Me.TileItem116.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement20.Text = "Request Radio"
        TileItemElement20.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem116.Elements.Add(TileItemElement20)
        TileItemFrame13.BackgroundImage = My.Resources.Resources.requestradio
        TileItemElement21.Text = "Request Radio"
        TileItemElement21.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame13.Elements.Add(TileItemElement21)
        TileItemFrame14.BackgroundImage = My.Resources.Resources.requestradio
        TileItemElement22.Text = "Request Radio"
        TileItemElement22.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame14.Elements.Add(TileItemElement22)
        Me.TileItem116.Frames.Add(TileItemFrame13)
        Me.TileItem116.Frames.Add(TileItemFrame14)
        Me.TileItem116.Id = 7
        Me.TileItem116.Name = "TileItem116"
        Me.TileItem116.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem117
        '
        Me.TileItem117.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem117.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem117.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem117.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem117.BackgroundImage = My.Resources.Resources.waizon
        Me.TileItem117.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement23.Text = "Waizon Radio"
        TileItemElement23.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem117.Elements.Add(TileItemElement23)
        TileItemFrame15.BackgroundImage = My.Resources.Resources.waizon
        TileItemElement24.Text = "Waizon Radio"
        TileItemElement24.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame15.Elements.Add(TileItemElement24)
        TileItemFrame16.BackgroundImage = My.Resources.Resources.waizon
        TileItemElement25.Text = "Waizon Radio"
        TileItemElement25.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame16.Elements.Add(TileItemElement25)
        Me.TileItem117.Frames.Add(TileItemFrame15)
        Me.TileItem117.Frames.Add(TileItemFrame16)
        Me.TileItem117.Id = 8
        Me.TileItem117.Name = "TileItem117"
        Me.TileItem117.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem118
        '
        Me.TileItem118.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem118.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem118.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem118.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem118.BackgroundImage = My.Resources.Resources.black_beats
        Me.TileItem118.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement26.Text = "BlackBeat FM"
        TileItemElement26.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem118.Elements.Add(TileItemElement26)
        TileItemFrame17.BackgroundImage = My.Resources.Resources.black_beats
        TileItemElement27.Text = "BlackBeat FM"
        TileItemElement27.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame17.Elements.Add(TileItemElement27)
        TileItemFrame18.BackgroundImage = My.Resources.Resources.black_beats
        TileItemElement28.Text = "BlackBeat FM"
        TileItemElement28.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame18.Elements.Add(TileItemElement28)
        Me.TileItem118.Frames.Add(TileItemFrame17)
        Me.TileItem118.Frames.Add(TileItemFrame18)
        Me.TileItem118.Id = 9
        Me.TileItem118.Name = "TileItem118"
        Me.TileItem118.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem119
        '
        Me.TileItem119.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem119.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem119.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem119.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem119.BackgroundImage = My.Resources.Resources.radiokerala
        Me.TileItem119.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement29.Text = "Alex Zone (Talk)"
        TileItemElement29.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem119.Elements.Add(TileItemElement29)
        Me.TileItem119.Id = 10
        Me.TileItem119.Name = "TileItem119"
        Me.TileItem119.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem120
        '
        Me.TileItem120.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem120.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem120.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem120.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem120.BackgroundImage = My.Resources.Resources.TDI_Radio
        Me.TileItem120.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement30.Text = "TDI Radio"
        TileItemElement30.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem120.Elements.Add(TileItemElement30)
        TileItemFrame19.BackgroundImage = My.Resources.Resources.TDI_Radio
        TileItemElement31.Text = "TDI Radio"
        TileItemElement31.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame19.Elements.Add(TileItemElement31)
        TileItemFrame20.BackgroundImage = My.Resources.Resources.TDI_Radio
        TileItemElement32.Text = "TDI Radio"
        TileItemElement32.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame20.Elements.Add(TileItemElement32)
        Me.TileItem120.Frames.Add(TileItemFrame19)
        Me.TileItem120.Frames.Add(TileItemFrame20)
        Me.TileItem120.Id = 11
        Me.TileItem120.Name = "TileItem120"
        Me.TileItem120.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem121
        '
        Me.TileItem121.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem121.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem121.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem121.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem121.BackgroundImage = My.Resources.Resources.back_to_back
        Me.TileItem121.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement33.Text = "Music Radio.in"
        TileItemElement33.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem121.Elements.Add(TileItemElement33)
        Me.TileItem121.Id = 12
        Me.TileItem121.Name = "TileItem121"
        Me.TileItem121.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem122
        '
        Me.TileItem122.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem122.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem122.AppearanceItem.Normal.Options.UseBackColor = True
        Call Me.InitializeComponentPart2()
        Call Me.InitializeComponentPart3()
        Call Me.InitializeComponentPart4()
        Call Me.InitializeComponentPart5()
    End Sub

End Class
