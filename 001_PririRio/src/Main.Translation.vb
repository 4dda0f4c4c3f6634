' Reads a language XML file picked by the Language field and pushes its strings into the form's
' captions, combo box lists and the shared string arrays common_strs, mfox and con_strs, which
' other parts of Main read later. Every pass over a matching XML node rewrites the whole user
' interface, so calling Load_Translation again switches the language in place. Load_Firefox_Tweaks
' runs only after mfox is filled, because it shows its status with those words. The remaining
' handlers close the form, open the help file, or apply every tweak group and then offer a
' restart, using the translated prompt.
Imports System.IO
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports System.Xml
Imports ComponentFactory.Krypton.Toolkit

Partial Public Class Main
    Inherits KryptonForm

    ' Load and apply translation
    Private Sub Load_Translation()
        Dim sLoad As Integer = 0
        If sLoad = 2 Then
            MessageBox.Show("Fatal error while loading language file (" & Language & ")", "Gartalin 7 Optimizer", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Close() 'Terminate program
            Exit Sub
        End If
        ' An unset or empty Language falls back to English. In Visual Basic, comparing Nothing
        ' with "" is already True, and Or evaluates both sides, so both tests run in either case.
        If Language = "" Or Language Is Nothing Then
            Language = "English"
        End If
        ' For example, Language "English" gives StartupPath\Languages\English.xml. The name goes
        ' into the path unchanged, so it must match a file name in that folder exactly, apart from
        ' the extension.
        Dim lang_path As String = Application.StartupPath & "\Languages\" & Language & ".xml"
        ' A missing or malformed file makes Load throw, and nothing in this method catches it, so
        ' the rest of the method does not run.
        xmlDoc.Load(lang_path)
        ' The XPath looks for PririRio elements directly under a MzUltimateTools root. If no node
        ' matches, nothing in the loop runs and the controls keep their current text. If several
        ' match, each one rewrites the same targets and the last one wins.
        For Each Node As XmlNode In xmlDoc.SelectNodes("MzUltimateTools/PririRio")
            Try
                ' Stores the translated loading text under the current user's software key. The
                ' empty Catch swallows both registry failures and a missing "loading" element, so
                ' neither one stops the translation.
                My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Software\Gartalin Ultimate Tools", "PririRio_Load_Str", Node("loading").InnerText)
            Catch
            End Try

            ' The combo lists are cleared before they are refilled, so loading a second language
            ' replaces the items instead of adding to the old ones.
            KryptonComboBox1.Items.Clear()
            KryptonComboBox2.Items.Clear()
            KryptonComboBox3.Items.Clear()
            KryptonComboBox4.Items.Clear()
            ' Node(name) returns the first child element with that name, or Nothing. Outside the
            ' Try above, a missing element makes InnerText throw, so the loop stops partway and
            ' the earlier controls are left in the new language.
            common_strs(2) = Node("applyok").InnerText
            ' common_strs is filled by index, not by key name: 2 holds the apply prompt used by
            ' the Apply button below, 10 holds "run1", and 1 is set later from "sec".
            common_strs(10) = Node("run1").InnerText
            KryptonLinkLabel1.Text = Node("help").InnerText
            KryptonButton2.Text = Node("apply").InnerText
            KryptonButton1.Text = Node("opts").InnerText
            KryptonCheckButton1.Text = Node("mb1").InnerText
            KryptonCheckButton2.Text = Node("mb2").InnerText
            KryptonCheckButton3.Text = Node("mb3").InnerText
            KryptonCheckButton4.Text = Node("mb4").InnerText
            KryptonCheckButton5.Text = Node("mb5").InnerText
            KryptonCheckButton6.Text = Node("mb6").InnerText
            KryptonButton5.Text = Node("mb7").InnerText
            KryptonButton6.Text = Node("mb8").InnerText
            CPU_Button.Text = Node("cputw").InnerText
            HDD_Button.Text = Node("hddtw").InnerText
            Memory_Button.Text = Node("memtw").InnerText
            KryptonHeader2.Text = Node("csco").InnerText
            KryptonCheckBox2.Text = Node("cpu1a").InnerText
            KryptonCheckBox33.Text = Node("cpu1b").InnerText
            KryptonCheckBox1.Text = Node("cpu1c").InnerText
            KryptonHeader1.Text = Node("ppc").InnerText
            KryptonRadioButton1.Text = Node("cpu2a").InnerText
            KryptonRadioButton2.Text = Node("cpu2b").InnerText
            KryptonRadioButton3.Text = Node("cpu2c").InnerText
            KryptonRadioButton4.Text = Node("cpu2d").InnerText
            KryptonHeader3.Text = Node("nfso").InnerText
            KryptonCheckBox3.Text = Node("hdd1").InnerText
            KryptonCheckBox4.Text = Node("hdd2").InnerText
            KryptonCheckBox5.Text = Node("hdd3").InnerText
            KryptonCheckBox6.Text = Node("hdd4").InnerText
            KryptonCheckBox7.Text = Node("hdd5").InnerText
            KryptonCheckBox8.Text = Node("hdd6").InnerText
            KryptonCheckBox9.Text = Node("hdd7").InnerText
            KryptonLabel2.Text = Node("hdd8").InnerText
            ' Items go in as mft1 to mft4, so index 0 is the text of mft1, index 1 is mft2, and so
            ' on. Any code that reads SelectedIndex depends on this order.
            KryptonComboBox1.Items.Add(Node("mft1").InnerText)
            KryptonComboBox1.Items.Add(Node("mft2").InnerText)
            KryptonComboBox1.Items.Add(Node("mft3").InnerText)
            KryptonComboBox1.Items.Add(Node("mft4").InnerText)
            KryptonHeader4.Text = Node("mwco").InnerText
            KryptonCheckBox15.Text = Node("mem1a").InnerText
            KryptonCheckBox16.Text = Node("mem1b").InnerText
            KryptonCheckBox14.Text = Node("mem1c").InnerText
            KryptonCheckBox10.Text = Node("mem1d").InnerText
            KryptonHeader5.Text = Node("omua").InnerText
            KryptonRadioButton5.Text = Node("apps").InnerText
            KryptonRadioButton6.Text = Node("sysc").InnerText
            KryptonHeader6.Text = Node("pref").InnerText
            KryptonCheckBox11.Text = Node("pft").InnerText
            KryptonCheckBox12.Text = Node("spft").InnerText
            KryptonComboBox2.Items.Add(Node("spft1").InnerText)
            KryptonComboBox2.Items.Add(Node("spft2").InnerText)
            KryptonComboBox2.Items.Add(Node("spft3").InnerText)
            ' KryptonComboBox3 gets the same three spft strings as KryptonComboBox2, so both lists
            ' have matching indexes.
            KryptonComboBox3.Items.Add(Node("spft1").InnerText)
            KryptonComboBox3.Items.Add(Node("spft2").InnerText)
            KryptonComboBox3.Items.Add(Node("spft3").InnerText)

            Core_Button.Text = Node("coretw").InnerText
            ' Section headers reuse the button text with a colon added, so one XML entry serves
            ' both. For example, a "coretw" value of X gives the header "X:".
            KryptonHeader7.Text = Node("coretw").InnerText & ":"
            KryptonCheckBox21.Text = Node("core1").InnerText
            KryptonCheckBox22.Text = Node("core2").InnerText
            KryptonCheckBox17.Text = Node("core3").InnerText
            KryptonCheckBox13.Text = Node("core4").InnerText
            KryptonCheckBox36.Text = Node("core5").InnerText
            KryptonCheckBox35.Text = Node("core6").InnerText
            KryptonCheckBox34.Text = Node("core7").InnerText
            KryptonCheckBox65.Text = Node("core8").InnerText

            StartUp_Button.Text = Node("startw").InnerText
            ' Here the header also gets the fixed word "Windows " in front, which is not
            ' translated. A "startw" value of X gives "Windows X:".
            KryptonHeader8.Text = "Windows " & Node("startw").InnerText & ":"
            KryptonCheckBox30.Text = Node("str1").InnerText
            KryptonCheckBox31.Text = Node("str2").InnerText
            KryptonCheckBox29.Text = Node("str3").InnerText
            KryptonCheckBox28.Text = Node("str4").InnerText
            KryptonCheckBox19.Text = Node("str5").InnerText
            KryptonCheckBox18.Text = Node("str6").InnerText
            KryptonLabel12.Text = Node("str7").InnerText
            KryptonLabel13.Text = Node("sec").InnerText
            ' The same "sec" text goes both to a label and into common_strs(1), so code that reads
            ' the array sees the same word as the label.
            common_strs(1) = Node("sec").InnerText
            Shutdown_Button.Text = Node("shutw").InnerText
            KryptonHeader12.Text = "Windows " & Node("shutw").InnerText & ":"
            KryptonLabel11.Text = Node("sht1").InnerText
            KryptonCheckBox27.Text = Node("sht2").InnerText
            KryptonCheckBox26.Text = Node("sht3").InnerText
            KryptonLabel5.Text = Node("sht4").InnerText
            KryptonLabel6.Text = Node("sht5").InnerText
            KryptonLabel7.Text = Node("sht6").InnerText
            ' The seven poff entries fill KryptonComboBox4 in order, so index 0 is poff1 and index
            ' 6 is poff7.
            KryptonComboBox4.Items.Add(Node("poff1").InnerText)
            KryptonComboBox4.Items.Add(Node("poff2").InnerText)
            KryptonComboBox4.Items.Add(Node("poff3").InnerText)
            KryptonComboBox4.Items.Add(Node("poff4").InnerText)
            KryptonComboBox4.Items.Add(Node("poff5").InnerText)
            KryptonComboBox4.Items.Add(Node("poff6").InnerText)
            KryptonComboBox4.Items.Add(Node("poff7").InnerText)

            Network_Button.Text = Node("netw").InnerText
            KryptonHeader10.Text = Node("netw").InnerText & ":"
            KryptonCheckBox24.Text = Node("net1").InnerText
            KryptonCheckBox44.Text = Node("net2").InnerText
            KryptonCheckBox42.Text = Node("net3").InnerText
            KryptonCheckBox40.Text = Node("net4").InnerText
            kryptonCheckBox51.Text = Node("net5").InnerText
            KryptonCheckBox38.Text = Node("net6").InnerText
            KryptonCheckBox32.Text = Node("net7").InnerText
            kryptonCheckBox58.Text = Node("net8").InnerText
            KryptonCheckBox39.Text = Node("net9").InnerText
            KryptonCheckBox25.Text = Node("net10").InnerText

            InternetExplorer_Button.Text = Node("ietw").InnerText
            KryptonHeader9.Text = Node("ie1").InnerText
            kryptonCheckBox49.Text = Node("ie2").InnerText
            kryptonCheckBox50.Text = Node("ie3").InnerText
            kryptonCheckBox59.Text = Node("ie4").InnerText
            kryptonCheckBox52.Text = Node("ie5").InnerText
            KryptonCheckBox45.Text = Node("ie6").InnerText
            kryptonCheckBox56.Text = Node("ie7").InnerText
            kryptonCheckBox55.Text = Node("ie8").InnerText
            KryptonLabel16.Text = Node("ie9").InnerText

            Firefox_Button.Text = Node("moztw").InnerText
            KryptonHeader13.Text = Node("ff1").InnerText
            KryptonLabel4.Text = Node("ff2").InnerText
            ' mfox is filled from index 1 to 11, and index 0 is never written here.
            ' Load_Firefox_Tweaks, called after the loop, reads these strings.
            mfox(1) = Node("ff3").InnerText
            mfox(2) = Node("ff3a").InnerText
            mfox(3) = Node("ff3b").InnerText
            mfox(4) = Node("ff4").InnerText
            mfox(5) = Node("ff4a").InnerText
            mfox(6) = Node("ff4b").InnerText
            mfox(7) = Node("ff5a").InnerText
            mfox(8) = Node("ff5b").InnerText
            ' KryptonLabel18 takes "ff6" directly, between the mfox entries, so ff6 is the only
            ' string in this block that goes to a control rather than into mfox.
            KryptonLabel18.Text = Node("ff6").InnerText
            mfox(9) = Node("ffcls").InnerText
            mfox(10) = Node("ffok").InnerText
            mfox(11) = Node("ffer").InnerText

            Taskbar_Button.Text = Node("tskbtw").InnerText
            KryptonHeader11.Text = Node("tskbtw").InnerText & ":"
            KryptonCheckBox43.Text = Node("tsk1").InnerText
            KryptonRadioButton7.Text = Node("tsk2").InnerText
            KryptonRadioButton8.Text = Node("tsk3").InnerText
            KryptonCheckBox41.Text = Node("tsk4").InnerText
            KryptonCheckBox20.Text = Node("tsk5").InnerText
            KryptonLabel15.Text = Node("tsk6").InnerText
            KryptonLabel14.Text = Node("tsk7").InnerText
            KryptonLabel23.Text = Node("tsk8").InnerText
            ' One "tskcom" string is shown on two labels, so changing that entry changes both.
            KryptonLabel21.Text = Node("tskcom").InnerText
            KryptonLabel24.Text = Node("tskcom").InnerText

            Aero_Button.Text = Node("aerotw").InnerText
            KryptonHeader14.Text = Node("aerotw").InnerText & ":"
            KryptonCheckBox23.Text = Node("aero1").InnerText
            KryptonCheckBox37.Text = Node("aero2").InnerText
            KryptonCheckBox53.Text = Node("aero3").InnerText
            KryptonCheckBox46.Text = Node("aero4").InnerText
            KryptonCheckBox47.Text = Node("aero5").InnerText
            KryptonCheckBox48.Text = Node("aero6").InnerText
            KryptonCheckBox57.Text = Node("aero7").InnerText
            KryptonLabel20.Text = Node("aero8").InnerText
            KryptonLabel22.Text = Node("aero9").InnerText

            Context_Button.Text = Node("contw").InnerText
            KryptonHeader15.Text = Node("contw").InnerText & ":"
            KryptonCheckBox54.Text = Node("con1").InnerText
            KryptonCheckBox61.Text = Node("con2").InnerText
            KryptonCheckBox66.Text = Node("con3").InnerText
            KryptonCheckBox62.Text = Node("con4").InnerText
            KryptonCheckBox63.Text = Node("con5").InnerText
            KryptonCheckBox64.Text = Node("con6").InnerText
            KryptonCheckBox60.Text = Node("con7").InnerText
            ' con_strs is filled from index 1 to 5, but positions 4 and 5 take conhlp6 and
            ' conhlp7. The array index does not match the number in the XML key, and conhlp4 and
            ' conhlp5 are not read.
            con_strs(1) = Node("conhlp1").InnerText
            con_strs(2) = Node("conhlp2").InnerText
            con_strs(3) = Node("conhlp3").InnerText
            con_strs(4) = Node("conhlp6").InnerText
            con_strs(5) = Node("conhlp7").InnerText

            SecNet_Button.Text = Node("nsectw").InnerText
            KryptonHeader16.Text = Node("nsectw").InnerText & ":"
            KryptonCheckBox67.Text = Node("ns1").InnerText
            KryptonCheckBox71.Text = Node("ns2").InnerText
            KryptonCheckBox73.Text = Node("ns3").InnerText
            KryptonCheckBox68.Text = Node("ns4").InnerText
            KryptonCheckBox69.Text = Node("ns5").InnerText
            KryptonCheckBox70.Text = Node("ns6").InnerText
            KryptonCheckBox72.Text = Node("ns7").InnerText

            WinSec_Button.Text = Node("wsectw").InnerText
            KryptonHeader17.Text = Node("wsectw").InnerText & ":"
            KryptonCheckBox75.Text = Node("ws1").InnerText
            KryptonCheckBox79.Text = Node("ws2").InnerText
            KryptonCheckBox81.Text = Node("ws3").InnerText
            KryptonCheckBox76.Text = Node("ws4").InnerText
            KryptonCheckBox77.Text = Node("ws5").InnerText
            KryptonCheckBox78.Text = Node("ws6").InnerText
            KryptonCheckBox80.Text = Node("ws7").InnerText
            KryptonCheckBox82.Text = Node("ws8").InnerText
            KryptonCheckBox83.Text = Node("ws9").InnerText
            ' The UAC button text is set here inside the Windows security block, although it has
            ' its own key, "uac".
            UAC_Button.Text = Node("uac").InnerText

            Mz_Utilities_Button.Text = Node("mzut").InnerText
            KryptonLinkLabel2.Text = Node("mz1").InnerText
            KryptonLinkLabel3.Text = Node("mz2").InnerText
            KryptonLinkLabel4.Text = Node("mz3").InnerText
            KryptonLinkLabel5.Text = Node("mz4").InnerText
            KryptonLinkLabel6.Text = Node("mz5").InnerText
            KryptonLinkLabel8.Text = Node("mz6").InnerText
            KryptonLinkLabel9.Text = Node("mz7").InnerText
            KryptonLinkLabel10.Text = Node("mz8").InnerText
            KryptonLinkLabel11.Text = Node("mz9").InnerText
            Win_Utilities_Button.Text = Node("wint").InnerText
            KryptonButton8.Text = Node("ucp").InnerText
            ' Menu items and the exit button are translated last. A missing element earlier in the
            ' node would leave these in their old language.
            LanToolStripMenuItem.Text = Node("lang").InnerText
            ThemeToolStripMenuItem.Text = Node("thm").InnerText
            CheckForUpdatesToolStripMenuItem.Text = Node("upd").InnerText
            AboutToolStripMenuItem.Text = Node("about").InnerText
            KryptonButton3.Text = Node("exit").InnerText
        Next
        ' The Firefox status is shown in the words that mfox now holds.
        Load_Firefox_Tweaks()
    End Sub
    ''' <summary>
    ''' The translated exit button only closes the form. The FormClosing logic of Main, if any,
    ''' still runs.
    ''' </summary>
    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        Me.Close() ' Exit button
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        ' Help.chm is looked up next to the executable, and the shell's file association decides
        ' which viewer opens it. Nothing here checks that the file exists.
        Process.Start(Application.StartupPath + "\Help.chm") ' Show Help CHM
    End Sub
    ''' <summary>
    ''' The handler has no parameters, which Visual Basic allows for an event through relaxed
    ''' delegate conversion. The tweak groups run one after another in this fixed order, each in
    ''' full before the next, and there is no check between them.
    ''' </summary>
    Private Sub KryptonButton2_APPLY_TWEAKS() Handles KryptonButton2.Click
        Apply_CPU_Tweaks()
        Apply_HDD_Tweaks()
        Apply_Memory_Tweaks()
        Apply_Core_Tweaks()
        Apply_StartUp_Tweaks()
        Apply_Shutdown_Tweaks()
        Apply_Network_Tweaks()
        Apply_IE_Tweaks()
        Apply_Taskbar_Tweaks()
        Apply_Aero_Tweaks()
        Apply_Context_Tweaks()
        Apply_NET_Security_Tweaks()
        Apply_System_Security_Tweaks()
        ' The confirmation text is common_strs(2), so Load_Translation must have filled it first,
        ' or the message box shows whatever that slot held before. OK means restart now. Cancel
        ' leaves the tweaks applied but does not restart.
        If KryptonMessageBox.Show(common_strs(2), "Gartalin 7 Optimizer", MessageBoxButtons.OKCancel, MessageBoxIcon.Question) = Windows.Forms.DialogResult.OK Then
            ' shutdown.exe with -r -t 0 asks Windows to restart straight away. AppWinStyle.Hide
            ' keeps its console hidden. Because Wait is False, Shell returns at once and the
            ' timeout value of -1 has no effect, so the form closes while the restart begins.
            Shell(Environment.SystemDirectory + "\shutdown.exe -r -t 0", AppWinStyle.Hide, False, -1)
            Me.Close()
        End If
    End Sub

End Class
