Imports dgOutCorpDB_1_25.TelvinoWebServices
Imports PluginInterface.PluginCommon
Imports System.Data.OleDb
Imports ralnezo_Stdio
Imports System.Globalization
Imports ErrorsAndEvents
Imports System.Text

Namespace Global.dgOutCorpDB_1_25

''' <summary>
''' Output plugin that stages one export's measurement array as rows of TELVINO_IMPORT_DATA over a
''' shared OLE DB connection. It then runs a stored procedure that moves the staged rows into the
''' target tables, using either the nominal or the actual procedure. The host sets the properties
''' first and then calls ExportDataFrom_MeasTypeArray. That call opens CONN if needed, writes one
''' header row and one row per accepted measurement, all under a shared ID, runs the procedure, and
''' closes and clears CONN before it returns.
''' </summary>
Public Class dgOUT_CorpDBV2
    Implements PluginInterface.IOutputPlugin


#Region "Member Variables"
    ''' <summary>
    ''' Command timeout for both non-MSDAORA stored procedure calls, in seconds: 1200 seconds is
    ''' twenty minutes. The staging INSERTs go through ralnezoExecuteDBcmd and keep the provider's
    ''' default timeout.
    ''' </summary>
    Dim nSqlCommandTimeoutSeconds As Integer = 1200
    Dim bAppendTextFile As Boolean = False
    Dim strFileName As String
    Dim strConnString As String
    Dim strLogFilePath As String
    Dim strOrigFileName As String
    Dim bValidation As Boolean
    Dim strExportFormat As String
    Private strJSN As String
    Private strDATETIME As String

    Private ChildRecIndex As Integer
    ' REQUIRED FOR GETTING MEASTYPE Nominal STATUS
    Public IsNominal As Boolean

    ''' <summary>
    ''' Public so it can be accessed in top level application for closing if required.
    ''' </summary>
    ''' <remarks></remarks>
    Public CONN As OleDb.OleDbConnection
    Public ValMeasList() As Ralnezo_DataPullSessionInfo.MEASTYPE


    ''' <summary>
    ''' Header record from the host. It supplies defDATASET_ID, defDATASETNAME, defPath (the
    ''' ";"-separated settings), IsNominal and the part and device IDs used by the nominal
    ''' procedure.
    ''' </summary>
    Private _HeaderRec As PluginInterface.PluginCommon.HeadRecType

    ''' <summary>
    ''' Written in place of an exact 0.0 by getTrueZero, so that ACTL, URL and LRL never carry a
    ''' literal zero.
    ''' </summary>
    Private trueZeroValue As Double = 0.00000001
    ''' <summary>
    ''' Sentinel limits read by IsDoubleNull: any value at or above 99999999.0, or at or below
    ''' -9999999.0, is written as SQL NULL rather than as a number.
    ''' </summary>
    Private dblNULLVALUE As Double = 99999999.0
    Private dblNULLVALUENEG As Double = -9999999.0
    ''' <summary>
    ''' Log indents of 5, 10 and 15 spaces, built by concatenation so each level is one more step of
    ''' LogIndent1.
    ''' </summary>
    Public LogIndent1 As String = "     "
    Public LogIndent2 As String = LogIndent1 & LogIndent1
    Public LogIndent3 As String = LogIndent2 & LogIndent1
    Protected DLL_VERSION As String = "1.25.3"
    Private Allow_DATA_OVERWRITE As Integer = 0
    ''' <summary>
    ''' Longest AUX header or value kept; NormalizeLength cuts longer text to its first 25
    ''' characters.
    ''' </summary>
    Private MAX_AUX_LENGTH As Integer = 25
    ''' <summary>
    ''' When blank use localhost. No leading "/" allowed.
    ''' Should end in / or \
    ''' For: try {1}RalnezoNewt/TELVINO/TelvinoWebServices.asmx
    ''' DLL expects   szNEWT_LOCATION = http://{1}/
    ''' </summary>
    ''' <remarks></remarks>
    Dim szNEWT_LOCATION As String = ""
    ''' <summary>
    ''' Web service proxy, created on the first GetTelvinoInterface call and reused by later calls
    ''' on the same instance.
    ''' </summary>
    Dim itf As TelvinoWebServices.TelvinoInterface
    ''' <summary>
    ''' Its text is appended to SampleArray(0).ReportSentMessage at the end of each export.
    ''' </summary>
    Private LoggingSB As New StringBuilder


    ''' <summary>
    ''' Returns the cached proxy, or creates it on first use. The endpoint is only set on creation:
    ''' a default endpoint, or szNEWT_LOCATION plus the service path when a URL: setting was parsed.
    ''' Later calls return the cached proxy with its original Url, even if the location has changed
    ''' since.
    ''' </summary>
    Private Function GetTelvinoInterface() As TelvinoWebServices.TelvinoInterface

        ' Initialize the reference to the web service, if it hasn't already been initialized.
        If itf Is Nothing Then
            ' A constructor failure is logged and swallowed, so callers must test the result for
            ' Nothing rather than catch.
            Try
                itf = New TelvinoWebServices.TelvinoInterface()
            Catch ex As Exception
                'throw error or access to localhost not appropriatly set.
                'http://support.microsoft.com/kb/982409 mentions registry.
                AddStatusLog("****  ERROR: " & ex.Message, LogFile, ralnezoLogLevel.minimal)
            End Try
            'If the web service was not able to instantiate a TelvinoInterface 
            'reference within the previous try/catch block, exit gracefully.
            If itf Is Nothing Then
                ' Leaves itf as Nothing, so the next call tries to create the proxy again.
                Return Nothing
            End If

            AddStatusLog("****  URL = " & itf.Url, LogFile, ralnezoLogLevel.extensive)
            ' Overwrites whatever Url the generated proxy carried, so the default endpoint applies
            ' whenever no location was parsed.
            itf.Url = "http://localhost/dcsnewt/telvino/gdmwebservices.asmx"
            ' szNEWT_LOCATION is set from the URL: entry of the header path.
            ' When it is empty the default location above is used.
            If Not szNEWT_LOCATION = "" Then
                AddStatusLog("**** szNEWT_LOCATION = " & szNEWT_LOCATION, LogFile, ralnezoLogLevel.extensive)
                Select Case szNEWT_LOCATION
                    Case Is <> ""
                        ' szNEWT_LOCATION is expected to end in "/", because the service path is
                        ' appended directly. A location "X/" becomes
                        ' "X/TELVINO/TelvinoWebServices.asmx". The URL: parser lowercases the
                        ' location before it is stored.
                        itf.Url = szNEWT_LOCATION & "TELVINO/TelvinoWebServices.asmx"
                    Case Else
                        itf.Url = "http://localhost/RalnezoNewt/TELVINO/TelvinoWebServices.asmx"
                End Select
            End If
        End If
        ' Runs on every call, cached or new, so the log shows which endpoint the batch lookup
        ' used.
        AddStatusLog("*** itf.Url = " & itf.Url, LogFile, ralnezoLogLevel.extensive)
        Return itf
    End Function

    ''' <summary>
    ''' Forwards the message, file and level to ralnezo_Stdio.AddStatusLog and always returns an
    ''' empty string. overideLevel is not passed on.
    ''' </summary>
    Private Function AddStatusLog(ByVal szStatus As String, ByVal szLogFile As String, Optional ByVal LogLevel As ralnezoLogLevel = ralnezoLogLevel.minimal, Optional ByVal overideLevel As ralnezoLogLevel = ralnezoLogLevel.minimal) As String
        ralnezo_Stdio.AddStatusLog(szStatus, szLogFile, LogLevel)
        Return ""
    End Function

#End Region

