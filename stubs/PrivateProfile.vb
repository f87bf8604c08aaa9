''' <summary>
''' Stand-in for kernel32's GetPrivateProfileString, which Mono cannot load: gives the value of
''' lpKeyName in section lpAppName of the INI file lpFileName (names compared case-blind), or
''' lpDefault when the file, section or key is missing, in lpReturnedString cut to nSize - 1
''' characters, and returns the number of characters given.
''' </summary>
Module PrivateProfile
    Friend Function GetPrivateProfileString(ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
        Dim lsValue As String = lpDefault
        Dim lsSection As String = ""
        Try
            For Each lsLine As String In System.IO.File.ReadAllLines(lpFileName)
                lsLine = lsLine.Trim()
                If lsLine.StartsWith("[") AndAlso lsLine.EndsWith("]") Then
                    lsSection = lsLine.Substring(1, lsLine.Length - 2).Trim()
                ElseIf String.Equals(lsSection, lpAppName, StringComparison.OrdinalIgnoreCase) AndAlso lsLine.Contains("=") AndAlso
                       String.Equals(lsLine.Substring(0, lsLine.IndexOf("="c)).Trim(), lpKeyName, StringComparison.OrdinalIgnoreCase) Then
                    lsValue = lsLine.Substring(lsLine.IndexOf("="c) + 1).Trim()
                    Exit For
                End If
            Next
        Catch ex As System.IO.IOException
        End Try
        lsValue = Left(lsValue, nSize - 1)
        lpReturnedString.Length = 0
        lpReturnedString.Append(lsValue)
        Return lsValue.Length
    End Function
End Module
