Imports System.IO
Imports ErrorsAndEvents
Imports PluginInterface.PluginCommon
Imports Xunit

Public Class Db2Tests
    ''' <summary>
    ''' xUnit creates a new instance for each test, so every test gets its own empty folder under
    ''' the temp path and cannot see another test's db2.csv or log.txt.
    ''' </summary>
    Private ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "backend-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Writer As New dgOutDB2_1_0.dgOUT_DB2_1_0

    Public Sub New()
        Directory.CreateDirectory(Folder)
    End Sub

    ''' <summary>
    ''' Fixed part, dataset and operator values let the header-block assertions match exact lines.
    ''' defPath carries the batch tokens exercised in BatchCellComesFromBatchStrBeforeBatchOnly.
    ''' Output always goes to db2.csv in the test folder.
    ''' </summary>
    Private Function Export(ByVal defPath As String, ByVal append As Boolean, ByVal jsn As String, ByVal ParamArray measures() As Dcs_DataPullSessionInfo.MEASTYPE) As Integer
        Dim header As New HeadRecType
        header.defPARTID = "P-7"
        header.defDATASETNAME = "Line 7"
        header.defOPERATOR = "Ann"
        header.defPath = defPath
        header.defLAB = ""
        header.defOutFileName = Path.Combine(Folder, "db2.csv")
        Return Export(header, append, jsn, measures)
    End Function

    Private Function Export(ByVal header As HeadRecType, ByVal append As Boolean, ByVal jsn As String, ByVal measures() As Dcs_DataPullSessionInfo.MEASTYPE) As Integer
        ' Every export hands the plug-in one sample whose sequence number is jsn, with one aux
        ' column "Shift" holding "Late". That is why each data row has "Late" in its fifth cell.
        Return Host.Export(Writer, header, Sample(jsn, "Shift", "Late"), measures, Path.Combine(Folder, "log.txt"), "", append)
    End Function

    Private Function Lines() As String()
        Return File.ReadAllLines(Path.Combine(Folder, "db2.csv"))
    End Function

    <Fact>
    Public Sub WritesTheHeaderBlockAndOneDataRow()
        ' Worked example: P1 with direction X becomes column P1_X, while an empty direction leaves
        ' just P1. COL_ID numbers the measure columns from 0. NOMS is nom and LSL is nom - 1 (Meas
        ' sets ldl that way), so 10 and 5 give 9.000000 and 4.000000.
        Assert.Equal(1, Export("", False, "J1", Meas("P1", "X", 10, 10.25), Meas("P1", "", 5, 4.5)))
        Dim l = Lines()
        Assert.Equal("DCSDB2 v 1.0", l(0))
        Assert.Equal("DataSetName,Line 7", l(1))
        Assert.Equal("Part Name/Number,P-7", l(3))
        Assert.Equal("DataLevel1,Ann", l(4))
        Assert.Equal("COL_ID,,,,,0,1", l(8))
        Assert.Equal("NOMS,,,,,10.000000,5.000000", l(12))
        Assert.Equal("LSL,,,,,9.000000,4.000000", l(13))
        ' The column-name row and the data row are the file's last two lines. The batch cell is
        ' empty because defPath is empty.
        Assert.Equal("JSN,DATE,TIME,BATCH,Shift,P1_X,P1", l(l.Length - 2))
        Assert.Equal("J1,03/04/2026,05:06:07,,Late,10.250000,4.500000", l(l.Length - 1))
    End Sub

    <Fact>
    Public Sub DateAndTimeAreWrittenTheSameUnderAnyCulture()
        ' The thread's culture formats dates differently from month/day/year with slashes.
        ' Host.Export builds DateTimeStr inside this lambda, so the plug-in receives that
        ' culture's text and must still write the same cells.
        UnderCulture("fi-FI", Function() Export("", False, "J1", Meas("P1", "X", 10, 10.25)))
        Assert.Equal("J1,03/04/2026,05:06:07,,Late,10.250000", Lines().Last())
    End Sub

    <Fact>
    Public Sub AppendModeWritesTheHeaderBlockOnceAndOverwriteModeReplacesTheFile()
        ' Both calls append to one file. The header block must appear once, and the rows follow in
        ' call order.
        Export("", True, "J1", Meas("P1", "X", 10, 10.1))
        Export("", True, "J2", Meas("P1", "X", 10, 10.2))
        Dim l = Lines()
        Assert.Single(l, Function(x) x = "DCSDB2 v 1.0")
        Assert.StartsWith("J1,", l(l.Length - 2))
        Assert.StartsWith("J2,", l(l.Length - 1))

        ' A non-append export replaces the file: J1 and J2 are gone, and one fresh header block
        ' precedes J3.
        Export("", False, "J3", Meas("P1", "X", 10, 10.3))
        l = Lines()
        Assert.Single(l, Function(x) x = "DCSDB2 v 1.0")
        Assert.DoesNotContain(l, Function(x) x.StartsWith("J1,") Or x.StartsWith("J2,"))
        Assert.StartsWith("J3,", l(l.Length - 1))
    End Sub

    <Fact>
    Public Sub BatchCellComesFromBatchStrBeforeBatchOnly()
        ' Cell 3 is the batch cell. With only BATCHONLY its value is used. Once BATCHSTR is
        ' present it wins even though it comes later, and " S9 " is trimmed to "S9".
        Export("a;BATCHONLY:B1", False, "J1", Meas("P1", "X", 10, 10))
        Assert.Equal("B1", Lines().Last().Split(","c)(3))
        Export("BATCHONLY:B1;BATCHSTR: S9 ", False, "J1", Meas("P1", "X", 10, 10))
        Assert.Equal("S9", Lines().Last().Split(","c)(3))
    End Sub

    <Fact>
    Public Sub EncodingInDefLabChoosesTheFileEncoding()
        Dim header As New HeadRecType
        header.defOutFileName = Path.Combine(Folder, "db2.csv")
        ' With defLAB empty, the default encoding cannot hold ö and ß, so each is written as '?'.
        Export(header, False, "J1", {Meas("P1", "X", 1, 1, "Größe")})
        Assert.Contains("DESCRIPTION,,,,,Gr??e", Lines())

        ' An encoding= setting in defLAB picks the file encoding, so the file is read back as
        ' UTF-8 to compare.
        header.defLAB = "encoding=utf-8"
        Export(header, False, "J1", {Meas("P1", "X", 1, 1, "Größe")})
        Assert.Contains("DESCRIPTION,,,,,Größe", File.ReadAllLines(header.defOutFileName, System.Text.Encoding.UTF8))
    End Sub

    <Fact>
    Public Sub AFailedWriteReturnsZeroAndLogsWhy()
        Dim header As New HeadRecType
        ' The output name is the folder itself, so the file cannot be opened. The export returns 0
        ' and appends an error line naming the routine to log.txt.
        header.defOutFileName = Folder
        Assert.Equal(0, Export(header, False, "J1", {Meas("P1", "X", 10, 10)}))
        Assert.Contains("dcsWrite_MELDELIA_DB2_CSV_FROM_MEASTYPE_ARRAY error: ", File.ReadAllText(Path.Combine(Folder, "log.txt")))
    End Sub

    <Fact>
    Public Sub NullMarkerIsWrittenAsAnEmptyCell()
        ' 99999999.0 is treated as the null marker: P1's cell stays empty while P2 still prints as
        ' 10.500000.
        Export("", False, "J1", Meas("P1", "X", 10, 99999999.0), Meas("P2", "X", 10, 10.5))
        Assert.Equal("J1,03/04/2026,05:06:07,,Late,,10.500000", Lines().Last())
    End Sub
End Class
