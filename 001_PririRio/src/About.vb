Imports System.Xml

''' <summary>
''' Informationen über das Programm
''' </summary>
Public Class About

    Private xmlDoc As New XmlDocument
    ''' <summary>
    ''' Beim Laden der Form
    ''' </summary>
    Private Sub Loading() Handles Me.Load
        '###########################################
        'laden/ aufrufen der Übersetzung
        Call translation(Main.Language)
    End Sub

    ''' <summary>
    ''' Button "Schliessen"
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        '###########################################
        'Form schliessen
        Me.Close()
    End Sub

    ''' <summary>
    ''' Öffnet die Website
    ''' </summary>
    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        '###########################################
        'Link einstellen (Website) und Browser öffnen
        System.Diagnostics.Process.Start("http://www.optimizer-home.example")
    End Sub

    ''' <summary>
    ''' Link für Donateseite
    ''' </summary>
    Private Sub KryptonLinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel2.LinkClicked
        '###########################################
        'Link einstellen (Donate) und Browser öffnen
        System.Diagnostics.Process.Start("http://www.optimizer-home.example/Donate.html")
    End Sub

    ''' <summary>
    ''' übersetzt das Forumar
    ''' </summary>
    Private Sub translation(ByVal language)
        ' versuche die XML Sprachdatei zu laden.
        Try
            '###########################################
            ' XML Dokument aufbauen mit Pfad
            Dim xmlFile As String = Application.StartupPath & "\Languages\" & language & ".xml"

            'lade die Datei
            xmlDoc.XmlResolver = Nothing
            ' A missing file or any error below lands in the empty Catch, so the labels keep
            ' the English designer texts. The resolver is cleared so external resources named
            ' in the file are not fetched.
            xmlDoc.Load(xmlFile)

            '###########################################
            'lade die richtigen Elemente aus der XML Datei
            For Each xmlNode As XmlNode In xmlDoc.SelectNodes("MzUltimateTools/AboutDialogs")
                KryptonLabel1.Values.ExtraText = xmlNode("version").InnerText & Application.ProductVersion.Remove(3)
                ' Only the prefix comes from the file; the name after it is fixed.
                KryptonLabel2.Text = xmlNode("create").InnerText & " Jonas Brenner"
                ' No separator is added, so the "trans" text must carry its own trailing
                ' space.
                KryptonLabel3.Text = xmlNode("trans").InnerText & xmlNode("name").InnerText
                KryptonLinkLabel2.Text = xmlNode("donate").InnerText
                KryptonLinkLabel2.Values.ExtraText = xmlNode("better").InnerText
                KryptonButton1.Text = xmlNode("close").InnerText
            Next
        Catch
        End Try
    End Sub
End Class
