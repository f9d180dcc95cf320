' Handles the main configuration form's events: showing or hiding option controls as choices
' change, testing printer communication, and loading and saving settings. Settings live in
' MivolixFpMate.xml beside the program. The file holds one settings element, whose attributes are
' named after option controls, plus one printer element per supported printer. MelreRaConfig.xml
' is read only for two flags. At load the MelreRaConfig flags are read first,
' printersSettingsArray is seeded from the form's defaults and then overwritten from the file, and
' printer 1 is shown; saving copies the shown printer back, checks LAN addresses and rewrites the
' whole file through the same optionControls walk used for reading.
Imports MivolixFpMateConfig.CodepageConversion.Codepage437
Imports System.Threading
Imports System.Xml.XPath
Imports MivolixFpMateConfig.IniFiles
Imports MivolixFpMateConfig.FPMateVariables
Imports MivolixFpMateConfig.FPMateVariables.FPMateParams
Imports MivolixFpMateConfig.CommonFunctions

Partial Public Class Form0_Main
    Inherits System.Windows.Forms.Form

#Region "Printers tab"

    ''' <summary>
    ''' The installed check box and the three channel radio buttons all just re-run
    ''' EnableComSetting, each reporting failures under its own error code.
    ''' </summary>
    Private Sub PrinterInstalledCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterInstalledCheckBox.CheckedChanged
        Try
            EnableComSetting()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_Prn_Installed_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A radio button raises CheckedChanged both when it becomes checked and when a sibling takes
    ''' the check from it, so switching channel runs EnableComSetting twice; it recomputes
    ''' everything from the current state, so the second run gives the same result.
    ''' </summary>
    Private Sub PrinterSerialCOMRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterSerialCOMRadioButton.CheckedChanged
        Try
            EnableComSetting()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ComButton_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub PrinterLANRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterLANRadioButton.CheckedChanged
        Try
            EnableComSetting()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_TcpIpButton_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub PrinterUSBRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterUSBRadioButton.CheckedChanged
        Try
            EnableComSetting()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_PrinterUSBRadioButton_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    'EnableComSetting shows the settings of an installed printer and the groups of its channel.
    'While MelreRaConfig sets up the communication, the communication controls stay hidden.
    Private Sub EnableComSetting()
        Dim installed As Boolean = PrinterInstalledCheckBox.Checked
        ' Example: with installed and commSetUpByMelreRaConfig both True, commShown is False, so
        ' only the cash register ID group and the JavaPOS check box show, and noSetUpMessage
        ' explains why.
        Dim commShown As Boolean = installed And Not commSetUpByMelreRaConfig

        PrinterCashRegisterIDGroupBox.Visible = installed
        PrinterJavaPOSModeCheckBox.Visible = installed
        PrinterCommChannelGroupBox.Visible = commShown
        PrinterCommunicationTestButton.Visible = commShown
        ' Each channel's groups follow its own radio button: serial shows port and baud rate, LAN
        ' shows IP address and TCP port, USB its own group; all stay hidden while commShown is
        ' False.
        PrinterSerialPortGroupBox.Visible = commShown And PrinterSerialCOMRadioButton.Checked
        PrinterBaudRateGroupBox.Visible = commShown And PrinterSerialCOMRadioButton.Checked
        PrinterIPAddressGroupBox.Visible = commShown And PrinterLANRadioButton.Checked
        PrinterTCPPortGroupBox.Visible = commShown And PrinterLANRadioButton.Checked
        PrinterUSBGroupBox.Visible = commShown And PrinterUSBRadioButton.Checked

        ' The message is cleared when the tool is not in charge and otherwise rebuilt in the
        ' current language, which is why the language handler also calls this method.
        If Not commSetUpByMelreRaConfig Then
            noSetUpMessage.Text = ""
        ElseIf currentLanguage = languages.ITALIAN Then
            noSetUpMessage.Text = "La comunicazione con la stampante è impostata nel tool MelreRaConfig."
        Else
            noSetUpMessage.Text = "The communication with the printer is set up in the MelreRaConfig tool."
        End If
    End Sub

    'commTest tests the communication with the printer on the chosen channel and reads its serial number
    Private Sub commTest(ByVal printerNumber As Integer, ByVal serialCOM As Boolean, ByVal serialPortNumber As Short, _
                         ByVal baudRate2400 As Boolean, ByVal baudRate4800 As Boolean, ByVal baudRate9600 As Boolean, _
                         ByVal baudRate19200 As Boolean, ByVal baudRate38400 As Boolean, ByVal baudRate57600 As Boolean, _
                         ByVal baudRate115200 As Boolean, ByVal lan As Boolean, ByVal ipAddress As String, ByVal tcpPort As String, _
                         ByVal usb As Boolean, ByVal serialNumber As String)
        Try
            Dim printerSerialNumber As String

            ' The channel is chosen by serialCOM first, then lan, and anything else is treated as
            ' USB, so the usb flag only decides whether the serial number is copied below.
            If serialCOM Then
                AxMivolixFPControl.COMM_Modality = MelreRa.enumEPS_COMM_MODALITY.EPS_SERIAL_COMM
            ElseIf lan Then
                ' An address that fails verifyAndCorrectIPAddressFormat ends the test before the
                ' control's modality or address is changed, and no test result message follows.
                If Not verifyAndCorrectIPAddressFormat(ipAddress, "") Then Exit Sub
                AxMivolixFPControl.COMM_Modality = MelreRa.enumEPS_COMM_MODALITY.EPS_TCP_COMM
                AxMivolixFPControl.RemotePrinterIPAddress = ipAddress
                AxMivolixFPControl.RemotePrinterTCPPortNumber = tcpPort
            Else
                AxMivolixFPControl.COMM_Modality = MelreRa.enumEPS_COMM_MODALITY.EPS_USB_COMM
            End If

            ' An empty string from getSerialNumberFromPrinter counts as no answer from the
            ' printer.
            printerSerialNumber = getSerialNumberFromPrinter()
            If printerSerialNumber <> "" Then
                ' Only a USB test copies the answered serial number into the form's text box.
                If usb Then PrinterSerialNumberTextBox.Text = printerSerialNumber
                If currentLanguage = languages.ITALIAN Then
                    MsgBox("Test di comunicazione riuscito. Numero di serie della stampante: " + printerSerialNumber)
                Else
                    MsgBox("Communication test passed. Printer serial number: " + printerSerialNumber)
                End If
            Else
                If currentLanguage = languages.ITALIAN Then
                    ' Str puts a leading space before a non-negative number, so printerNumber 2
                    ' reads as "printer 2 does not answer" without an added space.
                    MsgBox("Test di comunicazione fallito: la stampante" + Str(printerNumber) + " non risponde.")
                Else
                    MsgBox("Communication test failed: printer" + Str(printerNumber) + " does not answer.")
                End If
                ' The trace log hint appears only when MelreRaTraceLogOn was read as off.
                If MelreRaTraceLogOn = False Then traceLogSuggestionMessage()
            End If
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_commTest_Click, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows, in the current language, the rule that only one printer may be installed while
    ''' MelreRaConfig owns the communication; the check itself is left to the caller.
    ''' </summary>
    Private Sub showOnePrinterAlreadyInstalledMsgBox()
        Try
            If currentLanguage = languages.ITALIAN Then
                MsgBox("Solo una stampante può essere installata quando la comunicazione è impostata nel tool MelreRaConfig.")
            Else
                MsgBox("Only one printer can be installed while the communication is set up in the MelreRaConfig tool.")
            End If
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ShowOnePrinterAlreadyInstalledMsgBox, Err.Number, ex.Message)
        End Try
    End Sub

#End Region

#Region "Option handlers, language and country"

    ''' <summary>
    ''' Both extension radio buttons and the D-Type format radio button re-run showTxtFileOptions,
    ''' which reads all the buttons afresh.
    ''' </summary>
    Private Sub InputFileExtensionTxtRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputFileExtensionTxtRadioButton.CheckedChanged
        Try
            showTxtFileOptions()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ExtensionTxt_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub InputFileExtensionXmlRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputFileExtensionXmlRadioButton.CheckedChanged
        Try
            showTxtFileOptions()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ExtensionXml_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub TxtFileFormatDitronRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtFileFormatDitronRadioButton.CheckedChanged
        Try
            showTxtFileOptions()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ditronFormat_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each option check box from here on shows or hides its dependent labels and inputs through
    ''' showControls, keeping them in step with the check.
    ''' </summary>
    Private Sub FileSyncCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSyncCheckBox.CheckedChanged
        Try
            showControls(FileSyncCheckBox.Checked, lblControlFileExtension, controlFileExtension)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_FileCheckRequired_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub FileIntegrityCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileIntegrityCheckBox.CheckedChanged
        Try
            showControls(FileIntegrityCheckBox.Checked, lblIntegrityCheckMode, HashTypeComboBox)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_CheckEnabled_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub OutputFileCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputFileCheckBox.CheckedChanged
        Try
            ' Hiding the output file options also hides OutputFileAgeingGroupBox as a whole,
            ' whatever OutputFileAgeingCheckBox holds.
            showControls(OutputFileCheckBox.Checked, lblOutputFilePath, OutputFilePath, OutputFilenameTimestampCheckBox, OutputFileAgeingGroupBox)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_OutputFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub OutputFileAgeingCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputFileAgeingCheckBox.CheckedChanged
        Try
            showControls(OutputFileAgeingCheckBox.Checked, lblOutputFileMaxDays, OutputFileMaxDays, lblMaxOldOutputFiles, MaxOldOutputFiles, lblPurgeOutputFiles, purgeOutputFilesComboBox)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_OutputFileAgeingCheckBox_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub InputLogFileManagementCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InputLogFileManagementCheckBox.CheckedChanged
        Try
            showControls(InputLogFileManagementCheckBox.Checked, lblInputLogFileName, InputLogFileName, lblInputLogFileExt, InputLogFileExt, lblInputLogFilePath, InputLogFilePath)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_InputLogFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub OutputLogFileManagementCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OutputLogFileManagementCheckBox.CheckedChanged
        Try
            showControls(OutputLogFileManagementCheckBox.Checked, lblOutputLogFileName, OutputLogFileName, lblOutputLogFileExt, OutputLogFileExt, lblOutputLogFilePath, OutputLogFilePath)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_OutputLogFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ClosureLogFileManagementCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClosureLogFileManagementCheckBox.CheckedChanged
        Try
            showControls(ClosureLogFileManagementCheckBox.Checked, lblClosureLogFileName, ClosureLogFileName, lblClosureLogFileExt, ClosureLogFileExt, lblClosureLogFilePath, ClosureLogFilePath)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ClosureLogFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub MivolixFpMateLogFileManagementCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MivolixFpMateLogFileManagementCheckBox.CheckedChanged
        Try
            showControls(MivolixFpMateLogFileManagementCheckBox.Checked, lblMivolixFpMateLogFileName, MivolixFpMateLogFileName, lblMivolixFpMateLogFileExt, MivolixFpMateLogFileExt, lblMivolixFpMateLogFilePath, MivolixFpMateLogFilePath)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_MivolixFpMateLogFileManagement_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub LogFileAgeingCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LogFileAgeingCheckBox.CheckedChanged
        Try
            showControls(LogFileAgeingCheckBox.Checked, lblLogMaxDays, LogMaxDays, lblMaxOldLogFiles, MaxOldLogFiles)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_LogFileAgeingCheckBox_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub enableMsgBoxCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enableMsgBoxCheckBox.CheckedChanged
        Try
            ' The output log message box option is greyed out, not hidden, while message boxes are
            ' off, and its own checked state is kept.
            enableOutputLogMsgBoxCheckBox.Enabled = enableMsgBoxCheckBox.Checked
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_EnableMsgBox_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub enableLowPaperMsgCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles enableLowPaperMsgCheckBox.CheckedChanged
        Try
            ' The paper low group holds this check box, so it stays shown and its choices follow the check.
            paperLowGroupBox.Visible = True
            showControls(enableLowPaperMsgCheckBox.Checked, paperLowAlwaysRadioButton, paperLowRestrictedRadioButton, lblPaperRollReplaceTime, paperRollReplaceTimeInSeconds)
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_EnaNearToEndPaperMsg_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub LanguageComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LanguageComboBox.SelectedIndexChanged
        Try
            ' Any text other than exactly Italiano selects English, so an empty or unknown entry
            ' falls back to English.
            If LanguageComboBox.Text = "Italiano" Then
                currentLanguage = languages.ITALIAN
            Else
                currentLanguage = languages.ENGLISH
            End If
            LanguageItalianFlag.Visible = (currentLanguage = languages.ITALIAN)
            LanguageUnionJackFlag.Visible = (currentLanguage = languages.ENGLISH)
            ' EnableComSetting is re-run so noSetUpMessage is rewritten in the new language.
            EnableComSetting()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_LanguageComboBox_SelectedIndexChanged, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub countryComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles countryComboBox.SelectedIndexChanged
        Try
            ' Only the text Italy shows the Italian flag; no other country has a flag here.
            countryItalianFlag.Visible = (countryComboBox.Text = "Italy")
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_countryComboBox_SelectedIndexChanged, Err.Number, ex.Message)
        End Try
    End Sub

    'showTxtFileOptions shows the text file format while .Txt is chosen, and its field separator unless the format is D-Type
    Private Sub showTxtFileOptions()
        ' Example: with .Xml chosen both groups are hidden; with .Txt and D-Type only the
        ' separators are hidden; with .Txt and another format both show.
        InputFileTxtFormatGroupBox.Visible = InputFileExtensionTxtRadioButton.Checked
        TxtFileFieldSeparatorsGroupBox.Visible = InputFileExtensionTxtRadioButton.Checked And Not TxtFileFormatDitronRadioButton.Checked
    End Sub

    ''' <summary>
    ''' ParamArray lets each handler pass any number of controls; an empty list changes nothing.
    ''' </summary>
    Private Sub showControls(ByVal visible As Boolean, ByVal ParamArray controls() As Control)
        For Each ctrl As Control In controls
            ctrl.Visible = visible
        Next
    End Sub

