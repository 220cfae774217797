' Stand-in for the DCS data-pull host's PluginInterface.PluginCommon: the header record that the
' host hands to a translator plug-in. Only the fields that the plug-in reads or sets.
Namespace PluginInterface
    Public Class PluginCommon
        Public Class HeadRecType
            Public defPARTID, defDATIME, defPLANT, defOPERATOR, defCMM, defCMMPROG, defSHIFT, defTOOL As String
            Public defPath As String = ""
            Public defOutFileFormat, defOutFileName, defOutFileType, defVEHFAM, defTCPIP, defSUPCODE As String
            Public defRELORG, defLAB, defDIVISION, defDATAMEASTYPE, defBUILDTYPE, defPROGRAM, defDATASETNAME As String
            Public dtDATIME As Date
            Public defSINGLEOUTFILE As Boolean
            Public defDATASOURCE_ID, defPARTNUM_ID, defDATASET_ID, defDEVICE_ID As Long
            ' 1 for a nominal load, 0 for an actual load.
            Public IsNominal As Integer
        End Class
    End Class
End Namespace
