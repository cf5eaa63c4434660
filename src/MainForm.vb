Imports System.Threading
Imports System.ComponentModel
Imports System.IO.Ports
Imports System.Runtime.CompilerServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Declares part of the main window's state: checkbox and group box controls, fixed strings for
    ''' an access code, a bootloader executable name and a transaction failure message, and private
    ''' fields for tab-open flags, error and monitor counters, model and branding details, colours
    ''' and a late-bound object.
    ''' </summary>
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
    ''' <summary>
    ''' Because these are WithEvents fields, methods can attach to their events with Handles
    ''' clauses, and assigning a new control to a field moves those handlers to it.
    ''' </summary>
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

    Private Const strPassAdvancedAccess As String = "1112"
    Private Const strBootloaderPathName As String = "Bootloader.exe"
    ''' <summary>
    ''' The text is joined with vbCrLf so each item to check appears on its own line when shown;
    ''' with no access modifier, a Const at class level is Private.
    ''' </summary>
    Const strTransactionFailedMessage As String = "The execution of your last Operation Failed" & vbCrLf & "Please check the folowing:" & vbCrLf & "The target device is switched ON" & vbCrLf & "The target device is connected to this computer via a USB cable." & vbCrLf & "This application was launched after the target device has boot-up" & vbCrLf & "The selected ComPort is the correct one."

    ''' <summary>
    ''' Dim at class level declares Private instance fields, so Booleans start as False, counters as
    ''' zero and strings as Nothing until code assigns them.
    ''' </summary>
    Dim booTabAboutOpen As Boolean
    Dim booTabBasicOpen As Boolean
    Dim booTabConfigOpen As Boolean
    Dim booTabProgOPEN As Boolean
    Dim booGlobalError As Boolean
    Dim intGlobalErrorCounter As Integer
    Dim intMonitorCounter As Integer
    Dim MonitorType As String
    Dim strModelType As String
    Dim strModelDescription As String
    Dim strFormTitle As String
    Dim strVendorURL As String
    Dim colButtonBackColor As Color
    Dim colButtonTextColor As Color
    Dim colAboutBackColor As Color
    Dim strCompanyLogo As String
    Dim LogTimerUser As String
    ''' <summary>
    ''' Because it is typed Object, member access on it is not checked at compile time, and a wrong
    ''' member surfaces only when the call runs.
    ''' </summary>
    Dim DVMOD As Object
    Dim lonMonitorCommError As Long
    Dim booDontGoToGetLanguages As Boolean

    Dim strTargetBoardName As String

End Class
