''' <summary>
''' Exercises the printer tab: the communication test against a printer described by attributes that
''' ShowForm writes to a temporary file, and the groups each channel shows. RunCommunicationTest
''' sets the installed flag, the channel, the address and the port in that order, then returns the
''' strings of the message boxes that the test button opens.
''' </summary>
Public Class PrintersTabTests
    Private Const LanPrinter As String = "channel=""lan"" ipAddress=""127.0.0.1"" tcpPort=""9100"" oem=""M"" rtDeviceType=""I"" model=""FP"" fiscalNumber=""4711"""

    Private Shared Function RunCommunicationTest(ByVal form As Form0_Main, ByVal lan As Boolean, ByVal port As String) As List(Of String)
        OnItsTab(form.PrinterInstalledCheckBox).Checked = True
        ' When lan is False, USB is picked, and the address and port are typed either way.
        If lan Then form.PrinterLANRadioButton.Checked = True Else form.PrinterUSBRadioButton.Checked = True
        form.PrinterIPAddressTextBox.Text = "127.0.0.1"
        form.PrinterTCPPortTextBox.Text = port
        Return Click(form.PrinterCommunicationTestButton)
    End Function

    <Fact>
    Public Sub CommunicationTestShowsTheSerialNumberOfAPrinterThatAnswers()
        Using form As Form0_Main = ShowForm(LanPrinter)
            Dim texts As List(Of String) = RunCommunicationTest(form, True, "9100")
            Assert.Single(texts)
            Assert.Contains("MIFP004711", texts(0))
        End Using
    End Sub

    <Fact>
    Public Sub CommunicationTestReportsAPrinterThatDoesNotAnswerAndSuggestsTheTraceLog()
        Using form As Form0_Main = ShowForm(LanPrinter)
            ' Port 9101 differs from the configured 9100, so nothing answers; the failure box
            ' comes first and the trace log hint second.
            Dim texts As List(Of String) = RunCommunicationTest(form, True, "9101")
            Assert.Equal(2, texts.Count)
            Assert.Contains("Communication test failed", texts(0))
            Assert.Contains("trace log", texts(1))
        End Using
    End Sub

    <Fact>
    Public Sub UsbCommunicationTestPutsTheSerialNumberInItsBox()
        ' With the channel attribute switched to usb, the same printer answers over USB. The
        ' serial number lands in the text box rather than in a message box, so only the text is
        ' checked.
        Using form As Form0_Main = ShowForm(LanPrinter.Replace("""lan""", """usb"""))
            RunCommunicationTest(form, False, "")
            Assert.Equal("MIFP004711", form.PrinterSerialNumberTextBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachChannelShowsItsOwnGroups()
        Using form As Form0_Main = ShowForm()
            OnItsTab(form.PrinterInstalledCheckBox).Checked = True
            form.PrinterLANRadioButton.Checked = True
            Assert.True(form.PrinterIPAddressGroupBox.Visible And form.PrinterTCPPortGroupBox.Visible)
            Assert.False(form.PrinterSerialPortGroupBox.Visible Or form.PrinterBaudRateGroupBox.Visible Or form.PrinterUSBGroupBox.Visible)
            form.PrinterSerialCOMRadioButton.Checked = True
            Assert.True(form.PrinterSerialPortGroupBox.Visible And form.PrinterBaudRateGroupBox.Visible)
            Assert.False(form.PrinterIPAddressGroupBox.Visible Or form.PrinterUSBGroupBox.Visible)
            form.PrinterUSBRadioButton.Checked = True
            Assert.True(form.PrinterUSBGroupBox.Visible)
            Assert.False(form.PrinterSerialPortGroupBox.Visible Or form.PrinterTCPPortGroupBox.Visible)
            ' Unchecking the installed flag hides the channel choice, the USB group and the cash
            ' register ID group.
            form.PrinterInstalledCheckBox.Checked = False
            Assert.False(form.PrinterCommChannelGroupBox.Visible Or form.PrinterUSBGroupBox.Visible Or form.PrinterCashRegisterIDGroupBox.Visible)
        End Using
    End Sub
End Class
