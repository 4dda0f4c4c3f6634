' Holds the Main Krypton form's shared state (an XML document, string arrays, Boolean flag arrays
' grouped by area and the system directory path) and its construction and disposal. The
' constructor builds the designer controls through InitializeComponent, and Dispose tears them
' down.
Imports System.Io
Imports System.Xml
Imports System.Collections.Generic
Imports System.Resources
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Partial Public Class Main
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm
    Dim xmlDoc As New XmlDocument
    ''' <summary>
    ''' VB array bounds are upper indices, so con_strs(10) holds 11 elements (0 to 10). String slots
    ''' start as Nothing and Boolean slots start as False.
    ''' </summary>
    Dim con_strs(10) As String
    Dim mfox(15) As String
    Dim common_strs(10) As String
#Region "Booleans"
    Dim CPU_LOAD_VALS(10) As Boolean
    Dim HDD_LOAD_VALS(10) As Boolean
    Dim MEMORY_LOAD_VALS(10) As Boolean
    Dim prefetch_vals(2) As Boolean
    Dim CORE_LOAD_VALS(10) As Boolean
    Dim STARTUP_LOAD_VALS(10) As Boolean
    Dim SHUTDOWN_LOAD_VALS(10) As Boolean
    Dim shut_trackbars(3) As Boolean
    Dim NETWORK_LOAD_VALS(10) As Boolean
    Dim net_txtbxs(2) As Boolean
    Dim IE_LOAD_VALS(10) As Boolean
    Dim TASKBAR_LOAD_VALS(5) As Boolean
    Dim updown_taskbar_values(5) As Boolean
    Dim radio_taskbar_changed(2) As Boolean
    Dim AERO_LOAD_VALS(10) As Boolean
    Dim CONTEXT_LOAD_VALS(10) As Boolean
    Dim NET_SECURITY_LOAD_VALS(10) As Boolean
    Dim SYS_SECURITY_LOAD_VALS(10) As Boolean
    Dim Windows_Dir As String = System.Environment.SystemDirectory
#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is freed only on explicit disposal, not during
            ' finalization.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Sitting in Finally, base form disposal still runs if disposing the components
            ' throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer

End Class
