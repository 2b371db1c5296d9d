Imports System.IO
Imports ErrorsAndEvents
Imports PluginInterface.PluginCommon

''' <summary>
''' Joins the parts as the host does: a QDM file made by the test, the translator, its header and
''' the DB2 output plug-in writing into a folder of the test's own.
''' </summary>
Public Class QdmRun
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "backend-" & Guid.NewGuid().ToString("N"))
    Public ReadOnly Header As New HeadRecType
    Public ReadOnly Translator As New dgQDMXL.dgTranslator_Plugin
    Public Samples() As Dcs_DataPullSession_ChildInfo
    Public Result As Integer

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Header.defPARTID = "P-1"
        Header.defDATASETNAME = "DS"
        Header.defDATASET_ID = 1
        Header.defOPERATOR = "op"
        Header.defSINGLEOUTFILE = True
        Header.defOutFileName = Path.Combine(Folder, "out.csv")
        Translator.LogFile = Path.Combine(Folder, "log.txt")
        Translator.ConnString = ""
        Translator.OutputPlugin = New dgOutDB2_1_0.dgOUT_DB2_1_0
        Translator._ValidMeasArray = New Dcs_DataPullSessionInfo.MEASTYPE() {Nothing}
    End Sub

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
        Return Array.Find(OutputLines(), Function(l) l.StartsWith(label & ",")).Split(","c)
    End Function
End Class
