' A media player's options window. On load it reads the saved My.Settings into check boxes, lists
' and text boxes. Each control's change handler writes its value back and saves at once, and many
' also change the default instance of frmMain: its tabs, tray icon, theme palette, advert images
' and taskbar buttons. Add-ons are found on a background thread, which fills lbAddons and a
' folder-name array in the same order, and the test and run buttons look up folders by list index.
' The Last.fm section saves the user and password, asks frmMain to sign in, and copies its log
' into this form.
Imports Microsoft.Win32
Imports ComponentFactory.Krypton.Toolkit
Imports System.Threading
Imports System.IO
Imports Microsoft.WindowsAPICodePack.Shell
Imports Microsoft.WindowsAPICodePack.Taskbar

Public Class frmOptions
    ''' <summary>
    ''' Add-on folder names, one slot per lbAddons row, in the order AddonLookup added them, so a
    ''' list index selects the matching folder.
    ''' </summary>
    Dim diNameArray() As String
    ''' <summary>
    ''' Next free slot in diNameArray, advanced by AddonLookup after each add-on it lists.
    ''' </summary>
    Dim id As Integer = 0
    ''' <summary>
    ''' Display name of the add-on being listed, written on the background thread and read inside
    ''' the Invoke callback on the UI thread.
    ''' </summary>
    Dim addonInfo As String
    ''' <summary>
    ''' Set once the add-on lookup thread has started, so this form instance never starts it a
    ''' second time.
    ''' </summary>
    Dim FmLoad As Boolean = False
    Dim HardFailure As Boolean = False

    Public Sub New()
        InitializeComponent()
        ' Save is wired here rather than with a Handles clause; adding a Handles clause as well
        ' would run btnSave_Click twice per click.
        AddHandler btnSave.Click, AddressOf btnSave_Click
    End Sub

#Region "Option Form Load-Up"
    Private Sub frmOptions_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Reload rereads the saved values, so any unsaved in-memory changes are dropped before the
        ' controls are filled.
        My.Settings.Reload()
#Region "Global Options Setup"
        ' Setting Checked raises CheckedChanged only when the value differs from the designer
        ' value, so the load also runs those handlers, which save the setting again and apply it
        ' to frmMain.
        If My.Settings.WLMi = True Then
            cbILTL.Checked = True
        ElseIf My.Settings.WLMi = False Then
            cbILTL.Checked = False
        End If
        If My.Settings.MediaRemote = True Then
            cbSMR.Checked = True
        ElseIf My.Settings.MediaRemote = False Then
            cbSMR.Checked = False
        End If
        If cbSMR.Checked = True Then
            My.Settings.MediaRemote = True
        ElseIf cbSMR.Checked = False Then
            My.Settings.MediaRemote = False
        End If
        ' Exactly one of the two advert buttons is left enabled: Enable is offered only while
        ' adverts are disabled, and Disable only while they are shown.
        If My.Settings.AdvertDisable = False Then
            btnAdEnable.Enabled = False
            btnAdDisable.Enabled = True
        ElseIf My.Settings.AdvertDisable = True Then
            btnAdEnable.Enabled = True
            btnAdDisable.Enabled = False
        End If
#End Region
        If My.Settings.EACStick = True Then
            cbSticktoPlayer.Checked = True
        ElseIf My.Settings.EACStick = False Then
            cbSticktoPlayer.Checked = False
        End If
        If My.Settings.EacOnTop = True Then
            cbEAConTop.Checked = True
        ElseIf My.Settings.EacOnTop = False Then
            cbEAConTop.Checked = False
        End If
        If My.Settings.MediaInfo = True Then
            cbMediaInfo.Checked = True
        ElseIf My.Settings.MediaInfo = False Then
            cbMediaInfo.Checked = False
        End If
        If My.Settings.VideoChoice = True Then
            cbVideoChoice.Checked = True
        ElseIf My.Settings.VideoChoice = False Then
            cbVideoChoice.Checked = False
        End If
        If My.Settings.Lyrics = True Then
            cbLyrics.Checked = True
        ElseIf My.Settings.Lyrics = False Then
            cbLyrics.Checked = False
        End If
        If My.Settings.TabHome = True Then
            cbHome.Checked = True
        ElseIf My.Settings.TabHome = False Then
            cbHome.Checked = False
        End If
        If My.Settings.TabPodcasts = True Then
            cbPodcasts.Checked = True
        ElseIf My.Settings.TabPodcasts = False Then
            cbPodcasts.Checked = False
        End If
        If My.Settings.TabYouTube = True Then
            cbYouTube.Checked = True
        ElseIf My.Settings.TabYouTube = False Then
            cbYouTube.Checked = False
        End If
        Dim index_1 As Integer
        ' FindString returns the first item whose text starts with the saved name, ignoring case,
        ' and SetSelected then raises SelectedIndexChanged, which saves the provider and sets
        ' frmMain's icon.
        index_1 = cbVideoPro.FindString(My.Settings.VideoPro)
        If index_1 = ListBox.NoMatches Then
            MessageBox.Show("Item is not a available Video Provider")
        Else
            cbVideoPro.SetSelected(index_1, True)
        End If
        Dim indexT As Integer
        ' Because FindString matches by prefix, a saved "Graphite" selects whichever of "Graphite"
        ' and "Graphite 2010" comes first in the list; the resulting SelectedIndexChanged applies
        ' the theme.
        indexT = cbTheme.FindString(My.Settings.Theme)
        If indexT = -1 Then
            MessageBox.Show("Theme is not a available")
        Else
            cbTheme.SelectedIndex = indexT
        End If
        If FmLoad = False Then
            ' Folder and file reads run off the UI thread, and AddonLookup marshals each list
            ' insert back through Invoke.
            Dim addonLookupThread As New Thread(AddressOf AddonLookup)
            addonLookupThread.Start()
            FmLoad = True
        End If
        If My.Settings.ErrorReporting = True Then
            cbSendErrorReport.Checked = True
        ElseIf My.Settings.ErrorReporting = False Then
            cbSendErrorReport.Checked = False
        End If
        If My.Settings.FullscreenClose = True Then
            cbFullscreenClose.Checked = True
        ElseIf My.Settings.FullscreenClose = False Then
            cbFullscreenClose.Checked = False
        End If
        'mealite
        If My.Settings.AutoUpdate = False Then
            cbAutoUpdate.Checked = False
            txtStatus.Text = "Disabled"
            txtStatus.ForeColor = Color.Red
        ElseIf My.Settings.AutoUpdate = True Then
            cbAutoUpdate.Checked = True
            txtStatus.Text = "Enabled"
            txtStatus.ForeColor = Color.Green
        End If
        'lstupd
        If My.Settings.LastFM = True Then
            cbLastfm.Checked = True
        ElseIf My.Settings.LastFM = False Then
            cbLastfm.Checked = False
        End If
        ' Assigning the user raises txtLastfmuser_TextChanged, which clears the password box and
        ' enables Save, so the placeholder and the Save state must be set after this line.
        txtLastfmuser.Text = My.Settings.LastFMUsr
        If My.Settings.LastFMUsr.Length > 0 Then
            ' The placeholder shows that a password is already stored; btnSave_Click recognizes
            ' this exact text and keeps the saved hash instead of hashing it.
            txtLastfmpass.Text = "**************"
            ' Putting the placeholder in the box raised txtLastfmpass_TextChanged, which enabled
            ' Save, so Save is disabled again only afterwards.
            btnSave.Enabled = False
        End If
        ' The Last.fm log is held by frmMain; this box gets a copy of its text at load, and
        ' CallLastFMlog refreshes it.
        rtbLastfmLog.Text = frmMain.rtbLFL.Text
        ' When isWindows7 is false, the box is cleared and disabled whatever the saved setting is,
        ' so the user cannot turn the taskbar features on.
        If My.Settings.Windows7 = True And isWindows7() = True Then
            cbWindows7.Checked = True
        ElseIf My.Settings.Windows7 = False And isWindows7() = True Then
            cbWindows7.Checked = False
        Else
            cbWindows7.Checked = False
            cbWindows7.Enabled = False
        End If
    End Sub
#End Region
#Region "Options - General"
    Private Sub cbILTL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbILTL.CheckedChanged
        If cbILTL.Checked = True Then
            My.Settings.WLMi = True
            My.Settings.Save()
        ElseIf cbILTL.Checked = False Then
            ' Before the setting is turned off, frmMain.SetMusicInfo is called with empty fields.
            frmMain.SetMusicInfo("", "", "", Nothing, "{1} - {0}", False)
            My.Settings.WLMi = False
            My.Settings.Save()
        End If
    End Sub

    Private Sub cbSMR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSMR.CheckedChanged
        If cbSMR.Checked = True Then
            ' The tray control on frmMain is shown or hidden at once, together with saving the
            ' setting.
            frmMain.niControl.Visible = True
            My.Settings.MediaRemote = True
            My.Settings.Save()
        ElseIf cbSMR.Checked = False Then
            frmMain.niControl.Visible = False
            My.Settings.MediaRemote = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub cbEAConTop_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbEAConTop.CheckedChanged
        If cbEAConTop.Checked = True Then
            My.Settings.EacOnTop = True
            My.Settings.Save()
        ElseIf cbEAConTop.Checked = False Then
            My.Settings.EacOnTop = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub btnAdEnable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdEnable.Click
        If My.Settings.AdvertDisable = False Then
            My.Settings.AdvertDisable = False
            btnAdEnable.Enabled = False
            btnAdDisable.Enabled = True
            frmMain.pbAdvert.Visible = False
            frmAbout.pbAdvert.Visible = False
            My.Settings.Save()
        ElseIf My.Settings.AdvertDisable = True Then
            My.Settings.AdvertDisable = False
            frmMain.pbAdvert.Visible = True
            frmAbout.pbAdvert.Visible = True
            btnAdDisable.Enabled = True
            btnAdEnable.Enabled = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub btnAdDisable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAdDisable.Click
        ' When adverts are off, this branch turns them back on. Otherwise it turns them off, hides
        ' the advert images on both frmMain and frmAbout, and swaps which button is enabled.
        If My.Settings.AdvertDisable = True Then
            My.Settings.AdvertDisable = False
            frmMain.pbAdvert.Visible = True
            frmAbout.pbAdvert.Visible = True
            btnAdEnable.Enabled = True
            btnAdDisable.Enabled = False
            My.Settings.Save()
        ElseIf My.Settings.AdvertDisable = False Then
            My.Settings.AdvertDisable = True
            frmMain.pbAdvert.Visible = False
            frmAbout.pbAdvert.Visible = False
            btnAdDisable.Enabled = False
            btnAdEnable.Enabled = True
            My.Settings.Save()
        End If
    End Sub
    Private Sub cbSticktoPlayer_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSticktoPlayer.CheckedChanged
        If cbSticktoPlayer.Checked = True Then
            My.Settings.EACStick = True
            My.Settings.Save()
        ElseIf cbSticktoPlayer.Checked = False Then
            My.Settings.EACStick = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub cbMediaInfo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbMediaInfo.CheckedChanged
        If cbMediaInfo.Checked = True Then
            My.Settings.MediaInfo = True
            My.Settings.Save()
        ElseIf cbMediaInfo.Checked = False Then
            My.Settings.MediaInfo = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub imgLastfmLogo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles imgLastfmLogo.DoubleClick, imgLastfmLogo.Click
        ' Process.Start with a web address opens it in the default browser.
        Process.Start("http://last.fm")
    End Sub
    Private Sub cbVideoChoice_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbVideoChoice.CheckedChanged
        If cbVideoChoice.Checked = True Then
            My.Settings.VideoChoice = True
            My.Settings.Save()
        ElseIf cbVideoChoice.Checked = False Then
            My.Settings.VideoChoice = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub cbVideoPro_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbVideoPro.SelectedIndexChanged
        ' The chosen item's text becomes the saved provider; the exact names below then select
        ' frmMain's toolbar icon.
        My.Settings.VideoPro = cbVideoPro.SelectedItem.ToString
        My.Settings.Save()
        If My.Settings.VideoPro = "YouTube" Then
            frmMain.tsVideoChoice.Image = My.Resources.resYoutube
        ElseIf My.Settings.VideoPro = "Yahoo Music" Then
            frmMain.tsVideoChoice.Image = My.Resources.resYahoo
        ElseIf My.Settings.VideoPro = "AOL Music" Then
            frmMain.tsVideoChoice.Image = My.Resources.resAol
        ElseIf My.Settings.VideoPro = "MTV Video" Then
            frmMain.tsVideoChoice.Image = My.Resources.resMtv
        ElseIf My.Settings.VideoPro = "last.fm" Then
            frmMain.tsVideoChoice.Image = My.Resources.resLastfmic
        Else
            frmMain.tsVideoChoice.Image = My.Resources.resMisc
        End If
    End Sub
    Private Sub cbLyrics_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbLyrics.CheckedChanged
        If cbLyrics.Checked = True Then
            My.Settings.Lyrics = True
            My.Settings.Save()
            ' The Contains check prevents a second copy of the tab. Controls.Add appends, so a tab
            ' that is turned back on appears after the other tabs.
            If Not frmMain.tabcMain.Controls.Contains(frmMain.tabLyrics) Then
                frmMain.tabcMain.Controls.Add(frmMain.tabLyrics)
            End If
        ElseIf cbLyrics.Checked = False Then
            My.Settings.Lyrics = False
            My.Settings.Save()
            ' Removing a tab that is not in the collection does nothing, so unchecking twice has
            ' no effect.
            frmMain.tabcMain.Controls.Remove(frmMain.tabLyrics)
        End If
    End Sub
    Private Sub cbHome_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbHome.CheckedChanged
        If cbHome.Checked = True Then
            My.Settings.TabHome = True
            My.Settings.Save()
            If Not frmMain.tabcMain.Controls.Contains(frmMain.tabHome) Then
                frmMain.tabcMain.Controls.Add(frmMain.tabHome)
            End If
        ElseIf cbHome.Checked = False Then
            My.Settings.TabHome = False
            My.Settings.Save()
            frmMain.tabcMain.Controls.Remove(frmMain.tabHome)
        End If
    End Sub
    Private Sub cbYouTube_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbYouTube.CheckedChanged
        If cbYouTube.Checked = True Then
            My.Settings.TabYouTube = True
            My.Settings.Save()
            If Not frmMain.tabcMain.Controls.Contains(frmMain.tabYouTube) Then
                frmMain.tabcMain.Controls.Add(frmMain.tabYouTube)
            End If
        ElseIf cbYouTube.Checked = False Then
            My.Settings.TabYouTube = False
            My.Settings.Save()
            frmMain.tabcMain.Controls.Remove(frmMain.tabYouTube)
        End If
    End Sub
    Private Sub cbPodcasts_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbPodcasts.CheckedChanged
        If cbPodcasts.Checked = True Then
            My.Settings.TabPodcasts = True
            My.Settings.Save()
            If Not frmMain.tabcMain.Controls.Contains(frmMain.tabPodcasts) Then
                frmMain.tabcMain.Controls.Add(frmMain.tabPodcasts)
            End If
        ElseIf cbPodcasts.Checked = False Then
            My.Settings.TabPodcasts = False
            My.Settings.Save()
            frmMain.tabcMain.Controls.Remove(frmMain.tabPodcasts)
        End If
    End Sub

#End Region
#Region "Options - Addons"
    Private Sub btnTestAddon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTestAddon.Click
        Try
            ' SelectedIndex is -1 when nothing is selected, and diNameArray is empty until
            ' AddonLookup has run; either case throws, and the Catch reports that no add-on is
            ' installed.
            Dim aFolder As String = diNameArray(lbAddons.SelectedIndex)
            Dim aFile As String
            ' An add-on's addon.file holds the name of its program file, which is shown here and
            ' launched by btnRunAddon_Click.
            aFile = My.Computer.FileSystem.ReadAllText(AddonFolder(aFolder) & "\addon.file")
            MessageBox.Show(aFolder & " | " & aFile & vbNewLine & "Add-on Verification: OK", "Add-on Test System", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Please install an add-on before pressing this button", "Add-on Test System", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub AddonLookup()
        Try
            ' Add-ons are the subfolders of the addons folder beside the executable. Each
            ' subfolder's addon.name gives its list text.
            Dim di As New IO.DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory & "\addons")
            Dim dra As IO.DirectoryInfo
            ReDim diNameArray(di.GetDirectories().Length)
            For Each dra In di.GetDirectories()
                addonInfo = My.Computer.FileSystem.ReadAllText(AddonFolder(dra.Name) & "\addon.name")
                ' Invoke waits until the UI thread has added the item, so addonInfo is read before
                ' the next pass overwrites it.
                lbAddons.Invoke(New Action(Sub() lbAddons.Items.Add(addonInfo)))
                ' The folder name goes into the slot matching the list row just added, which keeps
                ' diNameArray aligned with lbAddons.
                diNameArray(id) = dra.Name
                id = id + 1
            Next dra
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' One add-on's folder under BaseDirectory\addons, where AddonLookup finds it, whatever the
    ''' working directory.
    ''' </summary>
    Private Function AddonFolder(ByVal name As String) As String
        Return AppDomain.CurrentDomain.BaseDirectory & "\addons\" & name
    End Function
#End Region

#Region "Options - Error Reporting"
    Private Sub cbSendErrorReport_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbSendErrorReport.CheckedChanged
        If cbSendErrorReport.Checked = True Then
            My.Settings.ErrorReporting = True
            My.Settings.Save()
        ElseIf cbSendErrorReport.Checked = False Then
            ' Unchecking asks for confirmation before the setting is turned off; the answer No
            ' saves the setting as off.
            Dim result As Integer = MessageBox.Show("During the Beta period please leave Error Reporting enabled" & vbNewLine & "Press Yes to Keep Error Repoting enabled" & vbNewLine & "Press No to Disable Error Repoting", "", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1)
            If result = DialogResult.OK Then
                cbSendErrorReport.Checked = True
                My.Settings.ErrorReporting = True
                My.Settings.Save()
            ElseIf result = DialogResult.No Then
                My.Settings.ErrorReporting = False
                My.Settings.Save()
            End If
            ' If the saved setting is still on after the prompt, the box is checked again, and
            ' that re-check raises this handler with Checked true, which saves the setting as on.
            If My.Settings.ErrorReporting = True Then
                cbSendErrorReport.Checked = True
            End If
        End If
    End Sub
#End Region
#Region "Options - Player"
    Private Sub cbFullscreenClose_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbFullscreenClose.CheckedChanged
        If cbFullscreenClose.Checked = True Then
            My.Settings.FullscreenClose = True
            My.Settings.Save()
        ElseIf cbFullscreenClose.Checked = False Then
            My.Settings.FullscreenClose = False
            My.Settings.Save()
        End If
    End Sub
    Private Sub btnRunAddon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRunAddon.Click
        Try
            ' The folder is found the same way as in btnTestAddon_Click, so the same selection and
            ' lookup failures land in the Catch.
            Dim aFolder As String = diNameArray(lbAddons.SelectedIndex)
            Dim aFile As String
            aFile = My.Computer.FileSystem.ReadAllText(AddonFolder(aFolder) & "\addon.file")
            ' The text of addon.file is joined to the add-on folder as a file name, and
            ' Process.Start opens that file.
            Process.Start(AddonFolder(aFolder) & "\" & aFile)
        Catch ex As Exception
            MessageBox.Show("Please install an add-on before pressing this button")
        End Try
    End Sub
#End Region
#Region "Options - Theme"
    Private Sub cbTheme_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbTheme.SelectedIndexChanged
        ' The name is stored before it is matched, so a name that matches none of the branches
        ' below is still saved, but nothing is applied.
        My.Settings.Theme = cbTheme.SelectedItem.ToString
        ' Each theme sets four things together: this form's preview image, the global Krypton
        ' palette on frmMain, frmMain's placeholder image for missing cover art, and a transparent
        ' player tab background.
        If cbTheme.SelectedItem.ToString = "Default" Then
            pbThemePreview.Image = My.Resources.fenvatec_default
            frmMain.KryptonManager.GlobalPalette = frmMain.ThemeWhite
            frmMain.noCoverArt = My.Resources.resNocoverartblack
            frmMain.tabPlayer.BackColor = Color.Transparent
        ElseIf cbTheme.SelectedItem.ToString = "NewBlue" Then
            pbThemePreview.Image = My.Resources.fenvatec_newblue
            frmMain.KryptonManager.GlobalPalette = KryptonManager.PaletteSparkleBlue
            frmMain.noCoverArt = My.Resources.resNocoverartwhite
            frmMain.tabPlayer.BackColor = Color.Transparent
        ElseIf cbTheme.SelectedItem.ToString = "IceBlue" Then
            pbThemePreview.Image = My.Resources.fenvatec_iceblue
            frmMain.KryptonManager.GlobalPalette = KryptonManager.PaletteOffice2007Blue
            frmMain.noCoverArt = My.Resources.resNocoverartblack
            frmMain.tabPlayer.BackColor = Color.Transparent
        ElseIf cbTheme.SelectedItem.ToString = "Graphite" Then
            pbThemePreview.Image = My.Resources.fenvatec_graphite
            frmMain.KryptonManager.GlobalPalette = KryptonManager.PaletteOffice2007Black
            frmMain.noCoverArt = My.Resources.resNocoverartwhite
            frmMain.tabPlayer.BackColor = Color.Transparent
        ElseIf cbTheme.SelectedItem.ToString = "Graphite 2010" Then
            pbThemePreview.Image = My.Resources.fenvatec_graphite2010
            frmMain.KryptonManager.GlobalPalette = KryptonManager.PaletteOffice2010Black
            frmMain.noCoverArt = My.Resources.resNocoverartwhite
            frmMain.tabPlayer.BackColor = Color.Transparent
        ElseIf cbTheme.SelectedItem.ToString = "Purple" Then
            pbThemePreview.Image = My.Resources.fenvatec_purple
            frmMain.KryptonManager.GlobalPalette = frmMain.ThemePurple
            frmMain.noCoverArt = My.Resources.resNocoverartblack
            frmMain.tabPlayer.BackColor = Color.Transparent
        ElseIf cbTheme.SelectedItem.ToString = "Classic" Then
            pbThemePreview.Image = My.Resources.fenvatec_classic
            frmMain.KryptonManager.GlobalPalette = KryptonManager.PaletteProfessionalSystem
            frmMain.noCoverArt = My.Resources.resNocoverartblack
            frmMain.tabPlayer.BackColor = Color.Transparent
        End If
        ' Only this handler saves the theme, including when it is raised by the selection made
        ' during load.
        My.Settings.Save()
    End Sub
#End Region
#Region "Options - RalveDor Lite"
    Private Sub cbAutoUpdate_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbAutoUpdate.CheckedChanged
        If cbAutoUpdate.Checked = False Then
            ' Reload first drops any unsaved in-memory changes, so Save writes the saved values
            ' plus only this one change.
            My.Settings.Reload()
            My.Settings.AutoUpdate = False
            txtStatus.Text = "Disabled"
            txtStatus.ForeColor = Color.Red
            My.Settings.Save()
        ElseIf cbAutoUpdate.Checked = True Then
            My.Settings.Reload()
            My.Settings.AutoUpdate = True
            txtStatus.Text = "Enabled"
            txtStatus.ForeColor = Color.Green
            My.Settings.Save()
        End If
    End Sub
    Private Sub btnOpenRalveDor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOpenRalveDor.Click
        ' ShowDialog blocks until the window closes, so Dispose runs only afterwards.
        frmRalveDor.ShowDialog()
        frmRalveDor.Dispose() 'The next run is a new window, which checks the server again
    End Sub
#End Region
#Region "Options - Last.fm"
    Private Sub cbLastfm_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbLastfm.CheckedChanged
        If cbLastfm.Checked = False Then
            ' As with auto-update, reloading before the change means only the Last.fm switch is
            ' saved here.
            My.Settings.Reload()
            My.Settings.LastFM = False
            My.Settings.Save()
        ElseIf cbLastfm.Checked = True Then
            My.Settings.Reload()
            My.Settings.LastFM = True
            My.Settings.Save()
        End If
    End Sub
    ''' <summary>
    ''' Any edit of the password box enables Save.
    ''' </summary>
    Private Sub txtLastfmpass_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLastfmpass.TextChanged
        btnSave.Enabled = True

    End Sub
    Private Sub txtLastfmuser_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtLastfmuser.TextChanged
        btnSave.Enabled = True
        ' A changed user makes the stored password meaningless for display, so the box is cleared;
        ' this removes the placeholder, and the next Save hashes whatever is typed.
        txtLastfmpass.Text = ""
    End Sub
    Public Sub CallLastFMlog()
        rtbLastfmLog.Text = frmMain.rtbLFL.Text
        ' Update repaints the box at once, so the copied log shows even while the caller keeps the
        ' UI thread busy.
        rtbLastfmLog.Update()
    End Sub
    ''' <summary>
    ''' Stores the user and the password value (never the placeholder), then signs in and shows the log.
    ''' </summary>
    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' The settings are saved before frmMain.LastfmHandshake runs, so the saved user and hash
        ' are already updated when it starts.
        My.Settings.LastFMUsr = txtLastfmuser.Text
        If txtLastfmpass.Text <> "**************" Then My.Settings.LastFMPassword = MD5Hash(txtLastfmpass.Text)
        My.Settings.Save()
        ' Save stays disabled until the user or password box is edited again.
        btnSave.Enabled = False
        frmMain.LastfmHandshake()
        frmMain.ScrobblingEnded()
        ' The log is copied last, after both frmMain calls have run.
        CallLastFMlog()
    End Sub
#End Region
#Region "Options - Windows 7"
    Private Sub cbWindows7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbWindows7.CheckedChanged
        If cbWindows7.Checked = True Then
            My.Settings.Windows7 = True
            My.Settings.Save()
        ElseIf cbWindows7.Checked = False Then
            My.Settings.Windows7 = False
            My.Settings.Save()
        End If
        ' The taskbar features are acted on only on Windows 7; elsewhere only the setting changes.
        If isWindows7() = True And My.Settings.Windows7 = True Then
            Try
                ' The Open, Play and Stop thumbnail buttons are added to frmMain's taskbar
                ' preview.
                TaskbarManager.Instance.ThumbnailToolbars.AddButtons(frmMain.Handle, frmMain.w7.buttonOpen, frmMain.w7.buttonPlay, frmMain.w7.buttonStop)

            Catch ex As InvalidOperationException
                ' An InvalidOperationException from AddButtons is handled by making the three
                ' existing buttons visible again, without adding them.
                frmMain.w7.buttonPlay.Visible = True
                frmMain.w7.buttonStop.Visible = True
                frmMain.w7.buttonOpen.Visible = True
            End Try
        ElseIf isWindows7() = True And My.Settings.Windows7 = False Then
            ' Turning the feature off hides the thumbnail buttons, then clears the taskbar
            ' progress state and the overlay icon on frmMain's taskbar entry.
            frmMain.w7.buttonPlay.Visible = False
            frmMain.w7.buttonStop.Visible = False
            frmMain.w7.buttonOpen.Visible = False
            TaskbarManager.Instance.SetProgressState(TaskbarProgressBarState.NoProgress, frmMain.Handle)
            TaskbarManager.Instance.SetOverlayIcon(frmMain.Handle, Nothing, Nothing)
        End If
    End Sub
#End Region
End Class
