' Export: the chosen pay period's totals become the fixed-width payroll file.
Public Class ExportTests
    Implements IDisposable

    ''' <summary>
    ''' A new data folder for every test instance, so periods made here don't leak into other tests.
    ''' </summary>
    Private ReadOnly root As String = LayOutDemo()
    ''' <summary>
    ''' The folder name is the text the pay-period box lists; MakePeriod gives its database the end
    ''' date 2026-12-14.
    ''' </summary>
    Private ReadOnly period As String = root & "ZalvaRex Demo/12-01-2026 to 12-14-2026"
    ''' <summary>
    ''' Location box plus the file name box, which holds "Export.txt" after start-up.
    ''' </summary>
    Private ReadOnly exportFile As String = root & "Out/Export.txt"
    Private form As Zallaria.Exp_Zallaria

    Public Sub Dispose() Implements IDisposable.Dispose
        If form IsNot Nothing Then form.Dispose()
    End Sub

    ' Starts the program and chooses the test's period, exporting to <root>Out.
    Private Sub ChooseThePeriod()
        form = StartForm()
        ' The period is chosen by its listed text; the folder already exists when the form starts,
        ' because MakePeriod runs first.
        form.cboxPayPeriods.Text = Path.GetFileName(period)
        form.TxtFileLocation.Text = root & "Out"
    End Sub

    ' Starts the program on a period made of the given totals rows and exports it.
    Private Function Export(ByVal ParamArray totals() As String) As List(Of String)
        MakePeriod(period, "2026-12-14", totals)
        ChooseThePeriod()
        ' Answer returns the message texts in the order they appeared, which each test compares
        ' whole.
        Return Answer(Sub() form.BtnExport.PerformClick())
    End Function

    Private ReadOnly Property Header As String
        Get
            ' Today's date is part of the header, so it is computed at run time; the company name
            ' is padded to 37 columns and the end date 2026-12-14 appears as N12/14/2026.
            Return "HPAYCOR01" & Format(Now, "MM/dd/yyyy") & "ZalvaRex Corporation".PadRight(37) & "N12/14/2026"
        End Get
    End Property

    <Fact>
    Public Sub Export_WritesHeaderDetailLinesAndTrailer()
        '                     Clocked Hol  Vac  Sick PTO  Jury Ber  OT1 OT2 OT3 AltID  Name
        Dim messages As List(Of String) = Export(
            "2430, 480, 0, 240, 0, 0, 0, 90, 0, 0, '7', 'Smith, Anna'",
            "0, 0, 960, 0, 0, 0, 0, 0, 0, 0, '12', 'Jones, Brian'",
            "4800, 0, 0, 0, 120, 0, 0, 0, 60, 30, '345', 'Garcia, Carla'")

        Assert.Equal({"The export was created successfully!"}, messages)
        ' Worked example: Smith's 2430 clocked minutes are 40.5 hours, written as 00405000, and
        ' OT1 90 minutes as 00001500. The first line also carries Hol 480 minutes as 00008000, and
        ' the later codes leave those sixteen columns blank. The trailer sums regular hours 40.5 +
        ' 0 + 80 = 120.50, OT1 1.50, and the other codes 8 + 4 + 16 + 2 + 1 + 0.5 = 31.50.
        Assert.Equal({
            Header,
            "D000007 004050000015000000080000Hol       ",
            "D000007                000040000sick      ",
            "D000012                000160000Vac       ",
            "D000345 008000000000000000020000PTO       ",
            "D000345                000010000OT2       ",
            "D000345                000005000OT3       ",
            "T00000120.500000000001.500000000031.500000000000.0000000000.00"}, File.ReadAllLines(exportFile))
    End Sub

    <Fact>
    Public Sub Export_WritesTheEarningCodesTypedInTheBoxes()
        ' Lee has 60 minutes in every column but clocked and OT1, so eight detail lines follow,
        ' one per code.
        MakePeriod(period, "2026-12-14", "0, 60, 60, 60, 60, 60, 60, 0, 60, 60, '1', 'Lee, David'")
        ChooseThePeriod()
        form.TxtHoliday.Text = "HOLI"
        form.TxtVac.Text = "VACA"
        form.TxtSick.Text = "SICK"
        form.txtPTO.Text = "PTOX"
        form.txtJury.Text = "JURY"
        form.txtBereavement.Text = "BERE"
        form.TxtOT2.Text = "OVT2"
        form.txtOT3.Text = "OVT3"

        Answer(Sub() form.BtnExport.PerformClick())

        ' The header is skipped, and the code starts after the 32 fixed columns: D, six-digit ID,
        ' a space and three eight-digit hour fields.
        Assert.Equal({"HOLI", "VACA", "SICK", "PTOX", "JURY", "BERE", "OVT2", "OVT3"},
                     File.ReadAllLines(exportFile).Skip(1).Take(8).Select(Function(line) line.Substring(32).Trim()))
    End Sub

    <Fact>
    Public Sub Export_StopsWithAMessage_OnAnEmptyFileNameOrALocationThatCannotBeMade()
        MakePeriod(period, "2026-12-14", "60, 0, 0, 0, 0, 0, 0, 0, 0, 0, '1', 'Lee, David'")
        ChooseThePeriod()
        form.txtFileName.Text = " "
        Assert.Equal({"You must enter a name for the file to continue."}, Answer(Sub() form.BtnExport.PerformClick()))
        ' The blank name stops the export before any file is written.
        Assert.Empty(Directory.GetFiles(root & "Out"))

        form.txtFileName.Text = "Export.txt"
        ' tpData.mdb is a file at the root, so no folder can be made under it.
        form.TxtFileLocation.Text = root & "tpData.mdb/Out"
        Assert.Equal({"Error creating export file." & vbCrLf & vbCrLf & "Check the file location and try again."},
                     Answer(Sub() form.BtnExport.PerformClick()))
    End Sub

    <Fact>
    Public Sub Export_AnEmployeeWithoutAlternativeID_StopsBeforeTheTrailer()
        Dim messages As List(Of String) = Export(
            "60, 0, 0, 0, 0, 0, 0, 0, 0, 0, '1', 'Lee, David'",
            "60, 0, 0, 0, 0, 0, 0, 0, 0, 0, NULL, 'Doe, Jane'")

        Assert.Equal({"Employee " & vbCrLf & vbCrLf & "Doe, Jane" & vbCrLf & vbCrLf &
                      "has an invalid value in the Alternative ID field in the employee's profile."}, messages)
        ' The first employee's line is written before the NULL AltID stops the export, so the file
        ' holds no trailer.
        Assert.Equal({Header, "D000001 000100000000000"}, File.ReadAllLines(exportFile))
    End Sub

    <Fact>
    Public Sub Export_OfAPeriodWhoseDatabaseCannotBeRead_ExportsNothingAndSaysNothing()
        ' The folder holds no tpData.mdb, and OleDbConnection.Open throws for a missing file, so
        ' the period cannot be read.
        Directory.CreateDirectory(period)
        ChooseThePeriod()

        Assert.Empty(Answer(Sub() form.BtnExport.PerformClick()))
        Assert.False(Directory.Exists(root & "Out"))
    End Sub
End Class
