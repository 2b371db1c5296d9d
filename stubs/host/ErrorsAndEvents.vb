' Stand-in for the host's ErrorsAndEvents assembly (the data-collection host is not in this
' repository): the session and sample records the plug-ins exchange, and the log levels, with
' only the members the plug-ins use.
Namespace ErrorsAndEvents

    Public Enum seTypes
        Information
        Comment
    End Enum

    Public Enum ralnezoLogLevel
        minimal
        level1
        extensive
    End Enum

    Public Class Dcs_DataPullSessionInfo
        ''' <summary>
        ''' One measured feature: its name and direction, nominal, limits, location and actual.
        ''' </summary>
        Public Class MEASTYPE
            Public MeasName As String
            Public MeasDir As String
            Public description As String
            Public area As String
            Public aliasName As String
            Public classification As String
            Public feature_type As String
            Public shift As String
            Public rootText1, rootText2, rootText3, rootText4, rootText5, rootText6 As String
            Public nom, actl, ldl, udl, lrl, url As Double
            Public xnom, ynom, znom, veci, vecj, veck As Double
            Public valid_featmatch, valid_proximity, valid_InSpec As Integer
        End Class
    End Class

    ''' <summary>
    ''' One sample of a data-pull session: what the translator read and what the load made of it.
    ''' </summary>
    Public Class Dcs_DataPullSession_ChildInfo
        Private Shared lastChildID As Integer = 0

        Public DPSessionParentID As Integer
        Public DPSessionChildID As Integer = -1
        Public S_SequenceNumber As String = ""
        Public S_DateTime As Date
        Public S_LIST_AUX_HEADERS As New List(Of String)
        Public S_LIST_AUX_VALUES As New List(Of String)
        Public LoadType As String = ""
        Public FileFormatValidity As String = ""
        Public TranslationStartDateTime As Date
        Public TranslationEndDateTime As Date
        Public LoadEndDateTime As Date
        Public FeaturesRead As Integer
        Public FeaturesLoaded As Integer
        Public NumNominals As Integer
        Public NumFeatureMatch As Integer
        Public NumProximityMatch As Integer
        Public NumInSpecMatch As Integer
        Public PercentFeatureMatch As Double
        Public PercentProximityMatch As Double
        Public PercentInSpecMatch As Double
        Public Status As Integer
        Public ReportSentMessage As String = ""

        ''' <summary>
        ''' Registers the sample with the host, which gives it the next child id.
        ''' </summary>
        Public Sub InitChild(ByVal ConnString As String)
            DPSessionChildID = System.Threading.Interlocked.Increment(lastChildID)
        End Sub
    End Class

End Namespace
