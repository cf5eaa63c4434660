Imports ModConfig.ModuleCOM
Imports ModConfig.AuxModule

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    Public WithEvents Label42 As Label
    Public WithEvents cmbDevInfV07 As ComboBox
    Public WithEvents Label43 As Label
    Public WithEvents cmbDevInfV02 As ComboBox
    Public WithEvents Label40 As Label
    Public WithEvents cmbDevInfV11 As ComboBox
    Public WithEvents Label39 As Label
    Public WithEvents cmbDevInfV06 As ComboBox
    Public WithEvents Label12 As Label
    Public WithEvents cmbDevInfDevice2Set As ComboBox
    Public WithEvents Label54 As Label
    Public WithEvents cmbDevInfV16 As ComboBox
    Public WithEvents cmdComposeDeviceInfoString As Button
    Public WithEvents txtDevInfModel As TextBox
    Public WithEvents Label57 As Label
    Public WithEvents Label56 As Label
    Public WithEvents Label55 As Label
    Public WithEvents txtDevInfDescription As TextBox
    Public WithEvents Label58 As Label
    Public WithEvents cmdDeComposeDeviceInfoString As Button
    Public WithEvents txtDevInfSections As TextBox
    Public WithEvents Label59 As Label
    Public WithEvents txtDevInfVendor As TextBox
    Public WithEvents txtDevInfVendorID As TextBox
    Public WithEvents Label67 As Label
    Public WithEvents Label68 As Label
    Public WithEvents Label61 As Label
    Public WithEvents Label63 As Label
    Public WithEvents Label64 As Label
    Public WithEvents Label65 As Label
    Public WithEvents Label66 As Label
    Public WithEvents lblAboutVendorURL As Label
    Public WithEvents lblAboutDescription As Label
    Public WithEvents lblAboutModel As Label
    Public WithEvents Label60 As Label
    Public WithEvents lblNITVersion As Label
    Public WithEvents txtNITVersion As TextBox
    Public WithEvents Label62 As Label
    Public WithEvents cmbSelectSection As ComboBox
    Public WithEvents txtUserDevInfSections As TextBox
    Public WithEvents Label69 As Label
    Public WithEvents lblHiddenGUIVersion As Label
    Public WithEvents cmbHDMOD1_Upload_Table As ComboBox
    Public WithEvents cmdCompleteDevice As Button

    '-----------------FORM CREATION------------------------------------------------------
    Private Sub App_Load(eventSender As System.Object, eventArgs As System.EventArgs) Handles MyBase.Load

        Dim logoControlIndex As Integer

        booTabAboutOpen = True
        booTabBasicOpen = True
        booTabConfigOpen = True
        booTabProgOPEN = True

        'that's only a reminder to read data from a data source (for example application setting)
        'whenever you need further data, you'll find, which readout writes to which data field

        'read GUI data from file = setting.ini
        If ReadGUIData() = False Then
            'no data file need to be defined in this case since it is created and filled with defaultsettings in case there isn't any data file

        End If

        'visibility of advanced mode checkbox (=choose to show additional information and tabsheets)
        cbxAdvancedMode.Visible = booQUIisAuthorisedforAdvancedMode

        'show in the second tab welcome page with a short introduction
        lblHDMOD1_LeftLabel.Text = "Welcome!" & vbNewLine & vbNewLine & "Please connect to the target device."

        'make text field visible, rotate and hide the logos
        lblHDMOD1_LeftLabel.Visible = True

        Try
            ' Loops until the first missing picboxLogoN. Controls(key) searches only the form's
            ' direct children and returns Nothing for an unknown name, so the next access throws
            ' and ends the loop. Logos must be numbered from 1 without gaps, or later ones are
            ' skipped.
            For logoControlIndex = 1 To 100
                Dim control As PictureBox
                control = Controls("picboxLogo" & CStr(logoControlIndex))
                ' The image is rotated in place, so every run of this handler turns the logos
                ' another 270 degrees. A logo box with no Image also throws here and stops the
                ' loop.
                control.Image.RotateFlip(RotateFlipType.Rotate270FlipNone)
                control.Visible = False
            Next
        Catch ex As Exception
            ' After the exception the index points at the first missing name, so minus one gives
            ' the number of logos handled, e.g. picboxLogo1 to picboxLogo3 gives 3.
            logoControlIndex = logoControlIndex - 1
        End Try

        'set default values in SELECT CHANNEL Test menu
        cmbTestSelectCH.SelectedIndex = 1

        txtNoteBoard.Text = "Please wait while loading device data..."


        'Calls Main and ApplyDVBlock to perform initial communications with firmware
        strActiveBlock = TabCtrl.SelectedTab.Name
        ' strActiveBlock is already taken from the selected tab at this point. SelectedTab is
        ' Nothing when the tab control has no pages, and the line above would then throw.
        Call ApplyDVBlockComSettings()
        Call AuxMain()

        'Initialise Device description fields to null strings
        Call ResetDevInfData()

        ' The handler is attached only after the initial communication, so earlier timer ticks
        ' never reach MonitorTimerEvent.
        AddHandler MonitorTimer.Tick, AddressOf MonitorTimerEvent

    End Sub

    '   ------ Form close - comsync data image
    Private Sub MainForm_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing

        ' FormClosing fires even when another handler cancels the close, so this call can run
        ' while the form stays open.
        Call OpenAndConfigureCommunicationAdapter(False, False)

    End Sub

    Private Sub ResetLogos()
        'First go through all visible controls and clear Logo pictures
        Dim logoControlIndex As Integer

        Try
            ' Same loop as in App_Load, but without rotating. Setting Visible on Nothing throws at
            ' the first missing index and ends the loop.
            For logoControlIndex = 1 To 100
                Dim control As PictureBox
                control = Controls("picboxLogo" & CStr(logoControlIndex))
                control.Visible = False
            Next
        Catch ex As Exception
            logoControlIndex = logoControlIndex - 1
        End Try

    End Sub


End Class
