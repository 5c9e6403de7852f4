Partial Class frmRadio
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim TileItemElement113 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame153 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement114 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame154 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement115 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement116 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame155 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement117 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame156 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement118 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement119 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame157 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement120 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame158 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement121 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement122 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame159 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement123 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame160 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement124 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement125 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame161 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement126 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame162 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement127 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement128 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame163 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement129 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame164 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement130 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement131 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame165 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement132 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame166 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement133 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement134 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement135 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame167 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement136 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame168 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement137 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement138 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement139 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement140 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement141 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement142 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement143 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement144 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement145 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement146 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement147 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement148 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement149 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement150 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement151 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement152 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement153 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement154 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement155 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement156 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement157 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement158 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement159 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement160 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement161 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement162 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement163 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement164 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement165 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement166 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement167 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement168 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement169 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement170 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement171 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileItem33.BackgroundImage = My.Resources.Resources.tamil_melisai
        Me.TileItem33.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement113.Text = "Tamil Melisai"
        TileItemElement113.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem33.Elements.Add(TileItemElement113)
        TileItemFrame153.BackgroundImage = My.Resources.Resources.tamil_melisai
        TileItemElement114.Text = "Tamil Melisai"
        TileItemElement114.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame153.Elements.Add(TileItemElement114)
        TileItemFrame154.BackgroundImage = My.Resources.Resources.tamil_melisai
        TileItemElement115.Text = "Tamil Melisai"
        TileItemElement115.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame154.Elements.Add(TileItemElement115)
        Me.TileItem33.Frames.Add(TileItemFrame153)
        Me.TileItem33.Frames.Add(TileItemFrame154)
        Me.TileItem33.Id = 8
        Me.TileItem33.Name = "TileItem33"
        Me.TileItem33.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem34.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem34.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem34.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem34.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem34.BackgroundImage = My.Resources.Resources.sun_fm
        Me.TileItem34.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement116.Text = "Tamil Sun FM"
        TileItemElement116.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem34.Elements.Add(TileItemElement116)
        TileItemFrame155.BackgroundImage = My.Resources.Resources.sun_fm
        TileItemElement117.Text = "Tamil Sun FM"
        TileItemElement117.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame155.Elements.Add(TileItemElement117)
        TileItemFrame156.BackgroundImage = My.Resources.Resources.sun_fm
        TileItemElement118.Text = "Tamil Sun FM"
        TileItemElement118.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame156.Elements.Add(TileItemElement118)
        Me.TileItem34.Frames.Add(TileItemFrame155)
        Me.TileItem34.Frames.Add(TileItemFrame156)
        Me.TileItem34.Id = 9
        Me.TileItem34.Name = "TileItem34"
        Me.TileItem34.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem35.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem35.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem35.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem35.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem35.BackgroundImage = My.Resources.Resources.a9radio
        Me.TileItem35.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement119.Text = "A9 Radio Madurai"
        TileItemElement119.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem35.Elements.Add(TileItemElement119)
        TileItemFrame157.BackgroundImage = My.Resources.Resources.a9radio
        TileItemElement120.Text = "A9 Radio Madurai"
        TileItemElement120.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame157.Elements.Add(TileItemElement120)
        TileItemFrame158.BackgroundImage = My.Resources.Resources.a9radio
        TileItemElement121.Text = "A9 Radio Madurai"
        TileItemElement121.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame158.Elements.Add(TileItemElement121)
        Me.TileItem35.Frames.Add(TileItemFrame157)
        Me.TileItem35.Frames.Add(TileItemFrame158)
        Me.TileItem35.Id = 10
        Me.TileItem35.Name = "TileItem35"
        Me.TileItem35.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem36.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem36.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem36.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem36.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem36.BackgroundImage = My.Resources.Resources.tamil_kuyil
        Me.TileItem36.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement122.Text = "Tamil Kuyil Radio"
        TileItemElement122.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem36.Elements.Add(TileItemElement122)
        TileItemFrame159.BackgroundImage = My.Resources.Resources.tamil_kuyil
        TileItemElement123.Text = "Tamil Kuyil Radio"
        TileItemElement123.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame159.Elements.Add(TileItemElement123)
        TileItemFrame160.BackgroundImage = My.Resources.Resources.tamil_kuyil
        TileItemElement124.Text = "Tamil Kuyil Radio"
        TileItemElement124.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame160.Elements.Add(TileItemElement124)
        Me.TileItem36.Frames.Add(TileItemFrame159)
        Me.TileItem36.Frames.Add(TileItemFrame160)
        Me.TileItem36.Id = 11
        Me.TileItem36.Name = "TileItem36"
        Me.TileItem36.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem37.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem37.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem37.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem37.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem37.BackgroundImage = My.Resources.Resources.ebc
        Me.TileItem37.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement125.Text = "EBC Tamil (UK)"
        TileItemElement125.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem37.Elements.Add(TileItemElement125)
        TileItemFrame161.BackgroundImage = My.Resources.Resources.ebc
        TileItemElement126.Text = "EBC Tamil (UK)"
        TileItemElement126.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame161.Elements.Add(TileItemElement126)
        TileItemFrame162.BackgroundImage = My.Resources.Resources.ebc
        TileItemElement127.Text = "EBC Tamil (UK)"
        TileItemElement127.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame162.Elements.Add(TileItemElement127)
        Me.TileItem37.Frames.Add(TileItemFrame161)
        Me.TileItem37.Frames.Add(TileItemFrame162)
        Me.TileItem37.Id = 12
        Me.TileItem37.Name = "TileItem37"
        Me.TileItem37.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem38.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem38.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem38.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem38.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem38.BackgroundImage = My.Resources.Resources.radio_city_tamil
        Me.TileItem38.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement128.Text = "Radio City Tamil"
        TileItemElement128.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem38.Elements.Add(TileItemElement128)
        TileItemFrame163.BackgroundImage = My.Resources.Resources.radio_city_tamil
        TileItemElement129.Text = "Radio City Tamil"
        TileItemElement129.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame163.Elements.Add(TileItemElement129)
        TileItemFrame164.BackgroundImage = My.Resources.Resources.radio_city_tamil
        TileItemElement130.Text = "Radio City Tamil"
        TileItemElement130.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame164.Elements.Add(TileItemElement130)
        Me.TileItem38.Frames.Add(TileItemFrame163)
        Me.TileItem38.Frames.Add(TileItemFrame164)
        Me.TileItem38.Id = 13
        Me.TileItem38.Name = "TileItem38"
        Me.TileItem38.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem39.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem39.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem39.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem39.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem39.BackgroundImage = My.Resources.Resources.velicham
        Me.TileItem39.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement131.Text = "Velicham Online"
        TileItemElement131.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem39.Elements.Add(TileItemElement131)
        TileItemFrame165.BackgroundImage = My.Resources.Resources.velicham
        TileItemElement132.Text = "Velicham Online"
        TileItemElement132.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame165.Elements.Add(TileItemElement132)
        TileItemFrame166.BackgroundImage = My.Resources.Resources.velicham
        TileItemElement133.Text = "Velicham Online"
        TileItemElement133.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame166.Elements.Add(TileItemElement133)
        Me.TileItem39.Frames.Add(TileItemFrame165)
        Me.TileItem39.Frames.Add(TileItemFrame166)
        Me.TileItem39.Id = 14
        Me.TileItem39.Name = "TileItem39"
        Me.TileItem39.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem40.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem40.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem40.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem40.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem40.BackgroundImage = My.Resources.Resources.vengam
        Me.TileItem40.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement134.Text = "Vengam HD"
        TileItemElement134.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem40.Elements.Add(TileItemElement134)
        Me.TileItem40.Id = 15
        Me.TileItem40.Name = "TileItem40"
        Me.TileItem40.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem41.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem41.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem41.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem41.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem41.BackgroundImage = My.Resources.Resources.tamil_khushi
        Me.TileItem41.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement135.Text = "Tamil Khusi Radio"
        TileItemElement135.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem41.Elements.Add(TileItemElement135)
        TileItemFrame167.BackgroundImage = My.Resources.Resources.tamil_khushi
        TileItemElement136.Text = "Tamil Khusi Radio"
        TileItemElement136.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame167.Elements.Add(TileItemElement136)
        TileItemFrame168.BackgroundImage = My.Resources.Resources.tamil_khushi
        TileItemElement137.Text = "Tamil Khusi Radio"
        TileItemElement137.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemFrame168.Elements.Add(TileItemElement137)
        Me.TileItem41.Frames.Add(TileItemFrame167)
        Me.TileItem41.Frames.Add(TileItemFrame168)
        Me.TileItem41.Id = 16
        Me.TileItem41.Name = "TileItem41"
        Me.TileItem41.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem42.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem42.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem42.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem42.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem42.BackgroundImage = My.Resources.Resources.lankasri___III
        Me.TileItem42.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement138.Text = "LankaSri FM III"
        TileItemElement138.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem42.Elements.Add(TileItemElement138)
        Me.TileItem42.Id = 6
        Me.TileItem42.Name = "TileItem42"
        Me.TileItem42.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.XtraTabControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControl2.Images = Me.navbarImageList
        Me.XtraTabControl2.Location = New System.Drawing.Point(2, 21)
        Me.XtraTabControl2.Name = "XtraTabControl2"
        Me.XtraTabControl2.SelectedTabPage = Me.XtraTabPage6
        Me.XtraTabControl2.Size = New System.Drawing.Size(846, 169)
        Me.XtraTabControl2.TabIndex = 0
        Me.XtraTabPage6.Image = My.Resources.Resources.Englishnew
        Me.XtraTabPage6.Name = "XtraTabPage6"
        Me.XtraTabPage6.Size = New System.Drawing.Size(844, 167)
        Me.XtraTabPage6.Text = "International Stations"
        Me.XtraTabPage7.Controls.Add(Me.TileControl5)
        Me.XtraTabPage7.Image = My.Resources.Resources.Hindinew
        Me.XtraTabPage7.Name = "XtraTabPage7"
        Me.XtraTabPage7.Size = New System.Drawing.Size(844, 125)
        Me.XtraTabPage7.Text = "Hindi Stations"
        Me.TileControl5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl5.Groups.Add(Me.TileGroup4)
        Me.TileControl5.ItemSize = 100
        Me.TileControl5.Location = New System.Drawing.Point(0, 0)
        Me.TileControl5.LookAndFeel.SkinName = "Metropolis Dark"
        Me.TileControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileControl5.MaxId = 24
        Me.TileControl5.Name = "TileControl5"
        Me.TileControl5.Size = New System.Drawing.Size(844, 125)
        Me.TileControl5.TabIndex = 0
        Me.TileControl5.Text = "TileControl5"
        Me.TileGroup4.Items.Add(Me.TileItem50)
        Me.TileGroup4.Items.Add(Me.TileItem56)
        Me.TileGroup4.Items.Add(Me.TileItem58)
        Me.TileGroup4.Items.Add(Me.TileItem59)
        Me.TileGroup4.Items.Add(Me.TileItem60)
        Me.TileGroup4.Items.Add(Me.TileItem61)
        Me.TileGroup4.Items.Add(Me.TileItem62)
        Me.TileGroup4.Items.Add(Me.TileItem63)
        Me.TileGroup4.Items.Add(Me.TileItem64)
        Me.TileGroup4.Items.Add(Me.TileItem65)
        Me.TileGroup4.Items.Add(Me.TileItem66)
        Me.TileGroup4.Items.Add(Me.TileItem67)
        Me.TileGroup4.Items.Add(Me.TileItem68)
        Me.TileGroup4.Items.Add(Me.TileItem69)
        Me.TileGroup4.Items.Add(Me.TileItem70)
        Me.TileGroup4.Items.Add(Me.TileItem71)
        Me.TileGroup4.Items.Add(Me.TileItem72)
        Me.TileGroup4.Items.Add(Me.TileItem73)
        Me.TileGroup4.Items.Add(Me.TileItem74)
        Me.TileGroup4.Items.Add(Me.TileItem75)
        Me.TileGroup4.Items.Add(Me.TileItem76)
        Me.TileGroup4.Items.Add(Me.TileItem77)
        Me.TileGroup4.Items.Add(Me.TileItem78)
        Me.TileGroup4.Items.Add(Me.TileItem79)
        Me.TileGroup4.Name = "TileGroup4"
        Me.TileGroup4.Text = Nothing
        Me.TileItem50.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem50.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem50.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem50.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem50.BackgroundImage = My.Resources.Resources.teen2
        Me.TileItem50.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement139.Text = "Radio Teen Taal"
        TileItemElement139.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem50.Elements.Add(TileItemElement139)
        Me.TileItem50.Id = 0
        Me.TileItem50.Name = "TileItem50"
        Me.TileItem50.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem56.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem56.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem56.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem56.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem56.BackgroundImage = My.Resources.Resources.mast
        Me.TileItem56.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement140.Text = "Mast Radio"
        TileItemElement140.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem56.Elements.Add(TileItemElement140)
        Me.TileItem56.Id = 1
        Me.TileItem56.Name = "TileItem56"
        Me.TileItem56.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem58.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem58.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem58.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem58.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem58.BackgroundImage = My.Resources.Resources.desi_non_stop
        Me.TileItem58.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement141.Text = "Desi Non Stop"
        TileItemElement141.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem58.Elements.Add(TileItemElement141)
        Me.TileItem58.Id = 2
        Me.TileItem58.Name = "TileItem58"
        Me.TileItem58.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem59.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem59.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem59.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem59.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem59.BackgroundImage = My.Resources.Resources.desizone
        Me.TileItem59.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement142.Text = "Desi Zone"
        TileItemElement142.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem59.Elements.Add(TileItemElement142)
        Me.TileItem59.Id = 3
        Me.TileItem59.Name = "TileItem59"
        Me.TileItem59.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem60.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem60.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem60.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem60.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem60.BackgroundImage = My.Resources.Resources.souparnika
        Me.TileItem60.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement143.Text = "Radio Soupornika"
        TileItemElement143.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem60.Elements.Add(TileItemElement143)
        Me.TileItem60.Id = 4
        Me.TileItem60.Name = "TileItem60"
        Me.TileItem60.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem61.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem61.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem61.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem61.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem61.BackgroundImage = My.Resources.Resources.dushh
        Me.TileItem61.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement144.Text = "Dushh.FM"
        TileItemElement144.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem61.Elements.Add(TileItemElement144)
        Me.TileItem61.Id = 5
        Me.TileItem61.Name = "TileItem61"
        Me.TileItem61.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem62.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem62.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem62.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem62.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem62.BackgroundImage = My.Resources.Resources.afsana
        Me.TileItem62.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement145.Text = "Radio Afsana"
        TileItemElement145.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem62.Elements.Add(TileItemElement145)
        Me.TileItem62.Id = 6
        Me.TileItem62.Name = "TileItem62"
        Me.TileItem62.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem63.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem63.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem63.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem63.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem63.BackgroundImage = My.Resources.Resources.desinetwork
        Me.TileItem63.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement146.Text = "Desi Networks"
        TileItemElement146.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem63.Elements.Add(TileItemElement146)
        Me.TileItem63.Id = 7
        Me.TileItem63.Name = "TileItem63"
        Me.TileItem63.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem64.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem64.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem64.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem64.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem64.BackgroundImage = My.Resources.Resources.rmg_live
        Me.TileItem64.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement147.Text = "RMG Live"
        TileItemElement147.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem64.Elements.Add(TileItemElement147)
        Me.TileItem64.Id = 8
        Me.TileItem64.Name = "TileItem64"
        Me.TileItem64.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem65.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem65.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem65.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem65.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem65.BackgroundImage = My.Resources.Resources.radoi_chilli
        TileItemElement148.Text = "Radio Chilli"
        TileItemElement148.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem65.Elements.Add(TileItemElement148)
        Me.TileItem65.Id = 9
        Me.TileItem65.Name = "TileItem65"
        Me.TileItem65.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem66.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem66.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem66.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem66.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem66.BackgroundImage = My.Resources.Resources.hungama
        Me.TileItem66.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement149.Text = "Hungama Hindi"
        TileItemElement149.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem66.Elements.Add(TileItemElement149)
        Me.TileItem66.Id = 10
        Me.TileItem66.Name = "TileItem66"
        Me.TileItem66.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem67.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem67.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem67.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem67.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem67.BackgroundImage = My.Resources.Resources.taal_fm
        Me.TileItem67.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement150.Text = "Taal Radio"
        TileItemElement150.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem67.Elements.Add(TileItemElement150)
        Me.TileItem67.Id = 11
        Me.TileItem67.Name = "TileItem67"
        Me.TileItem67.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem68.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem68.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem68.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem68.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem68.BackgroundImage = My.Resources.Resources.back_to_back
        Me.TileItem68.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement151.Text = "Back To Back"
        TileItemElement151.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem68.Elements.Add(TileItemElement151)
        Me.TileItem68.Id = 12
        Me.TileItem68.Name = "TileItem68"
        Me.TileItem68.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem69.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem69.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem69.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem69.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem69.BackgroundImage = My.Resources.Resources.radio_hsl
        Me.TileItem69.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement152.Text = "Radio HSL"
        TileItemElement152.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem69.Elements.Add(TileItemElement152)
        Me.TileItem69.Id = 13
        Me.TileItem69.Name = "TileItem69"
        Me.TileItem69.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem70.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem70.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem70.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem70.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem70.BackgroundImage = My.Resources.Resources.sai_bhakti_radio
        Me.TileItem70.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement153.Text = "Sai Bhakti Radio"
        TileItemElement153.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem70.Elements.Add(TileItemElement153)
        Me.TileItem70.Id = 14
        Me.TileItem70.Name = "TileItem70"
        Me.TileItem70.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem71.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem71.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem71.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem71.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem71.BackgroundImage = My.Resources.Resources.radio_chann
        Me.TileItem71.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement154.Text = "Radio Chann I"
        TileItemElement154.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem71.Elements.Add(TileItemElement154)
        Me.TileItem71.Id = 15
        Me.TileItem71.Name = "TileItem71"
        Me.TileItem71.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem72.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem72.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem72.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem72.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem72.BackgroundImage = My.Resources.Resources.sada_bahar
        Me.TileItem72.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement155.Text = "Sada Bahar Radio"
        TileItemElement155.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem72.Elements.Add(TileItemElement155)
        Me.TileItem72.Id = 16
        Me.TileItem72.Name = "TileItem72"
        Me.TileItem72.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem73.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem73.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem73.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem73.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem73.BackgroundImage = My.Resources.Resources.magic_radio
        Me.TileItem73.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement156.Text = "The Magic Radio"
        TileItemElement156.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem73.Elements.Add(TileItemElement156)
        Me.TileItem73.Id = 17
        Me.TileItem73.Name = "TileItem73"
        Me.TileItem73.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem74.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem74.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem74.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem74.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem74.BackgroundImage = My.Resources.Resources.non_stop_hindi
        Me.TileItem74.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement157.Text = "Non Stop Hindi"
        TileItemElement157.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem74.Elements.Add(TileItemElement157)
        Me.TileItem74.Id = 18
        Me.TileItem74.Name = "TileItem74"
        Me.TileItem74.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem75.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem75.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem75.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem75.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem75.BackgroundImage = My.Resources.Resources.radio_chann___II
        Me.TileItem75.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement158.Text = "Radio Chann II"
        TileItemElement158.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem75.Elements.Add(TileItemElement158)
        Me.TileItem75.Id = 19
        Me.TileItem75.Name = "TileItem75"
        Me.TileItem75.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem76.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem76.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem76.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem76.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem76.BackgroundImage = My.Resources.Resources.nxt
        Me.TileItem76.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement159.Text = "Radio City NXT"
        TileItemElement159.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem76.Elements.Add(TileItemElement159)
        Me.TileItem76.Id = 20
        Me.TileItem76.Name = "TileItem76"
        Me.TileItem76.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem77.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem77.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem77.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem77.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem77.BackgroundImage = My.Resources.Resources._24x7
        Me.TileItem77.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement160.Text = "24*7 Vedic Chant"
        TileItemElement160.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem77.Elements.Add(TileItemElement160)
        Me.TileItem77.Id = 21
        Me.TileItem77.Name = "TileItem77"
        Me.TileItem77.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem78.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem78.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem78.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem78.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem78.BackgroundImage = My.Resources.Resources.hits_of_bollywood
        Me.TileItem78.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement161.Text = "Hits of Bollywood"
        TileItemElement161.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem78.Elements.Add(TileItemElement161)
        Me.TileItem78.Id = 22
        Me.TileItem78.Name = "TileItem78"
        Me.TileItem78.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem79.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem79.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem79.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem79.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem79.BackgroundImage = My.Resources.Resources._24x7
        Me.TileItem79.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement162.Text = "Evergreen Hits"
        TileItemElement162.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem79.Elements.Add(TileItemElement162)
        Me.TileItem79.Id = 23
        Me.TileItem79.Name = "TileItem79"
        Me.TileItem79.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.XtraTabPage8.Controls.Add(Me.TileControl6)
        Me.XtraTabPage8.Image = My.Resources.Resources.Malayalamnew
        Me.XtraTabPage8.Name = "XtraTabPage8"
        Me.XtraTabPage8.Size = New System.Drawing.Size(844, 125)
        Me.XtraTabPage8.Text = "Malayalam Stations"
        Me.TileControl6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl6.Groups.Add(Me.TileGroup5)
        Me.TileControl6.ItemSize = 100
        Me.TileControl6.Location = New System.Drawing.Point(0, 0)
        Me.TileControl6.LookAndFeel.SkinName = "Metropolis Dark"
        Me.TileControl6.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileControl6.MaxId = 24
        Me.TileControl6.Name = "TileControl6"
        Me.TileControl6.Size = New System.Drawing.Size(844, 125)
        Me.TileControl6.TabIndex = 1
        Me.TileControl6.Text = "TileControl6"
        Me.TileGroup5.Items.Add(Me.TileItem80)
        Me.TileGroup5.Items.Add(Me.TileItem81)
        Me.TileGroup5.Items.Add(Me.TileItem82)
        Me.TileGroup5.Items.Add(Me.TileItem83)
        Me.TileGroup5.Items.Add(Me.TileItem84)
        Me.TileGroup5.Items.Add(Me.TileItem85)
        Me.TileGroup5.Items.Add(Me.TileItem86)
        Me.TileGroup5.Items.Add(Me.TileItem87)
        Me.TileGroup5.Items.Add(Me.TileItem88)
        Me.TileGroup5.Items.Add(Me.TileItem89)
        Me.TileGroup5.Items.Add(Me.TileItem90)
        Me.TileGroup5.Items.Add(Me.TileItem91)
        Me.TileGroup5.Name = "TileGroup5"
        Me.TileGroup5.Text = Nothing
        Me.TileItem80.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem80.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem80.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem80.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem80.BackgroundImage = My.Resources.Resources.naadam
        Me.TileItem80.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement163.Text = "Nadam Radio"
        TileItemElement163.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem80.Elements.Add(TileItemElement163)
        Me.TileItem80.Id = 0
        Me.TileItem80.Name = "TileItem80"
        Me.TileItem80.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem81.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem81.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem81.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem81.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem81.BackgroundImage = My.Resources.Resources.gaanam
        Me.TileItem81.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement164.Text = "Ganam Radio"
        TileItemElement164.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem81.Elements.Add(TileItemElement164)
        Me.TileItem81.Id = 1
        Me.TileItem81.Name = "TileItem81"
        Me.TileItem81.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem82.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem82.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem82.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem82.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem82.BackgroundImage = My.Resources.Resources.psalms
        Me.TileItem82.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement165.Text = "Psalms Radio"
        TileItemElement165.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem82.Elements.Add(TileItemElement165)
        Me.TileItem82.Id = 2
        Me.TileItem82.Name = "TileItem82"
        Me.TileItem82.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem83.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem83.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem83.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem83.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem83.BackgroundImage = My.Resources.Resources.ragam
        Me.TileItem83.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement166.Text = "Ragam Radio"
        TileItemElement166.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem83.Elements.Add(TileItemElement166)
        Me.TileItem83.Id = 3
        Me.TileItem83.Name = "TileItem83"
        Me.TileItem83.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem84.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem84.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem84.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem84.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem84.BackgroundImage = My.Resources.Resources.kerala_radio
        Me.TileItem84.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement167.Text = "Kerala Radio"
        TileItemElement167.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem84.Elements.Add(TileItemElement167)
        Me.TileItem84.Id = 4
        Me.TileItem84.Name = "TileItem84"
        Me.TileItem84.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem85.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem85.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem85.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem85.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem85.BackgroundImage = My.Resources.Resources.radio_city_malayalam
        Me.TileItem85.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement168.Text = "Radio City Mala"
        TileItemElement168.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem85.Elements.Add(TileItemElement168)
        Me.TileItem85.Id = 5
        Me.TileItem85.Name = "TileItem85"
        Me.TileItem85.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem86.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem86.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem86.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem86.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem86.BackgroundImage = My.Resources.Resources.radio_malabar
        Me.TileItem86.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement169.Text = "Radio Malabar"
        TileItemElement169.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem86.Elements.Add(TileItemElement169)
        Me.TileItem86.Id = 7
        Me.TileItem86.Name = "TileItem86"
        Me.TileItem86.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem87.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem87.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem87.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem87.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem87.BackgroundImage = My.Resources.Resources.global_malayalam
        Me.TileItem87.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement170.Text = "Global Malayalam"
        TileItemElement170.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem87.Elements.Add(TileItemElement170)
        Me.TileItem87.Id = 8
        Me.TileItem87.Name = "TileItem87"
        Me.TileItem87.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem88.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem88.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem88.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem88.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem88.BackgroundImage = My.Resources.Resources.hungama1
        TileItemElement171.Text = "Hungama Radio"
        TileItemElement171.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        Me.TileItem88.Elements.Add(TileItemElement171)
        Me.TileItem88.Id = 9
        Me.TileItem88.Name = "TileItem88"
        Me.TileItem88.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem89.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem89.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem89.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem89.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem89.BackgroundImage = My.Resources.Resources.Radio_Athinhal
        Me.TileItem89.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
    End Sub

End Class
