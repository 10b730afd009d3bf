''' <summary>
''' Drives the Video tab, which reads and writes the default and ThreadingModel values of one
''' InProcServer32 key under HKEY_LOCAL_MACHINE, then checks the registry and the two text boxes.
''' SetKey seeds the key before a click and Value reads it back after; writing there needs rights to
''' change HKEY_LOCAL_MACHINE.
''' </summary>
Public Class VideoTests

    Private Const KeyPath As String = "SOFTWARE\Classes\CLSID\{87D62D94-71B3-4b9a-9489-5FE6850DC73E}\InProcServer32"
    Private Const ShMedia As String = "C:\Windows\System32\ShMedia.dll"
    Private Const Blank As String = "Blank value found. Probably already changed."

    ''' <summary>
    ''' CreateSubKey opens the key or makes it, and the empty name sets the key's default value.
    ''' </summary>
    Private Shared Sub SetKey(ByVal line1 As String, ByVal line2 As String)
        Using key As RegistryKey = Registry.LocalMachine.CreateSubKey(KeyPath)
            key.SetValue("", line1)
            key.SetValue("ThreadingModel", line2)
        End Using
    End Sub

    ''' <summary>
    ''' Assumes the key exists, since OpenSubKey gives Nothing when it does not.
    ''' </summary>
    Private Shared Function Value(ByVal name As String) As Object
        Using key As RegistryKey = Registry.LocalMachine.OpenSubKey(KeyPath)
            Return key.GetValue(name)
        End Using
    End Function

    <Fact>
    Public Sub ReadKeyShowsBothValues()
        SetKey(ShMedia, "Both")
        Using form As WelmeMex.frmMain = ShowOn("tabVideo")
            form.btnVideoRead.PerformClick()
            Assert.Equal(ShMedia, form.txtVideoLine1.Text)
            Assert.Equal("Both", form.txtVideoLine2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetNewClearsBothValuesAndReadKeyThenFindsThemBlank()
        SetKey(ShMedia, "Both")
        Using form As WelmeMex.frmMain = ShowOn("tabVideo")
            form.btnVideoNew.PerformClick()
            ' The values are kept as empty strings, not deleted, so they read back as "" rather
            ' than Nothing.
            Assert.Equal("", Value(""))
            Assert.Equal("", Value("ThreadingModel"))
            Assert.Equal("Configuration Changed!", form.txtVideoLine1.Text)
            Assert.Equal("Configuration Changed!", form.txtVideoLine2.Text)

            form.btnVideoRead.PerformClick()
            Assert.Equal(Blank, form.txtVideoLine1.Text)
            Assert.Equal(Blank, form.txtVideoLine2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EachButtonSaysKeyNotFoundWhereTheKeyIsMissing()
        Registry.LocalMachine.DeleteSubKeyTree(KeyPath, False)
        Using form As WelmeMex.frmMain = ShowOn("tabVideo")
            ' The boxes are cleared before each click so every message checked comes from that
            ' button alone.
            For Each button As Button In {form.btnVideoRead, form.btnVideoNew, form.btnVideoDefault}
                form.txtVideoLine1.Text = ""
                form.txtVideoLine2.Text = ""
                button.PerformClick()
                Assert.Equal("Key not found.", form.txtVideoLine1.Text)
                Assert.Equal("Key not found.", form.txtVideoLine2.Text)
            Next
        End Using
        ' None of the three buttons may create the missing key.
        Assert.Null(Registry.LocalMachine.OpenSubKey(KeyPath))
    End Sub

    <Fact>
    Public Sub SetDefaultWritesTheExpandedPathAndBoth()
        ' Both values start blank, so what is found afterwards comes only from the Default click.
        SetKey("", "")
        Using form As WelmeMex.frmMain = ShowOn("tabVideo")
            form.btnVideoDefault.PerformClick()
            Assert.Equal(ShMedia, Value(""))
            Assert.Equal("Both", Value("ThreadingModel"))
            Assert.Equal(ShMedia, form.txtVideoLine1.Text)
            Assert.Equal("Both", form.txtVideoLine2.Text)
        End Using
    End Sub

End Class
