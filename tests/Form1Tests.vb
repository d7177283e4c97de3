''' <summary>
''' Drives Form1 as the program does: the skin is stored under the current user's Preferences
''' key as the player would store it, the form is shown, and its buttons are clicked.
''' </summary>
Public Class Form1Tests

    Private Const PreferencesPath As String = "Software\Microsoft\MediaPlayer\Preferences"

    Public Sub New()
        ' Form1 finds its previews in obj/ beside the program, whatever the working directory.
        Environment.CurrentDirectory = IO.Path.GetTempPath()
    End Sub

    Private Shared Property Stored As Object
        Get
            ' CreateSubKey opens the key, or creates it if absent, so reading never fails on a
            ' missing key; the getter returns Nothing when the value is unset.
            Using key = Registry.CurrentUser.CreateSubKey(PreferencesPath)
                Return key.GetValue("LibraryBackgroundImage")
            End Using
        End Get
        Set(value As Object)
            Using key = Registry.CurrentUser.CreateSubKey(PreferencesPath)
                ' An Integer value is written as a DWORD, which reads back as Integer and so
                ' compares equal to 3 or 5 below.
                key.SetValue("LibraryBackgroundImage", value)
            End Using
        End Set
    End Property

    <Fact>
    Public Sub StartChecksAndPreviewsTheStoredSkinAndKeepsIt()
        ' The stored number is the button number minus one, so 3 selects RadioButton4.
        Stored = 3
        Using f As New WMP_12_Library_Skin_Changer.Form1()
            f.Show()
            Assert.True(CType(f.Controls("RadioButton4"), RadioButton).Checked)
            Assert.NotNull(CType(f.Controls("PictureBox1"), PictureBox).Image)
            Assert.Equal(3, Stored)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingAnotherSkinWritesItsNumberMinusOneAndShowsItsPreview()
        Stored = 3
        Using f As New WMP_12_Library_Skin_Changer.Form1()
            f.Show()
            Dim preview = CType(f.Controls("PictureBox1"), PictureBox)
            ' Clearing the preview first shows that the click itself loaded an image.
            preview.Image = Nothing
            ' RadioButton6 gives 6 − 1 = 5.
            CType(f.Controls("RadioButton6"), RadioButton).PerformClick()
            Assert.False(CType(f.Controls("RadioButton4"), RadioButton).Checked)
            Assert.Equal(5, Stored)
            Assert.NotNull(preview.Image)
        End Using
    End Sub

    <Theory>
    <InlineData(7)>
    <InlineData(Nothing)>
    Public Sub NoPreferencesKeyOrStoredValueOutsideTheSkinsChecksNoButtonAtLoad(value As Object)
        If value Is Nothing Then
            ' With False, deleting an absent key does not throw.
            Registry.CurrentUser.DeleteSubKeyTree(PreferencesPath, False)
        Else
            Stored = value
        End If
        Dim anyChecked As Boolean = True
        Using f As New WMP_12_Library_Skin_Changer.Form1()
            ' Records whether any radio button is checked when Load is raised during Show.
            AddHandler f.Load, Sub() anyChecked = f.Controls.OfType(Of RadioButton)().Any(Function(b) b.Checked)
            f.Show()
        End Using
        Assert.False(anyChecked)
        ' The key must exist after the form has run, even after the deletion above.
        Assert.NotNull(Registry.CurrentUser.OpenSubKey(PreferencesPath))
    End Sub
End Class
