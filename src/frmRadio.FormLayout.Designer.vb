Partial Class frmRadio
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRadio))
        Dim TileItemElement47 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement48 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement49 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement50 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement51 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement52 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement53 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement54 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement55 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement56 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement57 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement58 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement59 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement60 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement61 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement62 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement63 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement64 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement65 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement66 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement47.Text = "Radio Athinhal"
        TileItemElement47.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem89.Elements.Add(TileItemElement47)
        TileItem89.Id = 10
        TileItem89.Name = "TileItem89"
        TileItem89.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem90.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem90.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem90.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem90.AppearanceItem.Normal.Options.UseFont = True
        TileItem90.BackgroundImage = My.Resources.Resources.SALSARANI_MALAYALAM_RADIO
        TileItem90.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement48.Text = "Salsarani Radio"
        TileItemElement48.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem90.Elements.Add(TileItemElement48)
        TileItem90.Id = 11
        TileItem90.Name = "TileItem90"
        TileItem90.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem91.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem91.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem91.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem91.AppearanceItem.Normal.Options.UseFont = True
        TileItem91.BackgroundImage = My.Resources.Resources.radiokerala
        TileItem91.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement49.Text = "Radio Kerala"
        TileItemElement49.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem91.Elements.Add(TileItemElement49)
        TileItem91.Id = 13
        TileItem91.Name = "TileItem91"
        TileItem91.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        XtraTabPage9.Controls.Add(Me.TileControl7)
        XtraTabPage9.Image = My.Resources.Resources.Bangalanew
        XtraTabPage9.Name = "XtraTabPage9"
        XtraTabPage9.Size = New System.Drawing.Size(844, 125)
        XtraTabPage9.Text = "Bangla Stations"
        Me.TileControl7.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl7.Location = New System.Drawing.Point(0, 0)
        Me.TileControl7.Name = "TileControl7"
        Me.TileControl7.Size = New System.Drawing.Size(844, 125)
        Me.TileControl7.TabIndex = 1
        Me.TileControl7.Text = "TileControl7"
        XtraTabPage10.Name = "XtraTabPage10"
        XtraTabPage10.Size = New System.Drawing.Size(0, 0)
        Me.TileControl8.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl8.Location = New System.Drawing.Point(0, 0)
        Me.TileControl8.Name = "TileControl8"
        Me.TileControl8.Size = New System.Drawing.Size(0, 0)
        Me.TileControl8.TabIndex = 0
        TileGroup6.Items.Add(TileItem92)
        TileGroup6.Items.Add(TileItem93)
        TileGroup6.Items.Add(TileItem94)
        TileGroup6.Items.Add(TileItem95)
        TileGroup6.Items.Add(TileItem96)
        TileGroup6.Items.Add(TileItem97)
        TileGroup6.Items.Add(TileItem98)
        TileGroup6.Items.Add(TileItem99)
        TileGroup6.Items.Add(TileItem100)
        TileGroup6.Items.Add(TileItem101)
        TileGroup6.Items.Add(TileItem102)
        TileGroup6.Items.Add(TileItem103)
        TileGroup6.Items.Add(TileItem104)
        TileGroup6.Items.Add(TileItem105)
        TileGroup6.Items.Add(TileItem106)
        TileGroup6.Items.Add(TileItem107)
        TileGroup6.Items.Add(TileItem108)
        TileGroup6.Name = "TileGroup6"
        TileGroup6.Text = Nothing
        TileItem92.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem92.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem92.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem92.AppearanceItem.Normal.Options.UseFont = True
        TileItem92.BackgroundImage = My.Resources.Resources.lankasri
        TileItem92.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement50.Text = "Lankasri FM I"
        TileItemElement50.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem92.Elements.Add(TileItemElement50)
        TileItem92.Id = 0
        TileItem92.Name = "TileItem92"
        TileItem92.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem93.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem93.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem93.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem93.AppearanceItem.Normal.Options.UseFont = True
        TileItem93.BackgroundImage = My.Resources.Resources.tamil_flash
        TileItem93.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement51.Text = "Tamil Flash FM"
        TileItemElement51.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem93.Elements.Add(TileItemElement51)
        TileItem93.Id = 1
        TileItem93.Name = "TileItem93"
        TileItem93.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem94.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem94.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem94.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem94.AppearanceItem.Normal.Options.UseFont = True
        TileItem94.BackgroundImage = My.Resources.Resources.lankasri___II
        TileItem94.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement52.Text = "LankaSri FM II"
        TileItemElement52.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem94.Elements.Add(TileItemElement52)
        TileItem94.Id = 2
        TileItem94.Name = "TileItem94"
        TileItem94.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem95.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem95.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem95.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem95.AppearanceItem.Normal.Options.UseFont = True
        TileItem95.BackgroundImage = My.Resources.Resources.tamilsun
        TileItem95.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement53.Text = "TamilSun FM"
        TileItemElement53.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem95.Elements.Add(TileItemElement53)
        TileItem95.Id = 3
        TileItem95.Name = "TileItem95"
        TileItem95.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem96.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem96.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem96.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem96.AppearanceItem.Normal.Options.UseFont = True
        TileItem96.BackgroundImage = My.Resources.Resources.varnam
        TileItem96.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement54.Text = "Varnam FM"
        TileItemElement54.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem96.Elements.Add(TileItemElement54)
        TileItem96.Id = 4
        TileItem96.Name = "TileItem96"
        TileItem96.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem97.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem97.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem97.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem97.AppearanceItem.Normal.Options.UseFont = True
        TileItem97.BackgroundImage = My.Resources.Resources.kalasam
        TileItem97.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement55.Text = "Kalasam Radio"
        TileItemElement55.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem97.Elements.Add(TileItemElement55)
        TileItem97.Id = 5
        TileItem97.Name = "TileItem97"
        TileItem97.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem98.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem98.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem98.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem98.AppearanceItem.Normal.Options.UseFont = True
        TileItem98.BackgroundImage = My.Resources.Resources.lankasri___III
        TileItem98.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement56.Text = "LankaSri FM III"
        TileItemElement56.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem98.Elements.Add(TileItemElement56)
        TileItem98.Id = 6
        TileItem98.Name = "TileItem98"
        TileItem98.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem99.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem99.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem99.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem99.AppearanceItem.Normal.Options.UseFont = True
        TileItem99.BackgroundImage = My.Resources.Resources.airtamil
        TileItem99.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement57.Text = "Air Tamil Radio"
        TileItemElement57.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem99.Elements.Add(TileItemElement57)
        TileItem99.Id = 25
        TileItem99.Name = "TileItem99"
        TileItem99.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem100.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem100.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem100.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem100.AppearanceItem.Normal.Options.UseFont = True
        TileItem100.BackgroundImage = My.Resources.Resources.bakti_malargal
        TileItem100.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement58.Text = "Bhakti Malargal"
        TileItemElement58.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem100.Elements.Add(TileItemElement58)
        TileItem100.Id = 7
        TileItem100.Name = "TileItem100"
        TileItem100.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem101.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem101.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem101.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem101.AppearanceItem.Normal.Options.UseFont = True
        TileItem101.BackgroundImage = My.Resources.Resources.tamil_melisai
        TileItem101.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement59.Text = "Tamil Melisai"
        TileItemElement59.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem101.Elements.Add(TileItemElement59)
        TileItem101.Id = 8
        TileItem101.Name = "TileItem101"
        TileItem101.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem102.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem102.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem102.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem102.AppearanceItem.Normal.Options.UseFont = True
        TileItem102.BackgroundImage = My.Resources.Resources.sun_fm
        TileItem102.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement60.Text = "Tamil Sun FM"
        TileItemElement60.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem102.Elements.Add(TileItemElement60)
        TileItem102.Id = 9
        TileItem102.Name = "TileItem102"
        TileItem102.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem103.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem103.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem103.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem103.AppearanceItem.Normal.Options.UseFont = True
        TileItem103.BackgroundImage = My.Resources.Resources.a9radio
        TileItem103.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement61.Text = "A9 Radio Madurai"
        TileItemElement61.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem103.Elements.Add(TileItemElement61)
        TileItem103.Id = 10
        TileItem103.Name = "TileItem103"
        TileItem103.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem104.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem104.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem104.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem104.AppearanceItem.Normal.Options.UseFont = True
        TileItem104.BackgroundImage = My.Resources.Resources.tamil_kuyil
        TileItem104.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement62.Text = "Tamil Kuyil Radio"
        TileItemElement62.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem104.Elements.Add(TileItemElement62)
        TileItem104.Id = 11
        TileItem104.Name = "TileItem104"
        TileItem104.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem105.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem105.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem105.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem105.AppearanceItem.Normal.Options.UseFont = True
        TileItem105.BackgroundImage = My.Resources.Resources.ebc
        TileItem105.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement63.Text = "EBC Tamil (UK)"
        TileItemElement63.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem105.Elements.Add(TileItemElement63)
        TileItem105.Id = 12
        TileItem105.Name = "TileItem105"
        TileItem105.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem106.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem106.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem106.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem106.AppearanceItem.Normal.Options.UseFont = True
        TileItem106.BackgroundImage = My.Resources.Resources.radio_city_tamil
        TileItem106.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement64.Text = "Radio City Tamil"
        TileItemElement64.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem106.Elements.Add(TileItemElement64)
        TileItem106.Id = 13
        TileItem106.Name = "TileItem106"
        TileItem106.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem107.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem107.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem107.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem107.AppearanceItem.Normal.Options.UseFont = True
        TileItem107.BackgroundImage = My.Resources.Resources.velicham
        TileItem107.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement65.Text = "Velicham Online"
        TileItemElement65.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem107.Elements.Add(TileItemElement65)
        TileItem107.Id = 14
        TileItem107.Name = "TileItem107"
        TileItem107.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        TileItem108.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        TileItem108.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        TileItem108.AppearanceItem.Normal.Options.UseBackColor = True
        TileItem108.AppearanceItem.Normal.Options.UseFont = True
        TileItem108.BackgroundImage = My.Resources.Resources.vengam
        TileItem108.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        TileItemElement66.Text = "Vengam HD"
        TileItemElement66.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItem108.Elements.Add(TileItemElement66)
        TileItem108.Id = 15
        TileItem108.Name = "TileItem108"
        TileItem108.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.BackgroundWorker1.WorkerReportsProgress = True
        Me.BackgroundWorker1.WorkerSupportsCancellation = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(874, 454)
        Me.Controls.Add(Me.GroupControl3)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.LookAndFeel.SkinName = "Metropolis Dark"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.MaximizeBox = False
        Me.Name = "frmRadio"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Radio HD+"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.TrackBarControl1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.AxWindowsMediaPlayer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage5.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.XtraTabControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage7.ResumeLayout(False)
        Me.XtraTabPage8.ResumeLayout(False)
        Me.XtraTabPage9.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub


End Class
