''' <summary>
''' Drives Form1 as the program does: the skin is stored under the current user's Preferences
''' key as the player would store it, the form is shown, and its buttons are clicked.
''' </summary>
Public Class Form1Tests

    Private Const PreferencesPath As String = "Software\Microsoft\MediaPlayer\Preferences"

    Public Sub New()
        ' Form1 loads its previews from obj/ under the working directory.
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
    End Sub

    Private Shared Property Stored As Object
        Get
            Using key = Registry.CurrentUser.CreateSubKey(PreferencesPath)
                Return key.GetValue("LibraryBackgroundImage")
            End Using
        End Get
        Set(value As Object)
            Using key = Registry.CurrentUser.CreateSubKey(PreferencesPath)
                key.SetValue("LibraryBackgroundImage", value)
            End Using
        End Set
    End Property

    <Fact>
    Public Sub StartChecksAndPreviewsTheStoredSkinAndKeepsIt()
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
            preview.Image = Nothing
            CType(f.Controls("RadioButton6"), RadioButton).PerformClick()
            Assert.False(CType(f.Controls("RadioButton4"), RadioButton).Checked)
            Assert.Equal(5, Stored)
            Assert.NotNull(preview.Image)
        End Using
    End Sub

    <Fact>
    Public Sub StoredValueOutsideTheSkinsChecksNoButtonAtLoad()
        Stored = 7
        Dim anyChecked As Boolean = True
        Using f As New WMP_12_Library_Skin_Changer.Form1()
            AddHandler f.Load, Sub() anyChecked = f.Controls.OfType(Of RadioButton)().Any(Function(b) b.Checked)
            f.Show()
        End Using
        Assert.False(anyChecked)
    End Sub
End Class
