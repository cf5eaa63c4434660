Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents cbxDevInfA12 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfB07 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfA07 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfB02 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfA02 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfB11 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfA11 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfB06 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfA06 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfB16 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxDevInfA16 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAboutDevInfA08 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAboutDevInfA07 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAboutDevInfA05 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAboutDevInfA04 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAboutDevInfA03 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAboutDevInfA06 As System.Windows.Forms.CheckBox
    Friend WithEvents cbxAboutDevInfA01 As System.Windows.Forms.CheckBox
    Friend WithEvents gbxProductFeatures As System.Windows.Forms.GroupBox
    Friend WithEvents cbxAdvancedMode As System.Windows.Forms.CheckBox
    Friend WithEvents cbxEnableRF As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Const values are copied into every place that uses them when the project is built, so a
    ''' changed value takes effect only after a rebuild.
    ''' </summary>
    Private Const strPassAdvancedAccess As String = "1112"
    Private Const strBootloaderPathName As String = "Bootloader.exe"
    ''' <summary>
    ''' A Const without an access keyword is Private inside a class. The vbCrLf joins put each item
    ''' of the checklist on its own line when the text is displayed.
    ''' </summary>
    Const strTransactionFailedMessage As String = "The execution of your last Operation Failed" & vbCrLf & "Please check the folowing:" & vbCrLf & "The target device is switched ON" & vbCrLf & "The target device is connected to this computer via a USB cable." & vbCrLf & "This application was launched after the target device has boot-up" & vbCrLf & "The selected ComPort is the correct one."

    ''' <summary>
    ''' Fields declared with Dim at class level are Private. Every Boolean here is False when the
    ''' form object is created, and every Integer and Long is zero, before any code assigns them.
    ''' </summary>
    Dim booTabAboutOpen As Boolean
    Dim booTabBasicOpen As Boolean
    Dim booTabConfigOpen As Boolean
    Dim booTabProgOPEN As Boolean
    Dim booGlobalError As Boolean
    ''' <summary>
    ''' Integer stops at 2,147,483,647. Under VB's default integer overflow checking, one more
    ''' increment throws OverflowException instead of wrapping to a negative count.
    ''' </summary>
    Dim intGlobalErrorCounter As Integer
    Dim intMonitorCounter As Integer
    ''' <summary>
    ''' Strings declared here start as Nothing. VB's = and &lt;&gt; treat Nothing as equal to "",
    ''' but member calls such as .Length or .Trim on an unassigned one throw NullReferenceException.
    ''' </summary>
    Dim MonitorType As String
    Dim strModelType As String
    Dim strModelDescription As String
    Dim strFormTitle As String
    Dim strVendorURL As String
    ''' <summary>
    ''' Color is a structure, so these fields hold Color.Empty until assigned, not any visible
    ''' color.
    ''' </summary>
    Dim colButtonBackColor As Color
    Dim colButtonTextColor As Color
    Dim colAboutBackColor As Color
    Dim strCompanyLogo As String
    Dim LogTimerUser As String
    ''' <summary>
    ''' Declared As Object, so every member call through this field is late-bound. The member is
    ''' looked up only when the line runs, so a misspelled or absent member fails at run time rather
    ''' than at build time, and such calls compile only while Option Strict is Off.
    ''' </summary>
    Dim DVMOD As Object
    ''' <summary>
    ''' Long allows counts up to 9,223,372,036,854,775,807, far beyond the Integer counters above
    ''' it.
    ''' </summary>
    Dim lonMonitorCommError As Long
    Dim booDontGoToGetLanguages As Boolean

    ''' <summary>
    ''' These message texts are Nothing until assigned. Joining them with &amp; gives "" for an
    ''' unassigned one, so a missing message shows as empty text rather than throwing.
    ''' </summary>
    Dim strTargetBoardName As String

End Class
