Imports System.IO
Imports Microsoft.Win32
Imports PririRio
Imports Xunit

''' <summary>
''' The main window's events and settings menus, joined as the program joins them.
''' </summary>
Public Class SettingsAndEventTests
    Inherits Program_Test

    <Fact>
    Public Sub The_First_Start_Prompt_Writes_FormValue_And_Comes_Once()
        ' The base constructor wrote FormValue "1". Deleting it here makes this open look like the
        ' program's first start.
        Registry.CurrentUser.OpenSubKey("Software\Gartalin Ultimate Tools\PririRio", True).DeleteValue("FormValue")
        Using answer As New Message_Box_Answerer(DialogResult.Cancel)
            Open_Main().Dispose()
            ' Exactly one box, the first-start prompt, opened during the first open.
            Assert.Single(answer.Answered)
            ' FormValue is written even though the prompt was answered with Cancel.
            Assert.Equal("1", Read(Tools & "\PririRio", "FormValue"))
            Open_Main()
            ' The second open adds no new box, so the prompt does not come back once FormValue
            ' exists.
            Assert.Single(answer.Answered)
        End Using
    End Sub

    <Fact>
    Public Sub Firefox_Is_Optimised_Then_Reverted()
        ' A throwaway APPDATA holding one profile folder, so the program's Firefox lookup finds
        ' this profile and no real one.
        Dim appdata As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Dim profile As String = Path.Combine(appdata, "Mozilla", "Firefox", "Profiles", "test.default")
        Directory.CreateDirectory(profile)
        File.WriteAllText(Path.Combine(profile, "prefs.js"), "")
        Environment.SetEnvironmentVariable("APPDATA", appdata)
        Try
            ' OK answers any confirmation box that the two clicks open.
            Using New Message_Box_Answerer(DialogResult.OK)
                Dim form As Main = Open_Main()
                Assert.Equal("Optimize Firefox", form.KryptonButton7.Text)
                ' One button toggles. Optimizing writes the firefox resource as user.js and
                ' relabels the button, and reverting deletes that file and restores the label.
                form.KryptonButton7.PerformClick()
                Assert.Equal(PririRio.My.Resources.firefox, File.ReadAllText(Path.Combine(profile, "user.js")))
                Assert.Equal("Revert Firefox", form.KryptonButton7.Text)
                form.KryptonButton7.PerformClick()
                Assert.False(File.Exists(Path.Combine(profile, "user.js")))
                Assert.Equal("Optimize Firefox", form.KryptonButton7.Text)
            End Using
        Finally
            ' Cleared in Finally so the fake APPDATA cannot leak into tests that run later.
            Environment.SetEnvironmentVariable("APPDATA", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub Choosing_A_Language_Translates_The_Window()
        Dim languages As String = Path.Combine(Application.StartupPath, "Languages")
        Dim test_language As String = Path.Combine(languages, "Test.xml")
        ' Test.xml is English.xml with one string changed. The changed text on KryptonButton2
        ' proves the window was translated from the chosen file.
        File.WriteAllText(test_language, File.ReadAllText(Path.Combine(languages, "English.xml")).Replace("Apply Tweaks", "Tweaks anwenden"))
        Try
            Dim form As Main = Open_Main()
            form.KryptonButton1.PerformClick()
            ' The language item is named after the file without its extension, so Single fails if
            ' "Test" is missing or listed twice.
            Dim item As ToolStripItem = form.LanToolStripMenuItem.DropDownItems.Cast(Of ToolStripItem)().Single(Function(language) language.Text = "Test")
            item.PerformClick()
            Assert.Equal("Test", form.Language)
            ' The choice is saved under the suite's key as PririRio_Language.
            Assert.Equal("Test", Read(Tools, "PririRio_Language"))
            Assert.Equal("Tweaks anwenden", form.KryptonButton2.Text)
        Finally
            ' Deleted in Finally so other tests' language menus never list Test.
            File.Delete(test_language)
        End Try
    End Sub

    <Fact>
    Public Sub Choosing_A_Theme_Saves_It_And_Checks_Its_Item()
        Dim form As Main = Open_Main()
        form.KryptonButton1.PerformClick()
        form.SparkleOrangeToolStripMenuItem.PerformClick()
        Assert.Equal("Sparkle - Orange", Read(Tools, "PririRio_Theme"))
        ' One click saves the theme for MzPowerManager as well as for PririRio.
        Assert.Equal("Sparkle - Orange", Read(Tools, "MzPowerManager_Theme"))
        ' The menu is closed and reopened so the ticks are read as the menu shows them after the
        ' choice. Only the new theme is ticked, and the default Office 2010 Blue is not.
        form.ContextMenuStrip2.Close()
        form.KryptonButton1.PerformClick()
        Assert.True(form.SparkleOrangeToolStripMenuItem.Checked)
        Assert.False(form.Office2010BlueToolStripMenuItem.Checked)
    End Sub

    <Fact>
    Public Sub A_Suite_Tool_Beside_The_Program_Shows_Its_Icon_And_Its_Link_Starts_It()
        Dim tool As String = Path.Combine(Application.StartupPath, "MzRAMBooster.exe")
        Dim started As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        ' A shell script named as the suite tool. It touches a temp file, so the test can tell
        ' that the link really started it.
        File.WriteAllText(tool, "#!/bin/sh" & vbLf & "touch '" & started & "'" & vbLf)
        Process.Start("chmod", "+x """ & tool & """").WaitForExit()
        Try
            Dim form As Main = Open_Main()
            ' The link for a tool present beside the program gets an image. KryptonLinkLabel2's
            ' tool is absent, so it gets none.
            Assert.NotNull(form.KryptonLinkLabel4.Values.Image)
            Assert.Null(form.KryptonLinkLabel2.Values.Image)
            ' OnLinkClicked is protected, so reflection raises it with the label's first link, as
            ' a real click would.
            GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(form.KryptonLinkLabel4, {New LinkLabelLinkClickedEventArgs(form.KryptonLinkLabel4.Links(0))})
            ' The tool starts apart from the window thread, so the test pumps messages until the
            ' touched file appears.
            Pump_Until(Function() File.Exists(started))
        Finally
            File.Delete(tool)
        End Try
    End Sub

End Class
