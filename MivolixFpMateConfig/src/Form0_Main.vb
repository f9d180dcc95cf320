' Declares the main settings form of the configuration program: the controls on its tab pages, one
' numeric code per handled operation, and the private state the form's event handlers share
' between events. The constructor builds every control through InitializeComponent, so each
' control field is Nothing until that call returns. Dispose releases the designer's component
' container and then the base form. The private fields after the region include an array of
' struct_FISCAL_PRINTER_SETTINGS sized from MAX_PRINTERS_SUPPORTED, plus flags and strings that
' keep their values across events for the form's lifetime.
Imports System.Runtime.InteropServices

Partial Public Class Form0_Main
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' VB runs field initializers after the base constructor and before this body. So
    ''' CollectingXmlData is already True, and settingsFileSaved too, when InitializeComponent sets
    ''' control properties. Any change events raised while the controls are being built see those
    ''' starting values.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call. On the finalizer path it is False,
        ' and managed objects must not be touched there because they may already have been
        ' finalized.
        If disposing Then
            ' components can still be Nothing here, for example if the form is disposed before any
            ' component was added to it, so it is tested before Dispose is called on it.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' The base form is disposed on both paths so it releases its window handle and child
        ' controls. Leaving this out would leak them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents means that assigning one of these fields hooks every method whose Handles clause
    ''' names that field. Reassigning the field moves those handlers to the new object, and setting
    ''' it to Nothing unhooks them. Friend makes each field reachable from any code in the same
    ''' assembly.
    ''' </summary>
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents saveButton As System.Windows.Forms.Button
    Friend WithEvents enableMsgBoxCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents enableLowPaperMsgCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents automaticAllVoid_not_used As System.Windows.Forms.CheckBox
    Friend WithEvents upperTabControl As System.Windows.Forms.TabControl
    Friend WithEvents closeCommDocDirInvoiceCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents voidDocFattCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents dateTimeSettingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents dailyClosureCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents closeManagementDocCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents programExitCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents operatingSetupTabPage As System.Windows.Forms.TabPage
    ''' <summary>
    ''' RadioButtons that share a parent container are mutually exclusive in Windows Forms. Checking
    ''' one clears the others and raises CheckedChanged on both the newly checked and the cleared
    ''' button.
    ''' </summary>
    Friend WithEvents freeRunningRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents singleShotRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents OperatingModeGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LanguageGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LanguageComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents errorManagementTabPage As System.Windows.Forms.TabPage
    Friend WithEvents enableControlPanelButtonsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents countryOptionsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents countryGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents countryComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents LanguageUnionJackFlag As System.Windows.Forms.PictureBox
    Friend WithEvents LanguageItalianFlag As System.Windows.Forms.PictureBox
    Friend WithEvents paperLowGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents paperLowRestrictedRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents paperLowAlwaysRadioButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A component rather than a visible control. ShowDialog returns DialogResult.OK only when the
    ''' user confirms a folder, and the chosen path is then read from SelectedPath.
    ''' </summary>
    Friend WithEvents FolderBrowserDialog As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents lblPaperRollReplaceTime As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal kept between Minimum and Maximum, so using it as a whole
    ''' number of seconds needs an explicit conversion to an integer type.
    ''' </summary>
    Friend WithEvents paperRollReplaceTimeInSeconds As System.Windows.Forms.NumericUpDown
    Friend WithEvents AxMivolixFPControl As AxMelreRa.AxMivolixFPControl
    Friend WithEvents resetPrinterBeforeElaborationCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents codepage437ConversionCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents enableOutputLogMsgBoxCheckBox As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can touch controls
    ''' directly. It fires only while Enabled is True, once every Interval milliseconds.
    ''' </summary>
    Friend WithEvents saveTimeInterval As System.Windows.Forms.Timer
    Friend WithEvents PrintersTabPage As System.Windows.Forms.TabPage
    Friend WithEvents lblPrinterNum As System.Windows.Forms.Label
    Friend WithEvents NumericUpDownPrinterNum As System.Windows.Forms.NumericUpDown
    Friend WithEvents PrinterInstalledCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrinterJavaPOSModeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PrinterTCPPortGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PrinterTCPPortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrinterSerialPortGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrinterCOM As System.Windows.Forms.Label
    Friend WithEvents PrinterSerialPortNumber As System.Windows.Forms.NumericUpDown
    Friend WithEvents PrinterBaudRateGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Seven separate RadioButton fields with no single field that holds the chosen option. The
    ''' selection is found by testing which one has Checked set, and none may be checked if all are
    ''' cleared in code.
    ''' </summary>
    Friend WithEvents Printer_115200 As System.Windows.Forms.RadioButton
    Friend WithEvents Printer_57600 As System.Windows.Forms.RadioButton
    Friend WithEvents Printer_38400 As System.Windows.Forms.RadioButton
    Friend WithEvents Printer_19200 As System.Windows.Forms.RadioButton
    Friend WithEvents Printer_9600 As System.Windows.Forms.RadioButton
    Friend WithEvents Printer_4800 As System.Windows.Forms.RadioButton
    Friend WithEvents Printer_2400 As System.Windows.Forms.RadioButton
    Friend WithEvents PrinterUSBGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblPrinterSerialNumber As System.Windows.Forms.Label
    Friend WithEvents PrinterSerialNumberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrinterCommChannelGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PrinterUSBRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PrinterLANRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PrinterSerialCOMRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents PrinterIPAddressGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PrinterIPAddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrinterCommunicationTestButton As System.Windows.Forms.Button
    Friend WithEvents noSetUpMessage As System.Windows.Forms.Label
    Friend WithEvents PrinterCashRegisterIDGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents PrinterCashRegisterIDTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrinterModelGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents LogOptionsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents MivolixFpMateLogGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblMivolixFpMateLogFileExt As System.Windows.Forms.Label
    Friend WithEvents MivolixFpMateLogFileExt As System.Windows.Forms.TextBox
    Friend WithEvents lblMivolixFpMateLogFilePath As System.Windows.Forms.Label
    Friend WithEvents MivolixFpMateLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents MivolixFpMateLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents MivolixFpMateLogFileManagementCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblMivolixFpMateLogFileName As System.Windows.Forms.Label
    ''' <summary>
    ''' LogFileSize, MaxOldLogFiles and LogMaxDays are plain TextBoxes, and so are MaxOldOutputFiles
    ''' and OutputFileMaxDays below. Their Text can be empty or non-numeric, so it must be parsed
    ''' and validated before it is used as a number.
    ''' </summary>
    Friend WithEvents LogFileSize As System.Windows.Forms.TextBox
    Friend WithEvents lblLogFileSize As System.Windows.Forms.Label
    Friend WithEvents InputLogGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblInputLogFileExt As System.Windows.Forms.Label
    Friend WithEvents InputLogFileExt As System.Windows.Forms.TextBox
    Friend WithEvents lblInputLogFilePath As System.Windows.Forms.Label
    Friend WithEvents InputLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents InputLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents InputLogFileManagementCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblInputLogFileName As System.Windows.Forms.Label
    Friend WithEvents OutputLogGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblOutputLogFileExt As System.Windows.Forms.Label
    Friend WithEvents OutputLogFileExt As System.Windows.Forms.TextBox
    Friend WithEvents lblOutputLogFilePath As System.Windows.Forms.Label
    Friend WithEvents OutputLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents OutputLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents OutputLogFileManagementCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblOutputLogFileName As System.Windows.Forms.Label
    Friend WithEvents LogFileAgeingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents MaxOldLogFiles As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxOldLogFiles As System.Windows.Forms.Label
    Friend WithEvents LogMaxDays As System.Windows.Forms.TextBox
    Friend WithEvents lblLogMaxDays As System.Windows.Forms.Label
    Friend WithEvents LogFileAgeingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ZRepLogGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblClosureLogFileExt As System.Windows.Forms.Label
    Friend WithEvents ClosureLogFileExt As System.Windows.Forms.TextBox
    Friend WithEvents lblClosureLogFilePath As System.Windows.Forms.Label
    Friend WithEvents ClosureLogFileName As System.Windows.Forms.TextBox
    Friend WithEvents ClosureLogFilePath As System.Windows.Forms.TextBox
    Friend WithEvents ClosureLogFileManagementCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblClosureLogFileName As System.Windows.Forms.Label 'The closureLog documents: Z_Report, FM report, comm documents, etc...
    Friend WithEvents OutputFileOptionsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents OutputFilenamePrefixSuffixGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents outputFilePrefixSuffixTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A ComboBox's SelectedIndex is -1 while no item is selected, so code reading it, or reading
    ''' HashTypeComboBox and purgeOutputFilesComboBox below, must allow for that value.
    ''' </summary>
    Friend WithEvents outputFilenamePrefixSuffixComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents OutputFilenameTimestampGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents OutputFilenameTimestampCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents OutputFileAgeingGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents purgeOutputFilesComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents lblPurgeOutputFiles As System.Windows.Forms.Label
    Friend WithEvents MaxOldOutputFiles As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxOldOutputFiles As System.Windows.Forms.Label
    Friend WithEvents OutputFileMaxDays As System.Windows.Forms.TextBox
    Friend WithEvents lblOutputFileMaxDays As System.Windows.Forms.Label
    Friend WithEvents OutputFileAgeingCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents dailyTransferGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblDailyTransferPath As System.Windows.Forms.Label
    Friend WithEvents dailyTransferPath As System.Windows.Forms.TextBox
    Friend WithEvents OutputFileGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblOutputFilePath As System.Windows.Forms.Label
    Friend WithEvents OutputFilePath As System.Windows.Forms.TextBox
    Friend WithEvents OutputFileCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents InputFileOptionsTabPage As System.Windows.Forms.TabPage
    Friend WithEvents InputFileTxtFormatGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents TxtFileFormatDitronRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TxtFileFormatMivolixRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InputFilePath As System.Windows.Forms.TextBox
    Friend WithEvents FileSyncIntGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents controlFileExtension As System.Windows.Forms.TextBox
    Friend WithEvents FileSyncCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblControlFileExtension As System.Windows.Forms.Label
    Friend WithEvents lblIntegrityCheckMode As System.Windows.Forms.Label
    Friend WithEvents HashTypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents FileIntegrityCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblInputFilePath As System.Windows.Forms.Label
    Friend WithEvents InputFileName As System.Windows.Forms.TextBox
    Friend WithEvents TxtFileFieldSeparatorsGroupBox As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Six separator choices kept as separate RadioButtons. As with the baud-rate buttons, the
    ''' chosen separator is found from whichever button has Checked set.
    ''' </summary>
    Friend WithEvents SeparatorStarRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SeparatorBackSlashRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SeparatorSlashRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SeparatorPipeRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SeparatorColonRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents SeparatorSemiColonRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InputFileExtensionGroupBox As System.Windows.Forms.GroupBox
    Friend WithEvents InputFileExtensionTxtRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents InputFileExtensionXmlRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents deleteInputFileCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents lblInputFileName As System.Windows.Forms.Label
    ''' <summary>
    ''' Setting SelectedIndex or SelectedTab on a TabControl switches the page shown and raises
    ''' SelectedIndexChanged.
    ''' </summary>
    Friend WithEvents lowerTabControl As System.Windows.Forms.TabControl
    Friend WithEvents countryItalianFlag As System.Windows.Forms.PictureBox

