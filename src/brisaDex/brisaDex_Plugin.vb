' Translates a delimited measurement export into per-sample records for the data-pull session:
' Translate hands the work to DCSTRANS_DB2_01, which first calls determineAndSet_FileCulture to
' fix the list and decimal separators that convertDbl later relies on. The file is then read in
' one pass: a version line, a COL_ID row that fixes where feature columns start, attribute rows
' (XPOS, NOMS, LSL, USL and others) that fill one MEASTYPE per column, and a JSN/DATE/TIME header
' row naming the features. Every line after the header row becomes one
' Dcs_DataPullSession_ChildInfo, optionally checked against the reference nominals and passed to
' ExportData. Batch names that are not integers are resolved through a web-service client that is
' created on first use and kept in a field.
Imports brisaDex.TelvinoWebServices
Imports System.IO
Imports System.Globalization
Imports ErrorsAndEvents
Imports dcs_Stdio
Imports dcs_String

Namespace Global.brisaDex
''' <summary>
''' Plugin for the DCSDB2 layout; the only public entry besides the property is Translate, and all
''' parsing state lives in locals of DCSTRANS_DB2_01 except the two separators and the web-service
''' client.
''' </summary>
Public Class brisaDex_Plugin
    Inherits dgBASE_TRANS.dgBASE_TRANS_Plugin


    ''' <summary>
    ''' Exposes the criteria text held in _validationCriteria; the getter and setter add no checks,
    ''' so whatever is assigned is returned unchanged.
    ''' </summary>
    Public Property validationCriteria() As String
        Get
            Return _validationCriteria
        End Get
        Set(ByVal value As String)
            _validationCriteria = value
        End Set
    End Property

    ''' <summary>
    ''' Default criteria text built from three comma-terminated pieces; it is kept as an opaque
    ''' string and only read or replaced through validationCriteria.
    ''' </summary>
    Private _validationCriteria As String = "02013001015DCSDB2 v 1.0," + _
    "012001015DataSetName," + _
    "019001020DatasetDescription,"

    ''' <summary>
    ''' Set by determineAndSet_FileCulture through its ByRef argument and read by convertDbl, so the
    ''' culture must be determined before any number is converted.
    ''' </summary>
    Private DECIMAL_SEPERATOR As Char
    ''' <summary>
    ''' The field split character for every row; comma unless the XPOS row shows semicolons.
    ''' </summary>
    Private LIST_SEPERATOR As Char
    ''' <summary>
    ''' Marker written into actl for blank cells and returned by convertDbl when a value cannot be
    ''' parsed, so downstream code sees 99999999 instead of an exception.
    ''' </summary>
    Private dblNULLVALUE As Double = 99999999
