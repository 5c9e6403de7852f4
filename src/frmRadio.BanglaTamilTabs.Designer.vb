Partial Class frmRadio
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        'TileGroup3
        '
        Me.TileGroup3.Items.Add(Me.TileItem49)
        Me.TileGroup3.Items.Add(Me.TileItem51)
        Me.TileGroup3.Items.Add(Me.TileItem52)
        Me.TileGroup3.Items.Add(Me.TileItem53)
        Me.TileGroup3.Items.Add(Me.TileItem54)
        Me.TileGroup3.Items.Add(Me.TileItem55)
        Me.TileGroup3.Items.Add(Me.TileItem57)
        Me.TileGroup3.Name = "TileGroup3"
        Me.TileGroup3.Text = Nothing
        '
        'TileItem44
        '
        Me.TileItem44.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem44.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem44.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem44.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem44.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.naadam
        Me.TileItem44.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement351 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement351.Text = "Nadam Radio"
        TileItemElement351.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem44.Elements.Add(TileItemElement351)
        Dim TileItemFrame1 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame1.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.naadam
        Dim TileItemElement352 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement352.Text = "Nadam Radio"
        TileItemElement352.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame1.Elements.Add(TileItemElement352)
        Dim TileItemFrame2 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame2.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.naadam
        Dim TileItemElement353 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement353.Text = "Nadam Radio"
        TileItemElement353.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame2.Elements.Add(TileItemElement353)
        Me.TileItem44.Frames.Add(TileItemFrame1)
        Me.TileItem44.Frames.Add(TileItemFrame2)
        Me.TileItem44.Id = 0
        Me.TileItem44.Name = "TileItem44"
        Me.TileItem44.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem45
        '
        Me.TileItem45.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem45.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem45.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem45.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem45.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.gaanam
        Me.TileItem45.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement354 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement354.Text = "Ganam Radio"
        TileItemElement354.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem45.Elements.Add(TileItemElement354)
        Dim TileItemFrame3 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame3.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.gaanam
        Dim TileItemElement355 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement355.Text = "Ganam Radio"
        TileItemElement355.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame3.Elements.Add(TileItemElement355)
        Dim TileItemFrame4 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame4.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.gaanam
        Dim TileItemElement356 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement356.Text = "Ganam Radio"
        TileItemElement356.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame4.Elements.Add(TileItemElement356)
        Me.TileItem45.Frames.Add(TileItemFrame3)
        Me.TileItem45.Frames.Add(TileItemFrame4)
        Me.TileItem45.Id = 1
        Me.TileItem45.Name = "TileItem45"
        Me.TileItem45.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem46
        '
        Me.TileItem46.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem46.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem46.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem46.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem46.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.psalms
        Me.TileItem46.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement357 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement357.Text = "Psalms Radio"
        TileItemElement357.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem46.Elements.Add(TileItemElement357)
        Dim TileItemFrame5 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame5.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.psalms
        Dim TileItemElement358 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement358.Text = "Psalms Radio"
        TileItemElement358.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame5.Elements.Add(TileItemElement358)
        Dim TileItemFrame6 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame6.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.psalms
        Dim TileItemElement359 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement359.Text = "Psalms Radio"
        TileItemElement359.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame6.Elements.Add(TileItemElement359)
        Me.TileItem46.Frames.Add(TileItemFrame5)
        Me.TileItem46.Frames.Add(TileItemFrame6)
        Me.TileItem46.Id = 2
        Me.TileItem46.Name = "TileItem46"
        Me.TileItem46.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem47
        '
        Me.TileItem47.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem47.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem47.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem47.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem47.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.ragam
        Me.TileItem47.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement360 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement360.Text = "Ragam Radio"
        TileItemElement360.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem47.Elements.Add(TileItemElement360)
        Dim TileItemFrame7 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame7.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.ragam
        Dim TileItemElement361 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement361.Text = "Ragam Radio"
        TileItemElement361.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame7.Elements.Add(TileItemElement361)
        Dim TileItemFrame8 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame8.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.ragam
        Dim TileItemElement362 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement362.Text = "Ragam Radio"
        TileItemElement362.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame8.Elements.Add(TileItemElement362)
        Me.TileItem47.Frames.Add(TileItemFrame7)
        Me.TileItem47.Frames.Add(TileItemFrame8)
        Me.TileItem47.Id = 3
        Me.TileItem47.Name = "TileItem47"
        Me.TileItem47.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem48
        '
        Me.TileItem48.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem48.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem48.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem48.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem48.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.kerala_radio
        Me.TileItem48.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement363 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement363.Text = "Kerala Radio"
        TileItemElement363.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem48.Elements.Add(TileItemElement363)
        Dim TileItemFrame9 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame9.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.kerala_radio
        Dim TileItemElement364 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement364.Text = "Kerala Radio"
        TileItemElement364.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame9.Elements.Add(TileItemElement364)
        Dim TileItemFrame10 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame10.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.kerala_radio
        Dim TileItemElement365 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement365.Text = "Kerala Radio"
        TileItemElement365.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame10.Elements.Add(TileItemElement365)
        Me.TileItem48.Frames.Add(TileItemFrame9)
        Me.TileItem48.Frames.Add(TileItemFrame10)
        Me.TileItem48.Id = 4
        Me.TileItem48.Name = "TileItem48"
        Me.TileItem48.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem49
        '
        Me.TileItem49.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem49.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem49.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem49.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem49.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_city_malayalam
        Me.TileItem49.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement366 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement366.Text = "Radio City Mala"
        TileItemElement366.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem49.Elements.Add(TileItemElement366)
        Dim TileItemFrame11 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame11.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_city_malayalam
        Dim TileItemElement367 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement367.Text = "Radio City Mala"
        TileItemElement367.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame11.Elements.Add(TileItemElement367)
        Dim TileItemFrame12 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame12.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_city_malayalam
        Dim TileItemElement368 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement368.Text = "Radio City Mala"
        TileItemElement368.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame12.Elements.Add(TileItemElement368)
        Me.TileItem49.Frames.Add(TileItemFrame11)
        Me.TileItem49.Frames.Add(TileItemFrame12)
        Me.TileItem49.Id = 5
        Me.TileItem49.Name = "TileItem49"
        Me.TileItem49.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem51
        '
        Me.TileItem51.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem51.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem51.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem51.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem51.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_malabar
        Me.TileItem51.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement369 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement369.Text = "Radio Malabar"
        TileItemElement369.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem51.Elements.Add(TileItemElement369)
        Me.TileItem51.Id = 7
        Me.TileItem51.Name = "TileItem51"
        Me.TileItem51.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem52
        '
        Me.TileItem52.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem52.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem52.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem52.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem52.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.global_malayalam
        Me.TileItem52.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement370 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement370.Text = "Global Malayalam"
        TileItemElement370.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem52.Elements.Add(TileItemElement370)
        Dim TileItemFrame13 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame13.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.global_malayalam
        Dim TileItemElement371 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement371.Text = "Global Malayalam"
        TileItemElement371.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame13.Elements.Add(TileItemElement371)
        Dim TileItemFrame14 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame14.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.global_malayalam
        Dim TileItemElement372 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement372.Text = "Global Malayalam"
        TileItemElement372.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame14.Elements.Add(TileItemElement372)
        Me.TileItem52.Frames.Add(TileItemFrame13)
        Me.TileItem52.Frames.Add(TileItemFrame14)
        Me.TileItem52.Id = 8
        Me.TileItem52.Name = "TileItem52"
        Me.TileItem52.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem53
        '
        Me.TileItem53.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem53.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem53.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem53.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem53.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.hungama1
        Dim TileItemElement373 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement373.Text = "Hungama Radio"
        TileItemElement373.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem53.Elements.Add(TileItemElement373)
        Dim TileItemFrame15 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame15.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.hungama1
        Dim TileItemElement374 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement374.Text = "Hungama Radio"
        TileItemElement374.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame15.Elements.Add(TileItemElement374)
        Dim TileItemFrame16 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame16.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.hungama1
        Dim TileItemElement375 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement375.Text = "Hungama Radio"
        TileItemElement375.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame16.Elements.Add(TileItemElement375)
        Me.TileItem53.Frames.Add(TileItemFrame15)
        Me.TileItem53.Frames.Add(TileItemFrame16)
        Me.TileItem53.Id = 9
        Me.TileItem53.Name = "TileItem53"
        Me.TileItem53.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem54
        '
        Me.TileItem54.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem54.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem54.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem54.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem54.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Athinhal
        Me.TileItem54.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement376 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement376.Text = "Radio Athinhal"
        TileItemElement376.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem54.Elements.Add(TileItemElement376)
        Dim TileItemFrame17 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame17.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Athinhal
        Dim TileItemElement377 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement377.Text = "Radio Athinhal"
        TileItemElement377.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame17.Elements.Add(TileItemElement377)
        Dim TileItemFrame18 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame18.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Athinhal
        Dim TileItemElement378 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement378.Text = "Radio Athinhal"
        TileItemElement378.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame18.Elements.Add(TileItemElement378)
        Me.TileItem54.Frames.Add(TileItemFrame17)
        Me.TileItem54.Frames.Add(TileItemFrame18)
        Me.TileItem54.Id = 10
        Me.TileItem54.Name = "TileItem54"
        Me.TileItem54.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem55
        '
        Me.TileItem55.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem55.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem55.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem55.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem55.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.SALSARANI_MALAYALAM_RADIO
        Me.TileItem55.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement379 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement379.Text = "Salsarani Radio"
        TileItemElement379.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem55.Elements.Add(TileItemElement379)
        Dim TileItemFrame19 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame19.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.SALSARANI_MALAYALAM_RADIO
        Dim TileItemElement380 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement380.Text = "Salsarani Radio"
        TileItemElement380.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame19.Elements.Add(TileItemElement380)
        Dim TileItemFrame20 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame20.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.SALSARANI_MALAYALAM_RADIO
        Dim TileItemElement381 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement381.Text = "Salsarani Radio"
        TileItemElement381.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame20.Elements.Add(TileItemElement381)
        Me.TileItem55.Frames.Add(TileItemFrame19)
        Me.TileItem55.Frames.Add(TileItemFrame20)
        Me.TileItem55.Id = 11
        Me.TileItem55.Name = "TileItem55"
        Me.TileItem55.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem57
        '
        Me.TileItem57.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem57.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem57.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem57.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem57.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radiokerala
        Me.TileItem57.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement382 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement382.Text = "Radio Kerala"
        TileItemElement382.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem57.Elements.Add(TileItemElement382)
        Me.TileItem57.Id = 13
        Me.TileItem57.Name = "TileItem57"
        Me.TileItem57.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.TileControl3)
        Me.XtraTabPage3.Image = Global.Radio_HD_.My.Resources.Resources.Bangalanew
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(844, 125)
        Me.XtraTabPage3.Text = "Bangla Stations"
        '
        'TileControl3
        '
        Me.TileControl3.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl3.Groups.Add(Me.TileGroup8)
        Me.TileControl3.ItemSize = 100
        Me.TileControl3.Location = New System.Drawing.Point(0, 0)
        Me.TileControl3.LookAndFeel.SkinName = "Metropolis Dark"
        Me.TileControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileControl3.MaxId = 24
        Me.TileControl3.Name = "TileControl3"
        Me.TileControl3.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileControl3.Size = New System.Drawing.Size(844, 125)
        Me.TileControl3.TabIndex = 2
        Me.TileControl3.Text = "TileControl3"
        '
        'TileGroup8
        '
        Me.TileGroup8.Items.Add(Me.TileItem131)
        Me.TileGroup8.Items.Add(Me.TileItem132)
        Me.TileGroup8.Items.Add(Me.TileItem134)
        Me.TileGroup8.Items.Add(Me.TileItem135)
        Me.TileGroup8.Items.Add(Me.TileItem136)
        Me.TileGroup8.Items.Add(Me.TileItem137)
        Me.TileGroup8.Items.Add(Me.TileItem138)
        Me.TileGroup8.Name = "TileGroup8"
        Me.TileGroup8.Text = Nothing
        '
        'TileItem131
        '
        Me.TileItem131.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem131.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem131.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem131.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem131.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Love_Bangla
        Me.TileItem131.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement383 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement383.Text = "R Love Bangla"
        TileItemElement383.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem131.Elements.Add(TileItemElement383)
        Dim TileItemFrame21 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame21.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Love_Bangla
        Dim TileItemElement384 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement384.Text = "R Love Bangla"
        TileItemElement384.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame21.Elements.Add(TileItemElement384)
        Dim TileItemFrame22 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame22.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Love_Bangla
        Dim TileItemElement385 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement385.Text = "R Love Bangla"
        TileItemElement385.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame22.Elements.Add(TileItemElement385)
        Me.TileItem131.Frames.Add(TileItemFrame21)
        Me.TileItem131.Frames.Add(TileItemFrame22)
        Me.TileItem131.Id = 0
        Me.TileItem131.Name = "TileItem131"
        Me.TileItem131.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem132
        '
        Me.TileItem132.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem132.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem132.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem132.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem132.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.BanglaWadio
        Me.TileItem132.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement386 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement386.Text = "Bangla Wadio"
        TileItemElement386.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem132.Elements.Add(TileItemElement386)
        Dim TileItemFrame23 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame23.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.BanglaWadio
        Dim TileItemElement387 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement387.Text = "Bangla Wadio"
        TileItemElement387.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame23.Elements.Add(TileItemElement387)
        Dim TileItemFrame24 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame24.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.BanglaWadio
        Dim TileItemElement388 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement388.Text = "Bangla Wadio"
        TileItemElement388.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame24.Elements.Add(TileItemElement388)
        Me.TileItem132.Frames.Add(TileItemFrame23)
        Me.TileItem132.Frames.Add(TileItemFrame24)
        Me.TileItem132.Id = 1
        Me.TileItem132.Name = "TileItem132"
        Me.TileItem132.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem134
        '
        Me.TileItem134.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem134.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem134.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem134.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem134.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_malabar
        Me.TileItem134.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement389 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement389.Text = "My Bangla Gaan"
        TileItemElement389.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem134.Elements.Add(TileItemElement389)
        Dim TileItemFrame25 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame25.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_malabar
        Dim TileItemElement390 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement390.Text = "My Bangla Gaan"
        TileItemElement390.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame25.Elements.Add(TileItemElement390)
        Dim TileItemFrame26 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame26.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_malabar
        Dim TileItemElement391 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement391.Text = "My Bangla Gaan"
        TileItemElement391.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame26.Elements.Add(TileItemElement391)
        Me.TileItem134.Frames.Add(TileItemFrame25)
        Me.TileItem134.Frames.Add(TileItemFrame26)
        Me.TileItem134.Id = 3
        Me.TileItem134.Name = "TileItem134"
        Me.TileItem134.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem135
        '
        Me.TileItem135.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem135.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem135.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem135.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem135.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.AKTARA__Bangla_Online_Radio__Kolkata__Dhaka
        Me.TileItem135.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement392 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement392.Text = "AKTARA"
        TileItemElement392.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem135.Elements.Add(TileItemElement392)
        Dim TileItemFrame27 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame27.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.AKTARA__Bangla_Online_Radio__Kolkata__Dhaka
        Dim TileItemElement393 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement393.Text = "AKTARA"
        TileItemElement393.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame27.Elements.Add(TileItemElement393)
        Dim TileItemFrame28 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame28.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.AKTARA__Bangla_Online_Radio__Kolkata__Dhaka
        Dim TileItemElement394 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement394.Text = "AKTARA"
        TileItemElement394.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame28.Elements.Add(TileItemElement394)
        Me.TileItem135.Frames.Add(TileItemFrame27)
        Me.TileItem135.Frames.Add(TileItemFrame28)
        Me.TileItem135.Id = 4
        Me.TileItem135.Name = "TileItem135"
        Me.TileItem135.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem136
        '
        Me.TileItem136.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem136.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem136.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem136.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem136.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Kolahol_24hr_Live_Online_Bengle_Radio
        Me.TileItem136.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement395 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement395.Text = "Radio Kolahol"
        TileItemElement395.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem136.Elements.Add(TileItemElement395)
        Dim TileItemFrame29 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame29.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Kolahol_24hr_Live_Online_Bengle_Radio
        Dim TileItemElement396 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement396.Text = "Radio Kolahol"
        TileItemElement396.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame29.Elements.Add(TileItemElement396)
        Dim TileItemFrame30 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame30.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.Radio_Kolahol_24hr_Live_Online_Bengle_Radio
        Dim TileItemElement397 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement397.Text = "Radio Kolahol"
        TileItemElement397.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame30.Elements.Add(TileItemElement397)
        Me.TileItem136.Frames.Add(TileItemFrame29)
        Me.TileItem136.Frames.Add(TileItemFrame30)
        Me.TileItem136.Id = 5
        Me.TileItem136.Name = "TileItem136"
        Me.TileItem136.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem137
        '
        Me.TileItem137.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem137.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem137.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem137.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem137.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_malabar
        Me.TileItem137.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement398 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement398.Text = "GoonJoon"
        TileItemElement398.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem137.Elements.Add(TileItemElement398)
        Me.TileItem137.Id = 7
        Me.TileItem137.Name = "TileItem137"
        Me.TileItem137.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem138
        '
        Me.TileItem138.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem138.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem138.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem138.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem138.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_2_fun
        Me.TileItem138.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement399 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement399.Text = "Radio2Fun"
        TileItemElement399.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem138.Elements.Add(TileItemElement399)
        Dim TileItemFrame31 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame31.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_2_fun
        Dim TileItemElement400 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement400.Text = "Radio2Fun"
        TileItemElement400.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame31.Elements.Add(TileItemElement400)
        Dim TileItemFrame32 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame32.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.radio_2_fun
        Dim TileItemElement401 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement401.Text = "Radio2Fun"
        TileItemElement401.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame32.Elements.Add(TileItemElement401)
        Me.TileItem138.Frames.Add(TileItemFrame31)
        Me.TileItem138.Frames.Add(TileItemFrame32)
        Me.TileItem138.Id = 8
        Me.TileItem138.Name = "TileItem138"
        Me.TileItem138.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.TileControl2)
        Me.XtraTabPage4.Image = Global.Radio_HD_.My.Resources.Resources.Tamilnew
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(844, 125)
        Me.XtraTabPage4.Text = "Tamil Stations"
        '
        'TileControl2
        '
        Me.TileControl2.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl2.Groups.Add(Me.TileGroup1)
        Me.TileControl2.ItemSize = 100
        Me.TileControl2.Location = New System.Drawing.Point(0, 0)
        Me.TileControl2.LookAndFeel.SkinName = "Metropolis Dark"
        Me.TileControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileControl2.MaxId = 26
        Me.TileControl2.Name = "TileControl2"
        Me.TileControl2.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileControl2.Size = New System.Drawing.Size(844, 125)
        Me.TileControl2.TabIndex = 2
        Me.TileControl2.Text = "TileControl2"
        '
        'TileGroup1
        '
        Me.TileGroup1.Items.Add(Me.TileItem25)
        Me.TileGroup1.Items.Add(Me.TileItem26)
        Me.TileGroup1.Items.Add(Me.TileItem27)
        Me.TileGroup1.Items.Add(Me.TileItem28)
        Me.TileGroup1.Items.Add(Me.TileItem29)
        Me.TileGroup1.Items.Add(Me.TileItem30)
        Me.TileGroup1.Items.Add(Me.TileItem31)
        Me.TileGroup1.Items.Add(Me.TileItem43)
        Me.TileGroup1.Items.Add(Me.TileItem32)
        Me.TileGroup1.Items.Add(Me.TileItem33)
        Me.TileGroup1.Items.Add(Me.TileItem34)
        Me.TileGroup1.Items.Add(Me.TileItem35)
        Me.TileGroup1.Items.Add(Me.TileItem36)
        Me.TileGroup1.Items.Add(Me.TileItem37)
        Me.TileGroup1.Items.Add(Me.TileItem38)
        Me.TileGroup1.Items.Add(Me.TileItem39)
        Me.TileGroup1.Items.Add(Me.TileItem40)
        Me.TileGroup1.Items.Add(Me.TileItem41)
        Me.TileGroup1.Name = "TileGroup1"
        Me.TileGroup1.Text = Nothing
        '
        'TileItem25
        '
        Me.TileItem25.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem25.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem25.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem25.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem25.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri
        Me.TileItem25.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement402 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement402.Text = "Lankasri FM I"
        TileItemElement402.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem25.Elements.Add(TileItemElement402)
        Dim TileItemFrame33 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame33.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri
        Dim TileItemElement403 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement403.Text = "Lankasri FM I"
        TileItemElement403.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame33.Elements.Add(TileItemElement403)
        Dim TileItemFrame34 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame34.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri
        Dim TileItemElement404 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement404.Text = "Lankasri FM I"
        TileItemElement404.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame34.Elements.Add(TileItemElement404)
        Me.TileItem25.Frames.Add(TileItemFrame33)
        Me.TileItem25.Frames.Add(TileItemFrame34)
        Me.TileItem25.Id = 0
        Me.TileItem25.Name = "TileItem25"
        Me.TileItem25.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem26
        '
        Me.TileItem26.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem26.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem26.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem26.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem26.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.tamil_flash
        Me.TileItem26.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement405 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement405.Text = "Tamil Flash FM"
        TileItemElement405.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem26.Elements.Add(TileItemElement405)
        Dim TileItemFrame35 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame35.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.tamil_flash
        Dim TileItemElement406 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement406.Text = "Tamil Flash FM"
        TileItemElement406.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame35.Elements.Add(TileItemElement406)
        Dim TileItemFrame36 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame36.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.tamil_flash
        Dim TileItemElement407 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement407.Text = "Tamil Flash FM"
        TileItemElement407.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame36.Elements.Add(TileItemElement407)
        Me.TileItem26.Frames.Add(TileItemFrame35)
        Me.TileItem26.Frames.Add(TileItemFrame36)
        Me.TileItem26.Id = 1
        Me.TileItem26.Name = "TileItem26"
        Me.TileItem26.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem27
        '
        Me.TileItem27.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem27.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem27.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem27.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem27.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri___II
        Me.TileItem27.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement408 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement408.Text = "LankaSri FM II"
        TileItemElement408.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem27.Elements.Add(TileItemElement408)
        Dim TileItemFrame37 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame37.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri___II
        Dim TileItemElement409 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement409.Text = "LankaSri FM II"
        TileItemElement409.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame37.Elements.Add(TileItemElement409)
        Dim TileItemFrame38 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame38.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri___II
        Dim TileItemElement410 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement410.Text = "LankaSri FM II"
        TileItemElement410.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame38.Elements.Add(TileItemElement410)
        Me.TileItem27.Frames.Add(TileItemFrame37)
        Me.TileItem27.Frames.Add(TileItemFrame38)
        Me.TileItem27.Id = 2
        Me.TileItem27.Name = "TileItem27"
        Me.TileItem27.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem28
        '
        Me.TileItem28.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem28.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem28.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem28.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem28.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.tamilsun
        Me.TileItem28.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement411 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement411.Text = "TamilSun FM"
        TileItemElement411.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem28.Elements.Add(TileItemElement411)
        Dim TileItemFrame39 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame39.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.tamilsun
        Dim TileItemElement412 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement412.Text = "TamilSun FM"
        TileItemElement412.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame39.Elements.Add(TileItemElement412)
        Dim TileItemFrame40 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame40.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.tamilsun
        Dim TileItemElement413 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement413.Text = "TamilSun FM"
        TileItemElement413.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame40.Elements.Add(TileItemElement413)
        Me.TileItem28.Frames.Add(TileItemFrame39)
        Me.TileItem28.Frames.Add(TileItemFrame40)
        Me.TileItem28.Id = 3
        Me.TileItem28.Name = "TileItem28"
        Me.TileItem28.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem29
        '
        Me.TileItem29.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem29.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem29.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem29.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem29.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.varnam
        Me.TileItem29.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement414 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement414.Text = "Varnam FM"
        TileItemElement414.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem29.Elements.Add(TileItemElement414)
        Dim TileItemFrame41 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame41.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.varnam
        Dim TileItemElement415 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement415.Text = "Varnam FM"
        TileItemElement415.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame41.Elements.Add(TileItemElement415)
        Dim TileItemFrame42 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame42.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.varnam
        Dim TileItemElement416 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement416.Text = "Varnam FM"
        TileItemElement416.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame42.Elements.Add(TileItemElement416)
        Me.TileItem29.Frames.Add(TileItemFrame41)
        Me.TileItem29.Frames.Add(TileItemFrame42)
        Me.TileItem29.Id = 4
        Me.TileItem29.Name = "TileItem29"
        Me.TileItem29.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem30
        '
        Me.TileItem30.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem30.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem30.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem30.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem30.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.kalasam
        Me.TileItem30.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement417 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement417.Text = "Kalasam Radio"
        TileItemElement417.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem30.Elements.Add(TileItemElement417)
        Dim TileItemFrame43 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame43.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.kalasam
        Dim TileItemElement418 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement418.Text = "Kalasam Radio"
        TileItemElement418.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame43.Elements.Add(TileItemElement418)
        Dim TileItemFrame44 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame44.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.kalasam
        Dim TileItemElement419 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement419.Text = "Kalasam Radio"
        TileItemElement419.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame44.Elements.Add(TileItemElement419)
        Me.TileItem30.Frames.Add(TileItemFrame43)
        Me.TileItem30.Frames.Add(TileItemFrame44)
        Me.TileItem30.Id = 5
        Me.TileItem30.Name = "TileItem30"
        Me.TileItem30.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem31
        '
        Me.TileItem31.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem31.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem31.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem31.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem31.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri___III
        Me.TileItem31.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement420 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement420.Text = "LankaSri FM III"
        TileItemElement420.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem31.Elements.Add(TileItemElement420)
        Dim TileItemFrame45 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame45.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri___III
        Dim TileItemElement421 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement421.Text = "LankaSri FM III"
        TileItemElement421.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame45.Elements.Add(TileItemElement421)
        Dim TileItemFrame46 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame46.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.lankasri___III
        Dim TileItemElement422 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement422.Text = "LankaSri FM III"
        TileItemElement422.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame46.Elements.Add(TileItemElement422)
        Me.TileItem31.Frames.Add(TileItemFrame45)
        Me.TileItem31.Frames.Add(TileItemFrame46)
        Me.TileItem31.Id = 6
        Me.TileItem31.Name = "TileItem31"
        Me.TileItem31.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem43
        '
        Me.TileItem43.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem43.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem43.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem43.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem43.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.airtamil
        Me.TileItem43.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement423 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement423.Text = "Air Tamil Radio"
        TileItemElement423.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem43.Elements.Add(TileItemElement423)
        Dim TileItemFrame47 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame47.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.airtamil
        Dim TileItemElement424 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement424.Text = "Air Tamil Radio"
        TileItemElement424.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame47.Elements.Add(TileItemElement424)
        Dim TileItemFrame48 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame48.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.airtamil
        Dim TileItemElement425 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement425.Text = "Air Tamil Radio"
        TileItemElement425.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame48.Elements.Add(TileItemElement425)
        Me.TileItem43.Frames.Add(TileItemFrame47)
        Me.TileItem43.Frames.Add(TileItemFrame48)
        Me.TileItem43.Id = 25
        Me.TileItem43.Name = "TileItem43"
        Me.TileItem43.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem32
        '
        Me.TileItem32.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem32.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem32.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem32.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem32.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.bakti_malargal
        Me.TileItem32.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.TopCenter
        Dim TileItemElement426 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement426.Text = "Bhakti Malargal"
        TileItemElement426.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        Me.TileItem32.Elements.Add(TileItemElement426)
        Dim TileItemFrame49 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame49.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.bakti_malargal
        Dim TileItemElement427 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement427.Text = "Bhakti Malargal"
        TileItemElement427.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame49.Elements.Add(TileItemElement427)
        Dim TileItemFrame50 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        TileItemFrame50.BackgroundImage = Global.Radio_HD_.My.Resources.Resources.bakti_malargal
        Dim TileItemElement428 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        TileItemElement428.Text = "Bhakti Malargal"
        TileItemElement428.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomCenter
        TileItemFrame50.Elements.Add(TileItemElement428)
        Me.TileItem32.Frames.Add(TileItemFrame49)
        Me.TileItem32.Frames.Add(TileItemFrame50)
        Me.TileItem32.Id = 7
        Me.TileItem32.Name = "TileItem32"
        Me.TileItem32.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        '
        'TileItem33
        '
        Me.TileItem33.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem33.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem33.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem33.AppearanceItem.Normal.Options.UseFont = True
    End Sub

End Class