#End Region

#Region "Load, save and exit"

    ''' <summary>
    ''' Both file names are joined to sPath, the program's folder, so they are read and written
    ''' beside the executable.
    ''' </summary>
    Private Const SETTINGS_FILE As String = "MivolixFpMate.xml"
    Private Const MELRERACONFIG_FILE As String = "MelreRaConfig.xml"

    Private Sub Form0_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' CollectingXmlData stays True for the whole load and is cleared in Finally even if a
            ' step throws.
            CollectingXmlData = True
            MivolixFpMateConfigVersion = My.Application.Info.Version.ToString()
            MelreRaControlVersion = GetType(MelreRa._MivolixFPControl).Assembly.GetName().Version.ToString()
            ' sPath must be set before either XML file is read, since both paths are built from
            ' it.
            sPath = My.Application.Info.DirectoryPath
            ' The MelreRaConfig flags are read before any printer settings so that
            ' EnableComSetting at the end sees them.
            readMelreRaConfigXml()
            prepareForms()
            ' Copying the form's default printer values into every slot first means that a printer
            ' missing from the settings file still has complete values.
            For printerNumber As Integer = 1 To MAX_PRINTERS_SUPPORTED
                savePrinterSettingsFromForm(printerNumber)
            Next
            ' Setting control values here raises their change handlers, so dependent controls are
            ' shown or hidden as the saved options come in.
            readXmlSettingFile()
            ' Printer 1 is the printer shown after load.
            fillPrinterSettingsToForm(1)
            EnableComSetting()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_Form0_Main_Load, Err.Number, ex.Message)
        Finally
            CollectingXmlData = False
            ' settingsFileSaved is cleared so that the first save click after load is not ignored.
            settingsFileSaved = False
        End Try
    End Sub

    'readMelreRaConfigXml reads whether MelreRaConfig sets up the communication and whether its trace log is on
    Private Sub readMelreRaConfigXml()
        Try
            Dim fileName As String = IO.Path.Combine(sPath, MELRERACONFIG_FILE)
            ' Without the file both flags keep their current values.
            If Not IO.File.Exists(fileName) Then Exit Sub
            Dim document As New XmlDocument()
            document.Load(fileName)
            ' A missing attribute reads as an empty string, so only the exact text True turns a
            ' flag on.
            commSetUpByMelreRaConfig = (document.DocumentElement.GetAttribute("commSetUpByMelreRaConfig") = "True")
            MelreRaTraceLogOn = (document.DocumentElement.GetAttribute("MelreRaTraceLogOn") = "True")
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_Read_MelreRaConfig_Xml, Err.Number, ex.Message)
        End Try
    End Sub

    'optionControls lists the controls whose values are settings, those of the Printers tab aside
    Private Sub optionControls(ByVal parent As Control, ByVal found As List(Of Control))
        ' Walks the control tree depth first and skips the Printers tab and everything under it,
        ' because printer values are kept in printersSettingsArray instead.
        For Each ctrl As Control In parent.Controls
            If ctrl Is PrintersTabPage Then Continue For
            ' Value controls are collected without looking inside them; any other control is
            ' treated as a container and searched, so labels and group boxes contribute only their
            ' children.
            If TypeOf ctrl Is CheckBox Or TypeOf ctrl Is RadioButton Or TypeOf ctrl Is TextBox Or _
               TypeOf ctrl Is NumericUpDown Or TypeOf ctrl Is ComboBox Then
                found.Add(ctrl)
            Else
                optionControls(ctrl, found)
            End If
        Next
    End Sub

    Private Sub readXmlSettingFile()
        Try
            Dim fileName As String = IO.Path.Combine(sPath, SETTINGS_FILE)
            ' With no settings file the form keeps its designer defaults.
            If Not IO.File.Exists(fileName) Then Exit Sub
            Dim document As New XmlDocument()
            document.Load(fileName)
            ' The indexer returns the first child element named settings; if there is none, the
            ' first HasAttribute call throws and the Catch reports it, leaving later controls and
            ' all printers unread.
            Dim settings As XmlElement = document.DocumentElement("settings")
            Dim controls As New List(Of Control)
            optionControls(Me, controls)
            For Each ctrl As Control In controls
                ' Controls with no attribute in the file keep their current value.
                If Not settings.HasAttribute(ctrl.Name) Then Continue For
                Dim value As String = settings.GetAttribute(ctrl.Name)
                If TypeOf ctrl Is CheckBox Then
                    CType(ctrl, CheckBox).Checked = (value = "True")
                ElseIf TypeOf ctrl Is RadioButton Then
                    ' Checking a radio button unchecks its siblings in the same container, so only
                    ' the True value needs applying.
                    If value = "True" Then CType(ctrl, RadioButton).Checked = True
                ElseIf TypeOf ctrl Is NumericUpDown Then
                    ' The string is converted implicitly; text that is not a number, or that lies
                    ' outside the control's Minimum to Maximum, throws and ends the read at this
                    ' control.
                    CType(ctrl, NumericUpDown).Value = value
                ElseIf TypeOf ctrl Is ComboBox AndAlso CType(ctrl, ComboBox).DataSource IsNot Nothing Then
                    CType(ctrl, ComboBox).SelectedValue = value
                Else
                    ctrl.Text = value
                End If
            Next
            For Each printer As XmlElement In document.DocumentElement.SelectNodes("printer")
                ' number picks the slot in printersSettingsArray; printers are read in file order,
                ' so a repeated number overwrites the earlier one.
                Dim printerNumber As Integer = printer.GetAttribute("number")
                printersSettingsArray(printerNumber).Installed = (printer.GetAttribute("Installed") = "True")
                printersSettingsArray(printerNumber).cashId = printer.GetAttribute("cashId")
                printersSettingsArray(printerNumber).JavaPOSMode = printer.GetAttribute("JavaPOSMode")
                ' commModality is stored by enum member name, as ToString writes it in
                ' writeXmlSettingFile; an unknown name throws and stops the read.
                printersSettingsArray(printerNumber).commModality = [Enum].Parse(GetType(MelreRa.enumEPS_COMM_MODALITY), printer.GetAttribute("commModality"))
                printersSettingsArray(printerNumber).serialCOMNumber = printer.GetAttribute("serialCOMNumber")
                printersSettingsArray(printerNumber).IPAddress = printer.GetAttribute("IPAddress")
                printersSettingsArray(printerNumber).TCPPort = printer.GetAttribute("TCPPort")
                printersSettingsArray(printerNumber).baudRate = printer.GetAttribute("baudRate")
                printersSettingsArray(printerNumber).serialNumber = printer.GetAttribute("serialNumber")
            Next
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_Read_XmlSettingFile, Err.Number, ex.Message)
        End Try
    End Sub

    Private Function writeXmlSettingFile() As Boolean
        Try
            Dim document As New XmlDocument()
            ' The layout built here is the one readXmlSettingFile expects: a root element, one
            ' settings element, then the printer elements.
            Dim root As XmlElement = document.AppendChild(document.CreateElement("MivolixFpMate"))
            Dim settings As XmlElement = root.AppendChild(document.CreateElement("settings"))
            Dim controls As New List(Of Control)
            optionControls(Me, controls)
            For Each ctrl As Control In controls
                If TypeOf ctrl Is CheckBox Then
                    ' Boolean.ToString writes True or False, the exact text the reader compares
                    ' against.
                    settings.SetAttribute(ctrl.Name, CType(ctrl, CheckBox).Checked.ToString())
                ElseIf TypeOf ctrl Is RadioButton Then
                    settings.SetAttribute(ctrl.Name, CType(ctrl, RadioButton).Checked.ToString())
                ElseIf TypeOf ctrl Is NumericUpDown Then
                    settings.SetAttribute(ctrl.Name, CType(ctrl, NumericUpDown).Value.ToString())
                ElseIf TypeOf ctrl Is ComboBox AndAlso CType(ctrl, ComboBox).DataSource IsNot Nothing Then
                    settings.SetAttribute(ctrl.Name, CType(ctrl, ComboBox).SelectedValue)
                Else
                    settings.SetAttribute(ctrl.Name, ctrl.Text)
                End If
            Next
            ' Every slot from 1 to MAX_PRINTERS_SUPPORTED is written, whether installed or not.
            For printerNumber As Integer = 1 To MAX_PRINTERS_SUPPORTED
                Dim printer As XmlElement = root.AppendChild(document.CreateElement("printer"))
                printer.SetAttribute("number", printerNumber)
                printer.SetAttribute("Installed", printersSettingsArray(printerNumber).Installed.ToString())
                printer.SetAttribute("cashId", printersSettingsArray(printerNumber).cashId)
                printer.SetAttribute("JavaPOSMode", printersSettingsArray(printerNumber).JavaPOSMode)
                printer.SetAttribute("commModality", printersSettingsArray(printerNumber).commModality.ToString())
                printer.SetAttribute("serialCOMNumber", printersSettingsArray(printerNumber).serialCOMNumber)
                printer.SetAttribute("IPAddress", printersSettingsArray(printerNumber).IPAddress)
                printer.SetAttribute("TCPPort", printersSettingsArray(printerNumber).TCPPort)
                printer.SetAttribute("baudRate", printersSettingsArray(printerNumber).baudRate)
                printer.SetAttribute("serialNumber", printersSettingsArray(printerNumber).serialNumber)
            Next
            ' Save replaces any existing file; nothing reaches disk if an earlier step throws.
            document.Save(IO.Path.Combine(sPath, SETTINGS_FILE))
            ' True tells saveButton_Click the file was written; on False the error has already
            ' been shown.
            Return True
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_Write_XmlSettingFile, Err.Number, ex.Message)
            Return False
        End Try
    End Function

    Private Sub saveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveButton.Click
        Try
            ' A second click before saveTimeInterval ticks does nothing.
            If settingsFileSaved Then Exit Sub
            ' The printer currently on screen is copied back first, so edits not yet stored in
            ' printersSettingsArray are saved too.
            savePrinterSettingsFromForm(Convert.ToInt32(NumericUpDownPrinterNum.Value))
            For printerNumber As Integer = 1 To MAX_PRINTERS_SUPPORTED
                If printersSettingsArray(printerNumber).Installed And _
                   printersSettingsArray(printerNumber).commModality = MelreRa.enumEPS_COMM_MODALITY.EPS_TCP_COMM Then
                    ' Only installed TCP printers are checked, and the first bad address stops the
                    ' save before anything is written. Example: with lblPrinterNum.Text Printer
                    ' and printerNumber 3, the suffix is " (Printer 3)", since Str adds a leading
                    ' space.
                    If Not verifyAndCorrectIPAddressFormat(printersSettingsArray(printerNumber).IPAddress, " (" & lblPrinterNum.Text & Str(printerNumber) & ")") Then Exit Sub
                End If
            Next
            If Not writeXmlSettingFile() Then Exit Sub
            ' The flag is set only after a successful write, so a failed save can be retried at
            ' once.
            settingsFileSaved = True
            saveTimeInterval.Start()
            If currentLanguage = languages.ITALIAN Then
                MsgBox("Impostazioni salvate in " + SETTINGS_FILE + ".")
            Else
                MsgBox("Settings saved in " + SETTINGS_FILE + ".")
            End If
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ApplyButton_Click, Err.Number, ex.Message)
        End Try
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        Try
            ' Close raises the form's closing events; nothing is saved on this path.
            Me.Close()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_ExitButton_Click, Err.Number, ex.Message)
        End Try
    End Sub

#End Region

End Class
