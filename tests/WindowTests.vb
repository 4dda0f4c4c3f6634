Option Strict On

Imports System.IO
Imports ComponentFactory.Krypton.Toolkit
Imports PririRio
Imports Xunit

''' <summary>
''' The main window's buttons and the About dialog.
''' </summary>
Public Class WindowTests
    Inherits Program_Test

    ''' <summary>
    ''' Clicks each button of the group and checks that its panel comes to the front and that it is
    ''' the only button of the group left checked.
    ''' </summary>
    Private Shared Sub Click_Each(buttons() As KryptonCheckButton, panels() As Control)
        ' Buttons and panels are paired by index, so the two arrays must be the same length and in
        ' the same order.
        For i As Integer = 0 To buttons.Length - 1
            buttons(i).PerformClick()
            ' Index 0 in the parent's control collection is the front of the z-order, where a
            ' panel brought to the front ends up.
            Assert.Equal(0, panels(i).Parent.Controls.GetChildIndex(panels(i)))
            ' Comparing sequences checks that exactly one button of the group is checked and that
            ' it is the one just clicked.
            Assert.Equal({buttons(i)}, buttons.Where(Function(button) button.Checked))
        Next
    End Sub

    <Fact>
    Public Sub Each_Category_And_Sub_Panel_Button_Brings_Its_Panel_To_The_Front()
        Dim f As Main = Open_Main()
        ' Category buttons come first, then each category's sub-panel buttons, so every sub-panel
        ' group is clicked while its own category is showing.
        Click_Each({f.KryptonCheckButton1, f.KryptonCheckButton2, f.KryptonCheckButton3, f.KryptonCheckButton4, f.KryptonCheckButton5, f.KryptonCheckButton6},
                   {f.Performance_Submenu, f.System_Submenu, f.Internet_Submenu, f.Custom_Submenu, f.Security_SubMenu, f.Utilities_Submenu})
        Click_Each({f.CPU_Button, f.HDD_Button, f.Memory_Button}, {f.CPU_Panel, f.HDD_Tweaks, f.Memory_Panel})
        Click_Each({f.Core_Button, f.StartUp_Button, f.Shutdown_Button}, {f.Core_Panel, f.StartUp_Panel, f.Shutdown_Panel})
        Click_Each({f.Network_Button, f.InternetExplorer_Button, f.Firefox_Button}, {f.Network_Panel, f.InternetExp_Panel, f.Firefox_Panel})
        Click_Each({f.Taskbar_Button, f.Aero_Button, f.Context_Button}, {f.Taskbar_Panel, f.AERO_Panel, f.Context_Panel})
        Click_Each({f.SecNet_Button, f.WinSec_Button}, {f.NET_Security_Panel, f.Sec_Sys_Panel})
        Click_Each({f.Mz_Utilities_Button, f.Win_Utilities_Button}, {f.Mz_Utilities_Panel, f.Win_Utilities_Panel})
    End Sub

    <Fact>
    Public Sub A_Category_Button_Brings_Back_The_Panel_Last_Chosen_In_It()
        Dim f As Main = Open_Main()
        f.KryptonCheckButton1.PerformClick()
        f.Memory_Button.PerformClick()
        f.KryptonCheckButton2.PerformClick()
        ' Returning to the first category must restore Memory, chosen earlier, in front of the
        ' panels of the other category rather than resetting to its first panel.
        f.KryptonCheckButton1.PerformClick()
        Assert.True(f.Memory_Panel.Parent.Controls.GetChildIndex(f.Memory_Panel) < f.Memory_Panel.Parent.Controls.GetChildIndex(f.Core_Panel))
        Assert.True(f.Memory_Button.Checked)
    End Sub

    <Fact>
    Public Sub Apply_Tweaks_Applies_Every_Group_And_Cancel_Keeps_The_Program_Open()
        Dim f As Main = Open_Main()
        ' One box from each group is ticked, so a single click of the apply button has to write
        ' all of them.
        Dim boxes() As KryptonCheckBox = {f.KryptonCheckBox3, f.KryptonCheckBox33, f.KryptonCheckBox15, f.KryptonCheckBox21, f.KryptonCheckBox31, f.KryptonCheckBox27, f.KryptonCheckBox38, f.kryptonCheckBox55, f.KryptonCheckBox41, f.KryptonCheckBox37, f.KryptonCheckBox60, f.KryptonCheckBox68, f.KryptonCheckBox75}
        For Each box As KryptonCheckBox In boxes
            box.Checked = True
        Next
        ' The answerer closes each message box with Cancel; Assert.Single requires that exactly
        ' one box appeared during the click.
        Using answer As New Message_Box_Answerer(DialogResult.Cancel)
            f.KryptonButton2.PerformClick()
            Assert.Single(answer.Answered)
        End Using
        ' Cancel on that message must leave the main window open and showing.
        Assert.False(f.IsDisposed)
        Assert.True(f.Visible)

        ' Loading again from the registry finds every change written.
        For Each box As KryptonCheckBox In boxes
            ' Unticking first means the later ticks can only come from values that apply wrote to
            ' the registry.
            box.Checked = False
        Next
        f.Get_Tweaks()
        Assert.All(boxes, Sub(box) Assert.True(box.Checked, box.Name))
    End Sub

    <Fact>
    Public Sub The_About_Dialog_Shows_The_Texts_Of_The_Language_File()
        Dim languages As String = Path.Combine(Application.StartupPath, "Languages")
        Dim test_language As String = Path.Combine(languages, "Test.xml")
        ' Test.xml is a copy of English.xml with two texts replaced, so the dialog can only show
        ' them if it reads the chosen language file.
        File.WriteAllText(test_language, File.ReadAllText(Path.Combine(languages, "English.xml")).Replace("<close>Close</close>", "<close>Schliessen</close>").Replace("<trans>Translation by: </trans>", "<trans>Übersetzung: </trans>"))
        Dim texts As String() = Nothing
        ' Tick handlers run on the UI thread's message loop, so the dialog is read and closed from
        ' inside the menu click while it is showing.
        Dim watch As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler watch.Tick,
            Sub()
                Dim about As About = Application.OpenForms.OfType(Of About)().FirstOrDefault()
                If about IsNot Nothing AndAlso about.Visible Then
                    watch.Stop()
                    ' The third text is the label's extra text, which carries the version.
                    texts = {about.KryptonButton1.Text, about.KryptonLabel3.Text, about.KryptonLabel1.Values.ExtraText}
                    about.Close()
                End If
            End Sub
        Try
            Dim f As Main = Open_Main()
            ' Setting Language to "Test" selects Test.xml by its file name.
            f.Language = "Test"
            watch.Start()
            f.AboutToolStripMenuItem.PerformClick()
        Finally
            watch.Dispose()
            File.Delete(test_language)
        End Try
        ' The version number after the text is the running executable's, here the test runner's.
        Assert.Equal({"Schliessen", "Übersetzung: Jonas Brenner"}, texts.Take(2))
        ' Only the prefix is checked because the number depends on which executable is running.
        Assert.StartsWith("Version ", texts(2))
    End Sub

End Class