#Region "Properties"

    ''' <summary>
    ''' Batch ID written to the BATCH_ID column of every measurement row. It starts at 1 and is kept
    ''' between exports on the same instance, because the parser only changes it when a BATCHID:
    ''' entry or a batch lookup supplies a value.
    ''' </summary>
    Public Property WorkFlow_BatchID() As Integer
        Get
            Return _BATCH_ID
        End Get
        Set(ByVal value As Integer)
            _BATCH_ID = value
        End Set
    End Property
  
    Private _BATCH_ID As Integer = 1

    ''' <summary>
    ''' Parsed with CDate during export. A value that cannot be parsed throws after the header row
    ''' has already been inserted; the outer handler logs it and the export returns 0.
    ''' </summary>
    Public Property DateTimeStr() As String Implements PluginInterface.IOutputPlugin.DateTimeStr
        Get
            Return strDATETIME
        End Get
        Set(ByVal value As String)
            strDATETIME = value
        End Set
    End Property


    ''' <summary>
    ''' The JSN is written into every measurement row; when it is blank, the export fills it from
    ''' the sequence number.
    ''' </summary>
    Public Property JsnNum() As String Implements PluginInterface.IOutputPlugin.JsnNum
        Get
            ' Commas are stripped on read, so "12,345" comes back as "12345". The stored field
            ' keeps them.
            Return strJSN.Replace(",", "")
        End Get
        Set(ByVal value As String)
            ' Keeps only the last 50 characters: a 60-character value loses its first 10.
            If value.Length > 50 Then
                strJSN = value.Substring(value.Length - 50)
            Else
                strJSN = value
            End If
        End Set
    End Property

    ''' <summary>
    ''' Must be set before export, because the export reads defPath, defDATASET_ID and IsNominal
    ''' from it without checking.
    ''' </summary>
    Public Property defHeader() As PluginInterface.PluginCommon.HeadRecType Implements PluginInterface.IOutputPlugin.defHeader
        Get
            Return _HeaderRec
        End Get
        Set(ByVal value As PluginInterface.PluginCommon.HeadRecType)
            _HeaderRec = value
        End Set
    End Property

    ''' <summary>
    ''' Used by ConnectToDatabase when CONN is Nothing, and passed to InitChild for a child session
    ''' that has no ID yet.
    ''' </summary>
    Public Property ConnString() As String Implements PluginInterface.IOutputPlugin.ConnString
        Get
            Return strConnString
        End Get
        Set(ByVal value As String)
            strConnString = value
        End Set
    End Property

    Public Property OriginalFileName() As String Implements PluginInterface.IOutputPlugin.OriginalFileName
        Get
            Return strOrigFileName
        End Get
        Set(ByVal value As String)
            strOrigFileName = value
        End Set
    End Property

    Public Property OutputFileName() As String Implements PluginInterface.IOutputPlugin.OutputFileName
        Get
            Return strFileName
        End Get
        Set(ByVal value As String)
            strFileName = value
        End Set
    End Property

    Public Property AppendTextFile() As Boolean Implements PluginInterface.IOutputPlugin.AppendTextFile
        Get
            Return bAppendTextFile
        End Get
        Set(ByVal value As Boolean)
            bAppendTextFile = value
        End Set
    End Property

    Public Property ExportFormat() As String Implements PluginInterface.IOutputPlugin.ExportFormat
        Get
            Return strExportFormat
        End Get
        Set(ByVal value As String)
            strExportFormat = value
        End Set
    End Property

    ''' <summary>
    ''' Passed as the target file to every AddStatusLog call in the class.
    ''' </summary>
    Public Property LogFile() As String Implements PluginInterface.IOutputPlugin.LogFile
        Get
            Return strLogFilePath
        End Get
        Set(ByVal value As String)
            strLogFilePath = value
        End Set
    End Property

#End Region

#Region "Public Subs"

    ''' <summary>
    ''' Removes every single quote and comma from text that goes into the SQL literals; "a'b,c"
    ''' becomes "abc". Nothing is returned unchanged.
    ''' </summary>
    Private Function cleanString(ByVal value As String) As String
        Dim valueout As String = value
        ' Without this guard, Replace on Nothing would throw; the Nothing then passes on into the
        ' SQL text as an empty string.
        If value Is Nothing Then Return valueout
        valueout = valueout.Replace("'", "")
        valueout = valueout.Replace(",", "")
        Return valueout
    End Function

    ''' <summary>
    '''  Does it matter if we write with ' ?
    ''' </summary>
    ''' <param name="value"></param>
    ''' <param name="maxLength"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function NormalizeLength(ByVal value As String, ByVal maxLength As Integer) As String
        ' Cuts text to its first maxLength characters: a 30-character AUX header with maxLength 25
        ' keeps characters 1 to 25. Shorter text and Nothing pass through unchanged.
        Dim valueout As String = value
        If value Is Nothing Then Return valueout ' do nothing
        If value.Length > maxLength Then
            valueout = value.Substring(0, maxLength)
        End If
        Return valueout
    End Function

    ''' <summary>
    ''' Plugin entry point. Returns what the staging method reports: the actual procedure's inserted
    ''' count, the count of staged measurement rows on the nominal path, or 0 for empty input or an
    ''' unhandled error.
    ''' </summary>
    Public Function ExportDataFrom_MeasTypeArray(ByRef SampleArray() As Ralnezo_DataPullSession_ChildInfo, ByRef MeasArr() As Ralnezo_DataPullSessionInfo.MEASTYPE) As Integer Implements PluginInterface.IOutputPlugin.ExportDataFrom_MeasTypeArray
        Return ralnezoWrite_GDMCORP_DB2_CSV_TO_DB2_from_MEASTYPE_ARRAY(SampleArray, MeasArr)
    End Function

    Private Function ExportDataFrom_OutputDB(ByRef SampleArray() As Ralnezo_DataPullSession_ChildInfo, ByVal OutputDbPath As String) As Integer Implements PluginInterface.IOutputPlugin.ExportDataFrom_OutputDB
        Return 1
    End Function


#End Region

