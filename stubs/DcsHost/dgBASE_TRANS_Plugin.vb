' Stand-in for the DCS data-pull host's dgBASE_TRANS.dgBASE_TRANS_Plugin, the base class of a
' translator plug-in: the inputs that the host sets, and the host's export calls. The host's
' measurement table is a plain CSV file named by ConnString, one row per feature:
' data set id, Nominal or Actual, sample id, sample time, MeasName, MeasDir, nom, ldl, udl, actl, path.
Namespace dgBASE_TRANS
    Public Class dgBASE_TRANS_Plugin
        Public FileName, _strOrigFileName, LogFile, ConnString As String
        Public _HeaderRec As New PluginCommon.HeadRecType
        ''' <summary>
        ''' The expected nominals of the data set; one element holding Nothing when there are none.
        ''' </summary>
        Public _ValidMeasArray() As Dcs_DataPullSessionInfo.MEASTYPE
        Public _Sessionid As Long
        Public _ValidationRule_ID As Integer

        Public Property OriginalFileName() As String
            Get
                Return _strOrigFileName
            End Get
            Set(ByVal value As String)
                _strOrigFileName = value
            End Set
        End Property

        Public Property defHeader() As PluginCommon.HeadRecType
            Get
                Return _HeaderRec
            End Get
            Set(ByVal value As PluginCommon.HeadRecType)
                _HeaderRec = value
            End Set
        End Property

        Public Overridable Function Translate(ByRef SampleArray() As Dcs_DataPullSession_ChildInfo) As Integer
            Return 0
        End Function

        ''' <summary>
        ''' Inserts one sample's features into the table. Returns the rows inserted, or 0 without
        ''' inserting when the table already holds that sample.
        ''' </summary>
        Public Function ExportData(ByRef SampleArray() As Dcs_DataPullSession_ChildInfo, ByVal ValidMeas() As Dcs_DataPullSessionInfo.MEASTYPE, ByVal SampleID As String, ByVal SampleTime As Date, ByVal Header As PluginCommon.HeadRecType, ByVal LogFile As String, ByVal OrigFileName As String, ByVal ConnString As String, ByVal SingleOutFile As Boolean) As Integer
            Dim key As String = SampleKey(SampleID, SampleTime, Header)
            If File.Exists(ConnString) AndAlso File.ReadLines(ConnString).Any(Function(row) row.StartsWith(key)) Then
                AddStatusLog("   sample " & SampleID & " is already stored", LogFile, 0)
                Return 0
            End If
            Dim rows As List(Of String) = FeatureRows(key, ValidMeas, Header)
            File.AppendAllLines(ConnString, rows)
            Return rows.Count
        End Function

        ''' <summary>
        ''' Appends one sample's features, as table rows, to OutFile.
        ''' </summary>
        Public Sub ExportData_DB2CSV(ByRef SampleArray() As Dcs_DataPullSession_ChildInfo, ByVal ValidMeas() As Dcs_DataPullSessionInfo.MEASTYPE, ByVal SampleID As String, ByVal SampleTime As Date, ByVal Header As PluginCommon.HeadRecType, ByVal LogFile As String, ByVal OrigFileName As String, ByVal OutFile As String)
            File.AppendAllLines(OutFile, FeatureRows(SampleKey(SampleID, SampleTime, Header), ValidMeas, Header))
        End Sub

        Private Shared Function SampleKey(ByVal SampleID As String, ByVal SampleTime As Date, ByVal Header As PluginCommon.HeadRecType) As String
            Return String.Join(",", Header.defDATASET_ID, If(Header.IsNominal = 1, "Nominal", "Actual"), SampleID, SampleTime.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)) & ","
        End Function

        Private Shared Function FeatureRows(ByVal key As String, ByVal ValidMeas() As Dcs_DataPullSessionInfo.MEASTYPE, ByVal Header As PluginCommon.HeadRecType) As List(Of String)
            Return ValidMeas.Select(Function(m) key & String.Format(CultureInfo.InvariantCulture, "{0},{1},{2},{3},{4},{5},{6}", m.MeasName, m.MeasDir, m.nom, m.ldl, m.udl, m.actl, Header.defPath)).ToList()
        End Function
    End Class
End Namespace
