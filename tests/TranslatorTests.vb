Imports System.IO
Imports ErrorsAndEvents
Imports Xunit

Public Class TranslatorTests
    Private ReadOnly Run As New QdmRun

    ''' <summary>
    ''' The first six columns describe features and each later column is one sample. Rows with empty
    ''' descriptive cells give per-sample values; Meas Type marks S1 as actual values and S2 as
    ''' deviations.
    ''' </summary>
    Private Shared ReadOnly TwoSamples() As String = {
        "Feature,Characteristic,Description,Nominal,LSL,USL,S1,S2",
        "Created Date Time,,,,,,2026-01-15 08:00:00,2026-01-15 09:00:00",
        "Batch Name,,,,,,L1,L2",
        "Meas Type,,,,,,ACT,DEV",
        "P1,X,Hole X,10,-0.5,0.25,10.1,0.2",
        "P2,DEV,Width,5,,,5.3,-0.1"}

    <Fact>
    Public Sub TranslatesEachSampleIntoTheDb2File()
        ' Two samples come out of two sample columns. Each reads both feature rows, is valid and
        ' has status 1.
        Assert.Equal(1, Run.Translate(TwoSamples))
        Assert.Equal(2, Run.Samples.Length)
        For Each s In Run.Samples
            Assert.Equal(1, s.Status)
            Assert.Equal(2, s.FeaturesRead)
            Assert.Equal(1, s.FeaturesLoaded)
            Assert.Equal("Valid", s.FileFormatValidity)
        Next
        Dim l = Run.OutputLines()
        Assert.Single(l, Function(x) x = "DCSDB2 v 1.0")
        ' Created Date Time, Batch Name and Meas Type produce no aux column. The batch name lands
        ' in the BATCH cell and the date is written month/day/year.
        Assert.Equal("JSN,DATE,TIME,BATCH,P1_X,P2_DEV", l(l.Length - 3))
        Assert.Equal("S1,01/15/2026,08:00:00,L1,10.100000,5.300000", l(l.Length - 2))
        Assert.Equal("S2,01/15/2026,09:00:00,L2,10.200000,4.900000", l(l.Length - 1))
    End Sub

    <Fact>
    Public Sub DevColumnsAddTheNominalAndLimitsBecomeAbsolute()
        Run.Translate(TwoSamples)
        ' Worked example: S2 holds deviations, so 0.2 + 10 = 10.2 and -0.1 + 5 = 4.9. P1's limits
        ' -0.5 and 0.25 around nominal 10 become 9.5 and 10.25. P2's empty limits become its
        ' nominal, 5.
        Assert.Equal({"S2", "01/15/2026", "09:00:00", "L2", "10.200000", "4.900000"}, Run.OutputLines().Last().Split(","c))
        Assert.Equal({"9.500000", "5.000000"}, Run.Row("LSL").Skip(4).ToArray())
        Assert.Equal({"10.250000", "5.000000"}, Run.Row("USL").Skip(4).ToArray())
    End Sub

    <Fact>
    Public Sub SemicolonInTheFirstLineIsTheDelimiter()
        ' Every comma becomes a semicolon, and the output row must be unchanged from the comma
        ' version.
        Run.Translate(TwoSamples.Select(Function(l) l.Replace(",", ";")).ToArray())
        Assert.Equal("S1,01/15/2026,08:00:00,L1,10.100000,5.300000", Run.OutputLines()(Run.OutputLines().Length - 2))
    End Sub

    <Fact>
    Public Sub EachColumnAndEachRowIsReadOnce()
        ' USL comes before LSL here, and the P1,X row repeats. One sample column still gives one
        ' sample, and all three feature rows count as read.
        Run.Translate("Feature,Characteristic,Description,Nominal,USL,LSL,S1",
                      "Created Date Time,,,,,,",
                      "P1,X,Hole X,10,0.5,-0.5,10.1",
                      "P1,X,Hole X,10,0.5,-0.5,10.1",
                      "P1,Y,Hole X,10,0.5,-0.5,10.2")
        Assert.Equal("S1", Assert.Single(Run.Samples).S_SequenceNumber)
        Assert.Equal(3, Run.Samples(0).FeaturesRead)
    End Sub

    <Fact>
    Public Sub AuxRowsGoIntoEachSamplesAuxLists()
        ' Unknown rows such as Shift and Gauge become aux headers in file order, each sample
        ' keeping its own value. The output row has an empty batch cell, then the aux values, then
        ' the measures.
        Run.Translate("Feature,Characteristic,Description,Nominal,LSL,USL,S1,S2",
                      "Created Date Time,,,,,,2026-01-15 08:00:00,2026-01-15 09:00:00",
                      "Shift,,,,,,Early,Late",
                      "Gauge,,,,,,G1,G2",
                      "P1,X,Hole X,10,-0.5,0.5,10.1,10.2")
        Assert.Equal({"Shift", "Gauge"}, Run.Samples(0).S_LIST_AUX_HEADERS)
        Assert.Equal({"Early", "G1"}, Run.Samples(0).S_LIST_AUX_VALUES)
        Assert.Equal({"Late", "G2"}, Run.Samples(1).S_LIST_AUX_VALUES)
        Assert.Equal("S2,01/15/2026,09:00:00,,Late,G2,10.200000", Run.OutputLines().Last())
    End Sub

    <Fact>
    Public Sub NominalLoadsAndFilesWithoutSampleColumnsGiveOneSample()
        ' With IsNominal set, one sample of LoadType Nominal is made from the first sample column,
        ' and its measure cells are 0.000000.
        Run.Header.IsNominal = 1
        Assert.Equal(1, Run.Translate(TwoSamples))
        Assert.Single(Run.Samples)
        Assert.Equal("Nominal", Run.Samples(0).LoadType)
        Assert.Equal(1, Run.Samples(0).Status)
        Assert.Equal("S1,01/15/2026,08:00:00,L1,0.000000,0.000000", Run.OutputLines().Last())

        Dim noSampleColumns As New QdmRun
        ' With no sample columns, one Actual sample is still produced, with sequence number "A".
        Assert.Equal(1, noSampleColumns.Translate("Feature,Characteristic,Description,Nominal,LSL,USL",
                                         "Created Date Time,,,,,",
                                         "P1,X,Hole X,10,-0.5,0.5"))
        Assert.Single(noSampleColumns.Samples)
        Assert.Equal("A", noSampleColumns.Samples(0).S_SequenceNumber)
        Assert.Equal("Actual", noSampleColumns.Samples(0).LoadType)
        Assert.Equal(1, noSampleColumns.Samples(0).Status)
    End Sub

    <Fact>
    Public Sub BatchNameReachesTheBatchCellUnlessDefPathHoldsBatchId()
        ' Without a BATCHID token the batch name fills cell 3. With BATCHID:12 the cell is empty,
        ' and a leading underscore in the name is kept.
        Run.Header.defPath = "LINE3"
        Run.Translate(TwoSamples)
        Assert.Equal("L2", Run.OutputLines().Last().Split(","c)(3))

        Dim withId As New QdmRun
        withId.Header.defPath = "LINE3;BATCHID:12"
        withId.Translate(TwoSamples)
        Assert.Equal("", withId.OutputLines().Last().Split(","c)(3))

        Dim underscore As New QdmRun
        Assert.Equal(1, underscore.Translate(TwoSamples.Select(Function(l) l.Replace(",L2", ",_L2")).ToArray()))
        Assert.Equal("_L2", underscore.OutputLines().Last().Split(","c)(3))
    End Sub

    <Fact>
    Public Sub ExpectedFeaturesValidateEachSample()
        Dim qdm() As String = {
            "Feature,Characteristic,Description,Nominal,LSL,USL,S1,S2",
            "Created Date Time,,,,,,2026-01-15 08:00:00,2026-01-15 09:00:00",
            "P1,DEV,Hole,10,-1,1,10.1,10.2"}

        ' An expected measure with matching name and direction passes every sample, with a 100
        ' percent feature match.
        Run.Translator._ValidMeasArray = {Meas("P1", "DEV", 10, 0)}
        Assert.Equal(1, Run.Translate(qdm))
        Assert.All(Run.Samples, Sub(s) Assert.Equal(1, s.Status))
        Assert.Equal(100.0, Run.Samples(0).PercentFeatureMatch)

        Dim wrongName As New QdmRun
        wrongName.Translator._ValidMeasArray = {Meas("Q9", "DEV", 10, 0)}
        ' A name not in the file fails with -2, both for the call and for S1, and no output file
        ' is written.
        Assert.Equal(-2, wrongName.Translate(qdm))
        Assert.Equal(-2, wrongName.Samples(0).Status)
        Assert.Equal(" SampleID: [S1] - Failed MeasName Validation.", wrongName.Samples(0).ReportSentMessage)
        Assert.False(File.Exists(wrongName.Header.defOutFileName))

        Dim farOff As New QdmRun
        farOff.Translator._ValidMeasArray = {Meas("P1", "DEV", 100, 0)}
        ' A nominal of 100 against the file's 10 fails proximity with -3, shown on S2.
        Assert.Equal(-3, farOff.Translate(qdm))
        Assert.Equal(-3, farOff.Samples(1).Status)
        Assert.Equal(" SampleID: [S2] - Failed Proximity Validation.", farOff.Samples(1).ReportSentMessage)

        Dim noFeatures As New QdmRun
        noFeatures.Translator._ValidMeasArray = {Meas("P1", "DEV", 10, 0)}
        ' With only the first two lines there are no feature rows, and validation returns -2.
        Assert.Equal(-2, noFeatures.Translate(qdm.Take(2).ToArray()))
    End Sub

    <Fact>
    Public Sub ErrorsMarkTheSampleInHandOrReturnMinus95()
        ' The P2 row has one value fewer than there are sample columns. S1 still loads, while S2
        ' gets -9 and a read-failure message.
        Run.Translate("Feature,Characteristic,Description,Nominal,LSL,USL,S1,S2",
                      "Created Date Time,,,,,,2026-01-15 08:00:00,2026-01-15 09:00:00",
                      "P1,X,Hole X,10,-0.5,0.5,10.1,10.2",
                      "P2,X,Hole X,10,-0.5,0.5,10.1")
        Assert.Equal(1, Run.Samples(0).Status)
        Assert.Equal(-9, Run.Samples(1).Status)
        Assert.StartsWith("File could not be read:", Run.Samples(1).ReportSentMessage)

        Dim noParameters As New QdmRun
        ' With no expected-measure array at all, the whole translation returns -95.
        noParameters.Translator._ValidMeasArray = Nothing
        Assert.Equal(-95, noParameters.Translate(TwoSamples))
    End Sub

    <Fact>
    Public Sub SplitTrimAndSplitTbl()
        Dim t As New dgQDMXL.dgTranslator_Plugin
        Assert.Equal({"""a", """b", "c"}, t.SplitTrim("""a"",""b"",""c"""))
        ' Any character in the delimiter string separates fields, runs of delimiters collapse, and
        ' edge blanks are dropped. A line with no text gives one empty string.
        Assert.Equal({"a", "b", "c"}, t.SplitTbl("  a  b,c ", " ,"))
        Assert.Equal({"one"}, t.SplitTbl("one"))
        Assert.Equal({""}, t.SplitTbl("   "))
    End Sub
End Class