#Region "Private Subs"

    ''' <summary>
    ''' Executes Telvino_Actual DB insert operation table copy.
    ''' </summary>
    ''' <param name="DATASET_ID"></param>
    ''' <param name="p_id"></param>
    ''' <param name="childrec_id"></param>
    ''' <param name="cn"></param>
    ''' <param name="LogFile"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ralnezoExecuteTELVINO_IMPORT_ACTUAL(ByRef DATASET_ID As Integer, ByRef p_id As Long, ByVal childrec_id As Integer, ByRef cn As OleDb.OleDbConnection, ByVal LogFile As String) As Integer
        ' Only delegates; the success rule (a result above 0) is applied by the caller.
        Return ralnezoExecuteTELVINO_IMPORT_ACTUAL_OLEDB(DATASET_ID, p_id, childrec_id, cn, LogFile)
    End Function
    ''' <summary>
    ''' Executes Telvino nominal DB insert operation table copy.
    ''' </summary>
    ''' <param name="DATASET_ID"></param>
    ''' <param name="p_id"></param>
    ''' <param name="cn"></param>
    ''' <param name="LogFile"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ralnezoExecuteTELVINO_IMPORT_NOMINAL(ByRef DATASET_ID As Integer, ByVal PART_ID As Integer, ByVal DEVICE_ID As Integer, ByRef p_id As Long, ByVal childrec_id As Integer, ByRef cn As OleDb.OleDbConnection, ByVal LogFile As String) As Integer
        ' Wraps the nominal procedure call with log lines before and after. It passes on 0 for
        ' success or -1 for failure unchanged.
        Dim METHOD_NAME As String = "ralnezoExecuteTELVINO_IMPORT_NOMINAL"
        AddStatusLog(String.Format("{3}{0}: p_id={1},childrec_id={2}", METHOD_NAME, p_id, childrec_id, LogIndent2), LogFile, ralnezoLogLevel.minimal)
        Dim RetVal As Integer = ralnezoExecuteTELVINO_IMPORT_NOMINAL_OLEDB(DATASET_ID, PART_ID, DEVICE_ID, p_id, childrec_id, cn, LogFile)
        AddStatusLog(String.Format("{2}{0}= {1}", METHOD_NAME, RetVal, LogIndent2), LogFile, ralnezoLogLevel.minimal)
        Return RetVal
    End Function

    ''' <summary>
    ''' Chooses the cleanup procedure variant from the connection string: 0 when it names MSDAORA,
    ''' in any letter case, otherwise 1.
    ''' </summary>
    Private Function ralnezoExecute_IMP_CLEANUP(ByRef p_id As Integer, ByRef cn As OleDb.OleDbConnection, ByVal LogFile As String) As Integer
        Dim pid As Long
        Dim nRet As Integer
        If (cn.ConnectionString.ToUpper.IndexOf("MSDAORA") >= 0) Then
            pid = p_id
            nRet = ralnezoExecute_CLEANUP_IMPORT_TABLE(pid, cn, LogFile, 0)
            ' Copies the Long back into the Integer ByRef argument. CInt throws if the value is
            ' outside the Integer range.
            p_id = CInt(pid)
            Return nRet
        Else
            pid = p_id
            nRet = ralnezoExecute_CLEANUP_IMPORT_TABLE(pid, cn, LogFile, 1)
            p_id = CInt(pid)
            Return nRet
        End If
    End Function

    ''' <summary>
    ''' True only for values at or beyond the sentinel limits: 99999999.0 and -9999999.0 give True,
    ''' 5.0 gives False. A Double can never be Nothing, so the range tests decide the result.
    ''' </summary>
    Private Function IsDoubleNull(ByVal value As Double) As Boolean
        If (IsNothing(value) Or value >= dblNULLVALUE Or value <= dblNULLVALUENEG) Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Changes data that is appropriate for database data transfer.
    ''' Adds headers to data before transfer in TELVINO_IMPORT_DATA.
    '''         VBNewt.dgOUT_CorpDBV2 Format: ralnezoWrite_GDMCORP_DB2_CSV_TO_DB2_from_MEASTYPE_ARRAY
    ''' </summary>
    ''' <param name="SampleArray"></param>
    ''' <param name="MeasArr"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ralnezoWrite_GDMCORP_DB2_CSV_TO_DB2_from_MEASTYPE_ARRAY(ByRef SampleArray() As Ralnezo_DataPullSession_ChildInfo, ByRef MeasArr() As Ralnezo_DataPullSessionInfo.MEASTYPE) As Integer
        ' Builds the staging rows by text concatenation. One header row holds the AUX header
        ' names, then one row per accepted measurement follows. All rows share the sequence number
        ' as ID and count up row_num from 1, and the stored procedure reads them back by that ID.
        Dim nMeas As Integer
        Dim ErrCode As Long
        Dim METHOD_NAME As String = "ralnezoWrite_GDMCORP_DB2_CSV_TO_DB2_from_MEASTYPE_ARRAY"

        AddStatusLog(String.Format("{1}{0} v.{2}", METHOD_NAME, LogIndent2, DLL_VERSION), LogFile, ralnezoLogLevel.minimal)
        AddStatusLog(String.Format("{0}DataLoad to TELVINO Database   **START", LogIndent2), LogFile, ralnezoLogLevel.minimal)
        ' for testing
        AddStatusLog(" function ralnezoWrite_GDMCORP_DB2_CSV_TO_DB2_from_MEASTYPE_ARRAY", LogFile, ralnezoLogLevel.extensive)
        AddStatusLog("_HeaderRec ", LogFile, ralnezoLogLevel.extensive)
        ' These log lines read _HeaderRec directly, so a header that was never set fails here,
        ' before the Try.
        AddStatusLog("_HeaderRec.IsNominal: " & _HeaderRec.IsNominal, LogFile, ralnezoLogLevel.extensive)
        AddStatusLog("_HeaderRec.defDATASET_ID: " & _HeaderRec.defDATASET_ID, LogFile, ralnezoLogLevel.minimal)
        AddStatusLog("_HeaderRec.defDATASOURCE_ID: " & _HeaderRec.defDATASOURCE_ID, LogFile, ralnezoLogLevel.extensive)
        AddStatusLog("_HeaderRec.defPARTID: " & _HeaderRec.defPARTID, LogFile, ralnezoLogLevel.extensive)
        AddStatusLog("_HeaderRec.defCMM: " & _HeaderRec.defCMM, LogFile, ralnezoLogLevel.extensive)
        AddStatusLog("_HeaderRec.defDATASETNAME: " & _HeaderRec.defDATASETNAME, LogFile, ralnezoLogLevel.extensive)
        AddStatusLog("MeasArr.GetLength(0): " & MeasArr.GetLength(0), LogFile, ralnezoLogLevel.extensive)

        ' Any exception from here on is logged by the Catch below and leaves nMeas at 0. CONN is
        ' still closed afterwards.
        Try
            nMeas = 0
            ' With no measurements, the jump skips all logging of the report message and the
            ' closing of CONN, and returns 0.
            If MeasArr.GetLength(0) = 0 Then GoTo returnLabel

            Dim nRetVal As Integer
            Dim OverwriteChildSessionData = True

            ' Reuses an open CONN the host left in place; otherwise opens one. A failed open
            ' becomes an exception that ends the export with 0.
            If CONN Is Nothing Then
                If Not ConnectToDatabase(ConnString) Then
                    Throw New ArgumentException("Error opening connection.")
                End If
            End If

            ' The child session is taken from the last element of SampleArray, while the report
            ' message further down is written to element 0.
            Dim childSession As Ralnezo_DataPullSession_ChildInfo = SampleArray(SampleArray.GetUpperBound(0))
            ' A negative ID means the child has not been registered yet; InitChild gives it the
            ' DPSessionChildID that the stored procedures receive.
            If childSession.DPSessionChildID < 0 Then
                childSession.InitChild(ConnString)
            End If

            Dim SQL_ROW_NUM As Integer = 0
            ' Replaced by the tick-based value before any row is written. It becomes the ID of
            ' every staged row and the p_id of the procedures.
            Dim SequenceNumberID As Long = 1
            Dim DATASET_ID As Integer
            Dim BatchName As String = ""
            Dim UseNewtLocation As Boolean = False
            Dim UseBatchName As Boolean = False

            ' Column list of 40 names. The header row and every measurement row must supply
            ' exactly 40 values in this order, so adding a column means changing both value
            ' builders.
            Dim SQLITM As String
            SQLITM = "INSERT INTO [TELVINO_IMPORT_DATA]([ID],[row_num],[PART_NAME],[DEVICENAME],[DATASETNAME],[MEASDATIME],[JSN],[SOURCEFILENAME]"
            SQLITM += ",[FEAT_NAME] ,[FEATURE_TYPE],[X_LOCATION],[Y_LOCATION],[Z_LOCATION],[VECTOR_I],[VECTOR_J],[VECTOR_K],[AREA]"
            SQLITM += ",[MEAS_NAME],[MEAS_TYPE],[MEAS_NOM],[MEAS_USL],[MEAS_LSL],[MEAS_DESC],[MEAS_ACTLUAL]"
            SQLITM += ",[MEAS_URL],[MEAS_LRL]"
            SQLITM += ",[AUX_1],[AUX_2],[AUX_3],[AUX_4],[AUX_5],[AUX_6],[AUX_7],[AUX_8],[AUX_9],[AUX_10]"
            SQLITM += ",[DATASET_ID],[Feature_ID],[Meas_ID]"
            SQLITM += ",[BATCH_ID]"
            SQLITM += " )"
            SQLITM += " VALUES("
            ' Closes the VALUES list after the last value.
            Dim SQLEND As String = ")"
            Dim COLONSTS As String = ""
            Dim MAX_AUX_HEADERS As Short = 10
            ' Last four values of a measurement row: DATASET_ID, NULL for Feature_ID, NULL for
            ' Meas_ID, and later the batch ID.
            Dim HEADERVALUES As String = defHeader.defDATASET_ID & ",NULL,NULL"

            Dim SQLHDR As String
            Dim NOMINALS As String
            Dim MEASVALS As String
            Dim FEATVALSHEADER As String
            Dim strFEAT As String
            Dim nMatches As Short
            Dim iAux As Integer
            Dim N As Integer
            Dim MAX_AUXDATA As Integer
            Dim PROC As String
            Dim sqlCMD As String
            Dim vMeasTypeClass As Ralnezo_DataPullSessionInfo.MEASTYPE
            Dim ARR() As String

            ' Settings passed in the header path: BATCHID:, DATA_OVERWRITE:, BATCHSTR:, BATCHONLY:, URL:
            Allow_DATA_OVERWRITE = 0
            ' Example path: "BATCHID:42;DATA_OVERWRITE:1;BATCHSTR:LotA". Entries are separated by
            ' ";" and each key ends with ":".
            AddStatusLog("testing defPath:" & defHeader.defPath, LogFile, ralnezoLogLevel.extensive)
            ' A path without any ":" holds no settings, so the batch ID from an earlier export
            ' stays in force.
            If defHeader.defPath.Contains(":") Then
                ARR = defHeader.defPath.Split(";")
                AddStatusLog("ar.GetLength(0): " & ARR.GetLength(0), LogFile, ralnezoLogLevel.extensive)
                For Each row In ARR
                    ' Each entry is matched by the first key it contains, in the order of this
                    ' ElseIf chain, so an entry holding two keys only sets the first.
                    If row.Contains("BATCHID:") Then
                        AddStatusLog("** contains BATCHID - " & row, LogFile, ralnezoLogLevel.extensive)
                        Dim szBatchId() As String = row.Split(":")
                        If szBatchId.Length = 2 Then
                            ' Only "BATCHID:42" style entries, which split into exactly two parts,
                            ' are parsed. "BATCHID:x" resets the ID to 1, and an entry with a
                            ' second ":" is ignored.
                            If Integer.TryParse(szBatchId(1), WorkFlow_BatchID) Then
                            Else
                                WorkFlow_BatchID = 1 ' reset
                            End If
                        End If
                    ElseIf row.Contains("DATA_OVERWRITE:") Then
                        AddStatusLog("** contains DATA_OVERWRITE - " & row, LogFile, ralnezoLogLevel.extensive)
                        ' Takes everything after the key, trimmed: "DATA_OVERWRITE: 1 " gives 1.
                        ' Text that is not a number gives 0.
                        Dim szDATA_OVERWRITE As String = row.Substring(row.IndexOf("DATA_OVERWRITE:") + "DATA_OVERWRITE:".Length).Trim()
                        If Not Integer.TryParse(szDATA_OVERWRITE, Allow_DATA_OVERWRITE) Then
                            Allow_DATA_OVERWRITE = 0 ' reset
                        End If
                    ElseIf row.Contains("BATCHSTR:") Then
                        AddStatusLog("** contains BATCHSTR - " & row, LogFile, ralnezoLogLevel.extensive)
                        ' BATCHSTR: names a batch to look up or create; an empty value changes
                        ' nothing.
                        Dim szBATCHSTR As String = row.Substring(row.IndexOf("BATCHSTR:") + "BATCHSTR:".Length).Trim()
                        If szBATCHSTR.Length > 0 Then
                            BatchName = szBATCHSTR
                            UseBatchName = True
                        End If
                    ElseIf row.Contains("BATCHONLY:") Then
                        AddStatusLog("** contains BATCHONLY - " & row, LogFile, ralnezoLogLevel.extensive)
                        ' BATCHONLY: names a batch to look up without creating it. If both keys
                        ' appear, the later entry decides the name and the mode.
                        Dim szBATCHONLY As String = row.Substring(row.IndexOf("BATCHONLY:") + "BATCHONLY:".Length).Trim()
                        If szBATCHONLY.Length > 0 Then
                            BatchName = szBATCHONLY
                            UseBatchName = False
                        End If
                    ElseIf row.Contains("URL:") Then
                        AddStatusLog("** contains URL - " & row, LogFile, ralnezoLogLevel.extensive)
                        ' The location is lowercased and trimmed and is used only if it starts
                        ' with "http". Its colons do not matter, because only the text after
                        ' "URL:" is taken.
                        Dim _szNewtLocation As String = row.Substring(row.IndexOf("URL:") + "URL:".Length).ToLower.Trim()
                        If _szNewtLocation.StartsWith("http") Then
                            'its a proper URL
                            szNEWT_LOCATION = _szNewtLocation
                            UseNewtLocation = True
                        End If
                    End If
                Next
            End If

            ' Read again here because the header may have changed since the HEADERVALUES string
            ' was built from defHeader.
            DATASET_ID = _HeaderRec.defDATASET_ID
            Dim DATASOURCE_ID As Long = 1
            Dim REF_ID As Long = 1
            Dim REF_TYPE As Long = 1
            ' The web service is only asked for a batch ID when both a batch name and a usable URL
            ' were given; otherwise WorkFlow_BatchID keeps its parsed or earlier value.
            If (BatchName.Trim.Length > 0 And UseNewtLocation) Then
                Try
                    AddStatusLog("** calling GetTelvinoInterface", LogFile, ralnezoLogLevel.minimal)
                    itf = GetTelvinoInterface()
                    If Not itf Is Nothing Then
                        If UseBatchName Then
                            AddStatusLog(String.Format("** calling itf.GetOrCreateBatchID({0},{1},{2},{3})", BatchName, DATASET_ID, DATASOURCE_ID, REF_ID, REF_TYPE), LogFile, ralnezoLogLevel.extensive)
                            ' DATASET_ID goes to the service together with three fixed values of
                            ' 1.
                            WorkFlow_BatchID = itf.GetOrCreateBatchID(BatchName, DATASET_ID, 1, 1, 1)
                        Else
                            AddStatusLog(String.Format("** calling itf.GetBatchIDByName({0},-1)", BatchName), LogFile, ralnezoLogLevel.minimal)
                            ' Lookup without creation; the -1 argument is sent as given, and
                            ' whatever the service returns becomes the batch ID.
                            WorkFlow_BatchID = itf.GetBatchIDByName(BatchName.Trim(), -1)
                        End If
                        AddStatusLog(String.Format("** BatchID = {0}", WorkFlow_BatchID), LogFile, ralnezoLogLevel.minimal)
                    Else
                        AddStatusLog("** Did not get GetTelvinoInterface", LogFile, ralnezoLogLevel.minimal)
                    End If
                Catch ex As Exception
                    ' Service failures do not stop the export; rows are then written with the
                    ' current WorkFlow_BatchID.
                    AddStatusLog("Could not connect to webservice| " & ex.Message() & vbCrLf & "    Could not retrieve BatchID", LogFile, ralnezoLogLevel.minimal)
                End Try
            End If
            ' Completes HEADERVALUES: a dataset ID of 7 and batch ID of 42 give "7,NULL,NULL,42".
            HEADERVALUES = HEADERVALUES & "," & WorkFlow_BatchID.ToString()

            ' Header record: all measurement columns null, aux headers in the AUX columns.
            SQLHDR = "null,null,null,null,null,null,null,null,null,null,null,null,null,null,null,null,null,null,null,null,null,null"
            ' Always True here, so every row supplies the MEAS_URL and MEAS_LRL values that keep
            ' the count at 40.
            If OverwriteChildSessionData Then
                SQLHDR += ",null,null"
            End If
            ' Caps the AUX count at the ten AUX columns: 12 headers are cut to 10, and 3 stay 3.
            MAX_AUXDATA = childSession.S_LIST_AUX_HEADERS.Count
            If Not (MAX_AUXDATA < MAX_AUX_HEADERS) Then MAX_AUXDATA = MAX_AUX_HEADERS ' only fill the columns we have.
            ' When a VB For loop ends, its counter is one past the upper bound. After three
            ' headers iAux is 3, and with none it stays 0, so the padding loop starts at the right
            ' column.
            For iAux = 0 To (MAX_AUXDATA - 1)
                '   Only add Aux fields 1 to MAX_AUXDATA to headers.
                SQLHDR += ",'" & NormalizeLength(cleanString(childSession.S_LIST_AUX_HEADERS(iAux)), MAX_AUX_LENGTH) & "'"
            Next
            ' Pads the rest of the ten AUX columns with NULL: 3 headers leave 7 NULLs, and 0
            ' headers leave 10.
            For N = iAux To MAX_AUX_HEADERS - 1
                'add blank header cells up to size of AUX_HEADERS ARRAY before adding AUX VAlues
                SQLHDR += ",NULL"
            Next
            ' NULLs for DATASET_ID, Feature_ID and Meas_ID, then BATCH_ID, so the header row
            ' carries no dataset or batch.
            SQLHDR += ",null,null,null"
            SQLHDR += ",null"

            PROC = ""
            ' The sequence number is the current DateTime.Now.Ticks, as returned by
            ' ralnezoExecuteGetNextImportSeqNumber.
            SequenceNumberID = ralnezoExecuteGetNextImportSeqNumber(PROC, CONN)
            DATASET_ID = _HeaderRec.defDATASET_ID
            SQL_ROW_NUM += 1
            ' The header row is row_num 1. Its insert result is not checked, so a failed header
            ' insert still lets the measurement rows follow.
            sqlCMD = SQLITM & SequenceNumberID.ToString & "," & SQL_ROW_NUM.ToString() & "," & SQLHDR & SQLEND
            ralnezoExecuteDBcmd(sqlCMD, CONN)
            AddStatusLog(LogIndent2 & "TELVINO_IMPORT_TBL:" & SQLITM & SequenceNumberID.ToString & "," & SQL_ROW_NUM & "," & SQLHDR & SQLEND, LogFile, ralnezoLogLevel.extensive)

            ' Columns written on every measurement line:
            ' PART_NAME, DEVICENAME, DATASETNAME, MEAS_DATE, JSN, SOURCEFILENAME
            SQLHDR = ""
            ' Shared prefix of each measurement row: empty PART_NAME and DEVICENAME, then dataset
            ' name, date, JSN and source file name.
            SQLHDR += "'"
            SQLHDR += "',"
            SQLHDR += "'"
            SQLHDR += "',"
            ' Only the dataset name keeps its single quotes, doubled for SQL; the other text
            ' fields have them removed by cleanString.
            SQLHDR += "'" & Replace(_HeaderRec.defDATASETNAME, "'", "''")
            SQLHDR += "',"


            AddStatusLog("strDATETIME: " & strDATETIME, LogFile, ralnezoLogLevel.extensive)
            ' CDate reads the stored text with the current culture, and the result is written in
            ' the invariant form MM/dd/yyyy HH:mm:ss with a 24-hour clock.
            SQLHDR += "'" & CDate(strDATETIME).ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture)
            SQLHDR += "'"
            SQLHDR += ","

            'Need to create a strJSN based on NEW_SEQ_NUM for ImportTable
            If Me.strJSN.Trim = "" Then
                'keep last 10 chars if too long..
                AddStatusLog("*** JSN is empty: ", LogFile, ralnezoLogLevel.extensive)
                ' A blank JSN is replaced by the sequence number. A Nothing JSN makes Trim throw,
                ' which ends the export in the outer handler.
                strJSN = SequenceNumberID.ToString()
                AddStatusLog("*** apply NEW_SEQ_NUM as JSN: " & strJSN, LogFile, ralnezoLogLevel.extensive)
                ' Tick counts have far more than 10 digits, so the last 10 are kept: a value
                ' ending in 1234567890 gives "1234567890".
                strJSN = strJSN.Substring(strJSN.Length - 10)
                AddStatusLog("*** keep last 10 chars: " & strJSN, LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("*** Assign to ChildSession.S_SequenceNumber  = " & strJSN, LogFile, ralnezoLogLevel.extensive)
                Try
                    ' Errors from setting the child's sequence number are logged here so that they
                    ' do not stop the export.
                    childSession.S_SequenceNumber = strJSN
                Catch ex As Exception
                    'This is a hack to prevent error propagating throughout the system
                    AddStatusLog("*** error during ChildSession.S_SequenceNumber = strJSN | error:" & ex.Message, LogFile, ralnezoLogLevel.extensive)
                End Try
            End If
            ' Commas are removed here too, matching what the JsnNum getter returns.
            SQLHDR += "'" & cleanString(strJSN)
            SQLHDR += "',"
       
            'Get the Filename from the path
            Dim strFileNamepath As String
            ' Reduces the original path to its last segment: "dir\sub\run1.csv" becomes
            ' "run1.csv". Quotes and commas are removed first.
            strFileNamepath = cleanString(strOrigFileName)
            strFileNamepath = Replace(strFileNamepath, "\", "/")
            ' If the path contains no separator, InStrRev gives 0 and Mid returns the whole name.
            strFileNamepath = Mid(strFileNamepath, InStrRev(strFileNamepath, "/") + 1)
            SQLHDR += "'" & strFileNamepath & "'"
            AddStatusLog(" HEADERCOLS: " & SQLHDR, LogFile, ralnezoLogLevel.extensive)
            'Add the aux values
            COLONSTS = ""
            ' AUX values go in the same columns as the headers. S_LIST_AUX_VALUES must have at
            ' least MAX_AUXDATA entries, or the index fails.
            For iAux = 0 To (MAX_AUXDATA - 1)
                '   Only add Aux fields 1 to MAX_AUXDATA.
                COLONSTS = COLONSTS & ",'" & NormalizeLength(cleanString(childSession.S_LIST_AUX_VALUES(iAux)), MAX_AUX_LENGTH) & "'"
            Next
            For N = iAux To MAX_AUX_HEADERS - 1
                'add blank cells up to size of AUX_HEADERS ARRAY
                COLONSTS = COLONSTS & ",NULL"
            Next
            ' The loop stops at the first Nothing entry, so measurements placed after a gap in
            ' MeasArr are never written.
            For Each vMeasTypeClass In MeasArr
                'Measurements are only written if measurement name and direction are populated
                If vMeasTypeClass Is Nothing Then Exit For

                AddStatusLog("  --- Top of loop", LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  --- _HeaderRec.IsNominal:" & _HeaderRec.IsNominal, LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  --- oMEASTYPE_object.valid_featmatch:" & vMeasTypeClass.valid_featmatch, LogFile, ralnezoLogLevel.extensive)


                AddStatusLog("  MeasName: " & vMeasTypeClass.MeasName, LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  MeasDir:" & vMeasTypeClass.MeasDir, LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  xnom:" & vMeasTypeClass.xnom.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  ynom:" & vMeasTypeClass.ynom.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  znom:" & vMeasTypeClass.znom.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  veci:" & vMeasTypeClass.veci.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  vecj:" & vMeasTypeClass.vecj.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  veck:" & vMeasTypeClass.veck.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  nom:" & vMeasTypeClass.nom.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  ldl:" & vMeasTypeClass.ldl.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  udl:" & vMeasTypeClass.udl.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  lrl:" & vMeasTypeClass.lrl.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                AddStatusLog("  url:" & vMeasTypeClass.url.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)
                ' LRL falls back to the lower limit when it is 0, looser than ldl, or equal to the
                ' sentinel. With ldl -0.5: lrl 0 or -0.2 becomes -0.5, and lrl -1.0 is kept.
                If vMeasTypeClass.lrl = 0.0 Or vMeasTypeClass.lrl > vMeasTypeClass.ldl Or vMeasTypeClass.lrl = Math.Abs(dblNULLVALUE) Then
                    vMeasTypeClass.lrl = vMeasTypeClass.ldl
                End If
                ' URL is handled the same way against the upper limit. With udl 0.5: url 0 or 0.3
                ' becomes 0.5, and url 0.8 is kept.
                If vMeasTypeClass.url = 0.0 Or vMeasTypeClass.url < vMeasTypeClass.udl Or vMeasTypeClass.url = dblNULLVALUE Then
                    vMeasTypeClass.url = vMeasTypeClass.udl
                End If
                AddStatusLog("  actl:" & vMeasTypeClass.actl.ToString(System.Globalization.CultureInfo.InvariantCulture), LogFile, ralnezoLogLevel.extensive)

                'Blank MeasName or Direction invalid field. Skip input data.
                If String.IsNullOrEmpty(vMeasTypeClass.MeasName) Or String.IsNullOrEmpty(vMeasTypeClass.MeasDir) Then
                    ' Rows with no name or direction are logged and skipped; SQL_ROW_NUM does not
                    ' advance for them.
                    If String.IsNullOrEmpty(vMeasTypeClass.MeasName) Then AddStatusLog("**BLANK  MeasName: [" & vMeasTypeClass.MeasName & "]", LogFile, ralnezoLogLevel.minimal)
                    If String.IsNullOrEmpty(vMeasTypeClass.MeasDir) Then AddStatusLog("**BLANK  Direction: [" & vMeasTypeClass.MeasDir & "]", LogFile, ralnezoLogLevel.minimal)
                Else
                    ' A nominal header accepts every measurement. Otherwise only valid_featmatch 0
                    ' or 1 is written, and other values are skipped without a log line.
                    If (_HeaderRec.IsNominal = 1 Or vMeasTypeClass.valid_featmatch = 1 Or vMeasTypeClass.valid_featmatch = 0) Then
                        'We include these. We do not write out 8.
                        strFEAT = cleanString(vMeasTypeClass.MeasName)
                        '
                        '           FEAT VALUES FROM MEASTYPE_ARRAY() ' Feature MEASTYPE object array 
                        ' Write these on every measurement line. The only guaranteed location for them.
                        '
                        MEASVALS = ","
                        ' Fills the nine feature columns, from FEAT_NAME (the cleaned MeasName) to
                        ' AREA.
                        MEASVALS = MEASVALS & "'" & strFEAT
                        MEASVALS = MEASVALS & "',"
                        ' FEATURE_TYPE always receives the literal text FEAT_TYPE; the
                        ' measurement's feature_type goes to MEAS_TYPE below.
                        FEATVALSHEADER = "FEAT_TYPE"
                        MEASVALS = MEASVALS & "'" & cleanString(FEATVALSHEADER)
                        MEASVALS = MEASVALS & "',"
                        ' Coordinates use the invariant culture and sentinels become NULL: xnom
                        ' 99999999.0 is written as NULL, and 12.5 as 12.5.
                        MEASVALS = MEASVALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.xnom), "NULL", vMeasTypeClass.xnom.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        MEASVALS = MEASVALS & ","
                        MEASVALS = MEASVALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.ynom), "NULL", vMeasTypeClass.ynom.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        MEASVALS = MEASVALS & ","
                        MEASVALS = MEASVALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.znom), "NULL", vMeasTypeClass.znom.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        MEASVALS = MEASVALS & ","
                        MEASVALS = MEASVALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.veci), "NULL", vMeasTypeClass.veci.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        MEASVALS = MEASVALS & ","
                        MEASVALS = MEASVALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.vecj), "NULL", vMeasTypeClass.vecj.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        MEASVALS = MEASVALS & ","
                        MEASVALS = MEASVALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.veck), "NULL", vMeasTypeClass.veck.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        MEASVALS = MEASVALS & ","
                        'Default for area is AREA
                        FEATVALSHEADER = IIf(IsDBNull(vMeasTypeClass.area), "AREA", vMeasTypeClass.area)
                        MEASVALS = MEASVALS & "'" & cleanString(FEATVALSHEADER) & "'"
                        'MEAS_DESC
                        FEATVALSHEADER = IIf(IsDBNull(vMeasTypeClass.area), "MEAS_DESC", vMeasTypeClass.description)
                        Dim szMtype As String = vMeasTypeClass.feature_type
                        NOMINALS = ""
                        ' MEAS_NAME receives the direction (MeasDir) and MEAS_TYPE the
                        ' feature_type, both cleaned.
                        NOMINALS = NOMINALS & "'" & cleanString(vMeasTypeClass.MeasDir) & "','" & cleanString(szMtype) & "',"

                        ' MEAS_NOM, MEAS_USL and MEAS_LSL take nom, udl and ldl in that order,
                        ' with sentinels written as NULL.
                        NOMINALS = NOMINALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.nom), "NULL", vMeasTypeClass.nom.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        NOMINALS = NOMINALS & ","
                        NOMINALS = NOMINALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.udl), "NULL", vMeasTypeClass.udl.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        NOMINALS = NOMINALS & ","
                        NOMINALS = NOMINALS & Replace(IIf(IsDoubleNull(vMeasTypeClass.ldl), "NULL", vMeasTypeClass.ldl.ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        NOMINALS = NOMINALS & ",'" & cleanString(FEATVALSHEADER)
                        ' Closes MEAS_DESC. The ACTL value that follows is NULL for sentinels, and
                        ' an exact 0 becomes 1E-08 through getTrueZero.
                        NOMINALS = NOMINALS & "'"
                        ' ACTL
                        NOMINALS = NOMINALS & "," & Replace(IIf(IsDoubleNull(vMeasTypeClass.actl) Or vMeasTypeClass.actl <= dblNULLVALUENEG, "NULL", getTrueZero(vMeasTypeClass.actl).ToString(System.Globalization.CultureInfo.InvariantCulture)), ",", ".")
                        '
                        ' URL, LRL
                        If OverwriteChildSessionData Then
                            ' URL and LRL use ToString with the current culture, and a decimal
                            ' comma is then turned into a point, so 1,5 is written as 1.5. A
                            ' sentinel URL or LRL falls back to udl or ldl.
                            NOMINALS = NOMINALS & ","
                            If (IsDoubleNull(vMeasTypeClass.url)) Then
                                ' Reached only when url is still a sentinel after the fallback
                                ' above, which happens when udl is itself a sentinel.
                                NOMINALS = NOMINALS & getTrueZero(vMeasTypeClass.udl).ToString().Replace(",", ".")
                            Else
                                NOMINALS = NOMINALS & getTrueZero(vMeasTypeClass.url).ToString().Replace(",", ".")
                            End If

                            NOMINALS = NOMINALS & ","

                            If (IsDoubleNull(vMeasTypeClass.lrl)) Then
                                NOMINALS = NOMINALS & getTrueZero(vMeasTypeClass.ldl).ToString().Replace(",", ".")
                            Else
                                NOMINALS = NOMINALS & getTrueZero(vMeasTypeClass.lrl).ToString().Replace(",", ".")
                            End If
                        Else
                            ' Would write the tolerance limits as URL and LRL; with
                            ' OverwriteChildSessionData fixed at True, the branch above is the one
                            ' taken.
                            NOMINALS = NOMINALS & "," & getTrueZero(vMeasTypeClass.udl).ToString().Replace(",", ".")
                            NOMINALS = NOMINALS & "," & getTrueZero(vMeasTypeClass.ldl).ToString().Replace(",", ".")
                        End If

                        'GET NEXT ROWNUM
                        SQL_ROW_NUM += 1

                        'Create Insert 
                        sqlCMD = SQLITM & SequenceNumberID.ToString & "," & SQL_ROW_NUM.ToString() & "," & SQLHDR & MEASVALS & "," & NOMINALS & COLONSTS & "," & HEADERVALUES & SQLEND
                        ' The full row is prefix, feature values, nominals, AUX values and
                        ' HEADERVALUES, 40 values in all. The result is the number of affected
                        ' rows, or -1 on an exception.
                        nRetVal = ralnezoExecuteDBcmd(sqlCMD, CONN)
                        AddStatusLog(LogIndent2 & "nRetVal=" & nRetVal & " :" & sqlCMD, LogFile, ralnezoLogLevel.level1)
                        ' Only inserts that affected at least one row count as matches, but
                        ' SQL_ROW_NUM has already advanced, so a failed insert leaves a gap in
                        ' row_num.
                        If nRetVal >= 1 Then
                            nMatches += 1
                        Else
                            'Error writing to database.
                            AddStatusLog(LogIndent1 & "    INSERT FAILED!      " & sqlCMD, LogFile, ralnezoLogLevel.minimal)
                        End If
                        ' Reset for the next measurement. MEASVALS is rebuilt from "," at the
                        ' start of each pass.
                        NOMINALS = ""
                    End If
                    ' NO measurement. Do not write.
                End If
            Next
            ' The logged count adds 1 for the header row, whose insert result was not checked.
            AddStatusLog(String.Format("{0}{1} records written to TABLE: TELVINO_IMPORT_DATA", LogIndent2, nMatches + 1), LogFile, ralnezoLogLevel.minimal)
            AddStatusLog("   SQL_ROW_NUM: " & SQL_ROW_NUM, LogFile, ralnezoLogLevel.extensive)
            AddStatusLog("   nMatches: " & nMatches, LogFile, ralnezoLogLevel.extensive)
            ' The procedure only runs if at least one measurement row was staged and inserted;
            ' otherwise ErrCode stays 0 and the staged header row is left in place.
            If SQL_ROW_NUM > 1 And nMatches > 0 Then
                AddStatusLog(" _HeaderRec.IsNominal: " & _HeaderRec.IsNominal, LogFile, ralnezoLogLevel.extensive)
                
                If _HeaderRec.IsNominal = 1 Then
                    ' The nominal call returns 0 or -1, never a count, so success is tested with <
                    ' 0 here.
                    ErrCode = ralnezoExecuteTELVINO_IMPORT_NOMINAL(DATASET_ID, _HeaderRec.defPARTNUM_ID, _HeaderRec.defDEVICE_ID, SequenceNumberID, childSession.DPSessionChildID, CONN, LogFile)
                    If ErrCode < 0 Then
                        AddStatusLog(LogIndent2 & "ERR: TELVINO Import Nominal DB. No records imported.", LogFile, ralnezoLogLevel.minimal)
                    Else
                        AddStatusLog(String.Format("{0}{1} records imported by TELVINO_NOMINAL", LogIndent2, ErrCode), LogFile, ralnezoLogLevel.minimal)
                        ' On the nominal path the export reports the number of staged measurement
                        ' rows, not a count from the procedure.
                        ErrCode = nMatches
                    End If
                Else
                    ' Returns @InsertedMeasurements on the non-MSDAORA path, ret_val on the
                    ' MSDAORA path, or -1 on failure; only a value above 0 is logged as success.
                    ErrCode = ralnezoExecuteTELVINO_IMPORT_ACTUAL(DATASET_ID, SequenceNumberID, childSession.DPSessionChildID, CONN, LogFile)
                    If ErrCode > 0 Then
                        AddStatusLog(String.Format("{0}{1} records imported by TELVINO_ACTUAL", LogIndent2, ErrCode), LogFile, ralnezoLogLevel.minimal)
                    Else
                        AddStatusLog(LogIndent2 & "ERR: TELVINO Import DB. No records imported.", LogFile, ralnezoLogLevel.minimal)
                    End If
                End If

            End If
            ' Value returned to the host: a count, 0, or -1 when the actual procedure failed.
            nMeas = ErrCode

        Catch ex As Exception
            ' The stack trace is logged with the message. CONN is still closed below, so a later
            ' export reconnects.
            AddStatusLog(LogIndent2 & "ERROR DURING DataLoad to TELVINO Database:" & ex.Message & vbCrLf & ex.StackTrace, LogFile, ralnezoLogLevel.minimal)
        End Try
        AddStatusLog(LogIndent2 & "DataLoad to TELVINO Database   **END", LogFile, ralnezoLogLevel.minimal)
        ' Runs even after a failure. A missing SampleArray(0) throws in the append step and is
        ' logged by the Catch below.
        Try
            If IsNothing(SampleArray(0)) Then
                AddStatusLog(" SampleArray(0) is nothing ", LogFile, ralnezoLogLevel.minimal)
            Else
                If Not IsNothing(SampleArray(0).ReportSentMessage) Then
                    AddStatusLog(" SampleArray(0).ReportSentMessage.Length : " & SampleArray(0).ReportSentMessage.Length, LogFile, ralnezoLogLevel.minimal)
                Else
                    AddStatusLog(" SampleArray(0).ReportSentMessage is nothing ", LogFile, ralnezoLogLevel.minimal)
                End If

            End If


            ' Appends to an existing message instead of replacing it, so text placed there earlier
            ' in the same session is kept.
            If (Not String.IsNullOrEmpty(SampleArray(0).ReportSentMessage)) Then
                SampleArray(0).ReportSentMessage &= LoggingSB.ToString()
            Else
                SampleArray(0).ReportSentMessage = LoggingSB.ToString()
            End If
        Catch ex As Exception
            AddStatusLog("error at:  If SampleArray(0).ReportSentMessage.Length > 0 ", LogFile, ralnezoLogLevel.minimal)
            AddStatusLog("***error  message: " & ex.Message(), LogFile, ralnezoLogLevel.minimal)
            AddStatusLog("***error  message: " & ex.StackTrace(), LogFile, ralnezoLogLevel.minimal)
        End Try

        ' CONN is closed and cleared after every non-empty export, including one that used a
        ' connection left open by the host.
        If (CONN IsNot Nothing) Then
            CONN.Close()
        End If
        CONN = Nothing
' Target of the empty-input jump, which skips the report message and the closing of the
' connection.
returnLabel:
        Return nMeas
    End Function

 

#End Region

#Region "Methods: Support to ralnezoWrite_GDMCORP_DB2_CSV_TO_DB2_from_MEASTYPE_ARRAY"

    ''' <summary>
    ''' Runs one SQL text and returns the number of affected rows. Any exception is logged with the
    ''' SQL and gives -1, so callers must check the value and not rely on Catch.
    ''' </summary>
    Private Function ralnezoExecuteDBcmd(ByRef SqlCmdTxt As String, ByRef cn As OleDb.OleDbConnection) As Integer
        Dim nRetVal As Integer
        Dim METHOD_NAME As String = "ralnezoExecuteDBcmd"

        nRetVal = 0
        Dim ret As Long = -1
        ' Replaced inside the Try by a command built from the text and connection.
        Dim cmd As OleDb.OleDbCommand = cn.CreateCommand()
        Try
            cmd = New OleDb.OleDbCommand(SqlCmdTxt, cn)
            ret = cmd.ExecuteNonQuery()
        Catch ex As Exception
            AddStatusLog(String.Format("{0}{1}   ERR: {2}" & vbCrLf & " SQL: {3}", LogIndent2, METHOD_NAME, ex.Message(), SqlCmdTxt), LogFile, ralnezoLogLevel.minimal)
        End Try
        cmd = Nothing
        ' ExecuteNonQuery's count passes through a Long into the Integer result.
        nRetVal = ret
        Return nRetVal
    End Function


    ''' <summary>
    ''' Obtains the next value within the id sequence.
    ''' </summary>
    ''' <param name="Cmd"></param>
    ''' <param name="cn"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function ralnezoExecuteGetNextImportSeqNumber(ByRef Cmd As String, ByRef cn As OleDb.OleDbConnection) As Long
        ' Returns the current DateTime.Now.Ticks, the count of 100-nanosecond intervals. Neither
        ' argument is used, so no database call is made.
        Dim NEW_SQ As Long
        Dim METHOD_NAME As String = "ralnezoExecuteGetNextImportSeqNumber"

        NEW_SQ = DateTime.Now.Ticks
        Return NEW_SQ
    End Function

    ''' <summary>
    ''' Closes any open CONN, then opens a new connection from the given string. Returns True only
    ''' after Open succeeds. On failure it logs the error and returns False, and CONN is left
    ''' holding the unopened connection.
    ''' </summary>
    Private Function ConnectToDatabase(ByRef connectionString As String) As Boolean
        Dim METHOD_NAME As String = "ConnectToDatabase"

        AddStatusLog(String.Format("{0}{1}", LogIndent2, METHOD_NAME), LogFile, ralnezoLogLevel.extensive)

        Dim result As Boolean = False
        ' Closing first keeps the old connection from staying open when it is replaced.
        If (CONN IsNot Nothing) Then CONN.Close()
        Try
            AddStatusLog(String.Format("{0}+++CONNECTING TO DATABASE", LogIndent2), LogFile, ralnezoLogLevel.minimal)
            AddStatusLog(String.Format("{0}connectionString: {1}", LogIndent2, "[hidden]"), LogFile, ralnezoLogLevel.extensive)

            CONN = Nothing
            ' The connection string itself is never logged; the log only shows "[hidden]".
            CONN = New System.Data.OleDb.OleDbConnection(connectionString)
            CONN.Open()
            result = True
        Catch ex As Exception
            AddStatusLog(String.Format("{0}Error in {1}: {2}", LogIndent2, METHOD_NAME, ex.Message()), LogFile, ralnezoLogLevel.minimal)
        End Try
        Return result
    End Function


    ''' <summary>
    ''' Counts the staged rows for an ID, calls the cleanup procedure chosen by DBType (0 or 1), and
    ''' counts again. Returns 0, or -1 when the procedure, the second count or the setup fails; a
    ''' failed first count is only logged.
    ''' </summary>
    Private Function ralnezoExecute_CLEANUP_IMPORT_TABLE(ByRef p_id As Long, ByRef cn As OleDb.OleDbConnection, ByVal LogFile As String, ByVal DBType As Integer) As Integer

        Dim METHOD_NAME As String = "ralnezoExecute_CLEANUP_IMPORT_TABLE"
        AddStatusLog(String.Format("     {0}", METHOD_NAME), LogFile, ralnezoLogLevel.extensive)

        Dim nRet As Integer = 0

        AddStatusLog(String.Format("{0}{1}: {2}", LogIndent2, METHOD_NAME, "Attempting Cleanup of temporary data records."), LogFile, ralnezoLogLevel.extensive)

        Try
            Dim cmd As OleDb.OleDbCommand
            Dim nRecsBefore As Integer
            Dim nRecsAfter As Integer

            cmd = cn.CreateCommand

            Try
                With cmd
                    ' The ID is put into the SQL text, which works because it is always a number.
                    .CommandText = "SELECT COUNT(*) FROM TELVINO_IMPORT_DATA where ID=" & p_id
                    .CommandType = CommandType.Text
                    nRecsBefore = .ExecuteScalar()
                    AddStatusLog(String.Format("{0}{1} records to be deleted from TELVINO_IMPORT_DATA", LogIndent2, nRecsBefore), LogFile, ralnezoLogLevel.minimal)
                End With
            Catch ex As Exception
                AddStatusLog(String.Format("{0}ERROR in {1}: {2}", LogIndent2, METHOD_NAME, ex.Message), LogFile, ralnezoLogLevel.minimal)
            End Try


            Try
                ' Type 0 calls the package-qualified procedure with p_ses_id, type 1 the plain
                ' name with @P_SES_ID. Any other value throws and gives -1.
                If DBType = 0 Then
                    With cmd
                        .CommandText = "TELVINO_IMPORT.IMP_CLEANUP"
                        .CommandType = CommandType.StoredProcedure
                        With .Parameters
                            .Add("p_ses_id", OleDb.OleDbType.BigInt).Direction = ParameterDirection.Input
                            .Item("p_ses_id").Value = Convert.ToInt64(p_id)
                        End With
                        .ExecuteNonQuery()
                        nRet = 0
                    End With
                ElseIf DBType = 1 Then
                    ' OLE DB binds stored procedure parameters by position, so what matters is
                    ' that this one parameter comes first, not its name.
                    With cmd
                        .CommandText = "IMP_CLEANUP"
                        .CommandType = CommandType.StoredProcedure
                        With .Parameters
                            .Add("@P_SES_ID", OleDb.OleDbType.BigInt).Direction = ParameterDirection.Input
                            .Item("@P_SES_ID").Value = Convert.ToInt64(p_id)
                        End With
                        .ExecuteNonQuery()
                        nRet = 0
                    End With
                Else
                    ' Caught just below, so an unknown type is reported as -1 rather than raised.
                    Throw New ArgumentException(String.Format("Invalid DB Type: [{0}]", DBType))
                End If
            Catch ex As Exception
                nRet = -1
                AddStatusLog(String.Format("{0}ERROR in {1}: {2}", LogIndent2, METHOD_NAME, ex.Message), LogFile, ralnezoLogLevel.minimal)
            End Try

            ' The count after cleanup reuses the same command and resets its text and type, which
            ' turns it back into a plain query.
            Try
                With cmd
                    .CommandText = "SELECT COUNT(*) FROM TELVINO_IMPORT_DATA  where ID=" & p_id
                    .CommandType = CommandType.Text
                    .Connection = cn
                    nRecsAfter = cmd.ExecuteScalar()
                    AddStatusLog(String.Format("{0}{1} total records in TELVINO_IMPORT_DATA after Cleanup.", LogIndent2, nRecsAfter), LogFile, ralnezoLogLevel.minimal)
                End With
            Catch ex As Exception
                nRet = -1
                AddStatusLog(String.Format("{0}ERROR in {1}: {2}", LogIndent2, METHOD_NAME, ex.Message), LogFile, ralnezoLogLevel.minimal)
            End Try
        Catch ex As Exception
            nRet = -1
            AddStatusLog(String.Format("{0}ERROR in {1}: {2}", LogIndent2, METHOD_NAME, ex.Message), LogFile, ralnezoLogLevel.minimal)
        End Try

        Return nRet
    End Function


    ''' <summary>
    ''' Calls TELVINO_FULL_NOMINAL with process ID, child ID, part ID, device ID and dataset ID.
    ''' Returns 0 on completion or -1 on an exception. On connections whose string contains
    ''' MSDAORA.1 it makes no call and returns 0.
    ''' </summary>
    Private Function ralnezoExecuteTELVINO_IMPORT_NOMINAL_OLEDB(ByRef DATASET_ID As Integer, ByVal PART_ID As Integer, ByVal DEVICE_ID As Integer, ByRef p_id As Long, ByVal CHILD_ID As Integer, ByRef cn As OleDb.OleDbConnection, ByVal LogFile As String) As Integer
        Dim METHOD_NAME As String = "ralnezoExecuteTELVINO_IMPORT_NOMINAL_OLEDB"
        AddStatusLog(String.Format("{1}{0} v.{2}", METHOD_NAME, LogIndent2, DLL_VERSION), LogFile, ralnezoLogLevel.minimal)
        Dim retval As Integer = 0
        Dim cmd As New OleDb.OleDbCommand
        cmd = cn.CreateCommand
        Try
            With cmd
                ' Unlike the cleanup choice, this test is case-sensitive and looks for the exact
                ' text MSDAORA.1.
                If cn.ConnectionString.Contains("MSDAORA.1") Then
                    retval = 0 ' set to 1 for true success only when ORACLE is ready
                Else
                    .CommandText = "TELVINO_FULL_NOMINAL"
                    .CommandType = CommandType.StoredProcedure
                    .CommandTimeout = nSqlCommandTimeoutSeconds
                    ' OLE DB binds these by position, so the order of the AddWithValue calls has
                    ' to match the procedure's parameter order; the names are only labels.
                    .Parameters.AddWithValue("@P_id", p_id).Direction = ParameterDirection.Input
                    .Parameters.AddWithValue("@Childid", CHILD_ID).Direction = ParameterDirection.Input
                    .Parameters.AddWithValue("@PART_ID", PART_ID).Direction = ParameterDirection.Input
                    .Parameters.AddWithValue("@DEVICE_ID", DEVICE_ID).Direction = ParameterDirection.Input
                    .Parameters.AddWithValue("@DATASET_ID", DATASET_ID).Direction = ParameterDirection.Input
                

                    .ExecuteNonQuery()
                    ' Success gives 0 rather than a row count; the caller then reports its own
                    ' count of staged rows.
                    retval = 0
                End If
                AddStatusLog(String.Format("{0}{1}: Execute without error. ", LogIndent2, METHOD_NAME), LogFile, ralnezoLogLevel.minimal)
            End With
            AddStatusLog(LogIndent2 & "DataSet_ID:" & DATASET_ID & ",P_ID:" & p_id & ",Return:" & retval, LogFile, ralnezoLogLevel.minimal)

        Catch ex As Exception
            ' Failure is reported only as -1 and a log line; no staged rows are removed on this
            ' path.
            retval = -1
            AddStatusLog(String.Format("{0}Error in {1}:DataSet_ID: {2},P_ID: {3},FAILURE" & Environment.NewLine & "       {4}", LogIndent2, METHOD_NAME, DATASET_ID, p_id, ex.Message), LogFile, ralnezoLogLevel.minimal)
        End Try
        cmd = Nothing
        Return retval
    End Function
    


    ''' <summary>
    ''' Runs the actual procedure for the staged ID and child. Returns the inserted count, or
    ''' ret_val on MSDAORA.1 connections, or -1 on failure. On the other path, a failed call first
    ''' deletes the staged rows for that ID.
    ''' </summary>
    Private Function ralnezoExecuteTELVINO_IMPORT_ACTUAL_OLEDB(ByRef DATASET_ID As Integer, ByRef p_id As Long, ByRef ChildId As Integer, ByRef cn As OleDb.OleDbConnection, ByVal LogFile As String) As Integer
        Dim METHOD_NAME As String = "ralnezoExecuteTELVINO_IMPORT_ACTUAL_OLEDB"
        AddStatusLog(String.Format("{1}{0} v.{2}", METHOD_NAME, LogIndent2, DLL_VERSION), LogFile, ralnezoLogLevel.minimal)
        Dim retval As Integer = -1
        Dim cmd As New OleDb.OleDbCommand
        cmd = cn.CreateCommand
        Try
            With cmd
                ' Same case-sensitive MSDAORA.1 test as the nominal call; this branch uses the
                ' package procedure with four positional parameters.
                If cn.ConnectionString.Contains("MSDAORA.1") Then
                    .CommandText = "TELVINO_IMPORT.TELVINO_ACTUAL"
                    .CommandType = CommandType.StoredProcedure
                    With .Parameters
                        .Add("v_dataset_id", OleDb.OleDbType.[Integer]).Direction = ParameterDirection.Input
                        .Item("v_dataset_id").Value = Convert.ToInt64(DATASET_ID)
                        .Add("P_id", OleDb.OleDbType.BigInt).Direction = ParameterDirection.Input
                        .Item("P_id").Value = Convert.ToInt64(p_id)
                        .Add("Childid", OleDb.OleDbType.[Integer]).Direction = ParameterDirection.Input
                        .Item("Childid").Value = Convert.ToInt64(ChildId)
                        ' ret_val is sent as 0 and read back after the call; its value becomes
                        ' this method's result.
                        .Add("ret_val", OleDb.OleDbType.[Integer]).Direction = ParameterDirection.InputOutput
                        .Item("ret_val").Value = Convert.ToInt64(0)
                    End With
                    .ExecuteNonQuery()
                    ' retval stays -1 if the call throws, because the outer Catch skips this line.
                    retval = .Parameters("ret_val").Value
                Else
                    ' The call that staged data reaches when the connection is not MSDAORA.1; it
                    ' is given the long command timeout.
                    .CommandText = "Telvino_actualV3"
                    .CommandTimeout = nSqlCommandTimeoutSeconds
                    AddStatusLog(String.Format("{0}{1}: Calling stored proc: {2}. ", LogIndent2, METHOD_NAME, .CommandText), LogFile, ralnezoLogLevel.minimal)
                    .CommandType = CommandType.StoredProcedure

                    '@ErrorThreshold int = 1, -- Number of errors allowed before script stops inserting data
                    '@ProcessID INT, -- Unique identifier for processing session
                    '@ChildId INT, -- Unique identifier for child within processing session
                    '@TestMode int = 0,
                    '@OverwriteAllowed char = 'N',
                    '@ErrorID int = 0 output, -- Error code for high level error handling
                    '@ErrorMessage varchar(8000) = '' output, -- Error message that will be logged
                    '@InsertedMeasurements int = 0 output, -- Nominal child lines inserted for monitoring and troubleshooting
                    '@InvalidMeasurements int = 0 output -- Actual child lines processed for monitoring and troubleshooting
                    With .Parameters
                        ' @ErrorThreshold is added with no value set. The parameters are bound in
                        ' this order, so the Add calls must keep the order of the procedure's
                        ' parameter list shown above.
                        .Add("@ErrorThreshold", OleDb.OleDbType.[Integer]).Direction = ParameterDirection.Input
                        .AddWithValue("@ProcessID", p_id).Direction = ParameterDirection.Input
                        .AddWithValue("@ChildId", ChildId).Direction = ParameterDirection.Input
                        .AddWithValue("@TestMode", 0).Direction = ParameterDirection.Input
                        'type: char
                        'length: 1
                        If (Allow_DATA_OVERWRITE = 1) Then
                            ' Only Allow_DATA_OVERWRITE = 1 sends 'Y'; 0, 2 or a value that failed
                            ' to parse sends 'N'.
                            .AddWithValue("@OverwriteAllowed", "Y").Direction = ParameterDirection.Input
                        Else
                            .AddWithValue("@OverwriteAllowed", "N").Direction = ParameterDirection.Input
                        End If
                        ' Output parameters read after execution. @ErrorMessage allows 8000
                        ' characters, matching the varchar(8000) in the parameter list above.
                        .Add("@ErrorID", OleDb.OleDbType.[Integer]).Direction = ParameterDirection.Output
                        .Add("@ErrorMessage", OleDb.OleDbType.VarChar, 8000).Direction = ParameterDirection.Output
                        .Add("@InsertedMeasurements", OleDb.OleDbType.Integer).Direction = ParameterDirection.Output
                        .Add("@InvalidMeasurements", OleDb.OleDbType.Integer).Direction = ParameterDirection.Output
                    End With

                    Try
                        ' Only a failure of the call itself leads to the deletion below; errors
                        ' that the procedure reports through @ErrorID do not.
                        .ExecuteNonQuery()
                    Catch ex As Exception
                        AddStatusLog(String.Format("{4}Error in {0}:DataSet_ID: {1},P_ID: {2},FAILURE" & Environment.NewLine & "       {3}", METHOD_NAME, DATASET_ID, p_id, ex.Message, LogIndent2), LogFile, ralnezoLogLevel.minimal)
                        ' Removes every staged row with this ID, header included, so a failed
                        ' import leaves nothing behind in TELVINO_IMPORT_DATA.
                        Dim sqlcmd As String = "DELETE FROM [TELVINO_IMPORT_DATA] WHERE  id = " & p_id
                        AddStatusLog(LogIndent2 & sqlcmd, LogFile, ralnezoLogLevel.minimal)
                        Dim nRet As Long
                        Dim cmd2 As New OleDb.OleDbCommand
                        cmd2 = cn.CreateCommand
                        With cmd2
                            .CommandType = CommandType.Text
                            .CommandText = sqlcmd
                            nRet = .ExecuteNonQuery()
                        End With
                        AddStatusLog(LogIndent2 & "RECORDS DELETED: " & nRet.ToString(), LogFile, ralnezoLogLevel.minimal)
                        ' Thrown again with the original message so that the outer Catch logs the
                        ' failure and the method returns -1.
                        Throw New ArgumentException(ex.Message)

                    End Try
                    Dim errorid As Integer
                    Dim ErrorMessage As String
                    Dim InsertedMeasurements As Integer
                    Dim InvalidMeasurements As Integer

                    ' An @ErrorID that is not 0 is only logged; it does not change the returned
                    ' count.
                    errorid = .Parameters("@ErrorID").Value
                    AddStatusLog(String.Format("{0}{1}{2} ", LogIndent3, "@ErrorID:", errorid), LogFile, ralnezoLogLevel.minimal)
                    ErrorMessage = "none"
                    Try
                        ErrorMessage = .Parameters("@ErrorMessage").Value
                    Catch ex As Exception
                        ErrorMessage = "not set"
                        AddStatusLog(ex.ToString(), LogFile, ralnezoLogLevel.minimal)
                    End Try
                    AddStatusLog(String.Format("{0}{1}{2} ", LogIndent3, "@ErrorMessage:", ErrorMessage), LogFile, ralnezoLogLevel.minimal)
                    InsertedMeasurements = .Parameters("@InsertedMeasurements").Value
                    AddStatusLog(String.Format("{0}{1}{2} ", LogIndent3, "@InsertedMeasurements:", InsertedMeasurements), LogFile, ralnezoLogLevel.minimal)
                    InvalidMeasurements = .Parameters("@InvalidMeasurements").Value

                    ' This count is the result; the caller treats 0 as "no records imported".
                    retval = InsertedMeasurements '  TELVINO Actual
                    AddStatusLog(String.Format("{0}{1}{2} ", LogIndent3, "@InvalidMeasurements:", InvalidMeasurements), LogFile, ralnezoLogLevel.minimal)
                    If (Allow_DATA_OVERWRITE = 1) Then
                        AddStatusLog(String.Format("{0}{1}{2} ", LogIndent3, "@OverwriteAllowed:", "Y"), LogFile, ralnezoLogLevel.minimal)
                    Else
                        AddStatusLog(String.Format("{0}{1}{2} ", LogIndent3, "@OverwriteAllowed:", "N"), LogFile, ralnezoLogLevel.minimal)
                    End If
                End If
                AddStatusLog(String.Format("{0}{1}: Execute without error. ", LogIndent2, METHOD_NAME), LogFile, ralnezoLogLevel.minimal)
            End With
            AddStatusLog(String.Format("{4}{0}:DataSet_ID: {1},P_ID: {2},Return: {3}", METHOD_NAME, DATASET_ID, p_id, retval, LogIndent2), LogFile, ralnezoLogLevel.minimal)
        Catch ex As Exception
            ' Reached when the call fails after the cleanup delete or when an output parameter
            ' cannot be read; retval keeps its initial -1.
            AddStatusLog(String.Format("{4}Error in {0}:DataSet_ID: {1},P_ID: {2},FAILURE" & Environment.NewLine & "       {3}", METHOD_NAME, DATASET_ID, p_id, ex.Message, LogIndent2), LogFile, ralnezoLogLevel.minimal)
        End Try
        cmd = Nothing

        Return retval
    End Function


#End Region


#Region "Formerly a separate class"

    ''' <summary>
    ''' Replaces an exact 0 with 0.00000001 and returns every other value unchanged: 0 gives 1E-08,
    ''' and -0.25 stays -0.25.
    ''' </summary>
    Private Function getTrueZero(ByVal dbl As Double) As Double
        If (dbl = 0) Then Return trueZeroValue
        Return dbl
    End Function


#End Region


End Class
End Namespace
