' The start: does the host's part for one QDM CSV file. It creates the translator, gives it the
' file, the header, the log, the expected features (none) and the output plug-in, calls
' Translate and prints what came back for each sample.
Imports ErrorsAndEvents
Imports PluginInterface.PluginCommon

Module Program

    Function Main(ByVal args() As String) As Integer
        ' Fewer than three arguments prints the usage and exits with 2, the same code an unknown
        ' output kind gets below.
        If args.Length < 3 Then
            Console.WriteLine("usage: example.exe <qdm.csv> db2 <output.csv> [defPath] [--nominal]")
            Console.WriteLine("       example.exe <qdm.csv> corpdb <connection string> [defPath] [--nominal]")
            Return 2
        End If
        Dim inputFile As String = args(0)
        ' Lowercased, so "DB2" or "CorpDB" match the cases below as well.
        Dim outputKind As String = args(1).ToLower()
        Dim output As String = args(2)
        Dim nominal As Boolean = Array.IndexOf(args, "--nominal") >= 0
        Dim defPath As String = ""
        ' Only the fourth argument can be defPath, while --nominal is found at any position. So
        ' "in.csv db2 out.csv --nominal" sets nominal and leaves defPath empty.
        If args.Length > 3 AndAlso args(3) <> "--nominal" Then defPath = args(3)

        Dim header As New HeadRecType
        header.defPARTID = "PART-100"
        header.defDATASETNAME = "Example dataset"
        header.defDATASET_ID = 1
        header.defOPERATOR = Environment.UserName
        header.defPath = defPath
        header.IsNominal = If(nominal, 1, 0)
        header.defSINGLEOUTFILE = True

        Dim translator As New dgQDMXL.dgTranslator_Plugin
        translator.FileName = inputFile
        translator.OriginalFileName = inputFile
        Select Case outputKind
            Case "db2"
                header.defOutFileName = output
                ' For db2 the third argument is the output file, and the log sits beside it with
                ' .log appended. For corpdb it is the connection string, and the log goes to the
                ' temp folder.
                translator.LogFile = output & ".log"
                translator.ConnString = ""
                translator.OutputPlugin = New dgOutDB2_1_0.dgOUT_DB2_1_0
            Case "corpdb"
                translator.LogFile = IO.Path.Combine(IO.Path.GetTempPath(), "example-corpdb.log")
                translator.ConnString = output
                translator.OutputPlugin = New dgOutCorpDB_1_25.dgOUT_CorpDBV2
            Case Else
                Console.WriteLine("unknown output kind: " & outputKind)
                Return 2
        End Select
        translator.defHeader = header
        translator._ValidMeasArray = New Dcs_DataPullSessionInfo.MEASTYPE() {Nothing}

        ' Starts as Nothing and is filled through Translate's ByRef parameter, so the array and
        ' each entry are checked before use.
        Dim samples() As Dcs_DataPullSession_ChildInfo = Nothing
        Console.WriteLine("Translate returned " & translator.Translate(samples))
        If samples IsNot Nothing Then
            For Each sample As Dcs_DataPullSession_ChildInfo In samples
                If sample Is Nothing Then Continue For
                Console.WriteLine(String.Format("sample {0}: status {1}, features read {2}, features loaded {3}, message '{4}'",
                    sample.S_SequenceNumber, sample.Status, sample.FeaturesRead, sample.FeaturesLoaded, sample.ReportSentMessage))
            Next
        End If
        ' Exits 0 whatever Translate returned; only the argument errors above give 2.
        Return 0
    End Function

End Module
