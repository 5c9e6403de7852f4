Partial Public Class frmRadio
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim TileItemElement122 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement123 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame61 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement124 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame62 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement125 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement126 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame63 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement127 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame64 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement128 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement129 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement130 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame65 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement131 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame66 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement132 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement133 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement134 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement135 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame67 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement136 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame68 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement137 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement138 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame69 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement139 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame70 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement140 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement141 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame71 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement142 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame72 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement143 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement144 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame73 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement145 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame74 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement146 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement147 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame75 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement148 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame76 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement149 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement150 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame77 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement151 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame78 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement152 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement153 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame79 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement154 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame80 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement155 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement156 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame81 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement157 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame82 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement158 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement159 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame83 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement160 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame84 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement161 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement162 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement163 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement164 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement165 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame85 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement166 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame86 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement167 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement168 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame87 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement169 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame88 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement170 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement171 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement172 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame89 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement173 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame90 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement174 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement175 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement176 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame91 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement177 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame92 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement178 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement179 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame93 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement180 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame94 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement181 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement182 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame95 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement183 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame96 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement184 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement185 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement186 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame97 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement187 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame98 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement188 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement189 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame99 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement190 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame100 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement191 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement192 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement193 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame101 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement194 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemFrame102 As DevExpress.XtraEditors.TileItemFrame = New DevExpress.XtraEditors.TileItemFrame()
        Dim TileItemElement195 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Dim TileItemElement196 As DevExpress.XtraEditors.TileItemElement = New DevExpress.XtraEditors.TileItemElement()
        Me.TileItem122.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem122.BackgroundImage = My.Resources.Resources.desi_non_stop
        Me.TileItem122.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement122.Text = "Schlagerhoelle FM"
        TileItemElement122.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem122.Elements.Add(TileItemElement122)
        Me.TileItem122.Id = 13
        Me.TileItem122.Name = "TileItem122"
        Me.TileItem122.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem123.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem123.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem123.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem123.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem123.BackgroundImage = My.Resources.Resources._181
        Me.TileItem123.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement123.Text = "181.FM"
        TileItemElement123.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem123.Elements.Add(TileItemElement123)
        TileItemFrame61.BackgroundImage = My.Resources.Resources._181
        TileItemElement124.Text = "181.FM"
        TileItemElement124.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame61.Elements.Add(TileItemElement124)
        TileItemFrame62.BackgroundImage = My.Resources.Resources._181
        TileItemElement125.Text = "181.FM"
        TileItemElement125.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame62.Elements.Add(TileItemElement125)
        Me.TileItem123.Frames.Add(TileItemFrame61)
        Me.TileItem123.Frames.Add(TileItemFrame62)
        Me.TileItem123.Id = 14
        Me.TileItem123.Name = "TileItem123"
        Me.TileItem123.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem124.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem124.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem124.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem124.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem124.BackgroundImage = My.Resources.Resources.EuropaFM
        Me.TileItem124.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement126.Text = "EuropaFM"
        TileItemElement126.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem124.Elements.Add(TileItemElement126)
        TileItemFrame63.BackgroundImage = My.Resources.Resources.EuropaFM
        TileItemElement127.Text = "EuropaFM"
        TileItemElement127.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame63.Elements.Add(TileItemElement127)
        TileItemFrame64.BackgroundImage = My.Resources.Resources.EuropaFM
        TileItemElement128.Text = "EuropaFM"
        TileItemElement128.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame64.Elements.Add(TileItemElement128)
        Me.TileItem124.Frames.Add(TileItemFrame63)
        Me.TileItem124.Frames.Add(TileItemFrame64)
        Me.TileItem124.Id = 15
        Me.TileItem124.Name = "TileItem124"
        Me.TileItem124.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem125.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem125.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem125.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem125.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem125.BackgroundImage = My.Resources.Resources.non_stop_hindi
        Me.TileItem125.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement129.Text = "MagicFM Romania"
        TileItemElement129.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem125.Elements.Add(TileItemElement129)
        Me.TileItem125.Id = 16
        Me.TileItem125.Name = "TileItem125"
        Me.TileItem125.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem126.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem126.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem126.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem126.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem126.BackgroundImage = My.Resources.Resources.Star_FM_Berlin_87
        Me.TileItem126.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement130.Text = "Star FM  87.9"
        TileItemElement130.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem126.Elements.Add(TileItemElement130)
        TileItemFrame65.BackgroundImage = My.Resources.Resources.Star_FM_Berlin_87
        TileItemElement131.Text = "Star FM  87.9"
        TileItemElement131.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame65.Elements.Add(TileItemElement131)
        TileItemFrame66.BackgroundImage = My.Resources.Resources.Star_FM_Berlin_87
        TileItemElement132.Text = "Star FM  87.9"
        TileItemElement132.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame66.Elements.Add(TileItemElement132)
        Me.TileItem126.Frames.Add(TileItemFrame65)
        Me.TileItem126.Frames.Add(TileItemFrame66)
        Me.TileItem126.Id = 17
        Me.TileItem126.Name = "TileItem126"
        Me.TileItem126.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem127.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem127.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem127.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem127.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem127.BackgroundImage = My.Resources.Resources.desi_non_stop
        Me.TileItem127.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement133.Text = "Maximum Rock"
        TileItemElement133.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem127.Elements.Add(TileItemElement133)
        Me.TileItem127.Id = 18
        Me.TileItem127.Name = "TileItem127"
        Me.TileItem127.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem128.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem128.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem128.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem128.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem128.BackgroundImage = My.Resources.Resources.non_stop_hindi
        Me.TileItem128.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement134.Text = "Classic Rock 915"
        TileItemElement134.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem128.Elements.Add(TileItemElement134)
        Me.TileItem128.Id = 19
        Me.TileItem128.Name = "TileItem128"
        Me.TileItem128.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem129.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem129.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem129.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem129.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem129.BackgroundImage = My.Resources.Resources.Soft_Classic_Rock
        Me.TileItem129.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement135.Text = "Soft Classic Rock"
        TileItemElement135.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem129.Elements.Add(TileItemElement135)
        TileItemFrame67.BackgroundImage = My.Resources.Resources.Soft_Classic_Rock
        TileItemElement136.Text = "Soft Classic Rock"
        TileItemElement136.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame67.Elements.Add(TileItemElement136)
        TileItemFrame68.BackgroundImage = My.Resources.Resources.Soft_Classic_Rock
        TileItemElement137.Text = "Soft Classic Rock"
        TileItemElement137.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame68.Elements.Add(TileItemElement137)
        Me.TileItem129.Frames.Add(TileItemFrame67)
        Me.TileItem129.Frames.Add(TileItemFrame68)
        Me.TileItem129.Id = 20
        Me.TileItem129.Name = "TileItem129"
        Me.TileItem129.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem130.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem130.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem130.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem130.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem130.BackgroundImage = My.Resources.Resources.City_FM_Classic_Rock
        Me.TileItem130.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement138.Text = "City FM Classic"
        TileItemElement138.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem130.Elements.Add(TileItemElement138)
        TileItemFrame69.BackgroundImage = My.Resources.Resources.City_FM_Classic_Rock
        TileItemElement139.Text = "City FM Classic"
        TileItemElement139.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame69.Elements.Add(TileItemElement139)
        TileItemFrame70.BackgroundImage = My.Resources.Resources.City_FM_Classic_Rock
        TileItemElement140.Text = "City FM Classic"
        TileItemElement140.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame70.Elements.Add(TileItemElement140)
        Me.TileItem130.Frames.Add(TileItemFrame69)
        Me.TileItem130.Frames.Add(TileItemFrame70)
        Me.TileItem130.Id = 21
        Me.TileItem130.Name = "TileItem130"
        Me.TileItem130.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.XtraTabPage1.Controls.Add(Me.TileControl1)
        Me.XtraTabPage1.Image = My.Resources.Resources.Hindinew
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(844, 125)
        Me.XtraTabPage1.Text = "Hindi Stations"
        Me.TileControl1.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.ItemSize = 100
        Me.TileControl1.Location = New System.Drawing.Point(0, 0)
        Me.TileControl1.LookAndFeel.SkinName = "Metropolis Dark"
        Me.TileControl1.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileControl1.MaxId = 24
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileControl1.Size = New System.Drawing.Size(844, 125)
        Me.TileControl1.TabIndex = 0
        Me.TileControl1.Text = "TileControl1"
        Me.TileGroup2.Items.Add(Me.TileItem1)
        Me.TileGroup2.Items.Add(Me.TileItem2)
        Me.TileGroup2.Items.Add(Me.TileItem3)
        Me.TileGroup2.Items.Add(Me.TileItem4)
        Me.TileGroup2.Items.Add(Me.TileItem5)
        Me.TileGroup2.Items.Add(Me.TileItem6)
        Me.TileGroup2.Items.Add(Me.TileItem7)
        Me.TileGroup2.Items.Add(Me.TileItem8)
        Me.TileGroup2.Items.Add(Me.TileItem9)
        Me.TileGroup2.Items.Add(Me.TileItem10)
        Me.TileGroup2.Items.Add(Me.TileItem11)
        Me.TileGroup2.Items.Add(Me.TileItem12)
        Me.TileGroup2.Items.Add(Me.TileItem13)
        Me.TileGroup2.Items.Add(Me.TileItem14)
        Me.TileGroup2.Items.Add(Me.TileItem15)
        Me.TileGroup2.Items.Add(Me.TileItem16)
        Me.TileGroup2.Items.Add(Me.TileItem17)
        Me.TileGroup2.Items.Add(Me.TileItem18)
        Me.TileGroup2.Items.Add(Me.TileItem19)
        Me.TileGroup2.Items.Add(Me.TileItem20)
        Me.TileGroup2.Items.Add(Me.TileItem21)
        Me.TileGroup2.Items.Add(Me.TileItem22)
        Me.TileGroup2.Items.Add(Me.TileItem23)
        Me.TileGroup2.Items.Add(Me.TileItem24)
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = Nothing
        Me.TileItem1.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem1.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem1.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem1.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem1.BackgroundImage = My.Resources.Resources.teen2
        Me.TileItem1.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement141.Text = "Radio Teen Taal"
        TileItemElement141.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem1.Elements.Add(TileItemElement141)
        TileItemFrame71.BackgroundImage = My.Resources.Resources.teen2
        TileItemElement142.Text = "Radio Teen Taal"
        TileItemElement142.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame71.Elements.Add(TileItemElement142)
        TileItemFrame72.BackgroundImage = My.Resources.Resources.teen2
        TileItemElement143.Text = "Radio Teen Taal"
        TileItemElement143.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame72.Elements.Add(TileItemElement143)
        Me.TileItem1.Frames.Add(TileItemFrame71)
        Me.TileItem1.Frames.Add(TileItemFrame72)
        Me.TileItem1.Id = 0
        Me.TileItem1.Name = "TileItem1"
        Me.TileItem1.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem2.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem2.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem2.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem2.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem2.BackgroundImage = My.Resources.Resources.mast
        Me.TileItem2.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement144.Text = "Mast Radio"
        TileItemElement144.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem2.Elements.Add(TileItemElement144)
        TileItemFrame73.BackgroundImage = My.Resources.Resources.mast
        TileItemElement145.Text = "Mast Radio"
        TileItemElement145.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame73.Elements.Add(TileItemElement145)
        TileItemFrame74.BackgroundImage = My.Resources.Resources.mast
        TileItemElement146.Text = "Mast Radio"
        TileItemElement146.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame74.Elements.Add(TileItemElement146)
        Me.TileItem2.Frames.Add(TileItemFrame73)
        Me.TileItem2.Frames.Add(TileItemFrame74)
        Me.TileItem2.Id = 1
        Me.TileItem2.Name = "TileItem2"
        Me.TileItem2.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem3.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem3.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem3.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem3.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem3.BackgroundImage = My.Resources.Resources.desi_non_stop
        Me.TileItem3.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement147.Text = "Desi Non Stop"
        TileItemElement147.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem3.Elements.Add(TileItemElement147)
        TileItemFrame75.BackgroundImage = My.Resources.Resources.desi_non_stop
        TileItemElement148.Text = "Desi Non Stop"
        TileItemElement148.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame75.Elements.Add(TileItemElement148)
        TileItemFrame76.BackgroundImage = My.Resources.Resources.desi_non_stop
        TileItemElement149.Text = "Desi Non Stop"
        TileItemElement149.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame76.Elements.Add(TileItemElement149)
        Me.TileItem3.Frames.Add(TileItemFrame75)
        Me.TileItem3.Frames.Add(TileItemFrame76)
        Me.TileItem3.Id = 2
        Me.TileItem3.Name = "TileItem3"
        Me.TileItem3.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem4.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem4.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem4.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem4.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem4.BackgroundImage = My.Resources.Resources.desizone
        Me.TileItem4.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement150.Text = "Desi Zone"
        TileItemElement150.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem4.Elements.Add(TileItemElement150)
        TileItemFrame77.BackgroundImage = My.Resources.Resources.desizone
        TileItemElement151.Text = "Desi Zone"
        TileItemElement151.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame77.Elements.Add(TileItemElement151)
        TileItemFrame78.BackgroundImage = My.Resources.Resources.desizone
        TileItemElement152.Text = "Desi Zone"
        TileItemElement152.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame78.Elements.Add(TileItemElement152)
        Me.TileItem4.Frames.Add(TileItemFrame77)
        Me.TileItem4.Frames.Add(TileItemFrame78)
        Me.TileItem4.Id = 3
        Me.TileItem4.Name = "TileItem4"
        Me.TileItem4.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem5.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem5.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem5.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem5.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem5.BackgroundImage = My.Resources.Resources.souparnika
        Me.TileItem5.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement153.Text = "Radio Soupornika"
        TileItemElement153.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem5.Elements.Add(TileItemElement153)
        TileItemFrame79.BackgroundImage = My.Resources.Resources.souparnika
        TileItemElement154.Text = "Radio Soupornika"
        TileItemElement154.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame79.Elements.Add(TileItemElement154)
        TileItemFrame80.BackgroundImage = My.Resources.Resources.souparnika
        TileItemElement155.Text = "Radio Soupornika"
        TileItemElement155.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame80.Elements.Add(TileItemElement155)
        Me.TileItem5.Frames.Add(TileItemFrame79)
        Me.TileItem5.Frames.Add(TileItemFrame80)
        Me.TileItem5.Id = 4
        Me.TileItem5.Name = "TileItem5"
        Me.TileItem5.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem6.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem6.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem6.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem6.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem6.BackgroundImage = My.Resources.Resources.dushh
        Me.TileItem6.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement156.Text = "Dushh.FM"
        TileItemElement156.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem6.Elements.Add(TileItemElement156)
        TileItemFrame81.BackgroundImage = My.Resources.Resources.dushh
        TileItemElement157.Text = "Dushh.FM"
        TileItemElement157.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame81.Elements.Add(TileItemElement157)
        TileItemFrame82.BackgroundImage = My.Resources.Resources.dushh
        TileItemElement158.Text = "Dushh.FM"
        TileItemElement158.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame82.Elements.Add(TileItemElement158)
        Me.TileItem6.Frames.Add(TileItemFrame81)
        Me.TileItem6.Frames.Add(TileItemFrame82)
        Me.TileItem6.Id = 5
        Me.TileItem6.Name = "TileItem6"
        Me.TileItem6.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem7.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem7.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem7.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem7.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem7.BackgroundImage = My.Resources.Resources.afsana
        Me.TileItem7.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement159.Text = "Radio Afsana"
        TileItemElement159.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem7.Elements.Add(TileItemElement159)
        TileItemFrame83.BackgroundImage = My.Resources.Resources.afsana
        TileItemElement160.Text = "Radio Afsana"
        TileItemElement160.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame83.Elements.Add(TileItemElement160)
        TileItemFrame84.BackgroundImage = My.Resources.Resources.afsana
        TileItemElement161.Text = "Radio Afsana"
        TileItemElement161.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame84.Elements.Add(TileItemElement161)
        Me.TileItem7.Frames.Add(TileItemFrame83)
        Me.TileItem7.Frames.Add(TileItemFrame84)
        Me.TileItem7.Id = 6
        Me.TileItem7.Name = "TileItem7"
        Me.TileItem7.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem8.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem8.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem8.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem8.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem8.BackgroundImage = My.Resources.Resources.desinetwork
        Me.TileItem8.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement162.Text = "Desi Networks"
        TileItemElement162.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem8.Elements.Add(TileItemElement162)
        Me.TileItem8.Id = 7
        Me.TileItem8.Name = "TileItem8"
        Me.TileItem8.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem9.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem9.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem9.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem9.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem9.BackgroundImage = My.Resources.Resources.rmg_live
        Me.TileItem9.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement163.Text = "RMG Live"
        TileItemElement163.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem9.Elements.Add(TileItemElement163)
        Me.TileItem9.Id = 8
        Me.TileItem9.Name = "TileItem9"
        Me.TileItem9.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem10.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem10.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem10.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem10.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem10.BackgroundImage = My.Resources.Resources.radoi_chilli
        TileItemElement164.Text = "Radio Chilli"
        TileItemElement164.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem10.Elements.Add(TileItemElement164)
        Me.TileItem10.Id = 9
        Me.TileItem10.Name = "TileItem10"
        Me.TileItem10.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem11.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem11.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem11.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem11.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem11.BackgroundImage = My.Resources.Resources.hungama
        Me.TileItem11.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement165.Text = "Hungama Hindi"
        TileItemElement165.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem11.Elements.Add(TileItemElement165)
        TileItemFrame85.BackgroundImage = My.Resources.Resources.hungama
        TileItemElement166.Text = "Hungama Hindi"
        TileItemElement166.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame85.Elements.Add(TileItemElement166)
        TileItemFrame86.BackgroundImage = My.Resources.Resources.hungama
        TileItemElement167.Text = "Hungama Hindi"
        TileItemElement167.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame86.Elements.Add(TileItemElement167)
        Me.TileItem11.Frames.Add(TileItemFrame85)
        Me.TileItem11.Frames.Add(TileItemFrame86)
        Me.TileItem11.Id = 10
        Me.TileItem11.Name = "TileItem11"
        Me.TileItem11.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem12.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem12.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem12.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem12.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem12.BackgroundImage = My.Resources.Resources.taal_fm
        Me.TileItem12.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement168.Text = "Taal Radio"
        TileItemElement168.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem12.Elements.Add(TileItemElement168)
        TileItemFrame87.BackgroundImage = My.Resources.Resources.taal_fm
        TileItemElement169.Text = "Taal Radio"
        TileItemElement169.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame87.Elements.Add(TileItemElement169)
        TileItemFrame88.BackgroundImage = My.Resources.Resources.taal_fm
        TileItemElement170.Text = "Taal Radio"
        TileItemElement170.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame88.Elements.Add(TileItemElement170)
        Me.TileItem12.Frames.Add(TileItemFrame87)
        Me.TileItem12.Frames.Add(TileItemFrame88)
        Me.TileItem12.Id = 11
        Me.TileItem12.Name = "TileItem12"
        Me.TileItem12.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem13.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem13.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem13.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem13.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem13.BackgroundImage = My.Resources.Resources.back_to_back
        Me.TileItem13.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement171.Text = "Back To Back"
        TileItemElement171.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem13.Elements.Add(TileItemElement171)
        Me.TileItem13.Id = 12
        Me.TileItem13.Name = "TileItem13"
        Me.TileItem13.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem14.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem14.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem14.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem14.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem14.BackgroundImage = My.Resources.Resources.radio_hsl
        Me.TileItem14.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement172.Text = "Radio HSL"
        TileItemElement172.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem14.Elements.Add(TileItemElement172)
        TileItemFrame89.BackgroundImage = My.Resources.Resources.radio_hsl
        TileItemElement173.Text = "Radio HSL"
        TileItemElement173.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame89.Elements.Add(TileItemElement173)
        TileItemFrame90.BackgroundImage = My.Resources.Resources.radio_hsl
        TileItemElement174.Text = "Radio HSL"
        TileItemElement174.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame90.Elements.Add(TileItemElement174)
        Me.TileItem14.Frames.Add(TileItemFrame89)
        Me.TileItem14.Frames.Add(TileItemFrame90)
        Me.TileItem14.Id = 13
        Me.TileItem14.Name = "TileItem14"
        Me.TileItem14.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem15.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem15.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem15.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem15.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem15.BackgroundImage = My.Resources.Resources.sai_bhakti_radio
        Me.TileItem15.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement175.Text = "Sai Bhakti Radio"
        TileItemElement175.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem15.Elements.Add(TileItemElement175)
        Me.TileItem15.Id = 14
        Me.TileItem15.Name = "TileItem15"
        Me.TileItem15.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem16.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem16.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem16.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem16.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem16.BackgroundImage = My.Resources.Resources.radio_chann
        Me.TileItem16.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement176.Text = "Radio Chann I"
        TileItemElement176.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem16.Elements.Add(TileItemElement176)
        TileItemFrame91.BackgroundImage = My.Resources.Resources.radio_chann
        TileItemElement177.Text = "Radio Chann I"
        TileItemElement177.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame91.Elements.Add(TileItemElement177)
        TileItemFrame92.BackgroundImage = My.Resources.Resources.radio_chann
        TileItemElement178.Text = "Radio Chann I"
        TileItemElement178.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame92.Elements.Add(TileItemElement178)
        Me.TileItem16.Frames.Add(TileItemFrame91)
        Me.TileItem16.Frames.Add(TileItemFrame92)
        Me.TileItem16.Id = 15
        Me.TileItem16.Name = "TileItem16"
        Me.TileItem16.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem17.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem17.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem17.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem17.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem17.BackgroundImage = My.Resources.Resources.sada_bahar
        Me.TileItem17.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement179.Text = "Sada Bahar Radio"
        TileItemElement179.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem17.Elements.Add(TileItemElement179)
        TileItemFrame93.BackgroundImage = My.Resources.Resources.sada_bahar
        TileItemElement180.Text = "Sada Bahar Radio"
        TileItemElement180.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame93.Elements.Add(TileItemElement180)
        TileItemFrame94.BackgroundImage = My.Resources.Resources.sada_bahar
        TileItemElement181.Text = "Sada Bahar Radio"
        TileItemElement181.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame94.Elements.Add(TileItemElement181)
        Me.TileItem17.Frames.Add(TileItemFrame93)
        Me.TileItem17.Frames.Add(TileItemFrame94)
        Me.TileItem17.Id = 16
        Me.TileItem17.Name = "TileItem17"
        Me.TileItem17.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem18.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem18.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem18.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem18.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem18.BackgroundImage = My.Resources.Resources.magic_radio
        Me.TileItem18.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement182.Text = "The Magic Radio"
        TileItemElement182.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem18.Elements.Add(TileItemElement182)
        TileItemFrame95.BackgroundImage = My.Resources.Resources.magic_radio
        TileItemElement183.Text = "The Magic Radio"
        TileItemElement183.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame95.Elements.Add(TileItemElement183)
        TileItemFrame96.BackgroundImage = My.Resources.Resources.magic_radio
        TileItemElement184.Text = "The Magic Radio"
        TileItemElement184.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame96.Elements.Add(TileItemElement184)
        Me.TileItem18.Frames.Add(TileItemFrame95)
        Me.TileItem18.Frames.Add(TileItemFrame96)
        Me.TileItem18.Id = 17
        Me.TileItem18.Name = "TileItem18"
        Me.TileItem18.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem19.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem19.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem19.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem19.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem19.BackgroundImage = My.Resources.Resources.non_stop_hindi
        Me.TileItem19.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement185.Text = "Non Stop Hindi"
        TileItemElement185.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem19.Elements.Add(TileItemElement185)
        Me.TileItem19.Id = 18
        Me.TileItem19.Name = "TileItem19"
        Me.TileItem19.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem20.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem20.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem20.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem20.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem20.BackgroundImage = My.Resources.Resources.radio_chann___II
        Me.TileItem20.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement186.Text = "Radio Chann II"
        TileItemElement186.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem20.Elements.Add(TileItemElement186)
        TileItemFrame97.BackgroundImage = My.Resources.Resources.radio_chann___II
        TileItemElement187.Text = "Radio Chann II"
        TileItemElement187.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame97.Elements.Add(TileItemElement187)
        TileItemFrame98.BackgroundImage = My.Resources.Resources.radio_chann___II
        TileItemElement188.Text = "Radio Chann II"
        TileItemElement188.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame98.Elements.Add(TileItemElement188)
        Me.TileItem20.Frames.Add(TileItemFrame97)
        Me.TileItem20.Frames.Add(TileItemFrame98)
        Me.TileItem20.Id = 19
        Me.TileItem20.Name = "TileItem20"
        Me.TileItem20.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem21.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem21.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem21.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem21.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem21.BackgroundImage = My.Resources.Resources.nxt
        Me.TileItem21.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement189.Text = "Radio City NXT"
        TileItemElement189.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem21.Elements.Add(TileItemElement189)
        TileItemFrame99.BackgroundImage = My.Resources.Resources.nxt
        TileItemElement190.Text = "Radio City NXT"
        TileItemElement190.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame99.Elements.Add(TileItemElement190)
        TileItemFrame100.BackgroundImage = My.Resources.Resources.nxt
        TileItemElement191.Text = "Radio City NXT"
        TileItemElement191.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame100.Elements.Add(TileItemElement191)
        Me.TileItem21.Frames.Add(TileItemFrame99)
        Me.TileItem21.Frames.Add(TileItemFrame100)
        Me.TileItem21.Id = 20
        Me.TileItem21.Name = "TileItem21"
        Me.TileItem21.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem22.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem22.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem22.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem22.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem22.BackgroundImage = My.Resources.Resources._24x7
        Me.TileItem22.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement192.Text = "24*7 Vedic Chant"
        TileItemElement192.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem22.Elements.Add(TileItemElement192)
        Me.TileItem22.Id = 21
        Me.TileItem22.Name = "TileItem22"
        Me.TileItem22.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem23.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem23.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem23.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem23.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem23.BackgroundImage = My.Resources.Resources.hits_of_bollywood
        Me.TileItem23.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement193.Text = "Hits of Bollywood"
        TileItemElement193.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem23.Elements.Add(TileItemElement193)
        TileItemFrame101.BackgroundImage = My.Resources.Resources.hits_of_bollywood
        TileItemElement194.Text = "Hits of Bollywood"
        TileItemElement194.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame101.Elements.Add(TileItemElement194)
        TileItemFrame102.BackgroundImage = My.Resources.Resources.hits_of_bollywood
        TileItemElement195.Text = "Hits of Bollywood"
        TileItemElement195.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        TileItemFrame102.Elements.Add(TileItemElement195)
        Me.TileItem23.Frames.Add(TileItemFrame101)
        Me.TileItem23.Frames.Add(TileItemFrame102)
        Me.TileItem23.Id = 22
        Me.TileItem23.Name = "TileItem23"
        Me.TileItem23.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.TileItem24.AppearanceItem.Normal.BackColor = System.Drawing.Color.Transparent
        Me.TileItem24.AppearanceItem.Normal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TileItem24.AppearanceItem.Normal.Options.UseBackColor = True
        Me.TileItem24.AppearanceItem.Normal.Options.UseFont = True
        Me.TileItem24.BackgroundImage = My.Resources.Resources._24x7
        Me.TileItem24.BackgroundImageAlignment = DevExpress.XtraEditors.TileItemContentAlignment.MiddleCenter
        TileItemElement196.Text = "Evergreen Hits"
        TileItemElement196.TextAlignment = DevExpress.XtraEditors.TileItemContentAlignment.BottomLeft
        Me.TileItem24.Elements.Add(TileItemElement196)
        Me.TileItem24.Id = 23
        Me.TileItem24.Name = "TileItem24"
        Me.TileItem24.Padding = New System.Windows.Forms.Padding(-1, -1, -1, -2)
        Me.XtraTabPage2.Controls.Add(Me.TileControl4)
        Me.XtraTabPage2.Image = My.Resources.Resources.Malayalamnew
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(844, 125)
        Me.XtraTabPage2.Text = "Malayalam Stations"
        Me.TileControl4.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TileControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl4.Groups.Add(Me.TileGroup3)
        Me.TileControl4.ItemSize = 100
        Me.TileControl4.Location = New System.Drawing.Point(0, 0)
        Me.TileControl4.LookAndFeel.SkinName = "Metropolis Dark"
        Me.TileControl4.LookAndFeel.UseDefaultLookAndFeel = False
        Me.TileControl4.MaxId = 24
        Me.TileControl4.Name = "TileControl4"
        Me.TileControl4.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileControl4.Size = New System.Drawing.Size(844, 125)
        Me.TileControl4.TabIndex = 1
        Me.TileControl4.Text = "TileControl4"
        Me.TileGroup3.Items.Add(Me.TileItem44)
        Me.TileGroup3.Items.Add(Me.TileItem45)
        Me.TileGroup3.Items.Add(Me.TileItem46)
        Me.TileGroup3.Items.Add(Me.TileItem47)
        Me.TileGroup3.Items.Add(Me.TileItem48)
    End Sub
End Class
