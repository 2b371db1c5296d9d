' Stand-in for the host's PluginInterface assembly (the data-collection host is not in this
' repository): the output plug-in contract and the header record, with only the members the
' plug-ins use.
Namespace PluginInterface

    Public Interface IOutputPlugin
        Property ConnString() As String
        Property ExportFormat() As String
        Property LogFile() As String
        Property OriginalFileName() As String
        Property OutputFileName() As String
        Property AppendTextFile() As Boolean
        Property DateTimeStr() As String
        Property JsnNum() As String
        Property defHeader() As PluginCommon.HeadRecType
        Function ExportDataFrom_MeasTypeArray(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo, ByRef MeasArr() As ErrorsAndEvents.Dcs_DataPullSessionInfo.MEASTYPE) As Integer
        Function ExportDataFrom_OutputDB(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo, ByVal OutputDbPath As String) As Integer
    End Interface

    Namespace PluginCommon
        ''' <summary>
        ''' The header the host fills for one input file: part, dataset, operator, output and the
        ''' options in defPath.
        ''' </summary>
        Public Class HeadRecType
            Public defPARTID As String = ""
            Public defDATIME As String = ""
            Public dtDATIME As Date
            Public defPLANT As String = ""
            Public defOPERATOR As String = ""
            Public defCMM As String = ""
            Public defCMMPROG As String = ""
            Public defSHIFT As String = ""
            Public defTOOL As String = ""
            Public defPath As String = ""
            Public defOutFileFormat As String = ""
            Public defOutFileName As String = ""
            Public defOutFileType As String = ""
            Public defSINGLEOUTFILE As Boolean
            Public defVEHFAM As String = ""
            Public defTCPIP As String = ""
            Public defSUPCODE As String = ""
            Public defRELORG As String = ""
            Public defLAB As String = ""
            Public defDIVISION As String = ""
            Public defDATAMEASTYPE As String = ""
            Public defBUILDTYPE As String = ""
            Public defPROGRAM As String = ""
            Public defDATASETNAME As String = ""
            Public defDATASOURCE_ID As Integer
            Public defPARTNUM_ID As Integer
            Public defDATASET_ID As Integer
            Public defDEVICE_ID As Integer
            Public IsNominal As Integer
        End Class
    End Namespace

End Namespace
