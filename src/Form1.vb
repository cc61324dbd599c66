Imports System.Net
Imports System.Text
Imports System.Threading
Imports System.ComponentModel
Imports System.Media
Imports System.Security.Cryptography
Imports System.Management
Imports Punyeta
Imports Microsoft.Win32
Imports Ikarus.Win32.[API]
Imports System.Xml.XPath
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PanelStart As System.Windows.Forms.Panel
    Friend WithEvents butTwit As System.Windows.Forms.Button
    Friend WithEvents panelPrgBar As System.Windows.Forms.Panel
    Friend WithEvents butHome As System.Windows.Forms.Button
    Friend WithEvents ButChat As System.Windows.Forms.Button
    Friend WithEvents ButnoWifi As System.Windows.Forms.Button
    Friend WithEvents ButAbout As System.Windows.Forms.Button
    Friend WithEvents butCred As System.Windows.Forms.Button
    Friend WithEvents iPhoneStat As System.Windows.Forms.Label
    Friend WithEvents lblTime As System.Windows.Forms.Label
    Friend WithEvents lblCon As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting ProgressBar.Value outside Minimum..Maximum throws ArgumentOutOfRangeException. The
    ''' same rule holds for ProgressBar1 and PBiHard.
    ''' </summary>
    Friend WithEvents progStart As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' This and the other System.Windows.Forms.Timer fields raise Tick on the UI thread, so Tick
    ''' handlers may update controls directly. A slow handler blocks the form and delays the next
    ''' tick rather than overlapping it.
    ''' </summary>
    Friend WithEvents Timerkick As System.Windows.Forms.Timer
    Friend WithEvents PanelAbout As System.Windows.Forms.Panel
    Friend WithEvents ButExit As System.Windows.Forms.Button
    Friend WithEvents SmoothProgressBar1 As iPhoneTalvaria.SmoothProgressBar
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBoxCred As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBoxAbout As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Clicking a LinkLabel only raises LinkClicked; nothing opens unless a handler does so. The
    ''' same holds for LinkLabel2 and LinkLabeliPsw.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PanelChicken As System.Windows.Forms.Panel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelRed As System.Windows.Forms.Label
    Friend WithEvents ButProceed As System.Windows.Forms.Button
    Friend WithEvents lblChick As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Txtredlink As System.Windows.Forms.TextBox
    Friend WithEvents PanelUpdate As System.Windows.Forms.Panel
    Friend WithEvents PanelChecker As System.Windows.Forms.Panel
    Friend WithEvents GroupCheck As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBoxResult As System.Windows.Forms.TextBox
    Friend WithEvents LabelDiskCap As System.Windows.Forms.Label
    Friend WithEvents PanelHosts As System.Windows.Forms.Panel
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LabelHosts As System.Windows.Forms.Label
    Friend WithEvents ButtonHostsRestore As System.Windows.Forms.Button
    Friend WithEvents ButtonHostsDel As System.Windows.Forms.Button
    Friend WithEvents ButtonHostsEdit As System.Windows.Forms.Button
    Friend WithEvents ButtonHostsApple As System.Windows.Forms.Button
    Friend WithEvents ButtonHostsCydia As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PanelRecovery As System.Windows.Forms.Panel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents ButtonRecovery As System.Windows.Forms.Button
    Friend WithEvents LabelRecovery As System.Windows.Forms.Label
    Friend WithEvents ButtonReco As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBoxCheckVersion As System.Windows.Forms.TextBox
    Friend WithEvents TextBoxCheckDevice As System.Windows.Forms.TextBox
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents LabelICCID As System.Windows.Forms.Label
    Friend WithEvents LabelI As System.Windows.Forms.Label
    Friend WithEvents LabelModem As System.Windows.Forms.Label
    Friend WithEvents LabelImei As System.Windows.Forms.Label
    Friend WithEvents ButUltraSn0w As System.Windows.Forms.Button
    Friend WithEvents butActivator As System.Windows.Forms.Button
    Friend WithEvents ButSbs As System.Windows.Forms.Button
    Friend WithEvents ButInstallous4 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ButAppsync50 As System.Windows.Forms.Button
    Friend WithEvents butAppsync31 As System.Windows.Forms.Button
    Friend WithEvents butAppsync43 As System.Windows.Forms.Button
    Friend WithEvents butAppsync42 As System.Windows.Forms.Button
    Friend WithEvents butAppsync41 As System.Windows.Forms.Button
    Friend WithEvents butAppsync40 As System.Windows.Forms.Button
    Friend WithEvents butAppsync32 As System.Windows.Forms.Button
    Friend WithEvents ButInstallous5 As System.Windows.Forms.Button
    Friend WithEvents PaneliHardware As System.Windows.Forms.Panel
    Friend WithEvents TabControl2 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents LBhardWare As System.Windows.Forms.ListBox
    Friend WithEvents txtfndHard As System.Windows.Forms.TextBox
    Friend WithEvents btFindHard As System.Windows.Forms.Button
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents LBdl As System.Windows.Forms.ListBox
    Friend WithEvents BtChkUpdate As System.Windows.Forms.Button
    Friend WithEvents TxtLoadiHard As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents PBiHard As System.Windows.Forms.ProgressBar

    ''' <summary>
    ''' The Boolean and Integer fields in this group start as False and 0 until assigned.
    ''' </summary>
    Dim IsDragging As Boolean
    ''' <summary>
    ''' Point is a structure, so StartPoint is never Nothing; it starts at (0, 0).
    ''' </summary>
    Dim StartPoint As Point
    Dim IsFormBeingDragged As Boolean
    Dim MouseDownX As Integer
    Dim MouseDownY As Integer
    ''' <summary>
    ''' Typed as UTF8Encoding despite the field name, so characters outside ASCII become multi-byte
    ''' sequences; for example "é" encodes to 2 bytes, not 1. The field is Nothing until assigned.
    ''' </summary>
    Dim Ascii_coder As System.Text.UTF8Encoding

    ''' <summary>
    ''' These byte arrays are Nothing until assigned, so reading Length or indexing them before then
    ''' throws NullReferenceException.
    ''' </summary>
    Dim Find513 As Byte()
    Dim Replace513 As Byte()
    Dim Find2 As Byte()
    Dim Replace2 As Byte()
    Dim newLines As String
    ''' <summary>
    ''' One WebClient instance handles only one request at a time; starting a second operation while
    ''' one is still in progress throws NotSupportedException. The field is Nothing until assigned.
    ''' </summary>
    Dim wc As WebClient
    ''' <summary>
    ''' This is the only Public field here; every field declared with Dim in this class is Private.
    ''' It starts as False.
    ''' </summary>
    Public IsConnected As Boolean
    Dim sVers As String
    Dim sName As String
    Dim bNowConnected As Boolean
    ''' <summary>
    ''' Nothing until assigned; any member access before then throws NullReferenceException.
    ''' </summary>
    Dim iDevice As iPhone
    Dim bConnectionChanged As Boolean
    Dim sDeb As String
    Dim regTemp As String
    ''' <summary>
    ''' A RegistryKey holds an open OS handle until Close or Dispose is called. Calling SetValue on
    ''' a key opened without write access throws.
    ''' </summary>
    Dim regKey As Microsoft.Win32.RegistryKey
    Dim LocalApp As String
    Dim LocalAppMain As String
    Dim ResultInfo As String
    ''' <summary>
    ''' lstFilesSortOrder and lstFilesGroupOrder start at SortOrder.None, value 0, and
    ''' lstFilesSortCol starts at 0 until assigned.
    ''' </summary>
    Dim lstFilesSortOrder As SortOrder
    Dim lstFilesGroupOrder As SortOrder
    Dim lstFilesSortCol As Integer
    Dim Vers As String = "iPhoneTalvaria 4N"

    ''' <summary>
    ''' These flags start as False and myTime starts at 0; the String fields below start as Nothing,
    ''' not as an empty string.
    ''' </summary>
    Dim autoModelClick As Boolean
    Dim autoVersionClick As Boolean
    Dim autoDetect As Boolean
    Dim jbDevice As String
    Dim jbModel As String
    Dim jbVersion As String
    Dim myTime As Integer
    Dim multiTrigger As String
    Dim fndNext As Boolean
End Class
