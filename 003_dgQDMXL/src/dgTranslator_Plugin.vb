' Translates a comma- or semicolon-delimited measurement report into sample records: each sample
' column becomes one Dcs_DataPullSession_ChildInfo, and each feature line becomes one MEASTYPE
' entry per sample. DCSTRANS_QDM_XLS first scans header rows for sample IDs, dates, batch names, a
' Meas Type row and auxiliary rows. It then reads feature lines into VALUESarrayLIST and
' LineArray, which stay aligned entry for entry. Next it copies X/Y/Z nominals across each
' feature's rows. Finally, for each sample it builds a MEASTYPE array, optionally checks it
' against _ValidMeasArray, and passes it to ExportData one sample at a time.
Option Strict OFF

Imports System.IO
Imports System.Math
Imports ErrorsAndEvents
Imports PluginInterface.PluginCommon
Imports dcs_Stdio
Imports Microsoft.VisualBasic.FileIO



Public Class dgTranslator_Plugin
    Inherits dgBASE_TRANS.dgBASE_TRANS_Plugin
#Region "Variables"
    ''' <summary>
    ''' Index records a feature line's position among all data lines read. The list can then be
    ''' sorted by name for the X/Y/Z pass and put back into file order, so entry j again lines up
    ''' with LineArray(j).
    ''' </summary>
    Private Class meas_with_index
        Inherits ErrorsAndEvents.Dcs_DataPullSessionInfo.MEASTYPE
        Public Index As Integer
    End Class
    ''' <summary>
    ''' When 1, this forces a single sample and the Nominal load type, just as defHeader.IsNominal =
    ''' 1 does, but only at array sizing and load type; the other IsNominal checks in the parser
    ''' ignore it.
    ''' </summary>
    Property debugISNOMINAL As Integer = 0 'temporary variable to treat as nominal 
    ''' <summary>
    ''' Sentinel that text2DoubleOrNull returns for blank or unparseable cells; the limit handling
    ''' compares against it to tell a missing tolerance from a real one.
    ''' </summary>
    Private dblNULLVALUE As Double = 99999999.0#
