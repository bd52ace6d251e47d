' Stand-in for Microsoft.Office.Interop.Word (not served as a package): only the types that
' 001's mDeclare and frmExportToWord name. The Word application itself is the "Word.Application"
' stand-in in stubs/, created through CreateObject.
Namespace Microsoft.Office.Interop.Word

    Public Interface Range
        Sub Paste()
    End Interface

    Public Enum WdAlertLevel
        wdAlertsAll = -1
        wdAlertsMessageBox = -2
        wdAlertsNone = 0
    End Enum

End Namespace
