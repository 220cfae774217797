' Stand-in for the DCS data-pull host's ErrorsAndEvents types: the per-sample session record and
' the feature record. Only the members that the plug-in reads or sets.
Namespace ErrorsAndEvents
    Public Class Dcs_DataPullSessionInfo
        Public Class MEASTYPE
            Public MeasName, MeasDir, description, area As String
            Public xnom, ynom, znom, veci, vecj, veck, nom, ldl, udl, actl As Double
            Public valid_featmatch, valid_proximity, valid_InSpec As Integer
        End Class
    End Class

    Public Class Dcs_DataPullSession_ChildInfo
        Public DPSessionParentID As Long
        Public LoadType, FileFormatValidity, ReportSentMessage, S_SequenceNumber As String
        Public TranslationStartDateTime, TranslationEndDateTime, LoadEndDateTime, S_DateTime As Date
        Public Status, NumNominals, FeaturesRead, FeaturesLoaded As Integer
        Public NumFeatureMatch, NumProximityMatch, NumInSpecMatch As Integer
        Public PercentFeatureMatch, PercentProximityMatch, PercentInSpecMatch As Double
        Public S_LIST_AUX_HEADERS As New ArrayList
        Public S_LIST_AUX_VALUES As New ArrayList

        ''' <summary>
        ''' The host opens the child session row in its database here; the stand-in keeps no
        ''' session table, so there is nothing to open.
        ''' </summary>
        Public Sub InitChild(ByVal ConnString As String)
        End Sub
    End Class
End Namespace
