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

    Private Sub PrinterInstalledCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrinterInstalledCheckBox.CheckedChanged
        Try
            EnableComSetting()
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_Prn_Installed_CheckedChanged, Err.Number, ex.Message)
        End Try
    End Sub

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
        Dim commShown As Boolean = installed And Not commSetUpByMelreRaConfig

        PrinterCashRegisterIDGroupBox.Visible = installed
        PrinterJavaPOSModeCheckBox.Visible = installed
        PrinterCommChannelGroupBox.Visible = commShown
        PrinterCommunicationTestButton.Visible = commShown
        PrinterSerialPortGroupBox.Visible = commShown And PrinterSerialCOMRadioButton.Checked
        PrinterBaudRateGroupBox.Visible = commShown And PrinterSerialCOMRadioButton.Checked
        PrinterIPAddressGroupBox.Visible = commShown And PrinterLANRadioButton.Checked
        PrinterTCPPortGroupBox.Visible = commShown And PrinterLANRadioButton.Checked
        PrinterUSBGroupBox.Visible = commShown And PrinterUSBRadioButton.Checked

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

            If serialCOM Then
                AxMivolixFPControl.COMM_Modality = MelreRa.enumEPS_COMM_MODALITY.EPS_SERIAL_COMM
            ElseIf lan Then
                If Not verifyAndCorrectIPAddressFormat(ipAddress, "") Then Exit Sub
                AxMivolixFPControl.COMM_Modality = MelreRa.enumEPS_COMM_MODALITY.EPS_TCP_COMM
                AxMivolixFPControl.RemotePrinterIPAddress = ipAddress
                AxMivolixFPControl.RemotePrinterTCPPortNumber = tcpPort
            Else
                AxMivolixFPControl.COMM_Modality = MelreRa.enumEPS_COMM_MODALITY.EPS_USB_COMM
            End If

            printerSerialNumber = getSerialNumberFromPrinter()
            If printerSerialNumber <> "" Then
                If usb Then PrinterSerialNumberTextBox.Text = printerSerialNumber
                If currentLanguage = languages.ITALIAN Then
                    MsgBox("Test di comunicazione riuscito. Numero di serie della stampante: " + printerSerialNumber)
                Else
                    MsgBox("Communication test passed. Printer serial number: " + printerSerialNumber)
                End If
            Else
                If currentLanguage = languages.ITALIAN Then
                    MsgBox("Test di comunicazione fallito: la stampante" + Str(printerNumber) + " non risponde.")
                Else
                    MsgBox("Communication test failed: printer" + Str(printerNumber) + " does not answer.")
                End If
                If MelreRaTraceLogOn = False Then traceLogSuggestionMessage()
            End If
        Catch ex As Exception
            showRunTimeErrorMsgBox(ERROR_commTest_Click, Err.Number, ex.Message)
        End Try
    End Sub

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

End Class
