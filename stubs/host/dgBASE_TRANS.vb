' Stand-in for the host's dgBASE_TRANS assembly (the data-collection host is not in this
' repository): the base class of the translators, which hands each translated sample to the
' output plug-in that the host gives it.
Imports ErrorsAndEvents
Imports PluginInterface
Imports PluginInterface.PluginCommon

Namespace dgBASE_TRANS

    Public MustInherit Class dgBASE_TRANS_Plugin
        Protected _strOrigFileName As String = ""
        Protected _HeaderRec As New HeadRecType
        ''' <summary>The expected features; a Nothing first entry means none are expected.</summary>
        Public _ValidMeasArray() As Dcs_DataPullSessionInfo.MEASTYPE
        Public _Sessionid As Integer

        Public Property FileName As String
        Public Property LogFile As String
        Public Property ConnString As String
        Public Property OutputPlugin As IOutputPlugin

        Public Property OriginalFileName() As String
            Get
                Return _strOrigFileName
            End Get
            Set(ByVal value As String)
                _strOrigFileName = value
            End Set
        End Property

        Public Property defHeader() As HeadRecType
            Get
                Return _HeaderRec
            End Get
            Set(ByVal value As HeadRecType)
                _HeaderRec = value
            End Set
        End Property

        Public MustOverride Function Translate(ByRef SampleArray() As Dcs_DataPullSession_ChildInfo) As Integer

        ''' <summary>
        ''' Gives the output plug-in the sample's header, names and options, and returns what its
        ''' export returns.
        ''' </summary>
        Protected Function ExportData(ByRef SampleArray() As Dcs_DataPullSession_ChildInfo, ByRef MeasArr() As Dcs_DataPullSessionInfo.MEASTYPE, ByVal JSN As String, ByVal DateTime As Date, ByVal Header As HeadRecType, ByVal LogFile As String, ByVal OriginalFileName As String, ByVal ConnString As String, ByVal SingleFileOut As Boolean) As Integer
            With OutputPlugin
                .OutputFileName = Header.defOutFileName
                .AppendTextFile = SingleFileOut
                .ExportFormat = Header.defOutFileFormat
                .JsnNum = JSN
                .DateTimeStr = DateTime.ToString()
                .defHeader = Header
                .LogFile = LogFile
                .OriginalFileName = OriginalFileName
                .ConnString = ConnString
            End With
            Return OutputPlugin.ExportDataFrom_MeasTypeArray(SampleArray, MeasArr)
        End Function
    End Class

End Namespace
