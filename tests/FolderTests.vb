''' <summary>
''' Drives the Folders tab by clicking its buttons, then checks the BagMRU Size value under the
''' current user's ShellNoRoam key and the status line in txtFolder_Display. The tests use the real
''' registry, so each one first puts the key into the state it needs.
''' </summary>
Public Class FolderTests

    Private Const KeyPath As String = "Software\Microsoft\Windows\ShellNoRoam"
    Private Const Applied As String = "Folder Views Applied."

    ''' <summary>
    ''' OpenSubKey gives Nothing if the key is absent, so call this only after a click has made it;
    ''' a DWord reads back as a boxed Integer, which equals the literal compared with it.
    ''' </summary>
    Private Shared Function BagMRUSize() As Object
        Return Registry.CurrentUser.OpenSubKey(KeyPath).GetValue("BagMRU Size")
    End Function

    <Fact>
    Public Sub IncreaseCreatesTheKeyAndSets4000()
        ' Passing False skips the error when the key is already gone, so the click itself must
        ' create it.
        Registry.CurrentUser.DeleteSubKeyTree(KeyPath, False)
        Using form As WelmeMex.frmMain = ShowOn("tabFolders")
            form.btnFolder_Increase.PerformClick()
            Assert.Equal(4000, BagMRUSize())
            Assert.Equal(RegistryValueKind.DWord, Registry.CurrentUser.OpenSubKey(KeyPath).GetValueKind("BagMRU Size"))
            Assert.Equal(Applied, form.txtFolder_Display.Text)
        End Using
    End Sub

    <Fact>
    Public Sub DefaultSets400()
        Registry.CurrentUser.CreateSubKey(KeyPath).SetValue("BagMRU Size", 4000)
        Using form As WelmeMex.frmMain = ShowOn("tabFolders")
            form.btnFolder_Default.PerformClick()
            Assert.Equal(400, BagMRUSize())
            Assert.Equal(Applied, form.txtFolder_Display.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ResetDeletesTheSavedViewsAndPassesOverThemWhenGone()
        ' Both saved-view subtrees are filled first so that their deletion can be seen.
        Registry.CurrentUser.CreateSubKey(KeyPath & "\BagMRU").SetValue("0", 1)
        Registry.CurrentUser.CreateSubKey(KeyPath & "\Bags\1\Shell").SetValue("Mode", 4)
        Using form As WelmeMex.frmMain = ShowOn("tabFolders")
            form.btnFolder_Reset.PerformClick()
            Assert.Null(Registry.CurrentUser.OpenSubKey(KeyPath & "\BagMRU"))
            Assert.Null(Registry.CurrentUser.OpenSubKey(KeyPath & "\Bags"))
            Assert.Equal(Applied, form.txtFolder_Display.Text)

            ' Clearing the text shows that the second click, run with the keys already gone,
            ' writes the message itself instead of failing.
            form.txtFolder_Display.Text = ""
            form.btnFolder_Reset.PerformClick()
            Assert.Equal(Applied, form.txtFolder_Display.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ApplySetsThePickedNumber()
        Using form As WelmeMex.frmMain = ShowOn("tabFolders")
            form.lstFolder_Views.SelectedItem = "8000"
            form.btnFolder_Apply.PerformClick()
            Assert.Equal(8000, BagMRUSize())
            Assert.Equal("8000 Folder Views Applied (Custom).", form.txtFolder_Display.Text)
        End Using
    End Sub

End Class
