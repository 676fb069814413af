''' <summary>
''' Holds program-wide settings as shared strings; both Rfc path fields take the current drive, so
''' C:\App gives C:\TrfRfc.
''' </summary>
Module Module1
    Public modPassword, mUpc, mVecRfc As String
    Public mstrcnnBDWeb As String
    Public modPswSql As String = "<sql-password>"
    Public modSvrSql As String
    Public modPathVenta As String
    Public mPathRfc As String = Mid(CurDir, 1, 2) & "\TrfRfc"
    Public mstrPathRfc As String = Mid(CurDir, 1, 2) & "\TrfRfc"
End Module