#Region "define string constants for web-service URLs"
    ''' <summary>
    ''' Base address prefixed to the service path when the generated client has no URL; when it is
    ''' empty the local default address is used instead.
    ''' </summary>
    Private szNEWT_LOCATION As String = ""
    ''' <summary>
    ''' Created on first use by GetTelvinoInterface and reused for later lookups.
    ''' </summary>
    Private itf As TelvinoWebServices.TelvinoInterface

#End Region

    ''' <summary>
    ''' Returns whatever DCSTRANS_DB2_01 returns: 0 when there is no data file or no measurement
    ''' columns, otherwise the matchFound value of the last row processed.
    ''' </summary>
    Public Overrides Function Translate(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo) As Integer
        ' Purpose: Main function that performs file translation to intermediate tables based on what type of file it is
        Return DCSTRANS_DB2_01(SampleArray)
    End Function

    '**********************************************************************************************
    '* Name:
    '*   determineAndSet_FileCulture
    '* Description: 
    '*   Determines the list and decimal separators used by the file.
    '*   Returns True if they could be determined.
    '* Parameters:
    '*   FileName - file to examine
    '*   DECIMAL_SEPERATOR - receives the decimal separator
    '*   LIST_SEPERATOR - receives the list separator
    '* Returns:
    '*   boolean
    '**********************************************************************************************
    Private Function determineAndSet_FileCulture(ByVal FileName As String, ByRef DECIMAL_SEPERATOR As Char, ByRef LIST_SEPERATOR As Char) As Boolean
        ' Stays False unless an XPOS row is found; the caller treats False as an invalid file
        ' format and aborts.
        Dim isValid As Boolean = False
        Dim DATA As String = ""
        ' Opens its own reader, so the file is read twice in total: once here for the culture and
        ' once again by the caller for the data.
        Using sr As New StreamReader(FileName)
            While Not sr.EndOfStream
                DATA = sr.ReadLine
                ' The version line and every line that is neither it nor an XPOS row are skipped;
                ' only the XPOS row decides the separators.
                If DATA.StartsWith("DCSDB2 v") Then
                    'nothing to do
                ElseIf DATA.StartsWith("XPOS") Then
                    ' Three leading commas mean a comma-separated file with a dot decimal; the
                    ' result is already valid here, and the loop stops at once if the row also
                    ' holds a dot.
                    If DATA.StartsWith("XPOS,,,") Then
                        LIST_SEPERATOR = ","c
                        DECIMAL_SEPERATOR = "."c
                        isValid = True
                        If DATA.Contains(".") Then
                            isValid = True
                            Exit While
                        End If
                        ' A comma XPOS row with no dot jumps to the column scan, which cannot
                        ' change anything because no item contains a dot or a comma after
                        ' splitting on commas; reading then continues with isValid already True
                        ' and the defaults set above.
                        GoTo Finish
                    ElseIf DATA.StartsWith("XPOS;;;") Then
                        LIST_SEPERATOR = ";"c
                    End If
Finish:
                    ' Any other XPOS row is split on the separator passed in by the caller, which
                    ' is a comma.
                    Dim FIELD() As String = DATA.Split(New Char() {LIST_SEPERATOR})
                    For Each item As String In FIELD
                        If item.Trim = "XPOS" Then Continue For
                        If item.Trim = "" Then Continue For
                        ' The first non-empty value after the XPOS label decides the decimal mark;
                        ' a dot is checked first, so a value like "1.5" gives '.' even in a
                        ' semicolon file.
                        If item.Contains(".") Then
                            DECIMAL_SEPERATOR = "."c
                            isValid = True
                            Exit While
                        ElseIf item.Contains(",") Then
                            DECIMAL_SEPERATOR = ","c
                            isValid = True
                            Exit While
                        End If
                    Next
                End If
            End While
        End Using
        ' False means no XPOS row ever set a separator, or the file had no XPOS row at all.
        Return isValid
    End Function

    '**********************************************************************************************
    '* Name:  private function GetTelvinoInterface()
    '* Description: 
    '*   create webservice
    '* Parameters:
    '*   none
    '* Returns:
    '*   TelvinoInterface
    '**********************************************************************************************
    Private Function GetTelvinoInterface() As TelvinoWebServices.TelvinoInterface
        ' Purpose: allow call like itf.setxxxx.  Tricky but best way to acess property
        ' in order to set and make call to webservice
        If itf Is Nothing Then
            ' Construction failures are logged and swallowed; itf then stays Nothing and the
            ' method returns Nothing, so the caller must test the result.
            Try
                AddStatusLog("****  itf = New Global.brisaDex.TelvinoWebServices.TelvinoInterface", LogFile, 0)
                itf = New TelvinoWebServices.TelvinoInterface
            Catch ex As Exception
                AddStatusLog("****  ERROR: " + ex.Message, LogFile, 0)

            End Try


            ' When construction failed, itf is still Nothing, so the next call attempts
            ' construction again.
            If itf Is Nothing Then ' failed
                Return Nothing
            Else
                AddStatusLog("****  URL = " + itf.Url, LogFile, 0)

                ' Only an empty URL is replaced; a URL set by the generated client's own
                ' configuration is kept as it is.
                If itf.Url = "" Then
                    Dim strLocation As String = szNEWT_LOCATION
                    If strLocation <> "" Then
                        ' szNEWT_LOCATION must end with a path separator, because the relative
                        ' service path is appended without one.
                        itf.Url = strLocation + "TELVINO/TelvinoWebServices.asmx"
                    Else
                        itf.Url = "http://localhost/DcsNewt/TELVINO/TelvinoWebServices.asmx"
                    End If
                End If
            End If
        End If
        Return itf
    End Function

    ''' <summary>
    ''' Reads the data file in one pass, building one session child per sample row and exporting
    ''' each; on any exception the current or a newly created child gets Status -9 and the error
    ''' text. The array passed in is grown with ReDim Preserve, so the caller receives every child
    ''' created.
    ''' </summary>
    Private Function DCSTRANS_DB2_01(ByRef SampleArray() As ErrorsAndEvents.Dcs_DataPullSession_ChildInfo) As Integer
        ' Starts at -1 but is overwritten with matchFound at the exit labels, so the -1 is never
        ' returned.
        Dim Result As Object = -1
        ' Without a file name the method returns 0 and leaves SampleArray untouched.
        If String.IsNullOrEmpty(FileName) Then GoTo ABORT_NO_DATAFILE

        Dim PLUGIN_VERSION As String = "2.0.4"

        AddStatusLog("dgDCSDB2  v." & PLUGIN_VERSION, LogFile, 0)

        Dim FIELD() As String, DataField() As String
        Dim ValidMeas() As Dcs_DataPullSessionInfo.MEASTYPE
        Dim strSampleID As String
        ' Day-first format with a 24-hour clock; rows that fail it fall back to a general
        ' invariant-culture parse and then to the file's last write time.
        Dim strDateFormat As String = "dd/MM/yyyy HH:mm:ss"

        AddStatusLog("   Expecting date time in format: " & strDateFormat, LogFile, 0)

        ' Maximum absolute difference between an actual value and its nominal for the feature to
        ' count as a proximity match.
        Dim UpperLimit As Double = 30.0
        ' Minimum percentage of proximity matches; below it the row is rejected with matchFound
        ' -3.
        Dim ProximityLimit As Double = 80.0
        ' Minimum percentage of name matches; below it the row is rejected with matchFound -2 and
        ' nothing is exported.
        Dim SpecLimit As Double = 80.0
        Dim MinInSpec As Double = 0.0
        Dim IgnoreHeaderRecord As Boolean = False
        ' Name, proximity and spec checks are skipped when this load writes nominals or when there
        ' is no reference nominal to compare against.
        If defHeader.IsNominal = 1 Or _ValidMeasArray(0) Is Nothing Then
            IgnoreHeaderRecord = True
        End If

        Dim NumFeatureMatch As Integer = 0, NumInSpecMatch As Integer = 0, NumProximityMatch As Integer = 0

        ' Passed to ExportData for every row; it is converted with CBool from the definition
        ' header.
        Dim LoadSingleOutFile As Boolean = CBool(defHeader.defSINGLEOUTFILE)

        Dim status_PLUGIN As String = "DCSDB2 v"
        Dim status_MEAS As String = "COL_ID"
        Dim status_HEADERS As String = "JSN,DATE,TIME,"
        Dim status_NOM As String = "Nominal"
        Dim status_USL As String = "USL"
        Dim status_LSL As String = "LSL"
        Dim BEGIN_DATA As Integer = -1
        ' Kept as text only for the log message; the date itself is read again from the file when
        ' a row's date cannot be parsed.
        Dim LastWriteDate As String = System.IO.File.GetLastWriteTime(_strOrigFileName)
        Dim FileReadTime As DateTime = Now
        ' Keeps only the file name after the last slash of either kind, e.g. "C:/in/run.csv"
        ' yields "run.csv".
        Dim SourceFile As String = _strOrigFileName.Substring(Replace(_strOrigFileName, "/", "\").LastIndexOf("\") + 1)

        Dim sample As Integer = -1
        Dim HeaderRowFound As Boolean = False

        Dim aux_headers As New ArrayList
        Dim aux_values As New ArrayList
        Dim aux_headers_values As New ArrayList
        Dim tmpBatchName_Index As Integer = -1

        Dim matchFound As Long = 0

        ' A field-by-field copy of defHeader, so defPath can be rewritten for each row's batch
        ' without changing defHeader.
        Dim newHeader As New PluginInterface.PluginCommon.HeadRecType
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
        ' -1 means the path held no BATCHID entry; tmpBatchID starts from the same value and keeps
        ' its last assignment from one row to the next.
        Dim tmpPathBatchID As Integer = -1
        Dim tmpBatchID As Long = tmpPathBatchID
        Dim tmpPath As String = newHeader.defPath
        ' Example: defPath "D:\out;BATCHID:12" gives tmpPathBatchID = 12 and tmpPath ";D:\out",
        ' because every kept part is re-joined with a leading ";". If the text after BATCHID: is
        ' not an integer, TryParse sets tmpPathBatchID to 0.
        If newHeader.defPath.Contains(";BATCHID:") Then
            tmpPath = ""
            Dim FIELDS() As String = newHeader.defPath.Split(New Char() {";"})
            For Each ItemField As String In FIELDS
                If ItemField.Contains("BATCHID:") = True Then
                    Dim temp As String = ItemField.Substring("BATCHID:".Length)
                    Integer.TryParse(temp, tmpPathBatchID)
                Else
                    tmpPath = tmpPath & ";" & ItemField
                End If
            Next
        End If
        ' Every failure below, including the batch and format errors thrown on purpose, lands in
        ' the single Catch near the end.
        Try
            DECIMAL_SEPERATOR = "."
            LIST_SEPERATOR = ","
            ' The fields are passed ByRef and overwritten only where a rule applies, so the
            ' defaults above survive for anything the XPOS row does not decide.
            If Not determineAndSet_FileCulture(FileName, DECIMAL_SEPERATOR, LIST_SEPERATOR) Then
                Throw New Exception("    error could not determine culture settings. Invalid file format.")
            End If

            ' Rebuilt with the detected separator so the header row is recognised in semicolon
            ' files too.
            status_HEADERS = "JSN" & LIST_SEPERATOR & "DATE" & LIST_SEPERATOR & "TIME" & LIST_SEPERATOR

            Using sr As New StreamReader(FileName)
                Dim DATA As String

                If Not sr.EndOfStream Then

                    DATA = sr.ReadLine
                    ' The first line must start with the version marker; otherwise the method
                    ' returns matchFound, still 0, with no samples added.
                    If Not Left(DATA, Len(status_PLUGIN)) = status_PLUGIN Then
                        GoTo ABORT_MISSING_HEADER
                    End If
                    If Not sr.EndOfStream Then
                        While Not sr.EndOfStream
                            DATA = sr.ReadLine
                            ' The COL_ID row fixes the column layout: the first non-empty cell
                            ' after column 0 is where features begin. Example: "COL_ID,,,,A,B,C"
                            ' has 7 cells, j = 4, so BEGIN_DATA = 4 and NUMFEAT = 7 - 3 - 1 = 3.
                            If Left(DATA, Len(status_MEAS)) = status_MEAS Then
                                FIELD = DATA.Trim.Split(New Char() {LIST_SEPERATOR})
                                Dim j As Integer
                                For j = 1 To (FIELD.Length - 1)
                                    If Not FIELD(j).Trim = "" Then
                                        BEGIN_DATA = j
                                        ' ReDim takes an upper bound, so both arrays get NUMFEAT +
                                        ' 1 slots; in the example that is indices 0 to 3 for three
                                        ' feature columns.
                                        Dim NUMFEAT As Integer = FIELD.Length - (BEGIN_DATA - 1) - 1
                                        ReDim ValidMeas(NUMFEAT)
                                        ReDim DataField(NUMFEAT)
                                        Dim feat As Integer
                                        For feat = 0 To DataField.GetUpperBound(0)
                                            ValidMeas(feat) = New Dcs_DataPullSessionInfo.MEASTYPE

                                        Next
                                        ' Scanning stops at the first COL_ID row; a file without
                                        ' one leaves ValidMeas and DataField unassigned, and the
                                        ' first use of either is handled by the outer Catch.
                                        Exit While
                                    End If
                                Next
                                Exit While
                            End If
                        End While
                    End If ' If Not sr.EndOfStream Then

                    '****************
                    ' MAP THE COLUMN HEADER NAMES TO THE MEASNAMES
                    '****************
                    If ValidMeas.Length > 0 Then
                        ' Reads attribute rows until the JSN/DATE/TIME header row is reached; any
                        ' attribute row must come before it, because every line after the header
                        ' row is read as a sample.
                        While Not sr.EndOfStream
                            DATA = sr.ReadLine

                            FIELD = DATA.Trim.Split(New Char() {LIST_SEPERATOR})

                            ' Lines with other prefixes are not mapped, but the header check below
                            ' still runs for them.
                            If DATA.StartsWith("XPOS") Or _
                                DATA.StartsWith("YPOS") Or _
                                DATA.StartsWith("ZPOS") Or _
                                DATA.StartsWith("NOMS") Or _
                                DATA.StartsWith("LSL") Or _
                                DATA.StartsWith("USL") Or _
                                DATA.StartsWith("DESCRIPTION") Or _
                                DATA.StartsWith("AREA") Or _
                                DATA.StartsWith("VECTOR") Or _
                                DATA.StartsWith(status_HEADERS) Then
                                ' The loop runs from BEGIN_DATA to BEGIN_DATA + DataField.Length -
                                ' 1. In the example that is columns 4 to 7; column 7 is past the
                                ' row's last index, and the empty Catch swallows that error so the
                                ' loop just continues.
                                For iFeat As Integer = BEGIN_DATA To (DataField.Length) + BEGIN_DATA - 1
                                    Try


                                        Dim tmpLSL As String = ""
                                        Dim tmpUSL As String = ""
                                        ' An empty cell ends the mapping for this row, so features
                                        ' to the right of a gap keep their defaults for this
                                        ' attribute.
                                        If String.IsNullOrEmpty(FIELD(iFeat)) = True Then
                                            Exit For
                                        End If
                                        ' The slot index is iFeat - BEGIN_DATA + 1, so column
                                        ' BEGIN_DATA fills slot 1 and slot 0 is never written
                                        ' here; the compaction step later drops slots whose
                                        ' MeasName was never set.
                                        With ValidMeas(iFeat - BEGIN_DATA + 1)
                                            If Left(DATA, Len("XPOS")) = "XPOS" Then
                                                .xnom = convertDbl(FIELD(iFeat).Trim)
                                            ElseIf Left(DATA, Len("YPOS")) = "YPOS" Then
                                                .ynom = convertDbl(FIELD(iFeat).Trim)
                                            ElseIf Left(DATA, Len("ZPOS")) = "ZPOS" Then
                                                .znom = convertDbl(FIELD(iFeat).Trim)
                                            ElseIf Left(DATA, Len("NOMS")) = "NOMS" Then
                                                .nom = convertDbl(FIELD(iFeat).Trim)

                                            ElseIf Left(DATA, Len("LSL")) = "LSL" Then
                                                ' The raw text goes into tmpLSL only; the limit
                                                ' itself comes from convertDbl, which gives the null
                                                ' marker for unreadable text.
                                                tmpLSL = FIELD(iFeat).Trim
                                                .ldl = convertDbl(FIELD(iFeat).Trim)
                                            ElseIf Left(DATA, Len("USL")) = "USL" Then
                                                tmpUSL = FIELD(iFeat).Trim
                                                .udl = convertDbl(FIELD(iFeat).Trim)
                                            ElseIf DATA.StartsWith("DESCRIPTION") Then
                                                .description = FIELD(iFeat)
                                            ElseIf DATA.StartsWith("AREA") Then
                                                .area = FIELD(iFeat)
                                            ElseIf DATA.StartsWith("VECTOR_I") Then
                                                .veci = convertDbl(FIELD(iFeat).Trim)
                                            ElseIf DATA.StartsWith("VECTOR_J") Then
                                                .vecj = convertDbl(FIELD(iFeat).Trim)
                                            ElseIf DATA.StartsWith("VECTOR_K") Then
                                                .veck = convertDbl(FIELD(iFeat).Trim)

                                            ElseIf DATA.StartsWith(status_HEADERS) Then
                                                ' The header row names each feature; the name and
                                                ' direction are split from the cell text as shown in
                                                ' the three branches below.
                                                DataField(iFeat - BEGIN_DATA + 1) = FIELD(iFeat)
                                                ' "HOLE1[X]" gives MeasName "HOLE1" and MeasDir "X";
                                                ' the last character of the text after "[" is
                                                ' dropped, on the assumption that it is the closing
                                                ' bracket.
                                                If InStr(FIELD(iFeat), "[") > 0 Then
                                                    .MeasName = FIELD(iFeat).Substring(0, FIELD(iFeat).IndexOf("["))
                                                    .MeasDir = FIELD(iFeat).Substring(FIELD(iFeat).IndexOf("[") + 1)
                                                    ValidMeas(iFeat - BEGIN_DATA + 1).MeasDir = _
                                                        ValidMeas(iFeat - BEGIN_DATA + 1).MeasDir.Substring(0, ValidMeas(iFeat - BEGIN_DATA + 1).MeasDir.Length - 1)
                                                ElseIf (InStr(FIELD(iFeat), "_") <> 0) Then
                                                    .MeasName = FIELD(iFeat).Substring(0, FIELD(iFeat).LastIndexOf("_"))
                                                    .MeasDir = FIELD(iFeat).Substring(FIELD(iFeat).LastIndexOf("_") + 1)
                                                Else
                                                    .MeasName = FIELD(iFeat).Trim
                                                    .MeasDir = "MEAS"
                                                End If

                                                ' Set only by the header row, and it ends this loop
                                                ' just below.
                                                HeaderRowFound = True

                                            End If
                                        End With
                                    Catch
                                    End Try
                                Next

                            End If 'DATA.StartsWith("XPOS") Or DATA.StartsWith("YPOS") Or DATA.StartsWith("ZPOS") Then
                            ' FIELD still holds the header row split here, so columns 3 to
                            ' BEGIN_DATA - 1 are its extra column titles between TIME and the
                            ' first feature.
                            If HeaderRowFound = True Then

                                ' A column titled BATCH (in any case) is remembered by index
                                ' instead of being stored as an auxiliary header; every other
                                ' column title is stored in aux_headers, and later rows supply the
                                ' values for those titles.
                                For ihead = 3 To BEGIN_DATA - 1
                                    If FIELD(ihead).Trim.ToUpper = "BATCH" Then
                                        tmpBatchName_Index = ihead
                                    Else
                                        aux_headers.Add(FIELD(ihead).Trim)
                                        aux_values.Add(FIELD(ihead).Trim)
                                    End If
                                Next
                                ' The sample rows start on the next line, so the shared reader is
                                ' left positioned there.
                                Exit While
                            End If
                        End While
                    End If ' End if data.length is 0
                End If ' If Not sr.EndOfStream Then

                ' With no feature columns there is nothing to load, and the method returns 0.
                If DataField.Length = 0 Then GoTo ABORT_NO_MEASUREMENTS

                Dim cnt As Integer = 0

                ' JUST COUNT THE NUMBER OF MEASNAMEs IN HEADER RECORD
                Dim RepeatFeatureSets As Integer
                ' Keeps only slots that received a MeasName, in column order, so ValidMeas(0) is
                ' the first named feature and lines up with column BEGIN_DATA in the sample loop.
                Dim validMeasList As New List(Of Dcs_DataPullSessionInfo.MEASTYPE)
                For Each x In ValidMeas
                    If x Is Nothing Then
                        Exit For
                    End If

                    If IsNothing(x.MeasName) Then

                    Else
                        validMeasList.Add(x)
                        cnt = cnt + 1
                    End If

                Next
                RepeatFeatureSets = cnt
                ValidMeas = validMeasList.ToArray
                Dim iMeas As Integer = -1



                If Not sr.EndOfStream Then

                    sample = -1
                    ' Each remaining line is one sample; a nominal load stops after the first one.
                    While Not sr.EndOfStream

                        matchFound = 0
                        sample += 1
                        ' The caller's array grows by one for each row, so it ends with one child
                        ' per row processed.
                        ReDim Preserve SampleArray(sample)
                        SampleArray(sample) = New Dcs_DataPullSession_ChildInfo
                        SampleArray(sample).TranslationStartDateTime = Now
                        SampleArray(sample).TranslationEndDateTime = Now
                        SampleArray(sample).FileFormatValidity = "Invalid"
                        SampleArray(sample).DPSessionParentID = _Sessionid
                        SampleArray(sample).NumNominals = _ValidMeasArray.Length
                        SampleArray(sample).InitChild(ConnString)

                        ' The load type follows _HeaderRec, while the checks, exports and early
                        ' exit below follow defHeader.
                        If _HeaderRec.IsNominal = 1 Then
                            SampleArray(sample).LoadType = "Nominal"
                        Else
                            SampleArray(sample).LoadType = "Actual"
                        End If

                        DATA = sr.ReadLine
                        FIELD = DATA.Trim.Split(New Char() {LIST_SEPERATOR})
                        ' Date and time come from columns 1 and 2; when both cells hold the same
                        ' text it is treated as one combined date-time value.
                        Dim tmpDateTime As String = FIELD(1) & " " & FIELD(2)
                        If FIELD(1) = FIELD(2) Then
                            tmpDateTime = FIELD(1)
                        End If
                        ' FileReadTime keeps its previous value when both parses fail and is then
                        ' replaced with the file's last write time; TryParse writes into it as its
                        ' output argument.
                        If (Not DateTime.TryParseExact(tmpDateTime, strDateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, FileReadTime)) Then
                            If (Not DateTime.TryParse(tmpDateTime, CultureInfo.InvariantCulture, DateTimeStyles.None, FileReadTime)) Then
                                AddStatusLog("ERROR:DateTime format not recognized. " & tmpDateTime & "     Defaulting to the File DateTime: " & LastWriteDate, LogFile, 0)
                                FileReadTime = System.IO.File.GetLastWriteTime(_strOrigFileName)
                            End If
                        End If
                        ' Column 0 is the sample's sequence number, used for the export and in
                        ' every report message.
                        strSampleID = FIELD(0)
                        aux_headers_values.Clear()
                        Dim tmpBatchName As String
                        ' Walks the same extra columns as the header row, so aux_headers_values
                        ' stays aligned with aux_headers, with the BATCH column left out of both.
                        For ihead = 3 To BEGIN_DATA - 1
                            If ihead = tmpBatchName_Index = True Then
                                tmpBatchName = FIELD(tmpBatchName_Index).Trim
                                If tmpBatchName.Length > 0 Then
                                    ' Batch lookup applies only to actual loads whose dataset ID
                                    ' is positive; other loads ignore the BATCH cell.
                                    If _HeaderRec.IsNominal = 0 And defHeader.defDATASET_ID > 0 Then
                                        tmpBatchID = tmpPathBatchID

                                        Try

                                            Dim tmpBATCHID_Int As Integer
                                            ' An integer batch name leaves tmpBatchID at the value
                                            ' taken from the path; only a non-numeric name
                                            ' triggers the web-service lookup.
                                            If Integer.TryParse(tmpBatchName, tmpBATCHID_Int) = False Then
                                                Try
                                                    AddStatusLog("** calling GetTelvinoInterface", LogFile, 0)
                                                    Dim gdmi As TelvinoWebServices.TelvinoInterface = GetTelvinoInterface()
                                                    If Not gdmi Is Nothing Then
                                                        AddStatusLog("** calling itf.GetBatchIDByName(" & tmpBatchName & ",-1)", LogFile, 0)
                                                        ' The name is trimmed before it is sent; the ID
                                                        ' returned becomes part of this row's output path.
                                                        tmpBatchID = gdmi.GetBatchIDByName(tmpBatchName.Trim, -1)
                                                        AddStatusLog("** BatchID = " & tmpBatchID, LogFile, 0)
                                                    Else
                                                        AddStatusLog("** Did not get GetTelvinoInterface", LogFile, 0)
                                                    End If
                                                Catch ex1 As Exception
                                                    AddStatusLog("Could not connect to webservice| " & ex1.Message & vbCrLf & _
                                                                            "    Could not retrieve BatchID", LogFile, 0)
                                                End Try
                                            End If

                                        Catch ex As Exception
                                            AddStatusLog(" Error: " & ex.Message, LogFile, 1)
                                        End Try
                                        ' A negative ID, from a failed lookup or from a path
                                        ' without BATCHID, is thrown to the outer Catch, which
                                        ' marks the current row with Status -9 and ends the file.
                                        If tmpBatchID < 0 Then
                                            Throw New Exception("BatchID not defined for tmpBATCHNAME: " & tmpBatchName)
                                        End If
                                    End If

                                End If
                            Else
                                aux_headers_values.Add(FIELD(ihead).Trim)

                            End If
                        Next

                        ' Example: with tmpPath ";D:\out" and tmpBatchID 7, defPath becomes
                        ' ";D:\out;BATCHID:7"; with no batch ID at all it is just tmpPath.
                        If tmpBatchID = -1 Then
                            If tmpPathBatchID = -1 Then
                                newHeader.defPath = tmpPath
                            Else
                                newHeader.defPath = tmpPath & ";BATCHID:" & tmpPathBatchID
                            End If

                        Else
                            newHeader.defPath = tmpPath & ";BATCHID:" & tmpBatchID.ToString
                        End If
                        AddStatusLog("newHeader.defPath: " & newHeader.defPath, LogFile, 3)
                        ' iMeas counts from 0 while the column starts at BEGIN_DATA, which matches
                        ' the compacted ValidMeas; a column index past either array raises an
                        ' error that the Catch turns into the end of the loop.
                        iMeas = -1
                        Try
                            For iFeat2 As Integer = BEGIN_DATA To (DataField.Length) + BEGIN_DATA - 1
                                iMeas += 1
                                ' Each actual is reset to the null marker first, so a blank cell
                                ' never carries over the previous row's value.
                                ValidMeas(iMeas).actl = dblNULLVALUE

                                If Not FIELD(iFeat2).Trim = "" Then
                                    ValidMeas(iMeas).actl = convertDbl(FIELD(iFeat2))
                                End If
                            Next
                        Catch
                        End Try

                        SampleArray(sample).S_LIST_AUX_HEADERS.Clear()
                        SampleArray(sample).S_LIST_AUX_VALUES.Clear()

                        ' Headers and values are paired by position; the values are the current
                        ' row's, taken from aux_headers_values.
                        For i_aux = 0 To aux_headers.Count - 1
                            SampleArray(sample).S_LIST_AUX_HEADERS.Add(aux_headers(i_aux))
                            SampleArray(sample).S_LIST_AUX_VALUES.Add(aux_headers_values(i_aux))
                        Next

                        ' A row that gets this far counts as valid even if it fails the checks
                        ' below.
                        SampleArray(sample).FileFormatValidity = "Valid"
                        SampleArray(sample).FeaturesRead = ValidMeas.GetLength(0)

                        ' When the checks run, the counters restart for every row, and each
                        ' feature in the file is compared with the reference list by the key
                        ' MeasName_MeasDir.
                        If IgnoreHeaderRecord = False Then 'nOT LOADING HEADER- need some validation
                            NumFeatureMatch = 0
                            NumInSpecMatch = 0
                            NumProximityMatch = 0
                            For idx1 As Integer = 0 To UBound(ValidMeas)
                                ValidMeas(idx1).valid_featmatch = 0
                                ValidMeas(idx1).valid_proximity = 0
                                ValidMeas(idx1).valid_InSpec = 0

                                ' The search stops at the first reference entry with the same key,
                                ' whether or not the value is in spec, so duplicate reference keys
                                ' are never reached.
                                For idx2 As Integer = 0 To UBound(_ValidMeasArray)
                                    If (ValidMeas(idx1).MeasName & "_" & ValidMeas(idx1).MeasDir) = (_ValidMeasArray(idx2).MeasName & "_" & _ValidMeasArray(idx2).MeasDir) Then
                                        ValidMeas(idx1).valid_featmatch = 1
                                        NumFeatureMatch += 1
                                        ' Proximity compares against the reference nominal with
                                        ' the absolute limit UpperLimit, not with the spec limits.
                                        If Math.Abs(ValidMeas(idx1).actl - _ValidMeasArray(idx2).nom) < UpperLimit Then
                                            ValidMeas(idx1).valid_proximity = 1
                                            NumProximityMatch += 1
                                        End If
                                        ' Both limits are inclusive; a feature whose actual is the
                                        ' null marker passes only if its udl is at least 99999999.
                                        If ValidMeas(idx1).actl <= _ValidMeasArray(idx2).udl And _
                                            ValidMeas(idx1).actl >= _ValidMeasArray(idx2).ldl Then
                                            ValidMeas(idx1).valid_InSpec = 1
                                            NumInSpecMatch += 1
                                            Exit For
                                        Else
                                            Exit For
                                        End If
                                    End If
                                Next
                            Next

                            ' All three percentages divide by the number of reference nominals.
                            ' Example: 10 references, 9 name matches and 7 proximity matches give
                            ' 90% and 70%, so the row passes the name check and fails the
                            ' proximity check with -3.
                            SampleArray(sample).PercentFeatureMatch = (NumFeatureMatch) / (_ValidMeasArray.Length) * 100
                            SampleArray(sample).PercentInSpecMatch = (NumInSpecMatch) / (_ValidMeasArray.Length) * 100
                            SampleArray(sample).PercentProximityMatch = (NumProximityMatch) / (_ValidMeasArray.Length) * 100

                            ' The checks run in order and only the first failure is recorded, so a
                            ' row failing both the name and proximity checks reports the name
                            ' failure.
                            If SampleArray(sample).PercentFeatureMatch < SpecLimit Then
                                matchFound = -2
                                SampleArray(sample).ReportSentMessage = " SampleID: [" & strSampleID & "] - " & "Failed MeasName Validation."

                            ElseIf SampleArray(sample).PercentProximityMatch < ProximityLimit Then
                                matchFound = -3
                                SampleArray(sample).ReportSentMessage = " SampleID: [" & strSampleID & "] - " & "Failed Proximity Validation."
                            ElseIf SampleArray(sample).PercentInSpecMatch < MinInSpec Then
                                matchFound = -4
                                SampleArray(sample).ReportSentMessage = " SampleID: [" & strSampleID & "] - " & "Failed SpecLimit Validation."
                            End If
                        End If

                        SampleArray(sample).TranslationEndDateTime = Now

                        Try
                            SampleArray(sample).S_DateTime = FileReadTime
                        Catch
                            SampleArray(sample).S_DateTime = Now
                        End Try

                        SampleArray(sample).S_SequenceNumber = strSampleID

                        SampleArray(sample).NumFeatureMatch = NumFeatureMatch 'FEATURE_MATCH
                        SampleArray(sample).NumProximityMatch = NumProximityMatch 'PROXMITY_MATCH
                        SampleArray(sample).NumInSpecMatch = NumInSpecMatch 'INSPEC_MATCH

                        ' ExportData receives a one-element array holding only this row's child,
                        ' while the CSV exports below receive the whole array.
                        Dim SampleArraySend() As Dcs_DataPullSession_ChildInfo
                        ReDim SampleArraySend(0)
                        SampleArraySend(0) = SampleArray(sample)
                        ' Rows marked -2 or below by validation are not exported; their negative
                        ' code becomes the row's Status.
                        If matchFound > -2 Then
                            matchFound = ExportData(SampleArraySend, ValidMeas, SampleArray(sample).S_SequenceNumber, SampleArray(sample).S_DateTime, newHeader, LogFile, OriginalFileName, ConnString, LoadSingleOutFile)

                            ' For actual loads, a non-positive export count is reported as a
                            ' possible duplicate and stored as the Status; otherwise Status is 1.
                            If matchFound <= 0 And Not CBool(defHeader.IsNominal) Then
                                SampleArray(sample).ReportSentMessage = " SampleID: [" & strSampleID & "] -" & "Data not inserted to database. Possible duplicate file."
                                SampleArray(sample).Status = matchFound
                            Else
                                SampleArray(sample).Status = 1

                            End If

                            ' Nominal loads also write a CSV next to the source file with ".NOM"
                            ' appended to the full name.
                            If defHeader.IsNominal = 1 Then
                                ExportData_DB2CSV(SampleArray, ValidMeas, SampleArray(sample).S_SequenceNumber, SampleArray(sample).S_DateTime, defHeader, LogFile, _strOrigFileName, _strOrigFileName & ".NOM")
                            End If

                            ' Actual loads write an ".ACTL" CSV only when the validation rule ID
                            ' is 2 or more.
                            If defHeader.IsNominal = 0 And _ValidationRule_ID >= 2 Then
                                ExportData_DB2CSV(SampleArray, ValidMeas, SampleArray(sample).S_SequenceNumber, SampleArray(sample).S_DateTime, defHeader, LogFile, _strOrigFileName, _strOrigFileName & ".ACTL")

                            End If

                            SampleArray(sample).LoadEndDateTime = Now
                            SampleArray(sample).FeaturesLoaded = matchFound
                            Result = matchFound
                        Else
                            SampleArray(sample).Status = matchFound
                        End If

                        ' Only a positive count overwrites Result, but the value returned at the
                        ' end is the last row's matchFound regardless.
                        If matchFound > 0 Then Result = matchFound

                        ' A nominal file contributes a single sample; any later rows are never
                        ' read.
                        If defHeader.IsNominal = 1 Then
                            Exit While 'BREAK OUT OF THIS LOOP
                        End If

                        If sr.EndOfStream Then
                            Exit While 'BREAK OUT OF THIS LOOP
                        End If
                    End While
                End If ' If Not sr.EndOfStream Then
                sr.Close()
            End Using

            ' Reaching here with no samples means the header section was read but no sample row
            ' followed; the throw lets the Catch add an error record.
            If sample < 0 Then
                Throw New Exception("No samples found")
            End If

        Catch ex As Exception
            ' Ensures there is always one child to carry the error, so the caller sees the failure
            ' in SampleArray even when no row was read.
            If sample < 0 Then
                sample = 0
                ReDim Preserve SampleArray(sample)
                SampleArray(sample) = New Dcs_DataPullSession_ChildInfo
                SampleArray(sample).TranslationStartDateTime = Now
                SampleArray(sample).TranslationEndDateTime = Now
                SampleArray(sample).FileFormatValidity = "Invalid"
                SampleArray(sample).DPSessionParentID = _Sessionid
                SampleArray(sample).NumNominals = _ValidMeasArray.Length
                SampleArray(sample).InitChild(ConnString)
                If _HeaderRec.IsNominal = 1 Then
                    SampleArray(sample).LoadType = "Nominal"
                Else
                    SampleArray(sample).LoadType = "Actual"
                End If
            End If
            SampleArray(sample).TranslationEndDateTime = Now()
            SampleArray(sample).LoadEndDateTime = Now()

            ' -9 marks an unreadable file or an aborted row; it overwrites any Status the current
            ' row had already been given.
            SampleArray(sample).Status = -9
            SampleArray(sample).ReportSentMessage = "File could not be read:" + FileName + ", error: " + ex.Message
            GoTo ABORT_CANT_READ_FILE

        End Try
' Normal completion, a missing header and a read error all end here and return the last
' matchFound, which is 0 when no row reached export.
ABORT_MISSING_HEADER:
ABORT_CANT_READ_FILE:
        Result = matchFound
        Return CInt(Result)

' Both early aborts return 0 without adding any record to SampleArray.
ABORT_NO_DATAFILE:
ABORT_NO_MEASUREMENTS:
        Return 0

    End Function
    ''' <summary>
    ''' Converts using the file's decimal separator and returns the null marker for anything that
    ''' fails, including Nothing.
    ''' </summary>
    Private Function convertDbl(ByVal str_value As String) As Double
        Dim dblValue As Double = dblNULLVALUE
        Try
            ' Only the decimal mark is swapped: with ',' as the separator, "12,5" becomes "12.5"
            ' and parses as 12.5 under the invariant culture.
            If DECIMAL_SEPERATOR <> "." Then

                If str_value.Contains(DECIMAL_SEPERATOR) Then
                    str_value = str_value.Replace(DECIMAL_SEPERATOR, ".")
                End If
            End If
            ' The invariant culture also accepts comma group separators, so in a dot-decimal file
            ' "1,234.5" parses as 1234.5.
            dblValue = Convert.ToDouble(str_value, System.Globalization.CultureInfo.InvariantCulture)
        Catch ex As Exception

        End Try
        Return dblValue
    End Function

End Class
End Namespace
