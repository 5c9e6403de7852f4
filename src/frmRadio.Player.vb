' Runs a tray-capable internet radio window. Each tile handler points the embedded Windows Media
' Player control at a fixed stream, starts it and stores the station name in LabelControl4, while
' Timer1 scrolls Label1 across GroupControl1 and refreshes it with the current title and artist.
' LabelControl4 and Label1 are the state that every balloon reads: the prefix plus the station
' becomes the balloon title, and the track title becomes the text. Minimizing or the hide button
' swaps the window for NotifyIcon1, and double-clicking the icon or the Show menu item brings the
' window back. CheckForUpdates compares a downloaded version file with the assembly version and
' opens the installer address when the remote version is higher.
Imports WMPLib

Partial Public Class frmRadio
  Inherits DevExpress.XtraEditors.XtraForm

  ''' <summary>
  ''' InitSkins runs before InitializeComponent, so the designer code creates the DevExpress
  ''' controls after form skins are enabled, the bonus skins are registered and the default style is
  ''' chosen.
  ''' </summary>
  Sub New()
    InitSkins()
    InitializeComponent()

  End Sub
  Sub InitSkins()
    DevExpress.Skins.SkinManager.EnableFormSkins()
    DevExpress.UserSkins.BonusSkins.Register()
    DevExpress.LookAndFeel.UserLookAndFeel.Default.SetSkinStyle("DevExpress Style")
  End Sub

  Private Sub frmRadio_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    ' Playback is stopped first, so the stream ends before the player control is torn down with
    ' the form.
    AxWindowsMediaPlayer1.Ctlcontrols.stop()
    ' Mono's NotifyIcon does not join the components container, so the form disposes it here;
    ' left to its finalizer, it fails once the window system has gone.
    NotifyIcon1.Dispose()
  End Sub
  ''' <summary>
  ''' Any failure in the download, the file read or the parse lands in the empty Catch, so the check
  ''' ends without any message.
  ''' </summary>
  Sub CheckForUpdates()
    Try

      Dim VersionPath As String = Application.StartupPath + "/version.txt"
      Dim CurrentVersion As Version = My.Application.Info.Version

      ' An old copy is deleted first because My.Computer.Network.DownloadFile without an overwrite
      ' argument throws when the target file already exists.
      If My.Computer.FileSystem.FileExists(VersionPath) = True Then
        My.Computer.FileSystem.DeleteFile(VersionPath)
      End If
      My.Computer.Network.DownloadFile(My.Settings.UpdateAddress + "version.txt", VersionPath)
      Dim NewVersion As Version = Version.Parse(My.Computer.FileSystem.ReadAllText(VersionPath).Trim())
      If NewVersion > CurrentVersion Then
        MsgBox("A new version Of Radio HD+ is available and ready to download.")
        ' The installer address is handed to WebBrowser1, which performs the download rather than
        ' this method.
        WebBrowser1.Navigate(My.Settings.UpdateAddress + "RadioHD.msi")
      Else

      End If

    Catch ex As Exception

    End Try

  End Sub

  Private Sub frmRadio_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
    AxWindowsMediaPlayer1.uiMode = "none"
    AxWindowsMediaPlayer1.enableContextMenu = False
    ' The slider and the player start from the same value, 50, on the player's 0 to 100 volume
    ' scale, so they agree before the first ValueChanged fires.
    TrackBarControl1.Value = 50
    AxWindowsMediaPlayer1.settings.volume = TrackBarControl1.Value
    XtraTabControl1.SelectedTabPage = XtraTabPage1
    Control.CheckForIllegalCrossThreadCalls = False
    ' The worker is started last, after the player and the controls are configured, and its work
    ' runs off the UI thread.
    BackgroundWorker1.RunWorkerAsync()
  End Sub

  Private Sub Timer1_Tick(sender As System.Object, e As System.EventArgs) Handles Timer1.Tick
    ' The label moves 3 pixels left on each tick and wraps to the right edge once it has fully
    ' left the group. For example, with Width 200 at X = -198 the right edge is 2, so it moves to
    ' -201. On the next tick the edge is -1, which is below 0, so X resets to GroupControl1.Width.
    If (Label1.Location.X + Label1.Width) < 0 Then
      Label1.Location = New Point(GroupControl1.Width, Label1.Location.Y)
    Else
      Label1.Location = New Point(Label1.Location.X - 3, Label1.Location.Y)
    End If
    ' If reading the current item's title or artist throws, the labels keep their previous text,
    ' and the marquee still moves because the move step comes before the Try.
    Try
      ' A changed title raises Label1_TextChanged, which is how a new track produces a balloon.
      Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
      Label2.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Artist")
    Catch ex As Exception
    End Try
  End Sub

  Private Sub SimpleButton1_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton1.Click
    ' Each click flips the mute setting once and swaps in the matching icon: the image ending in
    ' _2 while muted, the other one while sound plays.
    If AxWindowsMediaPlayer1.settings.mute = False Then
      AxWindowsMediaPlayer1.settings.mute = True
      SimpleButton1.Image = My.Resources._1394806512_Volume_Not_Running_2
    ElseIf AxWindowsMediaPlayer1.settings.mute = True Then
      AxWindowsMediaPlayer1.settings.mute = False
      SimpleButton1.Image = My.Resources._1394806512_Volume_Not_Running
    End If
  End Sub

  Private Sub TrackBarControl1_ValueChanged(sender As System.Object, e As System.EventArgs) Handles TrackBarControl1.ValueChanged
    ' Every slider movement is applied to the player at once, so the volume always follows the
    ' slider position.
    AxWindowsMediaPlayer1.settings.volume = TrackBarControl1.Value
  End Sub

  Private Sub SimpleButton2_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton2.Click
    AxWindowsMediaPlayer1.Ctlcontrols.stop()
    ' After a stop, every balloon title reads the prefix plus "Playback Stopped" until a tile sets
    ' a station again.
    LabelControl4.Text = "Playback Stopped"
  End Sub

  Private Sub SimpleButton4_Click(sender As System.Object, e As System.EventArgs) Handles SimpleButton4.Click
    ' The window hides and the tray icon appears with a balloon lasting 10000 milliseconds.
    ' NotifyIcon1_MouseDoubleClick reverses both steps.
    Me.Hide()
    NotifyIcon1.Visible = True
    NotifyIcon1.ShowBalloonTip(10000, "Radio HD+ " + LabelControl4.Text, Label1.Text, ToolTipIcon.Info)
  End Sub

  Private Sub NotifyIcon1_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick
    ' The icon is hidden again, so the window and the tray icon are never both shown through this
    ' path.
    NotifyIcon1.Visible = False
    Me.Show()
  End Sub

  Private Sub Label1_TextChanged(sender As System.Object, e As System.EventArgs) Handles Label1.TextChanged
    ' This runs for every text change, whether from Timer1_Tick or a tile handler and even while
    ' the window is visible. The empty Catch keeps a failed balloon from reaching the user.
    Try
      NotifyIcon1.ShowBalloonTip(10000, "Radio HD+ " + LabelControl4.Text, Label1.Text, ToolTipIcon.Info)
    Catch ex As Exception
    End Try


  End Sub

  ''' <summary>
  ''' Minimizing moves the window on Windows and resizes it under Mono, so this handler sees
  ''' WindowState = Minimized and sends the window to the tray instead of the taskbar.
  ''' </summary>
  Private Sub frmRadio_Move(sender As System.Object, e As System.EventArgs) Handles Me.Move, Me.Resize

    ' Move and Resize both route here, and the WindowState test lets ordinary moves and resizes
    ' pass without effect.
    If Me.WindowState = FormWindowState.Minimized Then
      Try
        Me.Hide()
        NotifyIcon1.Visible = True
        NotifyIcon1.ShowBalloonTip(10000, "Radio HD+ " + LabelControl4.Text, Label1.Text, ToolTipIcon.Info)

      Catch ex As Exception
      End Try
    End If

  End Sub
  Private Sub ExitToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ExitToolStripMenuItem.Click
    ' Application.Exit raises FormClosing on the open form, so playback stops and the tray icon is
    ' disposed through frmRadio_FormClosing.
    Application.Exit()

  End Sub

  Private Sub ShowToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles ShowToolStripMenuItem.Click
    ' Unlike the double-click handler, this leaves NotifyIcon1 visible, so the tray icon stays
    ' beside the restored window.
    Me.Show()
  End Sub

  ''' <summary>
  ''' Repeats the current station and title as a balloon.
  ''' </summary>
  Private Sub InfoToolStripMenuItem_Click(sender As System.Object, e As System.EventArgs) Handles InfoToolStripMenuItem.Click
    NotifyIcon1.ShowBalloonTip(10000, "Radio HD+ " + LabelControl4.Text, Label1.Text, ToolTipIcon.Info)
  End Sub

  ''' <summary>
  ''' Each tile handler follows the same order: set the URL, play, set the station label, then
  ''' read the title. LabelControl4 changes before Label1, so a balloon raised from
  ''' Label1_TextChanged here carries the new station label.
  ''' </summary>
  Private Sub TileItem1_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem1.ItemClick
    ' Assigning URL loads the new stream in place of whatever was playing, so a tile press needs
    ' no earlier stop call.
    AxWindowsMediaPlayer1.URL = "http://88.190.53.33:8000"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Radio Teen Taal (128 Kbps)"
    ' This title only stands until the next Timer1 tick, which reads the current item again and
    ' overwrites Label1.
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem2_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem2.ItemClick
    AxWindowsMediaPlayer1.URL = "http://88.191.162.121:8000"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Mast Radio (Noise Filtered)"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem3_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem3.ItemClick
    AxWindowsMediaPlayer1.URL = "http://198.178.123.14:7446"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Desi Non-Stop Hits"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem4_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem4.ItemClick
    AxWindowsMediaPlayer1.URL = "http://83.84.114.210:8000"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "DesiZone Radio "
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem5_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem5.ItemClick
    AxWindowsMediaPlayer1.URL = "http://209.73.138.42:5266"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Radio Souparnika"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem6_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem6.ItemClick
    AxWindowsMediaPlayer1.URL = "http://184.154.145.114:8128"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Dushh.Fm"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem7_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem7.ItemClick
    AxWindowsMediaPlayer1.URL = "http://174.36.206.197:8198"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Radio Afsana"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem8_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem8.ItemClick
    AxWindowsMediaPlayer1.URL = "http://192.99.8.192:3224"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "DesiNetworks - Best of Bollywood / Punjabi / Bhangra / Hindi"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem9_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem9.ItemClick
    AxWindowsMediaPlayer1.URL = "http://82.94.166.99:80"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "RMG Live stream"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem10_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem10.ItemClick
    AxWindowsMediaPlayer1.URL = "http://50.7.70.58:8777"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Radio Chili"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  ''' <summary>
  ''' Unlike Timer1_Tick, the tile handlers read currentItem outside any Try, so an exception from
  ''' getItemInfo propagates out of the click handler.
  ''' </summary>
  Private Sub TileItem11_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem11.ItemClick
    AxWindowsMediaPlayer1.URL = "http://123.176.41.8:8056"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Hungama-Hindi-Hot-Hits"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem12_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem12.ItemClick
    AxWindowsMediaPlayer1.URL = "http://162.221.191.51:9998"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Taal Radio"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem13_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem13.ItemClick
    AxWindowsMediaPlayer1.URL = "http://198.100.148.141:9999"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Back 2 Back"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem14_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem14.ItemClick
    AxWindowsMediaPlayer1.URL = "http://50.7.70.66:8485"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Radio HSL - Hit Hai Toh Bajega!"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem15_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem15.ItemClick
    AxWindowsMediaPlayer1.URL = "http://209.105.250.69:8475"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Sai Bhakti Radio"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem16_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem16.ItemClick
    AxWindowsMediaPlayer1.URL = "http://192.30.161.181:8021"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Radio Chann Pardesi - I"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  ''' <summary>
  ''' Switching between tiles reuses the single player control, so mute and volume settings carry
  ''' over from one station to the next.
  ''' </summary>
  Private Sub TileItem17_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem17.ItemClick
    AxWindowsMediaPlayer1.URL = "http://50.7.98.106:8512"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Bollywood Hindi - Sada Bahar Music Radio"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem18_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem18.ItemClick
    AxWindowsMediaPlayer1.URL = "http://217.79.179.162:9984"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "The Magic Radio"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem19_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem19.ItemClick
    AxWindowsMediaPlayer1.URL = "http://198.178.123.14:8216"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Non Stop Hindi"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem20_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem20.ItemClick
    AxWindowsMediaPlayer1.URL = "http://192.30.161.182:8039"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "Radio Chann Pardesi - II"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem21_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem21.ItemClick
    AxWindowsMediaPlayer1.URL = "http://208.115.222.206:9962"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "RadioCity NXT"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem22_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem22.ItemClick
    AxWindowsMediaPlayer1.URL = "http://65.18.172.173:8000"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    LabelControl4.Text = "24x7 Vedic Chanting with Bija Mantras for Subtler Peace Of Mind/Relaxation"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
  Private Sub TileItem23_ItemClick(sender As Object, e As DevExpress.XtraEditors.TileItemEventArgs) Handles TileItem23.ItemClick
    AxWindowsMediaPlayer1.URL = "http://50.7.77.114:8174"
    AxWindowsMediaPlayer1.Ctlcontrols.play()
    ' The station text set here stays in LabelControl4 until another tile or the stop button
    ' replaces it. The hide button, the minimize path, the Info menu item and Label1_TextChanged
    ' all read it for their balloon titles.
    LabelControl4.Text = "Hits Of Bollywood"
    Label1.Text = AxWindowsMediaPlayer1.Ctlcontrols.currentItem.getItemInfo("Title")
  End Sub
End Class
