''' <summary>
''' Reads a numeric background choice from the current user's MediaPlayer Preferences registry key,
''' shows it as a checked radio button, and writes the index of any button the user checks back to
''' the same value. Form1_Load must run first, because it creates the key if it is absent, while
''' each CheckedChanged handler opens it with OpenSubKey and would get Nothing without it. Each
''' handler also swaps the preview picture for a PNG from the obj folder beside the program. The
''' stored index is the button number minus one, so RadioButton4 stores 3.
''' </summary>
Public Class Form1

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' End stops the process at once instead of closing the form normally, so nothing runs
        ' after the message box is dismissed.
        MsgBox("If you changed some changes to the WMP skin, please restart WMP 12 to see it's results.", MsgBoxStyle.Information, "Exit")
        End
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        ' Disposing the old bitmap releases the file handle that Image.FromFile keeps open for as
        ' long as the image lives.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        ' The path is resolved against the program's folder, not the working directory.
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obj/1.png"))
        Dim key As Microsoft.Win32.RegistryKey
        ' Passing True opens the key writable; OpenSubKey returns Nothing when the key is missing,
        ' and Form1_Load's CreateSubKey call is what ensures the key exists.
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MediaPlayer\Preferences", True)
        ' An Integer argument is stored as a DWORD value, which Form1_Load later reads back and
        ' turns into text.
        key.SetValue("LibraryBackgroundImage", 1)
        key.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button gains its check and when it loses it, and no handler
    ''' tests Checked, so the button being cleared also writes its own index.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obj/3.png"))
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MediaPlayer\Preferences", True)
        key.SetValue("LibraryBackgroundImage", 3)
        key.Close()
    End Sub

    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obj/4.png"))
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MediaPlayer\Preferences", True)
        key.SetValue("LibraryBackgroundImage", 4)
        key.Close()
    End Sub

    Private Sub RadioButton6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton6.CheckedChanged
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obj/5.png"))
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MediaPlayer\Preferences", True)
        key.SetValue("LibraryBackgroundImage", 5)
        key.Close()
    End Sub

    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obj/6.png"))
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MediaPlayer\Preferences", True)
        key.SetValue("LibraryBackgroundImage", 6)
        key.Close()
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obj/6.png"))
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MediaPlayer\Preferences", True)
        key.SetValue("LibraryBackgroundImage", 0)
        key.Close()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim key As Microsoft.Win32.RegistryKey
        ' CreateSubKey opens the Preferences key, or creates it for a user whose player never ran.
        key = Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\MediaPlayer\Preferences")
        ' GetValue returns Nothing when the value does not exist; Text then reads as an empty
        ' string, no branch below matches, and no button starts checked. A stored DWORD of 3 comes
        ' back as an Integer and becomes the text "3".
        TextBox1.Text = key.GetValue("LibraryBackgroundImage")
        key.Close()
        ' Checking a button here raises its CheckedChanged handler, which loads the preview and
        ' writes the same index straight back; a stored 5 checks RadioButton6, shows 5.png and
        ' writes 5. Values outside 0 to 6 leave every button unchecked.
        If TextBox1.Text = "0" Then
            RadioButton1.Checked = True
        ElseIf TextBox1.Text = "1" Then
            RadioButton2.Checked = True
        ElseIf TextBox1.Text = "2" Then
            RadioButton3.Checked = True
        ElseIf TextBox1.Text = "3" Then
            RadioButton4.Checked = True
        ElseIf TextBox1.Text = "4" Then
            RadioButton5.Checked = True
        ElseIf TextBox1.Text = "5" Then
            RadioButton6.Checked = True
        ElseIf TextBox1.Text = "6" Then
            RadioButton7.Checked = True
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        ' This handler follows the same pattern as the others, with index 2 and preview 2.png.
        PictureBox1.Image = Image.FromFile(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "obj/2.png"))
        Dim key As Microsoft.Win32.RegistryKey
        key = Microsoft.Win32.Registry.CurrentUser.OpenSubKey("Software\Microsoft\MediaPlayer\Preferences", True)
        key.SetValue("LibraryBackgroundImage", 2)
        key.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Only shows fixed text and touches neither the registry nor the preview.
        MsgBox("WMP 12 Library Skin Changer Version 1.0. Copyright (C) 2011 Northbay Labs. All rights reserved.", MsgBoxStyle.Information, "About")
    End Sub
End Class
