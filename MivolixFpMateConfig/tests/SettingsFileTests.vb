' Saves settings from one main form, opens a new one and checks that every value comes back,
' including two printers, each stored under its own printer number. It also covers a second save
' made right after the first, a malformed IP address that blocks the save, an unreadable settings
' file, and a companion configuration file that restricts the printer tab. The settings files sit
' in the folder of the assembly that holds Form0_Main, and the test class deletes both of them
' after each test.
Imports System.IO

Public Class SettingsFileTests
    Implements IDisposable

    ''' <summary>
    ''' The form reads and writes its settings in this folder: a file written here before ShowForm
    ''' is loaded, and a failed save leaves none here.
    ''' </summary>
    Private ReadOnly folder As String = Path.GetDirectoryName(GetType(Form0_Main).Assembly.Location)

    ''' <summary>
    ''' xUnit creates and disposes one instance per test, so this runs after every test and no saved
    ''' file reaches the next one. File.Delete does not throw when the file is absent.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        File.Delete(Path.Combine(folder, "MivolixFpMate.xml"))
        File.Delete(Path.Combine(folder, "MelreRaConfig.xml"))
    End Sub

    Private Shared Sub SetPrinter(ByVal form As Form0_Main, ByVal number As Integer, ByVal channel As RadioButton, ByVal address As String)
        ' Selects the printer tab before the printer number changes, so the controls set next are
        ' the ones the user would see.
        OnItsTab(form.NumericUpDownPrinterNum)
        form.NumericUpDownPrinterNum.Value = number
        form.PrinterInstalledCheckBox.Checked = True
        channel.Checked = True
        form.PrinterIPAddressTextBox.Text = address
    End Sub

    <Fact>
    Public Sub SavedValuesAndPrintersComeBackInANewWindow()
        Using form As Form0_Main = ShowForm()
            form.InputFileExtensionTxtRadioButton.Checked = True
            form.OutputFilePath.Text = "C:\out"
            form.purgeOutputFilesComboBox.SelectedValue = "afterFiscalClosure"
            form.LogFileAgeingCheckBox.Checked = True
            form.LanguageComboBox.SelectedIndex = 1
            form.paperRollReplaceTimeInSeconds.Value = 42
            ' Sets printer 1 on LAN and printer 2 on USB with an empty address. Printer 3 is never
            ' touched.
            SetPrinter(form, 1, form.PrinterLANRadioButton, "127.0.0.1")
            SetPrinter(form, 2, form.PrinterUSBRadioButton, "")
            form.PrinterSerialNumberTextBox.Text = "SN2"
            ' The language was switched to the second entry before saving, so the confirmation is
            ' in Italian. Single requires exactly one box.
            Assert.Contains("Impostazioni salvate", Click(form.saveButton).Single())
        End Using
        ' ShowForm with no argument clears the printer variable, so this window starts only from
        ' the file that the first window saved.
        Using form As Form0_Main = ShowForm()
            Assert.True(form.InputFileExtensionTxtRadioButton.Checked)
            Assert.True(OnItsTab(form.TxtFileFieldSeparatorsGroupBox).Visible)
            Assert.Equal("C:\out", form.OutputFilePath.Text)
            Assert.Equal("afterFiscalClosure", form.purgeOutputFilesComboBox.SelectedValue)
            Assert.True(OnItsTab(form.LogMaxDays).Visible)
            Assert.Equal("Italiano", form.LanguageComboBox.Text)
            Assert.Equal(42D, form.paperRollReplaceTimeInSeconds.Value)
            Assert.True(form.PrinterInstalledCheckBox.Checked And form.PrinterLANRadioButton.Checked)
            Assert.Equal("127.0.0.1", form.PrinterIPAddressTextBox.Text)
            ' Changing the printer number loads that printer's stored channel and serial number
            ' into the same controls.
            form.NumericUpDownPrinterNum.Value = 2
            Assert.True(form.PrinterInstalledCheckBox.Checked And form.PrinterUSBRadioButton.Checked)
            Assert.Equal("SN2", form.PrinterSerialNumberTextBox.Text)
            form.NumericUpDownPrinterNum.Value = 3
            ' Printer 3 was never set, so it comes back as not installed.
            Assert.False(form.PrinterInstalledCheckBox.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub SecondSaveBeforeTheTimerTicksDoesNothing()
        Using form As Form0_Main = ShowForm()
            Assert.Single(Click(form.saveButton))
            ' The first click shows one box. A second click made at once shows none.
            Assert.Empty(Click(form.saveButton))
        End Using
    End Sub

    <Fact>
    Public Sub BadAddressOfAnInstalledLanPrinterWritesNothing()
        Using form As Form0_Main = ShowForm()
            ' An address with only three parts, on an installed LAN printer. No language was
            ' chosen, so the error is in English.
            SetPrinter(form, 2, form.PrinterLANRadioButton, "10.0.0")
            Assert.Contains("IP address format error", Click(form.saveButton).Single())
        End Using
        ' Checked after the form is disposed: the failed check stopped the save before any file
        ' was written.
        Assert.False(File.Exists(Path.Combine(folder, "MivolixFpMate.xml")))
    End Sub

    <Fact>
    Public Sub AnUnreadableSettingsFileIsReportedAndTheDefaultsStay()
        File.WriteAllText(Path.Combine(folder, "MivolixFpMate.xml"), "<MivolixFpMate><settings")
        Dim texts As List(Of String)
        Dim form As Form0_Main
        ' The box appears while the form loads, so the closer must be running before ShowForm
        ' constructs it.
        Using boxes As New MessageBoxes()
            form = ShowForm()
            texts = boxes.Texts
        End Using
        Using form
            Assert.Contains("1012", texts.Single())
            ' After the read fails, the defaults stay: XML input and no printer installed.
            Assert.True(form.InputFileExtensionXmlRadioButton.Checked)
            Assert.False(form.PrinterInstalledCheckBox.Checked)
        End Using
    End Sub

    <Fact>
    Public Sub WithMelreRaConfigSettingUpTheCommunicationThePrinterNumberStaysOnTheInstalledPrinter()
        ' A companion configuration file whose attribute says the communication is set up by
        ' another tool.
        File.WriteAllText(Path.Combine(folder, "MelreRaConfig.xml"), "<MelreRaConfig commSetUpByMelreRaConfig=""True"" />")
        Using form As Form0_Main = ShowForm()
            OnItsTab(form.PrinterInstalledCheckBox).Select()
            Assert.Contains("MelreRaConfig", form.noSetUpMessage.Text)
            form.PrinterInstalledCheckBox.Checked = True
            ' Even with the printer installed, the channel group and the test button stay hidden.
            Assert.False(form.PrinterCommChannelGroupBox.Visible Or form.PrinterCommunicationTestButton.Visible)
            Dim texts As List(Of String)
            Using boxes As New MessageBoxes()
                ' Moving to a second printer is refused: one box explains why, and the number goes
                ' back to 1.
                form.NumericUpDownPrinterNum.Value = 2
                texts = boxes.Texts
            End Using
            Assert.Equal(1D, form.NumericUpDownPrinterNum.Value)
            Assert.Contains("Only one printer", texts.Single())
        End Using
    End Sub
End Class