#End Region
   
   
#Region "TRANSLATORS"

    ''' <summary>
    ''' Hands the whole job to DCSTRANS_QDM_XLS; SampleArray is ByRef because that method
    ''' re-dimensions it to hold one entry per sample column.
    ''' </summary>
    Public Overrides Function Translate(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo) As Integer
        Return DCSTRANS_QDM_XLS(SampleArray)
    End Function

    ''' <summary>
    ''' The result is -95 when no expected-measurement list was supplied; otherwise it is the last
    ''' rtnVALUE: an ExportData result, a validation code of -2, -3 or -4, or 0 when reading fails
    ''' before anything is exported.
    ''' </summary>
    Private Function DCSTRANS_QDM_XLS(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo) As Integer
        Dim vrsn As String = "2.0.0.1"
        dcs_Stdio.AddStatusLog("DCSTRANS_QDM_XLS:v." & vrsn, LogFile)
        Dim rtnVALUE As Long
        DCSTRANS_QDM_XLS = -1
        ' Compared against the absolute difference between actual and expected nominal, in the
        ' file's own units, so it acts as a distance rather than a ratio.
        Dim tolerancePERCENTAGE As Double = 30.0
        ' Minimum percentage of features whose actual lies within tolerancePERCENTAGE of the
        ' expected nominal; below it the sample gets -3.
        Dim InSpecPercentToCount As Double = 80.0
        ' Minimum percentage of features found by name and direction in _ValidMeasArray; below it
        ' the sample gets -2.
        Dim matchPercentToCount As Double = 80.0  '80% of name matching
        Dim InSpecPercent As Double = 0.0

        
        ' Validation is skipped for nominal loads, and also when the first expected entry is
        ' Nothing; a Nothing array stops the run with -95 before the file is opened.
        Dim NominalsValid As Boolean = False
        If defHeader.IsNominal = 1 Then NominalsValid = True
        If _ValidMeasArray Is Nothing Then
            dcs_Stdio.AddStatusLog("  DLL loaded without parameters, exiting.", LogFile)
            Return -95
        End If
        If _ValidMeasArray(0) Is Nothing Then NominalsValid = True

        Dim hdrBATCHname As String = ""
        Dim Sequence As String = ""
        
        Dim numProximityMatch As Integer = 0
        Dim numInSpecMatch As Integer = 0
        Dim numNominals As Integer = 0
        Dim Date_Time As String = ""

        Dim defSingleFILEOUT As Boolean = defHeader.defSINGLEOUTFILE
        Dim extracted_SampleNumber As Boolean = True

        Dim NominalSampleNum As Integer = -1
        Dim SampleNum_Str As String = ""
        ' Keeps only the text after the last slash or backslash, so C:/in/run.csv gives run.csv.
        Dim shortFILENAME As String = _strOrigFileName.Substring(Replace(_strOrigFileName, "/", "\").LastIndexOf("\") + 1)
       
        Dim recCount As Integer = -1
        Dim valueLineCount As Integer = -1
        Dim strDateCol As String = "Created Date Time"
      
        Dim strBatchCol As String = "Batch Name"
        Dim meas_type_row As String = "Meas Type"
        Dim columnsToTest As String() = Nothing
        Dim headers() As String
        Dim dataStartLine As Integer = 3
        Dim columnsString As String = ""
        Dim line2header As String() = Nothing
        Dim strFeatureCol As String = "Feature,Characteristic"
        Dim NomHeadcol As String = "Feature,Characteristic"
       
        ' These default positions hold until the Feature/Characteristic header row resets them
        ' from the header names; the defaults 0 and 1 also make the auxiliary-row branch active
        ' before that row is seen.
        Dim FEATUREnameIdx As Integer = 0
        Dim measNameIdx As Integer = 1
        Dim measDescriptionIdx As Integer = 2
        Dim NominalIdx As Integer = 3
        Dim LDLidx As Integer = 4
        Dim UDLidx As Integer = 5
        Dim MeasValueIdx As Integer = 6

        Dim NFValidated As Boolean = False
        Dim ModelValidated As Boolean = False
        Dim DateColRead As Boolean = False
        Dim BatchColRead As Boolean = False
        Dim measTypeRead As Boolean = False
        Dim measType As String = ""

        Dim IdxOffset As Integer = 0
        Dim nmblOFFSET As Boolean = False

        Dim VALUESarrayLIST As New List(Of meas_with_index)
        Dim measTYPEHeaderlist As New List(Of String)
        Dim MeasCount As Integer = -1

        Dim LineArray As New List(Of String)
        Dim AuxTitlesList As New ArrayList
        Dim AuxVALUESarrayLIST As New ArrayList
        Dim AuxVALUES As List(Of String)
        Dim Delimiter_in_File As String = ","
        Dim lineValues As String = ""
        ' A separate copy of the header, so its defPath can be rewritten per sample for batch
        ' names without touching defHeader.
        Dim newHeader As New HeadRecType
        newHeader.defPARTID = defHeader.defPARTID
        newHeader.defDATIME = defHeader.defDATIME
        newHeader.dtDATIME = defHeader.dtDATIME
        newHeader.defPLANT = defHeader.defPLANT
        newHeader.defOPERATOR = defHeader.defOPERATOR
        newHeader.defCMM = defHeader.defCMM
        newHeader.defCMMPROG = defHeader.defCMMPROG
        newHeader.defSHIFT = defHeader.defSHIFT
        newHeader.defTOOL = defHeader.defTOOL
        newHeader.defPath = defHeader.defPath
        newHeader.defOutFileFormat = defHeader.defOutFileFormat
        newHeader.defOutFileName = defHeader.defOutFileName
        newHeader.defOutFileType = defHeader.defOutFileType
        newHeader.defSINGLEOUTFILE = defHeader.defSINGLEOUTFILE
        newHeader.defVEHFAM = defHeader.defVEHFAM
        newHeader.defTCPIP = defHeader.defTCPIP
        newHeader.defSUPCODE = defHeader.defSUPCODE
        newHeader.defRELORG = defHeader.defRELORG
        newHeader.defLAB = defHeader.defLAB
        newHeader.defDIVISION = defHeader.defDIVISION
        newHeader.defDATAMEASTYPE = defHeader.defDATAMEASTYPE
        newHeader.defBUILDTYPE = defHeader.defBUILDTYPE
        newHeader.defPROGRAM = defHeader.defPROGRAM
        newHeader.defDATASETNAME = defHeader.defDATASETNAME
        newHeader.defDATASOURCE_ID = defHeader.defDATASOURCE_ID
        newHeader.defPARTNUM_ID = defHeader.defPARTNUM_ID
        newHeader.defDATASET_ID = defHeader.defDATASET_ID
        newHeader.defDEVICE_ID = defHeader.defDEVICE_ID
        newHeader.IsNominal = defHeader.IsNominal
        Dim DatasetID As Integer = 1
        Dim BatchDatasetID As Long = DatasetID
        Dim BATCHname As String = newHeader.defPath
        Dim UseBatchName As Boolean = False

        dcs_Stdio.AddStatusLog("DefPath - looking for BATCH name: " & newHeader.defPath, LogFile, 3)
        ' A path such as base;BATCHID:42 gives DatasetID 42 and UseBatchName True, and BATCHname
        ' is rebuilt from the other parts, each prefixed with a semicolon (here ;base). A
        ' non-numeric ID leaves UseBatchName False.
        If newHeader.defPath.Contains(";BATCHID:") Then
            BATCHname = "" 'strip off BATCHID from core because that is handled by the base translator.
            Dim parts() As String = newHeader.defPath.Split(";")
            For Each str As String In parts
                If str.Contains("BATCHID:") Then
                    Dim idStr As String = str.Substring("BATCHID:".Length)
                    If Int32.TryParse(idStr, DatasetID) Then
                        UseBatchName = True
                        dcs_Stdio.AddStatusLog("BATCH ID from upload: " & DatasetID, LogFile, 3)
                    End If
                Else
                    BATCHname &= ";" & str
                End If
            Next

        End If


        Try
            Dim headlineStr As String = ""
            'open file, scan for first data line and capture headers.

            Dim Header_list As New List(Of String)
            Dim lineNum As Integer = 0
            Dim Num_Rows As New List(Of String)
            Dim Num_Columns As New List(Of String)
            Dim row As String = ""


            ' Only the first line decides the delimiter, and a semicolon anywhere in it wins over
            ' commas. An empty file leaves row Nothing, and Contains then throws into the outer
            ' Catch.
            Using reader As StreamReader = New StreamReader(FileName)

                row = reader.ReadLine

                If row.Contains(";") Then Delimiter_in_File = ";" Else If row.Contains(",") Then Delimiter_in_File = ","
            End Using
            ' The parser reopens the file from the start, so the first line is read again as a
            ' header row.
            Using MyReader As New Microsoft.VisualBasic.FileIO.TextFieldParser(FileName)
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.Delimiters = New String() {Delimiter_in_File}
                MyReader.HasFieldsEnclosedInQuotes = True
                If lineNum = 0 Then
                    ' Reads rows until the Meas Type row or the first feature line. Embedded
                    ' commas become spaces and quotes are dropped, so rejoining with commas gives
                    ' a row whose comma count matches its field count; the later Split(",") calls
                    ' depend on this.
                    Do While Not MyReader.EndOfData

                        headlineStr = row
                        headers = MyReader.ReadFields()
                        For p = 0 To headers.GetUpperBound(0)
                            headers(p) = headers(p).Replace(",", " ").Replace("""", "")
                        Next
                        row = String.Join(",", headers)
                        lineNum = lineNum + 1
                        ' The Feature/Characteristic header row also carries the sample IDs in the
                        ' cells after the spec columns, and the whole row is kept in Num_Rows for
                        ' that.
                        If row.Contains(NomHeadcol) Then
                            columnsString = row
                            NFValidated = True
                            Num_Rows.AddRange(row.Split(","))
                            FEATUREnameIdx = Array.IndexOf(headers, "Feature")
                            measNameIdx = Array.IndexOf(headers, "Characteristic")
                            measDescriptionIdx = Array.IndexOf(headers, "Description")
                            NominalIdx = Array.IndexOf(headers, "Nominal")
                            LDLidx = Array.IndexOf(headers, "LSL")
                            UDLidx = Array.IndexOf(headers, "USL")
                            ' MeasValueIdx ends one past the right-most of the USL, LSL, Nominal,
                            ' Description and Characteristic columns that exist. For example,
                            ' Characteristic 1, Description 2, Nominal 3, LSL 4 and USL 5 give 6;
                            ' the Feature column is not counted.
                            MeasValueIdx = -1
                            If UDLidx > -1 Then MeasValueIdx = UDLidx + 1
                            If LDLidx > -1 AndAlso LDLidx >= MeasValueIdx Then MeasValueIdx = LDLidx + 1
                            If NominalIdx > -1 AndAlso NominalIdx >= MeasValueIdx Then MeasValueIdx = NominalIdx + 1
                            If measDescriptionIdx > -1 AndAlso measDescriptionIdx >= MeasValueIdx Then MeasValueIdx = measDescriptionIdx + 1
                            If measNameIdx > -1 AndAlso measNameIdx >= MeasValueIdx Then MeasValueIdx = measNameIdx + 1
                    
                        ElseIf row.StartsWith(strDateCol) Then
                            ' The date row gives one date per sample column and alone is enough to
                            ' pass the check after the loop. It also moves MeasValueIdx to the
                            ' first non-blank cell after column 0, overriding the value taken from
                            ' the Feature row.
                            ModelValidated = True
                            Num_Columns.AddRange(row.Split(","))
                            For p As Integer = 1 To headers.Length - 1
                                Dim testCol As String = headers(p).Trim
                                If testCol.Length > 0 Then
                                    MeasValueIdx = p
                                    Exit For
                                End If
                            Next
                  
                        ElseIf row.StartsWith(strBatchCol) Then
                            ' Batch names are read later per sample as Header_list(MeasValueIdx +
                            ' sample index).
                            Header_list.AddRange(row.Split(","))
                        ElseIf row.StartsWith(meas_type_row) Then
                            ' The Meas Type row ends the header scan; its cells mark which sample
                            ' columns hold deviations (DEV) rather than actual values, and the
                            ' next line is then read normally as the first feature line.
                            ModelValidated = True
                            measTypeRead = True
                            line2header = row.Split(","c)

							measTYPEHeaderlist.AddRange(line2header)
                            Exit Do
						Else
							' gather name of characteristic - this is used to index aux headers.
							If FEATUREnameIdx > -1 And measNameIdx > -1 Then
								' A non-blank characteristic marks the first feature line. It is
								' held in headlineStr so the body loop processes it without
								' reading it again.
								If headers(measNameIdx).Trim.Length > 0 Then
									headlineStr = row
                                    Exit Do
								Else
									' This characteristic has no name so use feature name as aux title
									Dim subcol() As String = row.Split(","c)
									' A row with a blank characteristic is auxiliary: its first
									' cell becomes a title, and its cells from MeasValueIdx on
									' hold one value per sample column, so AuxVALUES(n) belongs to
									' sample n.
									AuxTitlesList.Add(subcol(0))
									'initialize the array to hold the auxtitles values
									AuxVALUES = New List(Of String)
									AuxVALUES.Clear()
									For r As Integer = MeasValueIdx To subcol.GetUpperBound(0)
										AuxVALUES.Add(subcol(r))
									Next
									AuxVALUESarrayLIST.Add(AuxVALUES)

								End If
							End If

                        End If
                    Loop
                End If

                ' Only the date row or the Meas Type row sets ModelValidated. The exception lands
                ' in the outer Catch, which only logs, because recCount is still -1.
                If ModelValidated = False Then
                    Throw New ArgumentException("Column header line not found:" & strFeatureCol & vbCrLf & " expected on 8th line of file")
                End If
                recCount = -1
                ' When the header row has no cell at MeasValueIdx, the file has no sample ID
                ' column. One blank entry is appended to each header list so that column can be
                ' read, and nmblOFFSET makes the rest of the code treat the file as a single
                ' sample.
                If MeasValueIdx > Num_Rows.Count - 1 Then
                    'add a column to handle singular file with no sample ID.
                    nmblOFFSET = True
                    Num_Rows.Add("")
                    Num_Columns.Add("")
                    measTYPEHeaderlist.Add("")
                End If

                ' For example, a Num_Rows of 9 cells with MeasValueIdx 6 gives SampleArray(2),
                ' which holds three samples.
                If defHeader.IsNominal = 1 Or debugISNOMINAL = 1 Or nmblOFFSET Then
                    ReDim SampleArray(0)
                Else
                    ReDim SampleArray(Num_Rows.Count - MeasValueIdx - 1)
                End If

                For i As Integer = MeasValueIdx To Num_Rows.Count - 1
                    Sequence = Num_Rows(i)
                    Date_Time = Num_Columns(i)
                    Dim measHEADER As String = ""
                    If Header_list.Count > i Then measHEADER = Header_list(i)
                    ' Only the first sample column gets these defaults: a blank ID becomes A and
                    ' collapses the file to one sample, and a blank date becomes the current time.
                    If recCount = -1 Then
                        If Sequence = "" Then
                            Sequence = "A"
                            ReDim SampleArray(0)
                            nmblOFFSET = True
                        End If
                        If Date_Time = "" Then Date_Time = Now.ToString
                    End If

                    ' For actual loads, a later column with a blank ID gets no record; its slot
                    ' stays Nothing, and the per-sample loop skips it.
                    If defHeader.IsNominal = 1 Or nmblOFFSET Or Not String.IsNullOrEmpty(Sequence) Then
                        recCount += 1
                        SampleArray(recCount) = New Dcs_DataPullSession_ChildInfo
                        SampleArray(recCount).TranslationStartDateTime = Now
                        SampleArray(recCount).TranslationEndDateTime = Now
                        SampleArray(recCount).FileFormatValidity = "Invalid"
                        SampleArray(recCount).DPSessionParentID = _Sessionid
                        SampleArray(recCount).S_SequenceNumber = Sequence
                        Try
                            ' Convert.ToDateTime parses with the current culture; on failure the
                            ' text is logged and the current time is used instead.
                            SampleArray(recCount).S_DateTime = Convert.ToDateTime(Date_Time)
                        Catch ex As Exception
                            AddStatusLog("error reading datestring:" & Date_Time & ", Err: " & ex.Message, LogFile)

                            SampleArray(recCount).S_DateTime = Now
                        End Try
                        SampleArray(recCount).InitChild(ConnString)

                        If defHeader.IsNominal = 1 Or debugISNOMINAL = 1 Then
                            SampleArray(recCount).LoadType = "Nominal"
                        Else
                            SampleArray(recCount).LoadType = "Actual"
                        End If
                        ' AuxVALUESarrayLIST(j)(recCount) picks this sample's cell from auxiliary
                        ' row j through late binding, since ArrayList holds Object. An auxiliary
                        ' row too short for this sample throws into the outer Catch.
                        For j = 0 To AuxTitlesList.Count - 1
                            SampleArray(recCount).S_LIST_AUX_HEADERS.Add(AuxTitlesList(j))
                            SampleArray(recCount).S_LIST_AUX_VALUES.Add(AuxVALUESarrayLIST(j)(recCount))
                        Next
                    End If
                    ' Nominal and no-ID files create only the first record.
                    If defHeader.IsNominal = 1 Or nmblOFFSET Then
                        Exit For
                    End If
                Next
                ' A first data row held from the header scan is still read when it is the last line.
                Do While Not MyReader.EndOfData Or (row = headlineStr And headlineStr <> "")
                    ' Resetting recCount keeps the outer Catch from marking any sample while
                    ' feature lines are being read; a failure here is only logged.
                    recCount = -1
                    ' On the first pass, headers still holds the fields of the line captured
                    ' during the header scan, so no new read is made.
                    If row = headlineStr Then
                        headlineStr = ""
                    Else
                        headers = MyReader.ReadFields()
                        lineNum = lineNum + 1

                        For p = 0 To headers.GetUpperBound(0)
                            headers(p) = headers(p).Replace(",", " ").Replace("""", "")
                        Next
                        headlineStr = ""
                        row = String.Join(",", headers)
                    End If

                    Dim meas_type As New ErrorsAndEvents.Dcs_DataPullSessionInfo.MEASTYPE
                    Dim new_meas As New meas_with_index

                    ' MeasCount counts every data line, including lines dropped later for a blank
                    ' feature name, so Index always reflects file order.
                    MeasCount += 1
                    Dim FEAT_NAME = headers(FEATUREnameIdx)
                    'ensure all measures searched have a DEV direction when loading new meas to meastype.
                    'Some Reports do not include FIX/DEV in each feature line. If the line contains a new measure and no DIR, assume it is DEV
                    Dim MEAS_DIR = headers(measNameIdx)
                    If MEAS_DIR = "" Then
                        MEAS_DIR = "DEV"
                    End If
                    ' A column found at index 0 is treated here the same as a missing column.
                    If measDescriptionIdx > 0 Then new_meas.description = headers(measDescriptionIdx)

                    new_meas.MeasName = FEAT_NAME
                    new_meas.MeasDir = MEAS_DIR
                    If NominalIdx > 0 Then new_meas.nom = text2DoubleOrNull(headers(NominalIdx))
                    If UDLidx > 0 Then new_meas.udl = text2DoubleOrNull(headers(UDLidx))
                    If LDLidx > 0 Then new_meas.ldl = text2DoubleOrNull(headers(LDLidx))
                    ' USL and LSL cells hold offsets from nominal: nom 10 with USL 0.5 and LSL
                    ' -0.5 gives udl 10.5 and ldl 9.5. A blank or unreadable limit becomes the
                    ' nominal itself.
                    If new_meas.udl = dblNULLVALUE Then
                        new_meas.udl = new_meas.nom
                    Else
                        new_meas.udl = new_meas.nom + new_meas.udl
                    End If
                    If new_meas.ldl = dblNULLVALUE Then
                        new_meas.ldl = new_meas.nom
                    Else
                        new_meas.ldl = new_meas.nom + new_meas.ldl
                    End If
                    new_meas.Index = MeasCount

                    ' Lines with a blank feature name are dropped from both lists, so
                    ' VALUESarrayLIST(j) and LineArray(j) always describe the same line.
                    If new_meas.MeasName.Trim.Length > 0 Then

                        VALUESarrayLIST.Add(new_meas)
                        lineValues = ""
                        ' The line's value cells are joined by commas, so position i of the split
                        ' string is sample i. Nominal and no-ID files store a single 0, and a line
                        ' too short to reach MeasValueIdx switches the file to single-sample mode.
                        If defHeader.IsNominal = 1 Or nmblOFFSET Then
                            lineValues &= "0"
                        ElseIf MeasValueIdx > headers.GetUpperBound(0) Then
                            'add a column to handle singular file with no sample ID.
                            lineValues &= "0"
                            nmblOFFSET = True
                        Else
                            For j As Integer = MeasValueIdx To headers.GetUpperBound(0)
                                If j > MeasValueIdx Then lineValues &= ","
                                lineValues &= headers(j)
                            Next
                        End If
                        LineArray.Add(lineValues)
                        ' valueLineCount ends at the number of kept lines minus one, which is the
                        ' upper bound used for each measTypeArray.
                        valueLineCount += 1

                    End If
                Loop
            End Using

            Dim xnom As Double = 0.0
            Dim ynom As Double = 0.0
            Dim znom As Double = 0.0
            Dim meas_name As String = ""
            Dim groupName As String = ""
            ' Sorting by name groups the rows of one feature. For example, HOLE1 rows with
            ' directions X 100, Y 20, Z 5 and DEV all end with xnom 100, ynom 20 and znom 5. The
            ' sort by Index afterwards restores file order.
            VALUESarrayLIST.Sort(AddressOf meas_index_sort)
            For Each m As meas_with_index In VALUESarrayLIST
                meas_name = m.MeasName
                If groupName = "" Then
                    groupName = meas_name
                End If
                ' On a name change, the nominals collected so far are written to every entry of
                ' the previous group. The scan starts at the top and stops once it leaves that
                ' group, and because the entries are class instances the writes stick in the list.
                If meas_name <> groupName Then
                    Dim recordInit As Integer = -1
                    For Each m1 As meas_with_index In VALUESarrayLIST
                        If m1.MeasName = groupName Then
                            recordInit = 1
                            m1.xnom = xnom
                            m1.ynom = ynom
                            m1.znom = znom
                        End If
                        If m1.MeasName <> groupName And recordInit = 1 Then
                            Exit For
                        End If
                    Next
                    xnom = 0.0
                    ynom = 0.0
                    znom = 0.0
                    groupName = meas_name
                End If

                ' Directions other than X, Y and Z, such as DEV, add nothing to the group's
                ' nominals.
                Select Case m.MeasDir.ToUpper
                    Case "X"
                        xnom = m.nom
                    Case "Y"
                        ynom = m.nom
                    Case "Z"
                        znom = m.nom
                End Select

            Next
            ' do last one
            For Each m1 As meas_with_index In VALUESarrayLIST
                ' The loop above writes a group only when the next group starts, so the last group
                ' is written here.
                If m1.MeasName = meas_name Then
                    m1.xnom = xnom
                    m1.ynom = ynom
                    m1.znom = znom
                End If
            Next
            'repack VALUESarray so that the list is properly ordered and the x,y,z nominals are included

            VALUESarrayLIST.Sort(AddressOf meas_index_order)

            Dim MeasIndexPrev As Integer = -1

            ' i serves both as the SampleArray slot and as the value position within each
            ' LineArray entry.
            For i As Integer = 0 To SampleArray.GetUpperBound(0)
                If SampleArray(i) Is Nothing Then Continue For
                recCount = i
                Sequence = SampleArray(recCount).S_SequenceNumber
                Date_Time = SampleArray(recCount).S_DateTime
                If Not UseBatchName Then
                    ' An ID taken from the upload path overrides the per-column batch names.
                    If Header_list.Count > MeasValueIdx + recCount Then hdrBATCHname = Header_list(MeasValueIdx + recCount)
                End If


                'Build Meas_Type array:
                Dim measTypeArray(valueLineCount) As Dcs_DataPullSessionInfo.MEASTYPE

                ' A new MEASTYPE is built for each sample because VALUESarrayLIST(j).actl is
                ' overwritten for every sample; copies already exported would otherwise change.
                For j = 0 To VALUESarrayLIST.Count - 1
                    Dim sampleValues() As String = Split(LineArray(j), ",")
                    VALUESarrayLIST(j).actl = text2DoubleOrNull(sampleValues(i))
                    If measTypeRead Then
                        ' A DEV sample column holds deviations, so the actual becomes nominal plus
                        ' the value: nom 25 with -0.2 gives 24.8.
                        If measTYPEHeaderlist(MeasValueIdx + i).ToUpper = "DEV" Then
                            VALUESarrayLIST(j).actl += VALUESarrayLIST(j).nom
                        End If
                    End If
                    measTypeArray(j) = New Dcs_DataPullSessionInfo.MEASTYPE
                    measTypeArray(j).actl = VALUESarrayLIST(j).actl
                    measTypeArray(j).area = VALUESarrayLIST(j).area
                    measTypeArray(j).description = VALUESarrayLIST(j).description
                    measTypeArray(j).ldl = VALUESarrayLIST(j).ldl
                    measTypeArray(j).udl = VALUESarrayLIST(j).udl
                    measTypeArray(j).nom = VALUESarrayLIST(j).nom
                    measTypeArray(j).MeasDir = VALUESarrayLIST(j).MeasDir
                    measTypeArray(j).MeasName = VALUESarrayLIST(j).MeasName
                    measTypeArray(j).xnom = VALUESarrayLIST(j).xnom
                    measTypeArray(j).ynom = VALUESarrayLIST(j).ynom
                    measTypeArray(j).znom = VALUESarrayLIST(j).znom
                Next


                If hdrBATCHname.Length > 0 Then
                    If _HeaderRec.IsNominal = 0 And defHeader.defDATASET_ID > 0 Then
                        BatchDatasetID = DatasetID
                        If UseBatchName = False Then

                            ' A name such as 17_LOT sets BatchDatasetID to 17 and leaves _LOT,
                            ' keeping the underscore. This happens only for actual loads with a
                            ' positive dataset ID and no batch ID from the upload.
                            If hdrBATCHname.Contains("_") Then
                                Dim testnumstr As String = hdrBATCHname.Substring(0, hdrBATCHname.IndexOf("_"))
                                Dim testnum As Integer = -1
                                If Int32.TryParse(testnumstr, testnum) Then
                                    BatchDatasetID = testnum
                                    hdrBATCHname = hdrBATCHname.Substring(hdrBATCHname.IndexOf("_"))
                                End If
                            End If
                        End If
                    End If
                End If

                SampleArray(recCount).FileFormatValidity = "Valid"
                SampleArray(recCount).FeaturesRead = measTypeArray.GetLength(0)
                If Not NominalsValid Then
                    Dim NumValidFeatureMatches As Integer = 0
                    Dim NumValidProximityMatches As Integer = 0
                    Dim NumValidSpecMatches As Integer = 0
                    numNominals = 0
                    ' Each feature is matched to the first expected entry with direction DEV and
                    ' the same name and direction, so only DEV features can match. The proximity
                    ' and spec flags are then tested against that entry.
                    For j = 0 To UBound(measTypeArray)
                        measTypeArray(j).valid_featmatch = 0
                        measTypeArray(j).valid_proximity = 0
                        measTypeArray(j).valid_InSpec = 0
                        For k = 0 To UBound(_ValidMeasArray)
                            If _ValidMeasArray(k).MeasDir = "DEV" Then

                                If (measTypeArray(j).MeasName & "_" & measTypeArray(j).MeasDir) = (_ValidMeasArray(k).MeasName & "_" & _ValidMeasArray(k).MeasDir) Then
                                    numNominals += 1
                                    measTypeArray(j).valid_featmatch = 1
                                    NumValidFeatureMatches += 1
                                    If Abs(measTypeArray(j).actl - _ValidMeasArray(k).nom) < tolerancePERCENTAGE Then
                                        measTypeArray(j).valid_proximity = 1
                                        NumValidProximityMatches += 1
                                    End If
                                    If measTypeArray(j).actl <= _ValidMeasArray(k).udl And measTypeArray(j).actl >= _ValidMeasArray(k).ldl Then
                                        measTypeArray(j).valid_InSpec = 1
                                        NumValidSpecMatches += 1
                                    End If
                                    Exit For
                                End If
                            End If
                        Next
                    Next
              
                    ' NumNominals receives the match count, but all three percentages divide by
                    ' FeaturesRead, so unmatched features lower each percentage.
                    SampleArray(recCount).NumNominals = numNominals
                    numNominals = SampleArray(recCount).FeaturesRead
                    SampleArray(recCount).PercentFeatureMatch = If(numNominals > 0, CDbl(NumValidFeatureMatches) / CDbl(numNominals) * 100.0, 0.0)
                    SampleArray(recCount).PercentInSpecMatch = If(numNominals > 0, CDbl(NumValidSpecMatches) / CDbl(numNominals) * 100.0, 0.0)
                    SampleArray(recCount).PercentProximityMatch = If(numNominals > 0, CDbl(NumValidProximityMatches) / CDbl(numNominals) * 100.0, 0.0)
                    SampleArray(recCount).NumFeatureMatch = NumValidFeatureMatches
                    SampleArray(recCount).NumProximityMatch = NumValidProximityMatches
                    SampleArray(recCount).NumInSpecMatch = NumValidSpecMatches


                    ' The checks are tested in order, and the first failure sets the code. For
                    ' example, 50 features with 45 matched (90%) and 38 near the nominal (76%)
                    ' fail proximity with -3.
                    If SampleArray(recCount).PercentFeatureMatch < matchPercentToCount Then
                        rtnVALUE = -2
                        SampleArray(recCount).ReportSentMessage = " SampleID: [" & Sequence & "] - Failed MeasName Validation."

                    ElseIf SampleArray(recCount).PercentProximityMatch < InSpecPercentToCount Then
                        rtnVALUE = -3
                        SampleArray(recCount).ReportSentMessage = " SampleID: [" & Sequence & "] - Failed Proximity Validation."
                    ElseIf SampleArray(recCount).PercentInSpecMatch < InSpecPercent Then
                        rtnVALUE = -4
                        SampleArray(recCount).ReportSentMessage = " SampleID: [" & Sequence & "] - Failed SpecLimit Validation."
                
                    End If

                End If
                SampleArray(recCount).TranslationEndDateTime = Now
                Try
                    Dim errstring As String = SampleArray(recCount).ReportSentMessage

                Catch ex As Exception
                    AddStatusLog("error: " & ex.Message, LogFile)
                End Try
                ' ExportData receives one sample at a time, each in its own one-element array.
                Dim newSamplearray(0) As Dcs_DataPullSession_ChildInfo
                newSamplearray(0) = SampleArray(recCount)

                ' A path that already carries a batch ID stays unchanged. Otherwise defPath is
                ' rebuilt from the original path held in BATCHname, so BATCHONLY parts from
                ' earlier samples do not pile up.
                If newHeader.defPath.Contains("BATCHID:") Then

                ElseIf hdrBATCHname.Trim.Length > 0 Then
                    newHeader.defPath = BATCHname & ";BATCHONLY:" & hdrBATCHname
                End If
                AddStatusLog("newHeader.defPath: " & newHeader.defPath, LogFile, 3)
                ' Export runs only while rtnVALUE is above -2, that is, while no validation
                ' failure code is held.
                If rtnVALUE > -2 Then
                    rtnVALUE = ExportData(newSamplearray, measTypeArray, SampleArray(recCount).S_SequenceNumber, SampleArray(recCount).S_DateTime, newHeader, LogFile, OriginalFileName, ConnString, defSingleFILEOUT)
                    AddStatusLog("Return from EXPORTDATA:" & rtnVALUE.ToString & " FeaturesLoaded ", LogFile)
                    ' An ExportData result of 0 or less on an actual load is reported as a
                    ' possible duplicate and kept as the status; nominal loads get status 1
                    ' whatever the result.
                    If rtnVALUE <= 0 And defHeader.IsNominal <> 1 Then
                        SampleArray(recCount).ReportSentMessage = " SampleID: [" & Sequence & "] -Data not inserted to database. Possible duplicate file."
                        SampleArray(recCount).Status = rtnVALUE
                    Else
                        SampleArray(recCount).Status = 1
                    End If
                    SampleArray(recCount).LoadEndDateTime = Now
                    SampleArray(recCount).FeaturesLoaded = rtnVALUE

                    DCSTRANS_QDM_XLS = CInt(rtnVALUE)
                Else
                    SampleArray(recCount).Status = rtnVALUE
                End If
                ' Nominal and no-ID files have only one record, so the loop stops after it.
                If defHeader.IsNominal = 1 Or nmblOFFSET Then Exit For
            Next
            If rtnVALUE > 0 Then
                DCSTRANS_QDM_XLS = CInt(rtnVALUE)
            End If
        Catch ex As Exception
            dcs_Stdio.AddStatusLog(("File could not be read:" & FileName & "| error: " & ex.Message), LogFile)
            ' The current sample is marked -9 only when recCount points at a created record;
            ' during feature-line reading recCount is -1, so nothing is marked.
            If SampleArray IsNot Nothing AndAlso recCount >= 0 AndAlso recCount <= SampleArray.GetUpperBound(0) AndAlso SampleArray(recCount) IsNot Nothing Then
                SampleArray(recCount).TranslationEndDateTime = Now
                SampleArray(recCount).LoadEndDateTime = Now
                SampleArray(recCount).Status = -9
                SampleArray(recCount).ReportSentMessage = "File could not be read:" & FileName & "| error: " & ex.Message
            End If

        End Try

        ' Whatever was assigned to the result earlier, the caller receives the last rtnVALUE.
        DCSTRANS_QDM_XLS = CInt(rtnVALUE)
    End Function

    ''' <summary>
    ''' Cuts Text at each quote-comma pair, which is consumed, and strips the surrounding quotes
    ''' from any piece that both starts and ends with a quote.
    ''' </summary>
    Public Function SplitTrim(ByVal Text As String, Optional ByVal DelimiterTbl As String = " ", Optional ByVal TrimChar As String = """") As String()
        Dim cleantext As String = Text.Replace("""", "")
        Dim cols As String() = Text.Split(New String() {""","}, System.StringSplitOptions.None)

        Try
            For p = 0 To cols.GetUpperBound(0)
                Dim col As String = cols(p)
                ' A piece that is a lone quote makes the second Substring throw; the empty Catch
                ' then stops trimming and returns the pieces as they stand.
                If col.StartsWith("""") And col.EndsWith("""") Then
                    col = col.Substring(1)
                    col = col.Substring(0, col.Length - 1)
                    cols(p) = col
                End If
            Next
        Catch ex As Exception
        End Try

        Return cols
    End Function

    ''' <summary>
    ''' Any single character found in DelimiterTbl ends a field, and runs of delimiters make no
    ''' empty fields, so "a  bc" with a space gives a and bc.
    ''' </summary>
    Public Function SplitTbl(ByVal Text As String, Optional ByVal DelimiterTbl As String = " ") As String()
        ' Splits a long string into an array

        Dim outStr(10) As String
        Dim Position As Long
        Dim Start As Long
        Dim nelems As Long

        ' Positions are 1-based for Mid and InStr, so Start = 0 means no field is open.
        For Position = 1 To Len(Text)
            If InStr(DelimiterTbl, Mid(Text, Position, 1)) Then
                If Start Then
                    ' Increase size of array if needed
                    If nelems > UBound(outStr) Then ReDim Preserve outStr(nelems + 10)
                    outStr(nelems) = Mid(Text, Start, Position - Start)
                    nelems = nelems + 1
                End If
                Start = 0
            Else
                If Start = 0 Then Start = Position
            End If
        Next
        ' After the loop Position is Len(Text) + 1, so this Mid call takes the open field through
        ' to the last character.
        If Start Then
            ' We ended in the middle of a field
            If nelems > UBound(outStr) Then ReDim Preserve outStr(nelems + 10)
            outStr(nelems) = Mid(Text, Start, Position - Start)
            nelems = nelems + 1
        End If
        If nelems > 0 Then
            ' Returns the array
            ReDim Preserve outStr(nelems - 1)
            SplitTbl = outStr
        Else
            ' No elements found
            SplitTbl = Split("", " ")
        End If
    End Function
    ''' <summary>
    ''' CDbl parses with the current culture; blank or unparseable text gives dblNULLVALUE instead
    ''' of an exception.
    ''' </summary>
    Private Function text2DoubleOrNull(ByVal str As String) As Double
        Dim retValue As Double = dblNULLVALUE
        If String.IsNullOrEmpty(str) Then
            Return dblNULLVALUE
        End If
        Try
            retValue = CDbl(str)
        Catch ex As Exception
            retValue = dblNULLVALUE
        End Try
        Return retValue
    End Function
    Private Shared Function meas_index_sort(ByVal x As meas_with_index, ByVal y As meas_with_index) As Integer
        Return x.MeasName.CompareTo(y.MeasName)
    End Function
    ''' <summary>
    ''' Orders entries by their file position; each Index is unique, so the original line order
    ''' comes back exactly.
    ''' </summary>
    Private Shared Function meas_index_order(ByVal x As meas_with_index, ByVal y As meas_with_index) As Integer
        Return x.Index.CompareTo(y.Index)
    End Function
#End Region
End Class
