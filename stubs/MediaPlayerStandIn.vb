' Stand-in for Windows Media Player 12, which is not rebuilt here. Like the player on its first
' start, it creates the current user's Preferences key that the skin changer opens, then prints
' the LibraryBackgroundImage value that the player would read.
Module MediaPlayerStandIn

    Sub Main()
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\MediaPlayer\Preferences")
        Dim value As Object = key.GetValue("LibraryBackgroundImage")
        key.Close()
        If value Is Nothing Then
            Console.WriteLine("LibraryBackgroundImage: none set")
        Else
            Console.WriteLine("LibraryBackgroundImage: " & value.ToString())
        End If
    End Sub
End Module
