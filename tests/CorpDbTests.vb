Imports System.IO
Imports dgOutCorpDB_1_25
Imports Npgsql
Imports PluginInterface.PluginCommon
Imports Xunit

''' <summary>
''' 001's export into the Telvino database stand-in (PostgreSQL, its address in TELVINO_DB), as
''' the host calls it and through the translator.
''' </summary>
Public Class CorpDbTests
    ''' <summary>
    ''' TELVINO_DB overrides the local default, and Rows queries this plain Npgsql form directly.
    ''' </summary>
    Public Shared ReadOnly Database As String = If(Environment.GetEnvironmentVariable("TELVINO_DB"), "Host=127.0.0.1;Port=5432;Database=telvino;Username=telvino;Password=telvino")
    ''' <summary>
    ''' The plug-in gets the OLE DB form, whose Provider= part the non-Windows OleDb layer removes
    ''' before handing the rest to Npgsql.
    ''' </summary>
    Public Shared ReadOnly ConnString As String = "Provider=SQLOLEDB;" & Database

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test has its own log file and a fresh JSN.
    ''' Rows then reads back only that test's rows.
    ''' </summary>
    Private ReadOnly Log As String = Path.GetTempFileName()
    Private ReadOnly Jsn As String = "T-" & Guid.NewGuid().ToString("N")

    Private Function Header(ByVal defPath As String, Optional ByVal nominal As Integer = 0) As HeadRecType
        Dim h As New HeadRecType
        h.defDATASETNAME = "Line 9"
        h.defDATASET_ID = 42
        h.defPath = defPath
        h.IsNominal = nominal
        Return h
    End Function

    ''' <summary>The rows staged under the process whose measurement rows carry this JSN, in order.</summary>
    Private Shared Function Rows(ByVal jsn As String) As DataTable
        Dim table As New DataTable
        Using conn As New NpgsqlConnection(Database)
            ' Takes the ids of rows carrying the JSN and returns every row with those ids, so the
            ' header row, which has no feature, comes back too. Ordering by id and row_num puts
            ' the header row at index 0, followed by the measurements in order.
            Using cmd As New NpgsqlCommand("SELECT * FROM telvino_import_data WHERE id IN (SELECT id FROM telvino_import_data WHERE jsn = @jsn) ORDER BY id, row_num", conn)
                cmd.Parameters.AddWithValue("jsn", jsn)
                Call New NpgsqlDataAdapter(cmd).Fill(table)
            End Using
        End Using
        Return table
    End Function

    <Fact>
    Public Sub LoadsOneHeaderRowAndOneRowPerMeasurement()
        Dim measures = {Meas("P1", "X", 10, 10.1, "Hole X"), Meas("P1", "Y", 20, 19.9), Meas("P2", "D", 5, 5.05)}
        measures(0).url = 10.5
        ' Export returns the count of measurements written: three here, stored as four rows with
        ' the header row first.
        Assert.Equal(3, Export(New dgOUT_CorpDBV2, Header(""), Sample(Jsn, "Shift", "Late", "Gauge", "G7"), measures, Log, ConnString))
        Dim t = Rows(Jsn)
        Assert.Equal(4, t.Rows.Count)
        Assert.Single(t.Rows.Cast(Of DataRow)().Select(Function(r) r("id")).Distinct())
        Dim head = t.Rows(0)
        ' The header row holds the auxiliary header names, and each measurement row holds the
        ' matching values in the same aux columns. With two pairs, aux_3 stays NULL.
        Assert.Equal({"Shift", "Gauge"}, {head("aux_1"), head("aux_2")})
        Assert.True(IsDBNull(head("feat_name")) And IsDBNull(head("aux_3")))
        Dim first = t.Rows(1)
        Assert.Equal({"P1", "X", "Hole X", "Late", "G7", "input.csv", "Line 9"}, {first("feat_name"), first("meas_name"), first("meas_desc"), first("aux_1"), first("aux_2"), first("sourcefilename"), first("datasetname")})
        Assert.Equal(10.1, first("meas_actlual"))
        Assert.Equal(11.0, first("meas_usl"))
        Assert.Equal(11.0, first("meas_url"))
        Assert.Equal(42, first("dataset_id"))
        Assert.Equal(New Date(2026, 3, 4, 5, 6, 7), first("measdatime"))
        Assert.Equal(1, first("batch_id"))
        Assert.Equal({"P1", "P1", "P2"}, t.Rows.Cast(Of DataRow)().Skip(1).Select(Function(r) r("feat_name")))
    End Sub

    <Fact>
    Public Sub MeasurementTimeIsStoredTheSameUnderAnyCulture()
        ' fi-FI formats dates and decimals differently from the invariant culture, yet the stored
        ' time must equal the one asserted in the test above.
        Assert.Equal(1, UnderCulture("fi-FI", Function() Export(New dgOUT_CorpDBV2, Header(""), Sample(Jsn), {Meas("P1", "X", 10, 10.1)}, Log, ConnString)))
        Assert.Equal(New Date(2026, 3, 4, 5, 6, 7), Rows(Jsn).Rows(1)("measdatime"))
    End Sub

    <Fact>
    Public Sub BatchIdComesFromDefPathOrFromTheWebService()
        ' defPath holds NAME:value options separated by semicolons, and BATCHID sets the batch id
        ' directly.
        Export(New dgOUT_CorpDBV2, Header("BATCHID:77;DATA_OVERWRITE:1"), Sample(Jsn), {Meas("P1", "X", 10, 10.1)}, Log, ConnString)
        Assert.Equal(77, Rows(Jsn).Rows(1)("batch_id"))

        Dim batch As String = "B-" & Guid.NewGuid().ToString("N")
        ' A JSN of its own keeps this second load's rows apart from the first.
        Dim viaService As String = Jsn & "-ws"
        Export(New dgOUT_CorpDBV2, Header("URL:" & WebServiceTests.Location & ";BATCHSTR:" & batch), Sample(viaService), {Meas("P1", "X", 10, 10.1)}, Log, ConnString)
        Dim id As Integer = Rows(viaService).Rows(1)("batch_id")
        Assert.Equal(New TelvinoWebServices.TelvinoInterface() With {.Url = WebServiceTests.Location & "TELVINO/TelvinoWebServices.asmx"}.GetBatchIDByName(batch, -1), id)
        ' The batch name is new, and GetBatchIDByName gives -1 for names the service does not
        ' hold. A positive id therefore shows the service holds it after the load.
        Assert.True(id > 0)
    End Sub

    <Fact>
    Public Sub NominalLoadRunsTheNominalImportAndReturnsTheRowsWritten()
        ' IsNominal 1 takes the nominal import: two rows written, its procedure logged, and three
        ' rows staged counting the header.
        Assert.Equal(2, Export(New dgOUT_CorpDBV2, Header("", 1), Sample(Jsn), {Meas("P1", "X", 10, 0), Meas("P1", "Y", 20, 0)}, Log, ConnString))
        Assert.Contains("ralnezoExecuteTELVINO_IMPORT_NOMINAL_OLEDB: Execute without error.", File.ReadAllText(Log))
        Assert.Equal(3, Rows(Jsn).Rows.Count)
    End Sub

    <Fact>
    Public Sub MeasurementsWithoutNameOrDirectionAreNotWritten()
        ' Entries with an empty name or direction are dropped: four given, two written, with P1
        ' and P4 kept in order.
        Dim measures = {Meas("P1", "X", 10, 10.1), Meas("", "X", 1, 1), Meas("P3", "", 1, 1), Meas("P4", "Z", 2, 2.1)}
        Assert.Equal(2, Export(New dgOUT_CorpDBV2, Header(""), Sample(Jsn), measures, Log, ConnString))
        Assert.Equal({"P1", "P4"}, Rows(Jsn).Rows.Cast(Of DataRow)().Skip(1).Select(Function(r) r("feat_name")))
    End Sub

    <Fact>
    Public Sub TranslatedSamplesLoadIntoTheDatabase()
        Dim service As New TelvinoWebServices.TelvinoInterface() With {.Url = WebServiceTests.Location & "TELVINO/TelvinoWebServices.asmx"}
        Dim known As String = "B-" & Guid.NewGuid().ToString("N")
        Dim unknown As String = known & "-new"
        ' Only the first batch name is registered beforehand; the second stays unknown to the
        ' service.
        Dim knownId As Integer = service.GetOrCreateBatchID(known, 1, 1, 1, 1)
        Dim run As New QdmRun
        run.Translator.OutputPlugin = New dgOUT_CorpDBV2
        run.Translator.ConnString = ConnString
        run.Header.defPath = "URL:" & WebServiceTests.Location
        ' Two samples share one file. After six fixed columns, each column is one sample named by
        ' its JSN. The next two rows give each sample's time and batch name, and each feature row
        ' carries the nominal, the limits and one actual per sample.
        run.Translate("Feature,Characteristic,Description,Nominal,LSL,USL," & Jsn & "-1," & Jsn & "-2",
                      "Created Date Time,,,,,,2026-01-15 08:00:00,2026-01-15 09:00:00",
                      "Batch Name,,,,,," & known & "," & unknown,
                      "P1,X,Hole X,10,-0.5,0.5,10.1,10.2",
                      "P2,X,Hole X,10,-0.5,0.5,10.3,10.4")
        For Each s In run.Samples
            Assert.Equal(1, s.Status)
            Assert.Equal(2, s.FeaturesLoaded)
            Assert.Equal(3, Rows(s.S_SequenceNumber).Rows.Count)
        Next
        ' Index 2 is the second measurement, P2, whose value in the second sample's column is
        ' 10.4.
        Assert.Equal(10.4, Rows(Jsn & "-2").Rows(2)("meas_actlual"))
        ' The file's batch name is only looked up in the web service, never created there.
        Assert.Equal(knownId, Rows(Jsn & "-1").Rows(1)("batch_id"))
        ' The unknown batch name is stored in batch_id as the service's -1.
        Assert.Equal(-1, Rows(Jsn & "-2").Rows(1)("batch_id"))
        Assert.Equal(-1, service.GetBatchIDByName(unknown, -1))
    End Sub
End Class
