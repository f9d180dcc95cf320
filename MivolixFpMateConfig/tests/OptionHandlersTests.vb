''' <summary>
''' Drives the option check boxes and radio buttons of a newly shown Form0_Main and asserts which
''' dependent controls become visible, hidden or enabled, and that choosing Italian changes the
''' language of a validation message. Each test opens its own form through ShowForm with no printer
''' file and disposes it at the end. OnItsTab is called before Visible is read, since a control on
''' an unselected tab page reports False whatever its option says.
''' </summary>
Public Class OptionHandlersTests

    ' Each option against one field it governs, both ways.
    <Fact>
    Public Sub EachOptionShowsAndHidesItsFields()
        Using form As Form0_Main = ShowForm()
            Dim options As New List(Of Tuple(Of CheckBox, Control)) From {
                Tuple.Create(form.FileSyncCheckBox, CType(form.controlFileExtension, Control)),
                Tuple.Create(form.FileIntegrityCheckBox, CType(form.HashTypeComboBox, Control)),
                Tuple.Create(form.OutputFileCheckBox, CType(form.OutputFileAgeingGroupBox, Control)),
                Tuple.Create(form.OutputFileAgeingCheckBox, CType(form.purgeOutputFilesComboBox, Control)),
                Tuple.Create(form.InputLogFileManagementCheckBox, CType(form.InputLogFilePath, Control)),
                Tuple.Create(form.OutputLogFileManagementCheckBox, CType(form.OutputLogFileExt, Control)),
                Tuple.Create(form.ClosureLogFileManagementCheckBox, CType(form.ClosureLogFileName, Control)),
                Tuple.Create(form.MivolixFpMateLogFileManagementCheckBox, CType(form.MivolixFpMateLogFilePath, Control)),
                Tuple.Create(form.LogFileAgeingCheckBox, CType(form.MaxOldLogFiles, Control)),
                Tuple.Create(form.enableLowPaperMsgCheckBox, CType(form.paperRollReplaceTimeInSeconds, Control)),
                Tuple.Create(form.enableLowPaperMsgCheckBox, CType(form.paperLowAlwaysRadioButton, Control))}
            For Each pair As Tuple(Of CheckBox, Control) In options
                ' True, False, True checks that the field appears, disappears and appears again,
                ' so a handler that works only once fails.
                For Each checked As Boolean In {True, False, True}
                    pair.Item1.Checked = checked
                    ' The message names the check box and the state, which tells the two rows for
                    ' enableLowPaperMsgCheckBox apart.
                    Assert.True(checked = OnItsTab(pair.Item2).Visible, pair.Item1.Name & " " & checked)
                Next
            Next
            form.enableMsgBoxCheckBox.Checked = False
            ' Here Enabled, not Visible, is asserted, so this option greys out its child rather
            ' than hiding it.
            Assert.False(form.enableOutputLogMsgBoxCheckBox.Enabled)
            form.enableMsgBoxCheckBox.Checked = True
            Assert.True(form.enableOutputLogMsgBoxCheckBox.Enabled)
        End Using
    End Sub

    <Fact>
    Public Sub TxtShowsItsFormatAndDTypeHidesTheSeparator()
        Using form As Form0_Main = ShowForm()
            OnItsTab(form.InputFileExtensionTxtRadioButton).Checked = True
            Assert.True(form.InputFileTxtFormatGroupBox.Visible And form.TxtFileFieldSeparatorsGroupBox.Visible)
            ' Choosing the Ditron format keeps the format group but hides the separators; Mivolix
            ' brings them back, and XML hides both groups.
            form.TxtFileFormatDitronRadioButton.Checked = True
            Assert.True(form.InputFileTxtFormatGroupBox.Visible)
            Assert.False(form.TxtFileFieldSeparatorsGroupBox.Visible)
            form.TxtFileFormatMivolixRadioButton.Checked = True
            Assert.True(form.TxtFileFieldSeparatorsGroupBox.Visible)
            form.InputFileExtensionXmlRadioButton.Checked = True
            Assert.False(form.InputFileTxtFormatGroupBox.Visible Or form.TxtFileFieldSeparatorsGroupBox.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub ItalianoMakesTheProgramSpeakItalian()
        Using form As Form0_Main = ShowForm()
            ' Index 1 is the entry that SettingsFileTests reads back as Italiano.
            form.LanguageComboBox.SelectedIndex = 1
            Assert.True(OnItsTab(form.LanguageItalianFlag).Visible)
            Assert.False(form.LanguageUnionJackFlag.Visible)
            OnItsTab(form.PrinterInstalledCheckBox).Checked = True
            form.PrinterLANRadioButton.Checked = True
            ' A two-part address is malformed, and the test expects exactly one box, worded in
            ' Italian.
            form.PrinterIPAddressTextBox.Text = "10.0"
            Assert.Contains("Formato indirizzo IP errato", Click(form.PrinterCommunicationTestButton).Single())
        End Using
    End Sub
End Class
