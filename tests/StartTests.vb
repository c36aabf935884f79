' The start: the form opens on the stand-ins and lists companies and pay periods.
Public Class StartTests
    Implements IDisposable

    ''' <summary>
    ''' A new data folder per test instance, laid out with two companies and the demo company's
    ''' periods.
    ''' </summary>
    Private ReadOnly root As String = LayOutDemo()
    Private form As Zallaria.Exp_Zallaria

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
    End Sub

    ''' <summary>
    ''' GetItemText compares the text shown, whatever type the items are.
    ''' </summary>
    Private Function Items(ByVal box As ComboBox) As List(Of String)
        Return box.Items.Cast(Of Object)().Select(Function(item) box.GetItemText(item)).ToList()
    End Function

    <Fact>
    Public Sub Start_ListsCompaniesAndPeriods_AndPreselectsTheLastExtracted()
        form = StartForm()

        Assert.Equal("Zallaria Export    Version: 1.0.0", form.Text)
        Assert.Equal({"ZalvaRex Demo", "Second Company"}, Items(form.cboxCompany))
        ' Sorted first, because the order in which folders are listed is not fixed.
        Assert.Equal({"11-02-2026 to 11-15-2026", "11-16-2026 to 11-29-2026"}, Items(form.cboxPayPeriods).OrderBy(Function(p) p))
        Assert.Equal("ZalvaRex Demo", form.cboxCompany.Text)
        ' The preselected period is the one named in file.tmp, the same one tpGetExportFileTmp
        ' returns below.
        Assert.Equal("11-16-2026 to 11-29-2026", form.cboxPayPeriods.Text)
        Assert.Equal(root & "Export", form.TxtFileLocation.Text)
        Assert.Equal("Export.txt", form.txtFileName.Text)
    End Sub

    <Fact>
    Public Sub StartWithoutDataPath_ShowsTheMessageAndEnds()
        Dim home As String = Path.Combine(Path.GetTempPath(), "zallaria-home-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(home)
        ' The test assembly itself runs as the child, and its Main starts the program. HOME points
        ' at an empty folder, so Mono's current-user registry there holds no DataPath key.
        Dim info As New ProcessStartInfo("mono", """" & GetType(StartTests).Assembly.Location & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        info.EnvironmentVariables("HOME") = home
        Using child As Process = Process.Start(info)
            ' Reading the output to the end before waiting keeps the child from blocking on a full
            ' pipe.
            Dim output As String = child.StandardOutput.ReadToEnd()
            Assert.True(child.WaitForExit(60000))
            ' Mono sometimes fails in the finalizers of the ending process (exit code 255), so the
            ' end is checked by the output alone.
            Assert.Equal("The data path has not been established." & vbCrLf & vbCrLf &
                         "Run 'tpCentral' and configure you software before attempting to export time data." & vbLf, output)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingACompany_RefreshesThePayPeriods()
        form = StartForm()

        form.cboxCompany.SelectedIndex = 1
        ' Second Company has no period folders, so the box holds only the placeholder.
        Assert.Equal({"No Extracted Pay Period"}, Items(form.cboxPayPeriods))

        form.cboxCompany.SelectedIndex = 0
        Assert.Equal(2, form.cboxPayPeriods.Items.Count)
    End Sub

    <Fact>
    Public Sub ChoosingAPayPeriod_PointsTheExportAtItsFolder()
        form = StartForm()
        form.TxtFileLocation.Text = root & "Out"

        form.cboxPayPeriods.Text = "11-02-2026 to 11-15-2026"
        Answer(Sub() form.BtnExport.PerformClick())

        ' The header ends with N and the chosen period's end date, which shows the export read
        ' that folder's database.
        Assert.EndsWith("N11/15/2026", File.ReadAllLines(root & "Out/Export.txt")(0))
    End Sub

    <Fact>
    Public Sub TPGetDataPath_ReadsTheKeyOrReturnsFalseWithoutIt()
        ' The key set by LayOutDemo is read into tpDataPath: the root ending in "/", the database
        ' under it, and an empty UNC.
        Assert.True(Zallaria.tpCommonMod.TPGetDataPath())
        Assert.Equal(root, Zallaria.tpCommonMod.tpDataPath.Root)
        Assert.Equal(root & "tpData.mdb", Zallaria.tpCommonMod.tpDataPath.Database)
        Assert.Equal("", Zallaria.tpCommonMod.tpDataPath.UNC)

        ClearDataPath()
        ' Once the key is deleted, TPGetDataPath reports False.
        Assert.False(Zallaria.tpCommonMod.TPGetDataPath())
    End Sub

    <Fact>
    Public Sub TpGetExportFileTmp_ReadsTheFileOrLeavesTheNameWithoutIt()
        Zallaria.tpCommonMod.TPGetDataPath()
        Dim name As String = "unchanged"
        Assert.True(Zallaria.tpASCIIFileMod.tpGetExportFileTmp(name))
        ' The name comes back through the ByRef argument from Payroll Exports/file.tmp.
        Assert.Equal(root & "ZalvaRex Demo/11-16-2026 to 11-29-2026", name)

        File.Delete(root & "Payroll Exports/file.tmp")
        name = "unchanged"
        Assert.False(Zallaria.tpASCIIFileMod.tpGetExportFileTmp(name))
        ' Without the file the function returns False and leaves the argument untouched.
        Assert.Equal("unchanged", name)
    End Sub

    <Fact>
    Public Sub UpdatePayPeriodList_HandlesAnEmptyFolderAndAGivenPath()
        form = StartForm()
        form.cboxCompany.SelectedIndex = 1
        ' An empty company folder still yields the placeholder item.
        Directory.CreateDirectory(root & "Second Company")
        form.UpdatePayPeriodList("")
        Assert.Equal({"No Extracted Pay Period"}, Items(form.cboxPayPeriods))

        Directory.CreateDirectory(root & "Second Company/12-01-2026 to 12-14-2026")
        form.UpdatePayPeriodList("")
        Assert.Equal({"12-01-2026 to 12-14-2026"}, Items(form.cboxPayPeriods))

        form.cboxCompany.SelectedIndex = 0
        ' The path uses a backslash separator, and both company and period are still picked out of
        ' it.
        form.UpdatePayPeriodList(root & "ZalvaRex Demo\11-02-2026 to 11-15-2026")
        Assert.Equal("ZalvaRex Demo", form.cboxCompany.Text)
        Assert.Equal("11-02-2026 to 11-15-2026", form.cboxPayPeriods.Text)
    End Sub
End Class