#End Region

    ''' <summary>
    ''' This value drives the declared size of printersSettingsArray. Changing it changes how many
    ''' settings slots exist.
    ''' </summary>
    Const MAX_PRINTERS_SUPPORTED As Integer = 10

    ''' <summary>
    ''' Each handled operation has its own error code. The numbers have gaps and are not in
    ''' declaration order: 1044 is declared between 1041 and 1042. A new code must therefore be
    ''' checked against every value here so it stays distinct.
    ''' </summary>
    Const ERROR_Form0_Main_Load As Integer = 1000
    Const ERROR_Form0_Main_Activate As Integer = 1001
    Const ERROR_Prn_Installed_CheckedChanged As Integer = 1002
    Const ERROR_ApplyButton_Click As Integer = 1008
    Const ERROR_ExitButton_Click As Integer = 1009
    Const ERROR_OkButton_Click As Integer = 1010
    Const ERROR_Write_XmlSettingFile As Integer = 1011
    Const ERROR_Read_XmlSettingFile As Integer = 1012
    Const ERROR_Read_MelreRaConfig_Xml As Integer = 1013
    Const ERROR_ComButton_CheckedChanged As Integer = 1014
    Const ERROR_TcpIpButton_CheckedChanged As Integer = 1015
    Const ERROR_ExtensionTxt_CheckedChanged As Integer = 1022
    Const ERROR_ExtensionXml_CheckedChanged As Integer = 1023
    Const ERROR_CheckEnabled_CheckedChanged As Integer = 1024
    Const ERROR_OutputFileManagement_CheckedChanged As Integer = 1025
    Const ERROR_InputLogFileManagement_CheckedChanged As Integer = 1026
    Const ERROR_OutputLogFileManagement_CheckedChanged As Integer = 1027
    Const ERROR_ClosureLogFileManagement_CheckedChanged As Integer = 1028
    Const ERROR_EnableMsgBox_CheckedChanged As Integer = 1029
    Const ERROR_FileCheckRequired_CheckedChanged As Integer = 1034
    Const ERROR_LanguageComboBox_SelectedIndexChanged As Integer = 1037
    Const ERROR_countryComboBox_SelectedIndexChanged As Integer = 1038
    Const ERROR_mivolixFormat_CheckedChanged As Integer = 1039
    Const ERROR_ditronFormat_CheckedChanged As Integer = 1040
    Const ERROR_ShowPrinterInstalledMsgBox As Integer = 1041
    Const ERROR_ShowOnePrinterAlreadyInstalledMsgBox As Integer = 1044
    Const ERROR_ShowNoSetUpMessage As Integer = 1042
    Const ERROR_SetPrn_Communication As Integer = 1043
    Const ERROR_PrinterUSBRadioButton_CheckedChanged As Integer = 1047
    Const ERROR_EnableComSetting As Integer = 1051
    Const ERROR_initCommunicationTabs As Integer = 1052
    Const ERROR_EnaNearToEndPaperMsg_CheckedChanged As Integer = 1053
    Const ERROR_commTest_Click As Integer = 1054
    Const ERROR_OutputFileAgeingCheckBox_CheckedChanged As Integer = 1058
    Const ERROR_LogFileAgeingCheckBox_CheckedChanged As Integer = 1059
    Const ERROR_MivolixFpMateLogFileManagement_CheckedChanged As Integer = 1060

    ''' <summary>
    ''' sPath and the two version strings below start as Nothing. VB's = and &amp; operators treat
    ''' Nothing like an empty string, but a member call such as Length on it throws.
    ''' </summary>
    Private sPath As String

    ''' <summary>
    ''' VB declares arrays by upper bound. With MAX_PRINTERS_SUPPORTED = 10 the bound is 11, giving
    ''' 12 elements indexed 0 to 11. Printer numbers 1 to 10 can therefore index it directly with no
    ''' offset.
    ''' </summary>
    Private printersSettingsArray(MAX_PRINTERS_SUPPORTED + 1) As struct_FISCAL_PRINTER_SETTINGS


    Private currentLanguage As languages
    ' *****************************************************************************
    ' FIRST PRINTER NUMBER INSTALLED IN THE SYSTEM.
    Private firstInstalledPrinterNumber As Integer = 0
    ' *****************************************************************************
    ' *****************************************************************************
    ' PREVIOUS VALUE OF THE NUMERIC UP DOWN FOR THE PRINTER NUMBER.
    Private previousUpDownPrinterNumber As Integer = 1
    ' *****************************************************************************

    Private CollectingXmlData As Boolean = True

    ''' <summary>
    ''' These Boolean flags start False, so each one reads False until some code assigns it.
    ''' </summary>
    Private MessageFP90FwRel As Boolean = False

    Private commSetUpByMelreRaConfig As Boolean = False
    Private MelreRaTraceLogOn As Boolean = False

    Private MivolixFpMateConfigVersion As String
    Private MelreRaControlVersion As String

    Private settingsFileSaved As Boolean = True
    ''' <summary>
    ''' messageBoxText starts as an empty string rather than Nothing, so its Length and string
    ''' methods can be used before any text is stored in it.
    ''' </summary>
    Private preventDuplicateMessageBox As Boolean = False
    Private messageBoxText As String = ""

End Class
