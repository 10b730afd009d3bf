Public Class VideoTests

    Private Const KeyPath As String = "SOFTWARE\Classes\CLSID\{87D62D94-71B3-4b9a-9489-5FE6850DC73E}\InProcServer32"
    Private Const ShMedia As String = "C:\Windows\System32\ShMedia.dll"
    Private Const Blank As String = "Blank value found. Probably already changed."

    Private Shared Function SetKey(ByVal line1 As String, ByVal line2 As String) As RegistryKey
        Dim key As RegistryKey = Registry.LocalMachine.OpenSubKey(KeyPath, True)
        key.SetValue("", line1)
        key.SetValue("ThreadingModel", line2)
        Return key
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
        Dim key As RegistryKey = SetKey(ShMedia, "Both")
        Using form As WelmeMex.frmMain = ShowOn("tabVideo")
            form.btnVideoNew.PerformClick()
            Assert.Equal("", key.GetValue(""))
            Assert.Equal("", key.GetValue("ThreadingModel"))
            Assert.Equal("Configuration Changed!", form.txtVideoLine1.Text)
            Assert.Equal("Configuration Changed!", form.txtVideoLine2.Text)

            form.btnVideoRead.PerformClick()
            Assert.Equal(Blank, form.txtVideoLine1.Text)
            Assert.Equal(Blank, form.txtVideoLine2.Text)
        End Using
    End Sub

    <Fact>
    Public Sub SetDefaultWritesTheExpandedPathAndBoth()
        Dim key As RegistryKey = SetKey("", "")
        Using form As WelmeMex.frmMain = ShowOn("tabVideo")
            form.btnVideoDefault.PerformClick()
            Assert.Equal(ShMedia, key.GetValue(""))
            Assert.Equal("Both", key.GetValue("ThreadingModel"))
            Assert.Equal(ShMedia, form.txtVideoLine1.Text)
            Assert.Equal("Both", form.txtVideoLine2.Text)
        End Using
    End Sub

End Class
