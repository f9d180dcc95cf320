Imports System.Xml
Imports System.Resources
Partial Public Class Form0_Main
    Inherits System.Windows.Forms.Form
    'Form0_Main.PrinterSettings.vb contains code relevant to:
    '- Material data fiscali\modello stampante
    '- Codici cassa
    '- Impostazioni Stampante\Impostazioni porta seriale
    '- Impostazioni Stampante\Modello


#Region "Prepare form fields"

    'SUB ll sub prepares the fields of the form prior to assigning them the values read by the setting file
    Private Sub prepareForms()
        'LANGUAGE''''''''''''''''''''''''''''''''''''''''''
        LanguageComboBox.Items.Add("English")
        LanguageComboBox.Items.Add("Italiano")
        ' Index 0 is "English", matching the Text and the flag shown below.
        LanguageComboBox.SelectedIndex = 0
        LanguageComboBox.Text = "English"
        LanguageItalianFlag.Visible = False
        LanguageUnionJackFlag.Visible = True


        ''GENERAL'''''''''''''''''''''''''''''''''''''''''
        'Set combo box values
        countryComboBox.Items.Add("Italy")
        countryComboBox.SelectedIndex = 0

        'FREE RUNNING/INVOICE
        freeRunningRadioButton.Checked = True

        'PRINTER RESET
        resetPrinterBeforeElaborationCheckBox.Checked = False

        'CODEPAGE 437
        codepage437ConversionCheckBox.Checked = False

        'Message boxes
        enableMsgBoxCheckBox.Checked = True
        enableOutputLogMsgBoxCheckBox.Checked = True

        'Low paper message
        enableLowPaperMsgCheckBox.Visible = True
        enableLowPaperMsgCheckBox.Checked = True

        'DATE TIME setting
        dateTimeSettingCheckBox.Checked = True

        'VOID AND INVOICE
        voidDocFattCheckBox.Checked = True

        'CLOSE COMM DOC DIR INVOICE
        closeCommDocDirInvoiceCheckBox.Checked = True

        'CLOSE MANAGEMENT DOC
        closeManagementDocCheckBox.Checked = True

        'DAILY CLOSURE
        dailyClosureCheckBox.Checked = True

        'EXIT
        programExitCheckBox.Checked = True

        ''INPUT DATA FILES'''''''''''''''''''''''''''''''''
        'Input file name
        lblInputFileName.Visible = True
        lblInputFilePath.Visible = True
        InputFileName.Visible = True
        InputFilePath.Visible = True
        InputFilePath.Text = ""

        'Set Input file extension combo box
        InputFileExtensionXmlRadioButton.Checked = True

        'Set Separator
        SeparatorPipeRadioButton.Checked = True

        'Delete input file after elaboration
        deleteInputFileCheckBox.Checked = True
        ' Delete-after-elaboration defaults to on but is hidden, so the user cannot change it
        ' here.
        deleteInputFileCheckBox.Visible = False

        ''Hide control file information
        lblControlFileExtension.Visible = False
        controlFileExtension.Visible = False
        ' Integrity checking is turned off as well as hidden, so a hidden control never leaves it
        ' on.
        FileIntegrityCheckBox.Checked = False
        FileIntegrityCheckBox.Visible = False
        lblIntegrityCheckMode.Visible = False
        HashTypeComboBox.Visible = False


        ''OUTPUT DATA FILES''''''''''''''''''''''''''''''''
        OutputFileCheckBox.Checked = True
        OutputFilePath.Visible = True
        OutputFilePath.Text = ""
        lblOutputFilePath.Visible = True

        'Output file name timestamp
        OutputFilenameTimestampCheckBox.Visible = True
        OutputFilenameTimestampCheckBox.Checked = False
        OutputFileAgeingGroupBox.Visible = True

        'Output ageing
        OutputFileAgeingCheckBox.Checked = False
        lblOutputFileMaxDays.Visible = False
        OutputFileMaxDays.Visible = False
        lblMaxOldOutputFiles.Visible = False
        MaxOldOutputFiles.Visible = False
        lblPurgeOutputFiles.Visible = False
        purgeOutputFilesComboBox.Visible = False

        ''LOG FILES'''''''''''''''''''''''''''''''''''''''''
        'Input Log files
        InputLogFileManagementCheckBox.Checked = True
        lblInputLogFileName.Visible = True
        InputLogFileName.Visible = True
        InputLogFileName.Text = "InputLogFpMate"
        lblInputLogFileExt.Visible = True
        InputLogFileExt.Visible = True
        lblInputLogFilePath.Visible = True
        InputLogFilePath.Visible = True
        InputLogFilePath.Text = ""

        'Output Log files
        OutputLogFileManagementCheckBox.Checked = True
        lblOutputLogFileName.Visible = True
        OutputLogFileName.Visible = True
        OutputLogFileName.Text = "OutputLogFpMate"
        lblOutputLogFileExt.Visible = True
        OutputLogFileExt.Visible = True
        lblOutputLogFilePath.Visible = True
        OutputLogFilePath.Visible = True
        OutputLogFilePath.Text = ""

        'Closure Log files
        ClosureLogFileManagementCheckBox.Checked = True
        lblClosureLogFileName.Visible = True
        ClosureLogFileName.Visible = True
        ClosureLogFileName.Text = "RepZLog"
        lblClosureLogFileExt.Visible = True
        ClosureLogFileExt.Visible = True
        lblClosureLogFilePath.Visible = True
        ClosureLogFilePath.Visible = True
        ClosureLogFilePath.Text = ""

        'MivolixFpMate Log files
        MivolixFpMateLogFileManagementCheckBox.Checked = True
        lblMivolixFpMateLogFileName.Visible = True
        MivolixFpMateLogFileName.Visible = True
        MivolixFpMateLogFileName.Text = "MivolixFpMateLog"
        lblMivolixFpMateLogFileExt.Visible = True
        MivolixFpMateLogFileExt.Visible = True
        lblMivolixFpMateLogFilePath.Visible = True
        MivolixFpMateLogFilePath.Visible = True
        MivolixFpMateLogFilePath.Text = ""
        lblLogFileSize.Visible = True
        LogFileSize.Visible = True
        ' The Integer is converted implicitly to the text "4096".
        LogFileSize.Text = 4096


        'Log ageing
        LogFileAgeingCheckBox.Checked = False
        lblLogMaxDays.Visible = False
        LogMaxDays.Visible = False
        lblMaxOldLogFiles.Visible = False
        MaxOldLogFiles.Visible = False

        ''FISCAL DATA MATERIAL''''''''''''''''''''''''''''''''''''''''''''''
        PrinterInstalledCheckBox.Checked = False
        'Reset Printer Interface settings
        PrinterSerialCOMRadioButton.Checked = True

        'Reset JavaPOS settings
        PrinterModelGroupBox.Visible = False
        PrinterCashRegisterIDGroupBox.Visible = False
        PrinterJavaPOSModeCheckBox.Visible = False

        'Reset COM port and LAN settings
        PrinterJavaPOSModeCheckBox.Checked = False
        PrinterCommChannelGroupBox.Visible = False

        PrinterSerialPortGroupBox.Visible = False
        PrinterBaudRateGroupBox.Visible = False
        ' 57600 is the default baud rate, consistent with getBaudRate and setBaudRate.
        Printer_57600.Checked = True

        PrinterTCPPortGroupBox.Visible = False
        PrinterIPAddressGroupBox.Visible = False

        'Purge output files combo box
        Dim outputFilenameDt As DataTable
        Dim purgeDt As DataTable = New DataTable()
        purgeDt.Columns.Add("XMLAttribute", GetType(String))
        purgeDt.Columns.Add("CheckBoxDisplay", GetType(String))
        purgeDt.Rows.Add("afterFirstReceiptOfTheDay", "After first comm. doc. of the day")
        purgeDt.Rows.Add("afterFiscalClosure", "After fiscal closure")

        ' ValueMember and DisplayMember are set before DataSource. This way SelectedValue is
        ' already the XMLAttribute string when binding raises SelectedIndexChanged, and the
        ' handler compares it against "none" and "retrospective".
        purgeOutputFilesComboBox.ValueMember = "XMLAttribute"
        purgeOutputFilesComboBox.DisplayMember = "CheckBoxDisplay"
        purgeOutputFilesComboBox.DataSource = purgeDt

        'Output file name prefix/suffix/retrospective combo box
        outputFilenameDt = New DataTable()
        outputFilenameDt.Columns.Add("XMLAttribute", GetType(String))
        outputFilenameDt.Columns.Add("CheckBoxDisplay", GetType(String))
        outputFilenameDt.Rows.Add("prefix", "Prefix")
        outputFilenameDt.Rows.Add("suffix", "Suffix")
        outputFilenameDt.Rows.Add("none", "None")
        outputFilenameDt.Rows.Add("retrospective", "Retrospective")

        outputFilenamePrefixSuffixComboBox.ValueMember = "XMLAttribute"
        outputFilenamePrefixSuffixComboBox.DisplayMember = "CheckBoxDisplay"
        outputFilenamePrefixSuffixComboBox.DataSource = outputFilenameDt

        ' The title shows both this tool's version and the control's version.
        Me.Text = "MivolixFpMateConfig " + MivolixFpMateConfigVersion + "  (MelreRaControl " + MelreRaControlVersion + ")"
    End Sub
#End Region


    'SUB showRunTimeErrorMsgBox
    'This function show in a modal Message box a runtime error
    Private Sub showRunTimeErrorMsgBox(ByVal FunctionCode As Integer, ByVal ErrorCode As Integer, ByVal ErrorDescription As String)
        Dim errText As String = ""

        If currentLanguage = languages.ITALIAN Then
            errText = errText + "Data e Ora: " + DateTime.Now.ToString() + _
            vbCrLf & vbCrLf & _
            "Versione MivolixFpMateConfig: " & MivolixFpMateConfigVersion & vbCrLf & "Versione MelreRaControl: " & MelreRaControlVersion & vbCrLf & vbCrLf & _
            "Errore " & Str(FunctionCode) & ", " & Str(ErrorCode) & " " & ErrorDescription
        Else
            errText = errText + "Date and Time: " + DateTime.Now.ToString() + _
            vbCrLf & vbCrLf & _
            "MivolixFpMateConfig Version: " & MivolixFpMateConfigVersion & vbCrLf & "MelreRaControl Version: " & MelreRaControlVersion & vbCrLf & vbCrLf & _
            "Error " & Str(FunctionCode) & ", " & Str(ErrorCode) & " " & ErrorDescription
        End If
        ' SystemModal and MsgBoxSetForeground keep the error box in front of other applications'
        ' windows.
        MsgBox(errText, MsgBoxStyle.Critical + MsgBoxStyle.SystemModal + MsgBoxStyle.MsgBoxSetForeground)
    End Sub


#Region "Created Timers and related procedures"

    'saveTimeInterval_Tick enable again the save button
    Private Sub saveTimeInterval_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saveTimeInterval.Tick
        ' Stopping first makes the timer fire only once per start. Clearing settingsFileSaved is
        ' what lets a new save proceed.
        saveTimeInterval.Stop()
        settingsFileSaved = False
    End Sub

#End Region


    Private Sub traceLogSuggestionMessage()
        If currentLanguage = languages.ITALIAN Then
            ' This uses the shared messageBoxText field, so it overwrites any text left there by
            ' other code.
            messageBoxText = "Mivolix consiglia di abilitare la funzione trace log nel tool MelreRaConfig."
        Else
            messageBoxText = "Mivolix recommends activating the trace log function in the MelreRaConfig tool."
        End If
        MsgBox(messageBoxText)
    End Sub

    Private Sub commTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterCommunicationTestButton.Click
        ' Upper-casing first means both the stored settings and the test use the upper-case serial
        ' number.
        PrinterSerialNumberTextBox.Text = PrinterSerialNumberTextBox.Text.ToUpper()

        ' The form is copied into the array before testing so the saved settings match what is
        ' tested.
        savePrinterSettingsFromForm(Convert.ToInt32(NumericUpDownPrinterNum.Value))

        commTest(Convert.ToInt32(NumericUpDownPrinterNum.Value), PrinterSerialCOMRadioButton.Checked, Convert.ToInt16(PrinterSerialPortNumber.Value), Printer_2400.Checked, Printer_4800.Checked, Printer_9600.Checked, Printer_19200.Checked, Printer_38400.Checked, Printer_57600.Checked, Printer_115200.Checked, PrinterLANRadioButton.Checked, PrinterIPAddressTextBox.Text, PrinterTCPPortTextBox.Text, PrinterUSBRadioButton.Checked, PrinterSerialNumberTextBox.Text)
    End Sub
    'Se è connessa una stampante legge Modello e Matricola Fiscale, altrimenti restituisce stringa vuota
    Private Function getSerialNumberFromPrinter() As String
        Dim printerRetVal As Integer
        Dim rtDeviceTypeRead As Boolean = False
        Dim LastRTDeviceType As String = ""
        Dim serialNumber As String = ""
        'LEGGE TIPO STAMPANTE
        printerRetVal = AxMivolixFPControl.opReadStatoRT(1)
        If printerRetVal = 0 Then
            rtDeviceTypeRead = True
            LastRTDeviceType = AxMivolixFPControl.LastRTDeviceType
        End If

        'LEGGE NUMERO MATRICOLA
        printerRetVal = AxMivolixFPControl.opReadMatrFisc(1)
        If printerRetVal = 0 Then
            If rtDeviceTypeRead Then
                ' The field order depends on whether the RT device type was read. For example, OEM
                ' "A", type "B", model "C" and LastMatrFisc 1234 give "ABC001234". Without the
                ' type, the result is model, then OEM, then the number: "CA001234".
                serialNumber = AxMivolixFPControl.LastOEM + LastRTDeviceType + AxMivolixFPControl.LastModel + AxMivolixFPControl.LastMatrFisc.ToString("000000")
            Else
                serialNumber = AxMivolixFPControl.LastModel + AxMivolixFPControl.LastOEM + AxMivolixFPControl.LastMatrFisc.ToString("000000")
            End If
        End If

        'SE NON E' CONNESSA UNA STAMPANTE LA STRINGA RESTA VUOTA
        Return serialNumber
    End Function

    'outputFilenamePrefixSuffixComboBox_SelectedIndexChanged If none or retrospective are selected, the text box is hidden.
    Private Sub outputFilenamePrefixSuffixComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles outputFilenamePrefixSuffixComboBox.SelectedIndexChanged
        ' The values compared are the XMLAttribute column of outputFilenameDt, not the displayed
        ' text.
        If outputFilenamePrefixSuffixComboBox.SelectedValue = "none" Or _
            outputFilenamePrefixSuffixComboBox.SelectedValue = "retrospective" Then

            'no text box is visible in none or retrospective mode
            outputFilePrefixSuffixTextBox.Visible = False
        Else
            outputFilePrefixSuffixTextBox.Visible = True
        End If
    End Sub


    Private Function verifyAndCorrectIPAddressFormat(ByRef addressInOut As String, ByVal errorMessageSuffix As String) As Boolean
        Dim id As Integer
        Dim fourPart() As String
        Dim ip(4) As Integer
        Dim returnValue As Boolean = True

        'IP address scheme
        fourPart = Split(addressInOut, ".")
        ' UBound is 3 only when there are exactly three dots.
        If UBound(fourPart) <> 3 Then
            If currentLanguage = languages.ITALIAN Then
                MsgBox("Formato indirizzo IP errato." + errorMessageSuffix)
            Else
                MsgBox("IP address format error." + errorMessageSuffix)
            End If
            returnValue = False
        Else
            For id = 0 To 3
                If Len(fourPart(id)) = 0 Then
                    If currentLanguage = languages.ITALIAN Then
                        MsgBox("Una parte dell'indirizzo IP non contiene un valore." + errorMessageSuffix)
                    Else
                        MsgBox("Part of the IP address does not contain a value." + errorMessageSuffix)
                    End If
                    returnValue = False
                    Exit For
                End If

                If IsNumeric(fourPart(id)) AndAlso (CDbl(fourPart(id)) < 0 Or CDbl(fourPart(id)) > 255) Then
                    If currentLanguage = languages.ITALIAN Then
                        MsgBox("Formato indirizzo IP errato." + errorMessageSuffix)
                    Else
                        MsgBox("IP address format error." + errorMessageSuffix)
                    End If
                    returnValue = False
                    Exit For
                ElseIf IsNumeric(fourPart(id)) Then
                    ip(id) = fourPart(id)
                Else
                    If currentLanguage = languages.ITALIAN Then
                        MsgBox("Indirizzo IP deve essere numerico." + errorMessageSuffix)
                    Else
                        MsgBox("IP address must be numeric." + errorMessageSuffix)
                    End If
                    returnValue = False
                    Exit For
                End If
            Next id
            ' The rewrite happens only when all four parts passed, so a partly parsed address is
            ' never written back.
            If returnValue Then
                addressInOut = ip(0) & "." & ip(1) & "." & ip(2) & "." & ip(3)
            End If
        End If

        Return returnValue
    End Function

#Region "Fiscal Printer configuration ctrls"
    'NumericUpDownPrinterNum_ValueChanged Handles the change in the field which set the number of the printer that will be configured
    'Set IP address and TCP port only if PrinterLANRadioButton checked
    'Set serial COM number only if PrinterSerialCOMRadioButton is checked
    Private Sub NumericUpDownPrinterNum_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDownPrinterNum.ValueChanged
        ' When the connection is set up by MelreRaConfig and this printer is installed, switching
        ' printer is refused. Writing Value back to the previous number raises ValueChanged again
        ' and re-enters this handler. The flag flips on each pass, so the message box shows once
        ' per attempt and the flag is False again afterwards.
        If commSetUpByMelreRaConfig = True And PrinterInstalledCheckBox.Checked Then
            If preventDuplicateMessageBox = False Then
                showOnePrinterAlreadyInstalledMsgBox()
                preventDuplicateMessageBox = True
            Else
                preventDuplicateMessageBox = False
            End If
            NumericUpDownPrinterNum.Value = previousUpDownPrinterNumber
            Exit Sub
        End If

        ' Save must run before fill and use the previous number. Otherwise the edits to the
        ' printer being left are lost, or are stored under the newly selected printer.
        savePrinterSettingsFromForm(previousUpDownPrinterNumber)
        fillPrinterSettingsToForm(Convert.ToInt32(NumericUpDownPrinterNum.Value))
        ' This is updated last so the next change saves into the printer that is now on screen.
        previousUpDownPrinterNumber = Convert.ToInt32(NumericUpDownPrinterNum.Value)
    End Sub
    ''' <summary>
    ''' currentLanguage is only ever compared with ITALIAN, so any other value gets the English
    ''' texts.
    ''' </summary>
    Private Enum languages As Integer
        ITALIAN = 1
        ENGLISH = 2
    End Enum
    'printersSettingsArray is the array of class/struct struct_FISCAL_PRINTER_SETTINGS which contains all the printers' config
    Private Structure struct_FISCAL_PRINTER_SETTINGS
        Public Installed As Boolean         'Is the printer installed?
        Public cashId As Integer
        Public JavaPOSMode As String
        Public commModality As MelreRa.enumEPS_COMM_MODALITY
        Public serialCOMNumber As String
        Public IPAddress As String
        Public TCPPort As String
        Public baudRate As String
        Public serialNumber As String       'SERIAL NUMBER
    End Structure
    'copy config printer from form to printersSettingsArray(currentPrinterNumber), this 
    '  is the array of class/struct struct_FISCAL_PRINTER_SETTINGS which contains all the printers' config
    Private Sub savePrinterSettingsFromForm(ByVal printerNumber As Integer)
        printersSettingsArray(printerNumber).Installed = PrinterInstalledCheckBox.Checked
        ' A non-numeric or empty cash register ID leaves the stored cashId unchanged rather than
        ' resetting it.
        If IsNumeric(PrinterCashRegisterIDTextBox.Text) Then printersSettingsArray(printerNumber).cashId = PrinterCashRegisterIDTextBox.Text
        If PrinterJavaPOSModeCheckBox.Checked = True Then
            ' JavaPOS mode is kept as the string "1" or "0". fillPrinterSettingsToForm treats
            ' anything other than "1" as off.
            printersSettingsArray(printerNumber).JavaPOSMode = "1"
        Else
            printersSettingsArray(printerNumber).JavaPOSMode = "0"
        End If
        ' With MelreRaConfig in charge of the connection, the comm mode, port, baud rate, IP, TCP
        ' port and serial number in the array are left untouched.
        If commSetUpByMelreRaConfig = False Then
            If PrinterSerialCOMRadioButton.Checked Then
                printersSettingsArray(printerNumber).commModality = MelreRa.enumEPS_COMM_MODALITY.EPS_SERIAL_COMM
            ElseIf PrinterLANRadioButton.Checked Then
                printersSettingsArray(printerNumber).commModality = MelreRa.enumEPS_COMM_MODALITY.EPS_TCP_COMM
            Else    'USB
                printersSettingsArray(printerNumber).commModality = MelreRa.enumEPS_COMM_MODALITY.EPS_USB_COMM
            End If
            ' The NumericUpDown value is stored as a string.
            printersSettingsArray(printerNumber).serialCOMNumber = PrinterSerialPortNumber.Value
            printersSettingsArray(printerNumber).baudRate = getBaudRate()
            printersSettingsArray(printerNumber).IPAddress = PrinterIPAddressTextBox.Text
            printersSettingsArray(printerNumber).TCPPort = PrinterTCPPortTextBox.Text
            printersSettingsArray(printerNumber).serialNumber = PrinterSerialNumberTextBox.Text 'SERIAL NUMBER
        End If
    End Sub
    'fill form with config printer read from printersSettingsArray(currentPrinterNumber)
    'printersSettingsArray is the array of class/struct struct_FISCAL_PRINTER_SETTINGS which contains all the printers' config
    Private Sub fillPrinterSettingsToForm(ByVal currentPrinterNumber As Integer)
        PrinterInstalledCheckBox.Checked = printersSettingsArray(currentPrinterNumber).Installed
        PrinterCashRegisterIDTextBox.Text = printersSettingsArray(currentPrinterNumber).cashId
        If printersSettingsArray(currentPrinterNumber).JavaPOSMode = "1" Then
            PrinterJavaPOSModeCheckBox.Checked = True
        Else
            PrinterJavaPOSModeCheckBox.Checked = False
        End If
        ' Mirrors the save rule: with MelreRaConfig in charge, the connection controls keep
        ' whatever they already show.
        If commSetUpByMelreRaConfig = False Then
            ' Any comm modality other than COM or LAN is shown as USB.
            If printersSettingsArray(currentPrinterNumber).commModality = MelreRa.enumEPS_COMM_MODALITY.EPS_SERIAL_COMM Then
                PrinterSerialCOMRadioButton.Checked = True
            ElseIf printersSettingsArray(currentPrinterNumber).commModality = MelreRa.enumEPS_COMM_MODALITY.EPS_TCP_COMM Then
                PrinterLANRadioButton.Checked = True
            Else
                PrinterUSBRadioButton.Checked = True
            End If
            PrinterSerialPortNumber.Value = printersSettingsArray(currentPrinterNumber).serialCOMNumber
            setBaudRate(printersSettingsArray(currentPrinterNumber).baudRate)
            PrinterIPAddressTextBox.Text = printersSettingsArray(currentPrinterNumber).IPAddress
            PrinterTCPPortTextBox.Text = printersSettingsArray(currentPrinterNumber).TCPPort
            PrinterSerialNumberTextBox.Text = printersSettingsArray(currentPrinterNumber).serialNumber     'SERIAL NUMBER
        End If
    End Sub


    ''' <summary>
    ''' If no baud rate option is checked, this falls back to 57600, the same default used by
    ''' setBaudRate and prepareForms.
    ''' </summary>
    Private Function getBaudRate() As String
        If Printer_2400.Checked Then
            Return "2400"
        ElseIf Printer_4800.Checked Then
            Return "4800"
        ElseIf Printer_9600.Checked Then
            Return "9600"
        ElseIf Printer_19200.Checked Then
            Return "19200"
        ElseIf Printer_38400.Checked Then
            Return "38400"
        ElseIf Printer_57600.Checked Then
            Return "57600"
        ElseIf Printer_115200.Checked Then
            Return "115200"
        Else
            Return "57600"
        End If
    End Function

    Private Sub setBaudRate(ByVal baudRate As String)
        Select Case baudRate
            Case "2400"
                Printer_2400.Checked = True
            Case "4800"
                Printer_4800.Checked = True
            Case "9600"
                Printer_9600.Checked = True
            Case "19200"
                Printer_19200.Checked = True
            Case "38400"
                Printer_38400.Checked = True
            Case "57600"
                Printer_57600.Checked = True
            Case "115200"
                Printer_115200.Checked = True

            ' An empty or unrecognised stored baud rate shows as 57600. Saving again then stores
            ' "57600" in place of the old value.
            Case Else
                Printer_57600.Checked = True
        End Select
    End Sub
#End Region

End Class
