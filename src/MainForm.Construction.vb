' Holds the main form's flags, helper objects and default status texts, builds the designer
' controls in the constructor, and releases the designer component container on disposal.
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Private booBreakSelectSectionLoop As Boolean = False
    Private booQUIisAuthorisedforAdvancedMode As Boolean = False
    Private booDeviceIsTester As Boolean = False
    Private booAdvancedAccess As Boolean = False
    Private MonitorTimer As Timer = New Timer
    Private DVBLOCK As New DVBLOCKClass
    Private HDMOD As New HDMODClass
    Private MyNumber As AnyNumBase = New AnyNumBase
    Private strMSGConnected As String = "Connected"
    Private strMSGNotConnected As String = "Not Connected"
    Private strDone As String = "Done"
    Private strWait As String = "Please wait..."
    Private strFailed As String = "Failed"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose, not during finalization, and only
        ' if it exists.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call sits outside the If, so it runs on both paths.
        MyBase.Dispose(disposing)
    End Sub

End Class
