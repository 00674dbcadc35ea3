''' <summary>
''' Keeps a one-section, one-key settings file using plain sequential file I/O on file number 1, so
''' reads and writes must not overlap. WriteINI writes the layout that ReadINI reads back. FechaBrw
''' swaps Form1's browser control for the WMP control.
''' </summary>
Module INIhandling
    Public Declare Function getprivateprofilestring Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationname As String, _
    ByVal lpKeyname As Object, ByVal lpdefault As String, _
    ByVal lpreturnedstring As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer

    Public Declare Function writeprivateprofilestring Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationname As String, _
        ByVal lpKeyname As Object, ByVal lpString As Object, ByVal lpFileName As String) As Integer

    Public Function ReadINI(ByRef Section As String, ByRef KeyName As String, ByRef FileName As String) As String
        Dim strReturn As String

        ' Section and KeyName are ignored: the value is whatever follows the sixth character of
        ' the second line, so "Value=abc" yields "abc".
        FileOpen(1, FileName, OpenMode.Input, OpenAccess.Read)
        strReturn = LineInput(1)
        strReturn = LineInput(1)
        FileClose()
        strReturn = Mid(strReturn, 7, Len(strReturn))

        ReadINI = strReturn

    End Function

    Public Function WriteINI(ByRef sSection As String, ByRef sKeyName As String, ByRef sNewString As String, ByRef sFileName As Object) As Short
        ' Output mode truncates the file, so every call replaces all earlier contents with one
        ' section header and one key line.
        FileOpen(1, sFileName, OpenMode.Output, OpenAccess.Write)
        PrintLine(1, "[" & sSection & "]")
        PrintLine(1, sKeyName & "=" & sNewString)
        FileClose(1)
        ' Nothing converts to 0 for a Short, so callers always receive 0.
        Return Nothing
    End Function

    Public Function FechaBrw()

        ' Stopping and navigating to a blank page ends the current page's activity before the
        ' browser is hidden.
        Form1.brwPlayer.Stop()
        Form1.brwPlayer.Navigate(New Uri("about:blank"))
        Form1.brwPlayer.Visible = False
        Form1.WMP.Visible = True

    End Function
End Module
