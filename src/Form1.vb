' Designer-generated half of the partial class Form1, the main window. The constructor builds the
' form through InitializeComponent, and Dispose releases the designer's component container before
' the base form cleans up. The WithEvents fields hold the panels, labels, buttons, check boxes,
' timer and file dialog. The trailing Dim fields hold form-wide state that any part of the partial
' class can read or change.
Imports System.Globalization.DateTimeFormatInfo
Imports System.Data.OleDb
Imports System.Globalization.NumberFormatInfo
Imports System.Runtime
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only on an explicit Dispose call, not on finalization, so managed
        ' components are released only then. The Nothing check covers a form whose container was
        ' never created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs on both paths, so the base form always releases its own resources whether or not
        ' the container existed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses bind event handlers to these fields. Assigning a new control
    ''' to a field moves the handlers onto it automatically.
    ''' </summary>
    Friend WithEvents UtilityPanel As System.Windows.Forms.Panel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents Spare2Label As System.Windows.Forms.Label
    Friend WithEvents Spare1Label As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents ABNLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents CityPostLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents BizPic As System.Windows.Forms.PictureBox
    Friend WithEvents topbutpanel As System.Windows.Forms.Panel
    Friend WithEvents HelpBut As System.Windows.Forms.Button
    Friend WithEvents texitbut As System.Windows.Forms.Button
    Friend WithEvents Tminbut As System.Windows.Forms.Button
    Friend WithEvents ToolbarChange As System.Windows.Forms.CheckBox
    Friend WithEvents ToolbarCheck As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents verLabel As System.Windows.Forms.Label
    Friend WithEvents SendPanel As System.Windows.Forms.Panel
    Friend WithEvents SendLabel As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents computerBox As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents dateLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update controls such
    ''' as dateLabel directly.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents WindowsXPCheck As System.Windows.Forms.CheckBox
    Friend WithEvents BuzCombo As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents addCompanyBut As System.Windows.Forms.Button
    Friend WithEvents pathlabel As System.Windows.Forms.Label
    Friend WithEvents swapBut As System.Windows.Forms.Button
    Friend WithEvents pdaBut As System.Windows.Forms.Button

    ''' <summary>
    ''' Dim at class level makes these fields Private to Form1 and shared across its partial files.
    ''' They start as Nothing for the Strings and 0 for the Integers until assigned.
    ''' </summary>
    Dim currentdirectory As String
    Dim newfile As String
    Dim Xpos As Integer, Ypos As Integer
    Dim FormHide As String
    Dim unlockTag As Integer

End Class
