''' <summary>
''' Declares module-wide globals shared across the program; Main does nothing.
''' </summary>
Module MainModule
    Public giUserID As Integer
    Public gsAppCode, gsHDSerial, gsAppVersion As String
    Public garrMatrix(37, 40) As String
    Public garrChars(37) As String
    Public Sub Main()

    End Sub

End Module
