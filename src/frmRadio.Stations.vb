Partial Public Class frmRadio
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Every tile handler follows the same four steps in this order: set the stream URL, start
    ''' playback, show the station name, and copy the current title. A new station needs its own
    ''' handler with the same steps, tied to its tile with Handles.
    ''' </summary>
    Private Sub TileItem24_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem24.ItemClick
        ' The URL must be assigned before play(), because play() acts on the player's current
        ' media. Called first, it would restart the previously selected station rather than this
        ' one.
        AxWindowsMediaPlayer1.URL = "http://50.7.77.114:8296"
        ' Playback starts asynchronously: play() returns while the player is still connecting to
        ' and buffering the stream, before any audio is heard.
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        ' The station name is fixed text, so it does not depend on the title read below.
        LabelControl4.Text = "Hindi Desi Bollywood Evergreen Hits"
        ' Title is read once, right after play() returns, so it holds whatever the player reports
        ' for the new item at that moment. This handler never reads it again, so a later track
        ' change on the same stream does not reach Label1 through it.
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    ''' <summary>
    ''' The Handles clause alone ties this method to TileItem25's ItemClick; the method name plays
    ''' no part in the binding. Renaming the method keeps the tile working, while dropping or
    ''' editing the Handles clause disconnects the tile and the compiler gives no warning.
    ''' </summary>
    Private Sub TileItem25_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem25.ItemClick
        ' Port 80 is the default for http, so the explicit port does not change the request. It
        ' only matters if the scheme changes.
        AxWindowsMediaPlayer1.URL = "http://159.253.131.114:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        ' This text becomes the second half of every later balloon title. The tray, minimize and
        ' Info handlers all build that title as the fixed product prefix plus LabelControl4.Text.
        ' The prefix already ends in a space, so the label is appended with no separator added
        ' here.
        LabelControl4.Text = "Lankasri FM"
        ' The attribute name "Title" is passed as a string, so the player does no compile-time
        ' check on it. It must match the player's attribute name exactly, as in every other
        ' handler.
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    ''' <summary>
    ''' Label1 changes only when the new title differs from its current text. If this stream reports
    ''' the same title as the previous station, or the previous read and this one both return an
    ''' empty string, no TextChanged is raised and switching to this tile shows no balloon.
    ''' </summary>
    Private Sub TileItem26_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem26.ItemClick
        AxWindowsMediaPlayer1.URL = "http://198.178.123.17:7742"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "TamilFlash.Fm"
        ' Only Label1 is set here. Label2 keeps the previous station's artist until the next
        ' Timer1 tick reads the artist from this stream, so for up to one timer interval the two
        ' labels can describe different stations.
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    ''' <summary>
    ''' TileItem27 assigns the same address as TileItem26, so both tiles start the same stream. Only
    ''' the label written below, and so the balloon title, tells them apart.
    ''' </summary>
    Private Sub TileItem27_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem27.ItemClick
        AxWindowsMediaPlayer1.URL = "http://198.178.123.17:7742"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Lankasri FM - II"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem28_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem28.ItemClick
        ' The address ends at the port with no path, so the request goes to the root of the server
        ' listening on that port.
        AxWindowsMediaPlayer1.URL = "http://192.99.4.210:3596"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "TamilSun FM + Hi - Fi"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem29_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem29.ItemClick
        AxWindowsMediaPlayer1.URL = "http://198.178.123.8:8402"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Varnam FM"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    ''' <summary>
    ''' TileItem30 assigns the same address as TileItem29, so both tiles start one stream and differ
    ''' only in the label text shown and repeated in balloons.
    ''' </summary>
    Private Sub TileItem30_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem30.ItemClick
        AxWindowsMediaPlayer1.URL = "http://198.178.123.8:8402"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Kalasam Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    ''' <summary>
    ''' The label text here matches TileItem25's exactly, while the address differs. LabelControl4
    ''' and every balloon therefore read the same for both tiles, and only the stream heard shows
    ''' which one was chosen.
    ''' </summary>
    Private Sub TileItem31_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem31.ItemClick
        AxWindowsMediaPlayer1.URL = "http://173.192.198.245:8080"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Lankasri FM"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem32_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem32.ItemClick
        AxWindowsMediaPlayer1.URL = "http://84.73.228.253:8000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Bakthi Malargal"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem33_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem33.ItemClick
        AxWindowsMediaPlayer1.URL = "http://87.117.202.97:8092"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Tamil MelIsai"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    ''' <summary>
    ''' This host also appears in TileItem7 with a different port, so on that server the port alone
    ''' selects the stream, and a wrong port plays the other station without any error.
    ''' </summary>
    Private Sub TileItem34_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem34.ItemClick
        AxWindowsMediaPlayer1.URL = "http://174.36.206.197:8216"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Tamil Sun FM"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem35_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem35.ItemClick
        AxWindowsMediaPlayer1.URL = "http://195.154.217.103:8175"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "A9 Radio Madurai"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem36_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem36.ItemClick
        AxWindowsMediaPlayer1.URL = "http://173.193.219.163:8095"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "TamilKuyil Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem37_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem37.ItemClick
        AxWindowsMediaPlayer1.URL = "http://78.129.196.73:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "EBC Tamil UK"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem38_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem38.ItemClick
        AxWindowsMediaPlayer1.URL = "http://208.115.222.205:9938"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio City Tamil"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem39_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem39.ItemClick
        AxWindowsMediaPlayer1.URL = "http://173.224.125.98:7788"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Velicham Online Tamil Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem40_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem40.ItemClick
        AxWindowsMediaPlayer1.URL = "http://80.86.81.39:8060"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        ' The bitrate in this label is display text only. Nothing here checks it against what the
        ' stream actually sends.
        LabelControl4.Text = "Vengam HD Radio Canada(224 Kbps)"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem41_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem41.ItemClick
        AxWindowsMediaPlayer1.URL = "http://108.163.197.114:8071"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Tamil Khusi Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem43_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem43.ItemClick
        AxWindowsMediaPlayer1.URL = "http://198.178.123.2:8044"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Air Tamil Radio :: All New Hits!"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem44_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem44.ItemClick
        ' The next three handlers (TileItem44, 45 and 46) use one host and differ only by port:
        ' 7070, 7084 and 7104. A move of that server to a new host has to be made in all three
        ' handlers.
        AxWindowsMediaPlayer1.URL = "http://159.253.145.180:7070"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Nadam Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem45_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem45.ItemClick
        AxWindowsMediaPlayer1.URL = "http://159.253.145.180:7104"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Ganam Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem46_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem46.ItemClick
        AxWindowsMediaPlayer1.URL = "http://159.253.145.180:7084"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Psalms Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem47_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem47.ItemClick
        AxWindowsMediaPlayer1.URL = "http://109.123.117.195:8038"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Ragam Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem48_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem48.ItemClick
        AxWindowsMediaPlayer1.URL = "http://50.22.188.226:8000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Kerala Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem49_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem49.ItemClick
        ' The same host serves TileItem21 on another port, so an edit to the host here does not
        ' reach that handler, and the two ports must stay distinct to keep both stations
        ' reachable.
        AxWindowsMediaPlayer1.URL = "http://208.115.222.206:9994"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio City Malayalam"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem51_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem51.ItemClick
        AxWindowsMediaPlayer1.URL = "http://64.150.176.9:8273"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio Malabar Malayalam"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem52_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem52.ItemClick
        ' The path after the port is part of the stream address and has to stay with it; the bare
        ' host and port make a different request.
        AxWindowsMediaPlayer1.URL = "http://174.37.16.73:5375/Live"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Global Malayalam Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem53_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem53.ItemClick
        ' This host also serves TileItem11, and the two ports differ in one digit only, 8656 here
        ' and 8056 there. A slip in that digit plays the other station with no error.
        AxWindowsMediaPlayer1.URL = "http://123.176.41.8:8656"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Hungama Malayalam Hits Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem54_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem54.ItemClick
        ' As with the other path-bearing addresses, the path after the port is part of the request
        ' and must be kept.
        AxWindowsMediaPlayer1.URL = "http://199.195.194.140:8148/stream"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio Athinhal"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem55_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem55.ItemClick
        AxWindowsMediaPlayer1.URL = "http://94.23.62.189:5184"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "SALSARANI MALAYALAM RADIO"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem57_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem57.ItemClick
        AxWindowsMediaPlayer1.URL = "http://95.152.218.194:8000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio Kerala"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem109_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem109.ItemClick
        AxWindowsMediaPlayer1.URL = "http://208.43.9.96:8226"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Classic Top Tunes"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem110_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem110.ItemClick
        AxWindowsMediaPlayer1.URL = "http://198.23.165.148:8888"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Cool Fhrenheit"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem111_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem111.ItemClick
        AxWindowsMediaPlayer1.URL = "http://80.86.106.35:9000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Magic FM Romania"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem112_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem112.ItemClick
        AxWindowsMediaPlayer1.URL = "http://80.86.106.136:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Kiss FM Romania"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem113_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem113.ItemClick
        AxWindowsMediaPlayer1.URL = "http://93.114.44.203:8020"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio ZU Live"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem114_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem114.ItemClick
        AxWindowsMediaPlayer1.URL = "http://50.117.121.162:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Idobi Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem115_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem115.ItemClick
        AxWindowsMediaPlayer1.URL = "http://67.159.60.45:8002"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Adom 106.3FM"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem116_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem116.ItemClick
        AxWindowsMediaPlayer1.URL = "http://203.151.162.203:8010"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Request Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem117_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem117.ItemClick
        AxWindowsMediaPlayer1.URL = "http://5.231.68.21:8012"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Waizon Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem118_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem118.ItemClick
        AxWindowsMediaPlayer1.URL = "http://46.165.233.197:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "BlackBeat FM"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem119_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem119.ItemClick
        AxWindowsMediaPlayer1.URL = "http://50.7.79.84:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Alex Zone(Talk)"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem120_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem120.ItemClick
        AxWindowsMediaPlayer1.URL = "http://95.140.115.228:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "TDI Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem121_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem121.ItemClick
        AxWindowsMediaPlayer1.URL = "http://111.223.33.232:8030"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Music Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    ''' <summary>
    ''' This tile handles ItemPress, while every other tile here handles ItemClick. Rewiring it to
    ''' ItemClick changes which DevExpress event starts this stream.
    ''' </summary>
    Private Sub TileItem122_ItemPress(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem122.ItemPress
        ' The steps run in the same order as in the ItemClick handlers, so a press sets the label
        ' before the title and the balloon raised from Label1_TextChanged carries this station's
        ' label.
        AxWindowsMediaPlayer1.URL = "http://212.48.111.90:30842"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Schlagerhoelle Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem123_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem123.ItemClick
        ' The port 14046 is above the four-digit ports used elsewhere but still within the valid
        ' range of 0 to 65535, so the address is well formed.
        AxWindowsMediaPlayer1.URL = "http://108.61.73.118:14046"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "181.FM"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem124_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem124.ItemClick
        AxWindowsMediaPlayer1.URL = "http://89.238.252.130:7000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "EuropaFM"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem125_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem125.ItemClick
        ' This uses the same address and label as TileItem111. A change to this station has to be
        ' made in both handlers.
        AxWindowsMediaPlayer1.URL = "http://80.86.106.35:9000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Magic FM Romania"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem126_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem126.ItemClick
        AxWindowsMediaPlayer1.URL = "http://91.250.82.237:8000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Star FM Berlin 87.9"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem127_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem127.ItemClick
        AxWindowsMediaPlayer1.URL = "http://87.230.53.43:8002"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Maximum Rock"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem128_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem128.ItemClick
        AxWindowsMediaPlayer1.URL = "http://117.53.175.113:15018"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Classic Rock 915"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem129_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem129.ItemClick
        AxWindowsMediaPlayer1.URL = "http://64.71.133.122:8000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Soft Classic Rock"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem130_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem130.ItemClick
        AxWindowsMediaPlayer1.URL = "http://91.221.151.240:80"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "City FM Classic Rock"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem131_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem131.ItemClick
        ' TileItem131 and TileItem132 share one host and differ only by port, 8015 here and 8201
        ' there. A change of host has to be applied to both handlers.
        AxWindowsMediaPlayer1.URL = "http://184.172.165.195:8015"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio Love Bangla"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem132_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem132.ItemClick
        AxWindowsMediaPlayer1.URL = "http://184.172.165.195:8201"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Bangla Wadio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem134_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem134.ItemClick
        AxWindowsMediaPlayer1.URL = "http://69.175.103.230:8000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "My Bangla Gaan"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem135_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem135.ItemClick
        ' The host here also serves TileItem17 in the player file, on port 8512 against 8520 here.
        ' The port is the only thing that separates the two streams.
        AxWindowsMediaPlayer1.URL = "http://50.7.98.106:8520"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        ' The pipe characters in this label are plain display text. LabelControl4 and the balloon
        ' title show them as written, and no code here splits or parses the label.
        LabelControl4.Text = "AKTARA | Bangla Online Radio | Kolkata | Dhaka"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem136_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem136.ItemClick
        AxWindowsMediaPlayer1.URL = "http://83.170.109.107:8004"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio Kolahol-24hr Live Online Bengle Radio"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem137_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem137.ItemClick
        ' The path after the port is part of the stream address, so it must stay when the host or
        ' port changes.
        AxWindowsMediaPlayer1.URL = "http://206.190.136.141:6174/Live"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "GoonJoon"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub
    Private Sub TileItem138_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem138.ItemClick
        AxWindowsMediaPlayer1.URL = "http://67.228.101.164:8000"
        AxWindowsMediaPlayer1.Ctlcontrols.play()
        LabelControl4.Text = "Radio2Fun"
        Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")

    End Sub

    ''' <summary>
    ''' DoWork runs on a thread-pool thread, not the UI thread, so CheckForUpdates must not touch
    ''' form controls directly; results for the form have to go through ReportProgress or
    ''' RunWorkerCompleted. An exception thrown here does not surface on the UI thread;
    ''' BackgroundWorker catches it and passes it to RunWorkerCompleted in e.Error.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(sender As System.Object, e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Me.CheckForUpdates()
    End Sub

End Class
