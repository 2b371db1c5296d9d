Imports System.IO
Imports ErrorsAndEvents
Imports PluginInterface
Imports PluginInterface.PluginCommon

''' <summary>
''' Joins the parts as the host does: a QDM file made by the test, the translator, its header and
''' the DB2 output plug-in writing into a folder of the test's own.
''' </summary>
Public Class QdmRun
    ''' <summary>
    ''' The unique GUID keeps several QdmRun objects created in one test from sharing input, output
    ''' or log files.
    ''' </summary>
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "backend-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Header As New HeadRecType
    Public ReadOnly Translator As New dgQDMXL.dgTranslator_Plugin
    ''' <summary>
    ''' Filled by Translate with one entry per sample the translator produces; tests inspect it only
    ''' after Translate returns.
    ''' </summary>
    Public Samples() As Dcs_DataPullSession_ChildInfo
    Public Result As Integer

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Header.defPARTID = "P-1"
        Header.defDATASETNAME = "DS"
        Header.defDATASET_ID = 1
        Header.defOPERATOR = "op"
        ' Every sample's row goes into out.csv, which the tests read under a single header block.
        Header.defSINGLEOUTFILE = True
        Header.defOutFileName = Path.Combine(Folder, "out.csv")
        Translator.LogFile = Path.Combine(Folder, "log.txt")
        Translator.ConnString = ""
        Translator.OutputPlugin = New dgOutDB2_1_0.dgOUT_DB2_1_0
        ' This default works for most tests. ExpectedFeaturesValidateEachSample replaces it with
        ' expected measures, and another test sets the whole array to Nothing to get -95.
        Translator._ValidMeasArray = New Dcs_DataPullSessionInfo.MEASTYPE() {Nothing}
    End Sub

    ''' <summary>
    ''' Each call overwrites input.csv and points both file names at it. It assigns the header here,
    ''' so changes a test makes to Header after construction still reach the translator.
    ''' </summary>
    Public Function Translate(ByVal ParamArray qdmLines() As String) As Integer
        Dim input As String = Path.Combine(Folder, "input.csv")
        File.WriteAllLines(input, qdmLines)
        Translator.FileName = input
        Translator.OriginalFileName = input
        Translator.defHeader = Header
        Result = Translator.Translate(Samples)
        Return Result
    End Function

    Public Function OutputLines() As String()
        Return File.ReadAllLines(Header.defOutFileName)
    End Function

    ''' <summary>The DB2 file's row that starts with the label, split into cells.</summary>
    Public Function Row(ByVal label As String) As String()
        ' The label must be present. If no line starts with it, Find returns Nothing and the Split
        ' call throws.
        Return Array.Find(OutputLines(), Function(l) l.StartsWith(label & ",")).Split(","c)
    End Function
End Class

''' <summary>Samples and measures as the translator hands them on, and the output plug-in set up as the translators' base does.</summary>
Public Module Host
    ''' <summary>
    ''' Limits are absolute, nominal minus and plus one, so nom 10 gives ldl 9 and udl 11.
    ''' </summary>
    Public Function Meas(ByVal name As String, ByVal dir As String, ByVal nom As Double, ByVal actl As Double, Optional ByVal description As String = "") As Dcs_DataPullSessionInfo.MEASTYPE
        Dim m As New Dcs_DataPullSessionInfo.MEASTYPE
        m.MeasName = name
        m.MeasDir = dir
        m.nom = nom
        m.ldl = nom - 1
        m.udl = nom + 1
        m.actl = actl
        m.description = description
        Return m
    End Function

    ''' <summary>
    ''' Aux arguments must come in header, value pairs, since each step reads index i + 1. The
    ''' sample time is fixed so date and time cells are predictable.
    ''' </summary>
    Public Function Sample(ByVal jsn As String, ByVal ParamArray auxHeadersAndValues() As String) As Dcs_DataPullSession_ChildInfo
        Dim s As New Dcs_DataPullSession_ChildInfo
        s.S_SequenceNumber = jsn
        s.S_DateTime = New Date(2026, 3, 4, 5, 6, 7)
        For i As Integer = 0 To auxHeadersAndValues.Length - 1 Step 2
            s.S_LIST_AUX_HEADERS.Add(auxHeadersAndValues(i))
            s.S_LIST_AUX_VALUES.Add(auxHeadersAndValues(i + 1))
        Next
        Return s
    End Function

    ''' <summary>What the call answers when the thread runs under the named culture.</summary>
    Public Function UnderCulture(Of T)(ByVal name As String, ByVal run As Func(Of T)) As T
        ' Restoring in Finally keeps a throwing run from leaving the thread under the other
        ' culture for later tests.
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Try
            Return run()
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Function

    ''' <summary>
    ''' DateTimeStr comes from Date.ToString() under the current thread culture. The plug-in always
    ''' gets a one-sample array, and OriginalFileName is a fixed path that is never read here.
    ''' </summary>
    Public Function Export(ByVal plugin As IOutputPlugin, ByVal header As HeadRecType, ByVal s As Dcs_DataPullSession_ChildInfo, ByVal measures() As Dcs_DataPullSessionInfo.MEASTYPE, ByVal logFile As String, Optional ByVal connString As String = "", Optional ByVal append As Boolean = False) As Integer
        plugin.OutputFileName = header.defOutFileName
        plugin.AppendTextFile = append
        plugin.ExportFormat = header.defOutFileFormat
        plugin.JsnNum = s.S_SequenceNumber
        plugin.DateTimeStr = s.S_DateTime.ToString()
        plugin.defHeader = header
        plugin.LogFile = logFile
        plugin.OriginalFileName = "/data/qdm/input.csv"
        plugin.ConnString = connString
        Return plugin.ExportDataFrom_MeasTypeArray(New Dcs_DataPullSession_ChildInfo() {s}, measures)
    End Function
End Module
