' Close, Browse and Check for Updates.
Public Class ButtonTests
    Implements IDisposable

    ''' <summary>
    ''' Each test instance gets its own new data folder from LayOutDemo, with the DataPath registry
    ''' key pointing at it, so the settings file one test writes is never read by another.
    ''' </summary>
    Private ReadOnly root As String = LayOutDemo()
    Private form As Zallaria.Exp_Zallaria

    ''' <summary>
    ''' xUnit creates a new instance for every test and disposes it afterwards; form stays Nothing
    ''' only if the test failed before starting it.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
    End Sub

    <Fact>
    Public Sub Close_SavesTheSettings_AndTheNextStartReadsThemBack()
        form = StartForm()
        form.TxtFileLocation.Text = root & "Payroll"
        form.txtFileName.Text = "Week.txt"
        form.TxtOT2.Text = "O2"
        form.txtOT3.Text = "O3"
        form.TxtVac.Text = "V"
        form.TxtHoliday.Text = "H"
        form.TxtSick.Text = "S"
        form.txtPTO.Text = "P"
        form.txtJury.Text = "J"
        form.txtBereavement.Text = "B"

        ' BtnClose_Click saves with SetZallariaDefinitions, then ends the process with End.
        form.SetZallariaDefinitions()
        ' The settings file is line based: a version line, a line of stars, then the ten boxes in
        ' the order they were filled above, so ReadAllLines checks both order and count.
        Assert.Equal({"V4.00", "*******************************", root & "Payroll", "Week.txt", "O2", "O3", "V", "H", "S", "P", "J", "B"},
                     File.ReadAllLines(root & "ExportDef/TP_Zallaria.def"))

        ' A second form is started while the first is still open; its Load must fill the same ten
        ' boxes from the file, which closes the round trip.
        Using again As Zallaria.Exp_Zallaria = StartForm()
            Assert.Equal({root & "Payroll", "Week.txt", "O2", "O3", "V", "H", "S", "P", "J", "B"},
                         {again.TxtFileLocation.Text, again.txtFileName.Text, again.TxtOT2.Text, again.txtOT3.Text, again.TxtVac.Text,
                          again.TxtHoliday.Text, again.TxtSick.Text, again.txtPTO.Text, again.txtJury.Text, again.txtBereavement.Text})
        End Using
    End Sub

    <Fact>
    Public Sub GetZallariaDefinitions_OnAShortFile_KeepsTheFieldsReadBeforeTheEnd()
        form = StartForm()
        ' The file stops after the OT2 line: five lines instead of twelve.
        File.WriteAllText(root & "ExportDef/TP_Zallaria.def", "V4.00" & vbCrLf & "***" & vbCrLf & "/elsewhere" & vbCrLf & "Short.txt" & vbCrLf & "O2")

        form.GetZallariaDefinitions()

        ' The three fields present take the file's values, while the OT3 box keeps the text it had
        ' after start-up.
        Assert.Equal({"/elsewhere", "Short.txt", "O2", "OT3"}, {form.TxtFileLocation.Text, form.txtFileName.Text, form.TxtOT2.Text, form.txtOT3.Text})
    End Sub

    <Fact>
    Public Sub Browse_OpensAtTheFileLocation_AndCancellingKeepsIt()
        form = StartForm()
        Dim opened As String = Nothing

        ' Answer closes the folder dialog as soon as its timer sees it; onDialog records
        ' SelectedPath while the dialog is still open, which is the folder it opened on. Closing
        ' it counts as cancelling, so the location box must stay as it was.
        Answer(Sub() form.BtnBrowse.PerformClick(), Sub() opened = form.FolderBrowser.SelectedPath)

        Assert.Equal(root & "Export", opened)
        Assert.Equal(root & "Export", form.TxtFileLocation.Text)
    End Sub

    <Fact>
    Public Sub CheckForUpdates_WithoutTheUpdater_ShowsBothMessages()
        form = StartForm()

        ' The click shows two message boxes; only the second one's text is compared.
        Dim messages As List(Of String) = Answer(Sub() form.btnUpdates.PerformClick())

        Assert.Equal(2, messages.Count)
        Assert.Equal("Failed to launch Zallaria Updater." & vbCrLf & vbCrLf &
                     "Check to make sure that Zallaria Updater is installed on this computer.", messages(1))
    End Sub
End Class
