' Implements an output plugin that writes one measurement run to a comma-separated text file in a
' "DCSDB2 v 1.0" layout. The host sets the output path, log path, append flag and header record
' through the properties, then calls ExportDataFrom_MeasTypeArray, which hands the sample and
' feature arrays to the private CSV writer. That writer reads encoding and batch options from text
' fields of the header record. It writes a header block, one definition row per feature attribute
' with one column per feature, a column-name row, and then one data row built from the last sample
' and each feature's actual value. When appending to an existing file only the data row is added,
' so later runs stack under the columns written by the first run.
Imports ErrorsAndEvents
Imports System.IO
Public Class dgOUT_DB2_1_0
    Implements PluginInterface.IOutputPlugin
    ''' <summary>
    ''' Starts False, so unless the host sets AppendTextFile each export replaces the output file;
    ''' when True and the file exists, the writer adds only a data row.
    ''' </summary>
    Private bAppendTextFile As Boolean = False
    Private strFileName, strConnString, strLogFilePath As String
    Private strOrigFileName As String
    Private bValidation As Boolean
    Private strExportFormat As String
    Private strJSN As String
    Private strDATETIME As String
    Private ChildRecIndex As Integer
    Public IsNominal As Boolean
    Public ValMeasList() As ErrorsAndEvents.Dcs_DataPullSessionInfo.MEASTYPE
    ''' <summary>
    ''' Header record behind defHeader; the writer reads some fields through the property and others
    ''' straight from this field, and both give the same stored value.
    ''' </summary>
    Private _HeaderRec As PluginInterface.PluginCommon.HeadRecType
    ''' <summary>
    ''' Marker actual value meaning no measurement: a feature whose actl equals it gets an empty
    ''' cell in the data row instead of a number.
    ''' </summary>
    Private dblNULLVALUE As Double = 99999999.0#

    ''' <summary>
    ''' Read only by the per-feature writer, which parses it with CDate and writes it as MM/dd/yyyy
    ''' HH:mm.
    ''' </summary>
    Public Property DateTimeStr() As String Implements PluginInterface.IOutputPlugin.DateTimeStr
        Get
            Return Me.strDATETIME
        End Get
        Set(ByVal Value As String)
            Me.strDATETIME = Value
        End Set
    End Property

    ''' <summary>
    ''' Written by the per-feature writer as a quoted JSN cell; the CSV writer takes the JSN from
    ''' the sample's sequence number instead.
    ''' </summary>
    Public Property JsnNum() As String Implements PluginInterface.IOutputPlugin.JsnNum
        Get
            Return Me.strJSN
        End Get
        Set(ByVal Value As String)
            Me.strJSN = Value
        End Set
    End Property

    Public Property defHeader() As PluginInterface.PluginCommon.HeadRecType Implements PluginInterface.IOutputPlugin.defHeader
        Get
            Return Me._HeaderRec
        End Get
        Set(ByVal Value As PluginInterface.PluginCommon.HeadRecType)
            Me._HeaderRec = Value
        End Set
    End Property
    Public Property ConnString() As String Implements PluginInterface.IOutputPlugin.ConnString
        Get
            Return Me.strConnString
        End Get
        Set(ByVal Value As String)
            Me.strConnString = Value
        End Set
    End Property
    ''' <summary>
    ''' Export entry point: returns whatever the CSV writer returns, 1 when the file was written and
    ''' 0 otherwise.
    ''' </summary>
    Public Function ExportDataFrom_MeasTypeArray(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo, ByRef MeasArr() As ErrorsAndEvents.Dcs_DataPullSessionInfo.MEASTYPE) As Integer Implements PluginInterface.IOutputPlugin.ExportDataFrom_MeasTypeArray
        Return dcsWrite_MELDELIA_DB2_CSV_FROM_MEASTYPE_ARRAY(SampleArray, MeasArr)
    End Function
    Public Function ExportDataFrom_OutputDB(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo, ByVal OutputDbPath As String) As Integer Implements PluginInterface.IOutputPlugin.ExportDataFrom_OutputDB
        Return 1
    End Function
    Public Property ExportFormat() As String Implements PluginInterface.IOutputPlugin.ExportFormat
        Get
            Return Me.strExportFormat
        End Get
        Set(ByVal Value As String)
            Me.strExportFormat = Value
        End Set
    End Property
    ''' <summary>
    ''' Path handed to every AddStatusLog call in this class.
    ''' </summary>
    Public Property LogFile() As String Implements PluginInterface.IOutputPlugin.LogFile
        Get
            Return Me.strLogFilePath
        End Get
        Set(ByVal Value As String)
            Me.strLogFilePath = Value
        End Set
    End Property
    ''' <summary>
    ''' Builds every output row as a string in memory, adding one cell per feature to all rows in a
    ''' single pass over MeasArr, then writes them in order: header block, definition rows, column
    ''' names, data row. An empty SampleArray makes the last-element lookup fail inside the Try, so
    ''' the call logs the error and returns 0.
    ''' </summary>
    Private Function dcsWrite_MELDELIA_DB2_CSV_FROM_MEASTYPE_ARRAY(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo, ByRef MeasArr() As ErrorsAndEvents.Dcs_DataPullSessionInfo.MEASTYPE) As Integer
        Const THIS_PROCEDCURE_FAILED As Integer = 0
        Const THIS_PROCEDCURE_PASSED As Integer = 1

        '******************************************************
        Dim thisEncoding As System.Text.Encoding = System.Text.Encoding.ASCII
        ' Encoding defaults to ASCII. A defLAB such as "encoding=utf-8" passes "utf-8" to
        ' Encoding.GetEncoding; an unknown name throws, the empty Catch swallows it, and ASCII
        ' stays in effect.
        If Not defHeader.defLAB Is Nothing Then
            If defHeader.defLAB.StartsWith("encoding=") Then
                Try
                    thisEncoding = System.Text.Encoding.GetEncoding(defHeader.defLAB.Substring("encoding=".Length))
                Catch ex As Exception
                End Try
            End If
        End If
        '----------------------------------------------------------------------------------------------------
        'Retrieve options from header.defPATH  (e.g. BATCHSTR, BATCHONLY, etc...)
        '----------------------------------------------------------------------------------------------------
        Dim th_str As String
        Dim batchsuffix As String = ""   'BATCHONLY
        ' The BATCH value is the text after the marker up to the end of defPath, trimmed:
        ' "BATCHSTR: L42 " gives "L42". BATCHSTR is tested first, so it wins when both markers
        ' appear; with neither marker, or nothing after it, the BATCH cell stays empty.
        If defHeader.defPath.Contains("BATCHSTR:") Then
            th_str = defHeader.defPath
            AddStatusLog("** contains BATCHSTR - " & th_str, LogFile, seTypes.Information)
            Dim tmp As String
            tmp = th_str.Substring(th_str.IndexOf("BATCHSTR:") + "BATCHSTR:".Length).Trim()
            If tmp.Length > 0 Then
                batchsuffix = tmp
            End If
        ElseIf defHeader.defPath.Contains("BATCHONLY:") Then
            th_str = defHeader.defPath
            AddStatusLog("** contains BATCHONLY - " & th_str, LogFile, seTypes.Information)
            Dim tmp As String
            tmp = th_str.Substring(th_str.IndexOf("BATCHONLY:") + "BATCHONLY:".Length).Trim()
            If tmp.Length > 0 Then
                batchsuffix = tmp
            End If
        End If

        ' Six fixed decimals for every numeric cell: 1.5 becomes "1.500000" and -0.25 becomes
        ' "-0.250000".
        Const STR_FIXED_DIGITS_FORMAT As String = "0.000000"
        Dim Is_NewTable As Boolean = False
        Dim str_version As String = "1.0.4"

        AddStatusLog("dgOutDB2_1_0:v." & str_version, LogFile, seTypes.Comment)
        AddStatusLog("dcsWrite_MELDELIA_DB2_CSV_FROM_MEASTYPE_ARRAY", LogFile, seTypes.Comment)
        AddStatusLog("MeasArr: " & CStr(MeasArr.Length), LogFile, seTypes.Comment)
        ' Numbers use an en-US NumberFormatInfo with its separator set to ".", so a decimal never
        ' contains a comma that would split a cell, whatever the machine's culture.
        Dim myUsCulture As New System.Globalization.CultureInfo("en-US", False)
        Dim dcsCulture As System.Globalization.NumberFormatInfo = myUsCulture.NumberFormat()
        dcsCulture.NumberDecimalSeparator = "."
        ' Check Table   

        If MeasArr.GetLength(0) = 0 Then
            Exit Function
        End If
        Try

            ' Get child info
            Dim localRowID As Integer = 0
            ' Only the last sample supplies the JSN, timestamp and aux values, so exactly one data
            ' row is written per call.
            Dim tmpChild As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo = SampleArray(SampleArray.GetUpperBound(0))

            ' Checked before the writer is opened, because constructing the StreamWriter creates
            ' the file.
            If Not File.Exists(OutputFileName) Then
                Is_NewTable = True
            End If
            ' With append False an existing file is truncated; with append True new lines go after
            ' its current end. The Using block disposes the writer, which flushes and closes it,
            ' both on the return and on an exception.
            Using mystreamWriter As StreamWriter = New StreamWriter(OutputFileName, bAppendTextFile, thisEncoding)

                ' And binds tighter than Or, so this is Is_NewTable Or Not bAppendTextFile: the
                ' header block is written for a new file or any overwrite, and skipped only when
                ' appending to a file that already exists.
                If Is_NewTable Or Not Is_NewTable And Not bAppendTextFile Then
                    mystreamWriter.WriteLine("DCSDB2 v 1.0")
                    mystreamWriter.WriteLine("DataSetName," & _HeaderRec.defDATASETNAME)
                    mystreamWriter.WriteLine("DatasetDescription,")
                    mystreamWriter.WriteLine("Part Name/Number," & _HeaderRec.defPARTID)

                    Dim data_lvl_1, data_lvl_2, data_lvl_3, data_lvl_4 As String
                    ' Only DataLevel1 carries a value, the header's operator; the other three
                    ' levels are written as empty cells.
                    data_lvl_1 = defHeader.defOPERATOR
                    data_lvl_2 = ""
                    data_lvl_3 = ""
                    data_lvl_4 = ""

                    mystreamWriter.WriteLine("DataLevel1," & data_lvl_1)
                    mystreamWriter.WriteLine("DataLevel2," & data_lvl_2)
                    mystreamWriter.WriteLine("DataLevel3," & data_lvl_3)
                    mystreamWriter.WriteLine("DataLevel4," & data_lvl_4)

                End If

                ' Always True, so every file has a BATCH column after TIME, even when batchsuffix
                ' is empty.
                Dim batch_enable As Boolean = True

                Dim columnNamesRow As String
                Dim actualCells As String
                Dim colIdRow As String
                Dim xPosRow As String
                Dim yPosRow As String
                Dim zPosRow As String
                Dim nominalRow As String
                Dim lslRow As String
                Dim uslRow As String
                Dim lrlRow As String
                Dim urlRow As String
                Dim vectorIRow As String
                Dim vectorJRow As String
                Dim vectorKRow As String
                Dim descriptionRow As String
                Dim areaRow As String
                Dim aliasNameRow As String
                Dim classificationRow As String
                Dim statisticsRuleRow As String
                Dim rootFeatureText1Row As String
                Dim rootFeatureText2Row As String
                Dim rootFeatureText3Row As String
                Dim rootFeatureText4Row As String
                Dim rootFeatureText5Row As String
                Dim rootFeatureText6Row As String
                Dim shiftRow As String
                Dim featTypeRow As String
                Dim relationshipCalculationMethodRow As String
                Dim sampleCells As String
                Dim emptyCells As String

                columnNamesRow = "JSN,DATE,TIME"
                actualCells = ""
                ' JSN, DATE and TIME cells: the sample's sequence number, then the date as
                ' MM/dd/yyyy and the time as HH:mm:ss, both with the invariant culture so the
                ' separators don't change with locale.
                sampleCells = tmpChild.S_SequenceNumber & "," & tmpChild.S_DateTime.ToString("MM/dd/yyyy", System.Globalization.CultureInfo.InvariantCulture) & "," + tmpChild.S_DateTime.ToString("HH:mm:ss", System.Globalization.CultureInfo.InvariantCulture)
                emptyCells = ""
                If batch_enable Then
                    columnNamesRow = columnNamesRow & ",BATCH"
                    emptyCells = emptyCells + ","
                    sampleCells = sampleCells & "," & batchsuffix
                End If
                ' Each aux header adds a column name and one blank cell to emptyCells, which keeps
                ' the definition rows aligned.
                For Each tmp_str As String In tmpChild.S_LIST_AUX_HEADERS
                    columnNamesRow = columnNamesRow & "," & tmp_str
                    emptyCells = emptyCells + ","
                Next
                If emptyCells > "" Then emptyCells = emptyCells.Substring(0, emptyCells.Length)
                ' Aux values are appended in list order, so the values list must match the headers
                ' list in count and order for each value to sit under its own column.
                For Each tmp_str As String In tmpChild.S_LIST_AUX_VALUES
                    sampleCells = sampleCells & "," & tmp_str
                Next

                ' Each definition row starts with its label and two empty cells, which sit under
                ' JSN, DATE and TIME. Then emptyCells adds one empty cell per BATCH and aux column, so
                ' feature values land under the feature names in columnNamesRow. Example: BATCH plus two aux
                ' headers gives emptyCells ",,,", so "COL_ID,,,,," fills six columns and the first COL_ID
                ' value is the seventh.
                colIdRow = "COL_ID,," & emptyCells
                xPosRow = "XPOS,," & emptyCells
                yPosRow = "YPOS,," & emptyCells
                zPosRow = "ZPOS,," & emptyCells
                nominalRow = "NOMS,," & emptyCells
                lslRow = "LSL,," & emptyCells
                uslRow = "USL,," & emptyCells
                lrlRow = "LRL,," & emptyCells
                urlRow = "URL,," & emptyCells
                vectorIRow = "VECTOR_I,," & emptyCells
                vectorJRow = "VECTOR_J,," & emptyCells
                vectorKRow = "VECTOR_K,," & emptyCells
                descriptionRow = "DESCRIPTION,," & emptyCells
                areaRow = "AREA,," & emptyCells
                aliasNameRow = "ALIASNAME,," & emptyCells
                classificationRow = "Classification,," & emptyCells
                statisticsRuleRow = "StatisticsRule,," & emptyCells
                rootFeatureText1Row = "RootFeatureText1,," & emptyCells
                rootFeatureText2Row = "RootFeatureText2,," & emptyCells
                rootFeatureText3Row = "RootFeatureText3,," & emptyCells
                rootFeatureText4Row = "RootFeatureText4,," & emptyCells
                rootFeatureText5Row = "RootFeatureText5,," & emptyCells
                rootFeatureText6Row = "RootFeatureText6,," & emptyCells
                shiftRow = "SHIFT,," & emptyCells
                featTypeRow = "FEAT_TYPE,," & emptyCells
                relationshipCalculationMethodRow = "RelationshipCalculationMethod,," & emptyCells
                Dim j As Integer = -1
                ' Single pass that adds one cell per feature to every definition row, the
                ' column-name row and the actual row, so all rows keep the same width. Nothing
                ' entries are skipped entirely and take no column.
                For Each tmp In MeasArr
                    If Not tmp Is Nothing Then
                        j += 1
                        ' j counts only non-null features, so COL_ID runs 0, 1, 2 with no gaps
                        ' even when MeasArr holds Nothing entries.
                        colIdRow = colIdRow & "," & CStr(j)  'COLUMNNUMBER
                        xPosRow = xPosRow & "," & tmp.xnom.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        yPosRow = yPosRow & "," & tmp.ynom.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        zPosRow = zPosRow & "," & tmp.znom.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        nominalRow = nominalRow & "," & tmp.nom.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture) 'NOMINAL
                        lslRow = lslRow & "," & tmp.ldl.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        uslRow = uslRow & "," & tmp.udl.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        lrlRow = lrlRow & "," & tmp.lrl.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        urlRow = urlRow & "," & tmp.url.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        vectorIRow = vectorIRow & "," & tmp.veci.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        vectorJRow = vectorJRow & "," & tmp.vecj.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        vectorKRow = vectorKRow & "," & tmp.veck.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        ' Text attributes are written as they are, without quoting, so a comma
                        ' inside one would push the following cells of that row one column to the
                        ' right.
                        descriptionRow = descriptionRow & "," & tmp.description
                        areaRow = areaRow & "," & tmp.area
                        aliasNameRow = aliasNameRow & "," & tmp.aliasName
                        classificationRow = classificationRow & "," & tmp.classification
                        rootFeatureText1Row = rootFeatureText1Row & "," & tmp.rootText1
                        rootFeatureText2Row = rootFeatureText2Row & "," & tmp.rootText2
                        rootFeatureText3Row = rootFeatureText3Row & "," & tmp.rootText3
                        rootFeatureText4Row = rootFeatureText4Row & "," & tmp.rootText4
                        rootFeatureText5Row = rootFeatureText5Row & "," & tmp.rootText5
                        rootFeatureText6Row = rootFeatureText6Row & "," & tmp.rootText6
                        shiftRow = shiftRow & "," & tmp.shift
                        featTypeRow = featTypeRow & "," & tmp.feature_type
                        ' These two rows get only an empty cell per feature, so they stay as wide
                        ' as the others.
                        statisticsRuleRow = statisticsRuleRow & ","
                        relationshipCalculationMethodRow = relationshipCalculationMethodRow & ","

                        ' The column name is the trimmed name, plus an underscore and the trimmed
                        ' direction when one is given: "HOLE1" with "X" gives "HOLE1_X", and with
                        ' a blank direction just "HOLE1".
                        If tmp.MeasDir.Trim.Length > 0 Then
                            columnNamesRow = columnNamesRow & "," & tmp.MeasName.Trim & "_" & tmp.MeasDir.Trim
                        Else
                            columnNamesRow = columnNamesRow & "," & tmp.MeasName.Trim
                        End If
                        ' A feature with no measured value keeps its column with an empty cell, so
                        ' the actuals after it stay under their own names.
                        If tmp.actl = dblNULLVALUE Then
                            actualCells = actualCells + ","
                        Else
                            actualCells = actualCells & "," & tmp.actl.ToString(STR_FIXED_DIGITS_FORMAT, dcsCulture)
                        End If
                    End If
                Next
                ' Same test as for the header block: definition and column-name rows go out only
                ' with a new or overwritten file. An appended run therefore reuses the columns
                ' written by the first run and needs the same features in the same order.
                If Is_NewTable Or Not Is_NewTable And Not bAppendTextFile Then
                    mystreamWriter.WriteLine(colIdRow)
                    mystreamWriter.WriteLine(xPosRow)
                    mystreamWriter.WriteLine(yPosRow)
                    mystreamWriter.WriteLine(zPosRow)
                    mystreamWriter.WriteLine(nominalRow)
                    mystreamWriter.WriteLine(lslRow)
                    mystreamWriter.WriteLine(uslRow)
                    mystreamWriter.WriteLine(lrlRow)
                    mystreamWriter.WriteLine(urlRow)
                    mystreamWriter.WriteLine(vectorIRow)
                    mystreamWriter.WriteLine(vectorJRow)
                    mystreamWriter.WriteLine(vectorKRow)
                    mystreamWriter.WriteLine(descriptionRow)
                    mystreamWriter.WriteLine(areaRow)
                    mystreamWriter.WriteLine(aliasNameRow)
                    mystreamWriter.WriteLine(classificationRow)
                    mystreamWriter.WriteLine(statisticsRuleRow)
                    mystreamWriter.WriteLine(rootFeatureText1Row)
                    mystreamWriter.WriteLine(rootFeatureText2Row)
                    mystreamWriter.WriteLine(rootFeatureText3Row)
                    mystreamWriter.WriteLine(rootFeatureText4Row)
                    mystreamWriter.WriteLine(rootFeatureText5Row)
                    mystreamWriter.WriteLine(rootFeatureText6Row)
                    mystreamWriter.WriteLine(shiftRow)
                    mystreamWriter.WriteLine(featTypeRow)
                    mystreamWriter.WriteLine(relationshipCalculationMethodRow)
                    ' Column names come last, directly above the data rows.
                    mystreamWriter.WriteLine(columnNamesRow)
                    Is_NewTable = False
                End If
                ' actualCells starts each feature with a comma, so it joins directly onto the
                ' sample cells: sample cells "J1,<date>,<time>,L42" with actuals 1.5 and a missing
                ' value give "J1,<date>,<time>,L42,1.500000,".
                mystreamWriter.WriteLine(sampleCells & actualCells)
                Return THIS_PROCEDCURE_PASSED
            End Using

        Catch ex As Exception
            ' Any failure while building or writing is logged and the function falls through to
            ' return 0; lines the writer had already taken are flushed to the file when the Using
            ' block disposes it.
            AddStatusLog("dcsWrite_MELDELIA_DB2_CSV_FROM_MEASTYPE_ARRAY error: " & ex.Message, LogFile, seTypes.Information)
        End Try
        Return THIS_PROCEDCURE_FAILED
    End Function
    Private Function adcsWrite_MELDELIA_DB2_CSV_from_MEASTYPE_ARRAY(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo, ByRef MeasArr() As ErrorsAndEvents.Dcs_DataPullSessionInfo.MEASTYPE) As Integer
        Const THIS_PROCEDCURE_FAILED As Integer = 0
        Const THIS_PROCEDCURE_PASSED As Integer = 1

        '******************************************************
        '       
        'LINE, ITEM
        'PART NAME
        '******************************************************
        If MeasArr.GetLength(0) = 0 Then
            Exit Function
        End If

        Try
            Dim localChildIndex As Integer = 0
            Dim localRowID As Integer
            Dim tmpChild As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo = SampleArray(SampleArray.GetUpperBound(0))

            Using mystreamWriter As StreamWriter = New StreamWriter(OutputFileName)

                Dim rowCounter As Integer = -1
                rowCounter = 0
                Dim fieldcounter As Integer = 1

                Dim cr As String
                Dim vb_lineitem As String
                Dim lineItemEnd As String
                Dim lineItem As String
                cr = ""
                lineItem = ""

                Dim MAX_NUMBER_AUX As Int16
                Dim auxcounter As Int16
                Dim measColumnCounter As Int16

                Dim strMEAS_NAME As String
                Dim strMEAS_NOM As String
                Dim lineItemfields As String
                Dim actualline As String
                Dim lineActual As String = ""
                Dim actualfields As String

                MAX_NUMBER_AUX = 10
                measColumnCounter = 0

                strMEAS_NAME = ""
                strMEAS_NOM = ""

                lineItemfields = ""
                actualline = ""
                lineActual = ""
                actualfields = ""

                ' Column header row: 24 fixed names, then AUX_1 to AUX_10.
                lineItemfields = "ID,row_num,PART_NAME,DEVICENAME,DATASETNAME,MEASDATIME,JSN,SOURCEFILENAME," & _
                    "FEAT_NAME,FEATURE_TYPE,X_LOCATION,Y_LOCATION,Z_LOCATION,VECTOR_I,VECTOR_J,VECTOR_K," & _
                    "AREA,MEAS_NAME,MEAS_TYPE,MEAS_NOM,MEAS_USL,MEAS_LSL,MEAS_DESC,MEAS_ACTLUAL"
                For auxcounter = 1 To MAX_NUMBER_AUX
                    lineItemfields += ",AUX_" & auxcounter
                Next
                mystreamWriter.WriteLine(lineItemfields)

                ' Placeholder row of 22 null cells; together with the two counter cells written
                ' before it, these fill the 24 fixed columns, and ten NULL aux cells follow.
                lineItemfields = "null,null,null,null,null,null,null,null," & _
                    "null,null,null,null,null,null,null,null," & _
                    "null,null,null,null,null,null"

                For auxcounter = 1 To MAX_NUMBER_AUX
                    lineItemfields += ",NULL"
                Next
                localRowID = _HeaderRec.defDATASET_ID

                'Insert First line (Headers)
                rowCounter += 1
                mystreamWriter.WriteLine(fieldcounter & "," & rowCounter & "," & lineItemfields & cr)

                'Apply :   PART_NAME,DEVICENAME,DATASETNAME,MEASDATIME,JSN,SOURCEFILENAME
                vb_lineitem = ""
                vb_lineitem = (vb_lineitem & "'" & _HeaderRec.defPARTID) & "'" & ","
                vb_lineitem = (vb_lineitem & "'" & _HeaderRec.defCMM) & "'" & ","
                vb_lineitem = (vb_lineitem & "'" & _HeaderRec.defDATASETNAME) & "'" & ","
                vb_lineitem = (vb_lineitem & "'" & CDate(strDATETIME).ToString("MM/dd/yyyy HH:mm") & "'")

                vb_lineitem = vb_lineitem + ","

                vb_lineitem = (vb_lineitem & "'" & strJSN) & "'" & ","

                Dim th_origname As String
                th_origname = strOrigFileName
                ' Keeps only the file name: "C:\data\run1.txt" becomes "C:/data/run1.txt",
                ' InStrRev finds the last "/" at position 8, and Mid from 9 returns "run1.txt". A
                ' name without any slash is kept whole, since InStrRev returns 0.
                th_origname = Replace(th_origname, "\", "/")
                th_origname = Mid(th_origname, InStrRev(th_origname, "/") + 1)
                vb_lineitem = (vb_lineitem & "'" & th_origname) & "'"

                lineItem = vb_lineitem
                lineItemEnd = ""

                'Add 10 empty places
                For auxcounter = 1 To MAX_NUMBER_AUX
                    lineItemEnd += ",NULL"
                Next

                'Create Values that differ FEATURE BY FEATURE
                actualline = ""

                For Each tmp In MeasArr
                    ' A feature is written when the header marks a nominal run or the feature's
                    ' valid_featmatch is 1; any other feature gets no row.
                    If (_HeaderRec.IsNominal = 1) Or (tmp.valid_featmatch = 1) Then

                        'Numeric names start with Pt_
                        Dim hackjuststart As String
                        hackjuststart = tmp.MeasName
                        ' Purely numeric names get a prefix and are zero-padded to four digits:
                        ' "7" becomes "Pt_0007", while "12345" becomes "Pt_12345" because PadLeft
                        ' never shortens.
                        If IsNumeric(hackjuststart) Then
                            'Name it  
                            hackjuststart = "Pt_" & hackjuststart.PadLeft(4, "0")
                        End If

                        strMEAS_NAME = ","
                        strMEAS_NAME += "'" & hackjuststart & "'" & ","

                        Dim f_type As String
                        f_type = "FEAT_TYPE"
                        strMEAS_NAME += "'" & f_type & "'" & ","

                        strMEAS_NAME += Replace(IIf(IsDBNull(tmp.xnom), "NULL", tmp.xnom), ",", ".") & ","
                        strMEAS_NAME += Replace(IIf(IsDBNull(tmp.ynom), "NULL", tmp.ynom), ",", ".") & ","
                        strMEAS_NAME += Replace(IIf(IsDBNull(tmp.znom), "NULL", tmp.znom), ",", ".") & ","
                        strMEAS_NAME += Replace(IIf(IsDBNull(tmp.veci), "NULL", tmp.veci), ",", ".") & ","
                        strMEAS_NAME += Replace(IIf(IsDBNull(tmp.vecj), "NULL", tmp.vecj), ",", ".") & ","
                        strMEAS_NAME += Replace(IIf(IsDBNull(tmp.veck), "NULL", tmp.veck), ",", ".") & ","

                        Dim area_t As String
                        area_t = "AREA"
                        strMEAS_NAME += "'" & area_t & "'"

                        Dim meas_code As String
                        Dim meas_desc As String
                        meas_code = "MEAS_TYPE"
                        meas_desc = "MEAS_DESC"

                        strMEAS_NOM = ""
                        strMEAS_NOM = strMEAS_NOM & "'" & tmp.MeasDir & "'," & "'" & meas_code & "'," & _
                        Replace(IIf(IsDBNull(tmp.nom), "NULL", tmp.nom), ",", ".") & "," & Replace(IIf(IsDBNull(tmp.udl), "NULL", tmp.udl), ",", ".") & "," & _
                        Replace(IIf(IsDBNull(tmp.ldl), "NULL", tmp.ldl), ",", ".") & ",'" & meas_desc & "'," & Replace(IIf(IsDBNull(tmp.actl), "NULL", tmp.actl), ",", ".")

                        ' rowCounter numbers the rows; the placeholder row is 1, so the first
                        ' feature row is 2.
                        rowCounter += 1

                        Debug.Print(fieldcounter & "," & rowCounter & "," & lineItem & strMEAS_NAME & "," & strMEAS_NOM & lineItemEnd & cr)

                        mystreamWriter.WriteLine(fieldcounter & "," & rowCounter & "," & lineItem & strMEAS_NAME & "," & strMEAS_NOM & lineItemEnd & cr)
                        measColumnCounter += 1

                        strMEAS_NOM = ""

                    End If
                Next

                AddStatusLog("   Number of measures written to IMPORT_TABLE (TEXT FILE): " & CStr(measColumnCounter), LogFile, seTypes.Comment)

                Dim gduid As Long

                If rowCounter > 1 And measColumnCounter > 0 Then
                    If _HeaderRec.IsNominal = 1 Then
                    Else

                    End If
                End If

                adcsWrite_MELDELIA_DB2_CSV_from_MEASTYPE_ARRAY = CInt(gduid)
                AddStatusLog("  DataLoad to DB2 file   **END", LogFile, seTypes.Comment)
                mystreamWriter.Close()
            End Using
        Catch ex As Exception
            AddStatusLog("adcsWrite_MELDELIA_DB2_CSV_from_MEASTYPE_ARRAY error: " & ex.Message, LogFile, seTypes.Information)
        End Try
    End Function
    ''' <summary>
    ''' Source file path; the per-feature writer keeps only the part after the last slash or
    ''' backslash.
    ''' </summary>
    Public Property OriginalFileName() As String Implements PluginInterface.IOutputPlugin.OriginalFileName
        Get
            Return Me.strOrigFileName
        End Get
        Set(ByVal Value As String)
            Me.strOrigFileName = Value
        End Set
    End Property
    ''' <summary>
    ''' Target path of the CSV; the writer checks whether it exists to decide whether the header
    ''' block is written.
    ''' </summary>
    Public Property OutputFileName() As String Implements PluginInterface.IOutputPlugin.OutputFileName
        Get
            Return Me.strFileName
        End Get
        Set(ByVal Value As String)
            Me.strFileName = Value
        End Set
    End Property

    ''' <summary>
    ''' When True, an existing output file gets only a new data row; when False, the file is
    ''' rewritten with the header block, definition rows and data row.
    ''' </summary>
    Public Property AppendTextFile() As Boolean Implements PluginInterface.IOutputPlugin.AppendTextFile
        Get
            Return Me.bAppendTextFile
        End Get
        Set(ByVal Value As Boolean)
            Me.bAppendTextFile = Value
        End Set
    End Property
End Class
