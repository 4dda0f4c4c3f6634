' Serves the main form's options menu and its list of Windows tool links, and stores the chosen
' theme and language in the registry for every tool in the suite. Each link label hands a fixed
' program path, built from Windows_Dir, to Process.Start. The options button opens
' ContextMenuStrip2, and its Opening handler rebuilds the language list from XML files each time.
' It then ticks the current theme and language. A theme or language click writes one value per
' tool under the shared HKEY_CURRENT_USER key, then calls the reload routine that applies it.
Imports System.Runtime.InteropServices
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports System.Security.Cryptography
Imports System.IO
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Each link handler builds its path by appending a backslash and a file name to Windows_Dir.
    ''' The empty Catch means a missing or blocked tool does nothing, with no message shown to the
    ''' user.
    ''' </summary>
    Private Sub KryptonLinkLabel19_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel19.LinkClicked
        Try
            ' Passing a .msc console file lets the system pick its host program, so no executable
            ' name is given.
            Process.Start(Windows_Dir + "\PERFMON.MSC")
        Catch
        End Try
    End Sub

    Private Sub KryptonLinkLabel20_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel20.LinkClicked
        Try
            Process.Start(Windows_Dir + "\TASKSCHD.MSC")
        Catch
        End Try

    End Sub

    Private Sub KryptonLinkLabel21_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel21.LinkClicked
        Try
            Process.Start(Windows_Dir + "\EVENTVWR.MSC")
        Catch
        End Try
    End Sub

    Private Sub KryptonLinkLabel22_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel22.LinkClicked
        Try
            Process.Start(Windows_Dir + "\msdt.exe")
        Catch
        End Try
    End Sub

    Private Sub KryptonLinkLabel23_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel23.LinkClicked
        Try
            Process.Start(Windows_Dir + "\rstrui.exe")
        Catch
        End Try
    End Sub

    Private Sub KryptonLinkLabel24_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel24.LinkClicked
        Try
            Process.Start(Windows_Dir + "\OptionalFeatures.exe")
        Catch
        End Try
    End Sub

    Private Sub KryptonLinkLabel25_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel25.LinkClicked
        Try
            Process.Start(Windows_Dir + "\mobsync.exe")
        Catch
        End Try
    End Sub

    Private Sub KryptonLinkLabel26_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel26.LinkClicked
        Try
            Process.Start(Windows_Dir + "\wuauclt.exe")
        Catch
        End Try
    End Sub

    Private Sub KryptonLinkLabel27_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel27.LinkClicked
        Try
            Process.Start(Windows_Dir + "\msra.exe")
        Catch
        End Try
    End Sub
    Private Sub KryptonLinkLabel28_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel28.LinkClicked
        Try
            Process.Start(Windows_Dir + "\mstsc.exe")
        Catch
        End Try
    End Sub
    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        About.ShowDialog()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' The clicked item's caption becomes the theme name and is written as a string value for all
    ''' twelve suite entries. Registry.SetValue creates the key if it is absent. Load_Theme is
    ''' called only after every write is done. The tick in the menu is not changed here; Check_Theme
    ''' sets it the next time the menu opens.
    ''' </summary>
    Private Sub Change_Theme(ByVal sender As System.Windows.Forms.ToolStripMenuItem, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles ThemeToolStripMenuItem.DropDownItemClicked
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "PririRio_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzUltimateBooster_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzCPUAccelerator_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzRAMBooster_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzGameAccelerator_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzStartUpManager_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzServicesManager_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzRegistryOptimizer_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzRegistryBackup_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzPowerManager_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzShutdownScheduler_Theme", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzUltimateCleaner_Theme", e.ClickedItem.Text)
        SplashScreen1.Load_Theme()
    End Sub
    ''' <summary>
    ''' Runs every time the menu is about to show, so the language list always matches the Languages
    ''' folder. Each step has its own Try, so a failure in the scan still lets the theme and
    ''' language ticks be set.
    ''' </summary>
    Private Sub ContextMenuStrip2_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ContextMenuStrip2.Opening
        Dim LanguageName As String
        Dim LangMenuItem As ToolStripMenuItem
        ' Clearing first keeps repeated openings from adding the same language twice.
        LanToolStripMenuItem.DropDownItems.Clear()
        Try
            ' With no resolver, Load does not fetch external DTDs or entities that a language file
            ' refers to.
            xmlDoc.XmlResolver = Nothing
            ' Only top-level *.xml files in the Languages folder beside the executable are read.
            ' If the folder is missing, GetFiles throws and the list stays empty. A file that
            ' fails to load also ends the loop, so files after it are not listed.
            For Each OBJ As String In My.Computer.FileSystem.GetFiles(Application.StartupPath + "\Languages", FileIO.SearchOption.SearchTopLevelOnly, "*.xml")
                xmlDoc.Load(OBJ)
                ' A file counts as a language only if it holds exactly one
                ' MzUltimateTools/PririRio element. Files meant only for other tools in the
                ' suite are skipped.
                If xmlDoc.SelectNodes("MzUltimateTools/PririRio").Count = 1 Then
                    ' The menu caption comes from the file name, not from the XML content. For
                    ' example, "English.xml" gives "English". Replace is case-sensitive and
                    ' removes every ".xml" in the name, so "German.XML" stays "German.XML".
                    LanguageName = My.Computer.FileSystem.GetFileInfo(OBJ).Name
                    LanguageName = LanguageName.Replace(".xml", "")
                    LanToolStripMenuItem.DropDownItems.Add(LanguageName)
                End If
            Next
        Catch : End Try
        Try
            Check_Theme()
        Catch : End Try
        Try
            ' The new items start unchecked, so only the first item whose caption equals Language
            ' exactly needs ticking. The match is case-sensitive, and when nothing matches, no
            ' item is ticked.
            For Each LangMenuItem In LanToolStripMenuItem.DropDownItems
                If LangMenuItem.Text = Language Then
                    LangMenuItem.Checked = True
                    Exit For
                End If
            Next
        Catch : End Try
    End Sub
    Private Sub LanToolStripMenuItem_Click(ByVal sender As System.Windows.Forms.ToolStripMenuItem, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles LanToolStripMenuItem.DropDownItemClicked
        ' Language is updated before Load_Translation is called and before the updater reads it.
        ' The item is not ticked here; the next Opening ticks it.
        Language = e.ClickedItem.Text
        ' The same caption is stored for each of the twelve suite entries, so they all share one
        ' language setting.
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "PririRio_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzUltimateBooster_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzCPUAccelerator_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzRAMBooster_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzGameAccelerator_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzStartUpManager_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzServicesManager_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzRegistryOptimizer_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzRegistryBackup_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzPowerManager_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzShutdownScheduler_Language", e.ClickedItem.Text)
        My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "MzUltimateCleaner_Language", e.ClickedItem.Text)
        Load_Translation()
    End Sub
    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        ' The command line is the quoted updater path followed by three dash-prefixed, unquoted
        ' arguments: product name, product version and language. A value containing spaces
        ' therefore splits into several arguments. Wait is True, so this handler blocks the form
        ' until the hidden updater exits.
        Shell("""" + Application.StartupPath + "\MzUltimateToolsUpdater.exe"" -" + Application.ProductName + " -" + Application.ProductVersion + " -" + Language, AppWinStyle.Hide, True)
    End Sub
    Private Sub KryptonButton1_Options(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        ' Showing the strip at the button's top-left corner raises ContextMenuStrip2.Opening,
        ' which fills and ticks the menus.
        ContextMenuStrip2.Show(KryptonButton1, 0, 0)
    End Sub
    ''' <summary>
    ''' Reads the active palette from SplashScreen1's KryptonManager1 rather than from the registry,
    ''' so the tick follows the theme actually applied. All eleven theme items are cleared first, so
    ''' at most one stays ticked.
    ''' </summary>
    Private Sub Check_Theme()
        'Office2010
        Office2010BlueToolStripMenuItem.Checked = False
        Office2010BlackToolStripMenuItem.Checked = False
        Office2010SilverToolStripMenuItem.Checked = False
        'Office2007
        Office2007BlueToolStripMenuItem.Checked = False
        Office2007BlackToolStripMenuItem.Checked = False
        Office2007SilverToolStripMenuItem.Checked = False
        'Sparkle
        SparkleToolStripMenuItem.Checked = False
        SparkleOrangeToolStripMenuItem.Checked = False
        SparklePurpleToolStripMenuItem.Checked = False
        'Other
        Office2003ToolStripMenuItem.Checked = False
        ProfessionalSystemToolStripMenuItem.Checked = False

        ' The ElseIf chain ticks the single item matching GlobalPaletteMode. A palette mode not
        ' listed here leaves every theme item unticked.
        If SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.Office2010Blue Then
            Office2010BlueToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.Office2010Black Then
            Office2010BlackToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.Office2010Silver Then
            Office2010SilverToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.Office2007Blue Then
            Office2007BlueToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.Office2007Black Then
            Office2007BlackToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.Office2007Silver Then
            Office2007SilverToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.SparkleBlue Then
            SparkleToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.SparkleOrange Then
            SparkleOrangeToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.SparklePurple Then
            SparklePurpleToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.ProfessionalOffice2003 Then
            Office2003ToolStripMenuItem.Checked = True
        ElseIf SplashScreen1.KryptonManager1.GlobalPaletteMode = PaletteModeManager.ProfessionalSystem Then
            ProfessionalSystemToolStripMenuItem.Checked = True
        End If
    End Sub
End Class
