' Stand-in for the vendor's update installer, the host program that Help > Check for Updates
' downloads into C:\SOLMELINAPPS and starts before the program ends. It installs nothing: it only
' says, on its console and in a message box, which update it would install (its own file name).
Module Installer

    Sub Main()
        Dim lsText As String = "Stand-in installer: would install " & IO.Path.GetFileName(Application.ExecutablePath)
        Console.WriteLine(lsText)
        MessageBox.Show(lsText, "Installer")
    End Sub
End Module
