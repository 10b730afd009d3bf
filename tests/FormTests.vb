<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class FormTests

    <Fact>
    Public Sub StartShowsTheTabsAndTheAboutPage()
        Using form As New WelmeMex.frmMain
            form.Show()
            Dim tabs As New List(Of String)
            For Each page As TabPage In form.TabControl1.TabPages
                tabs.Add(page.Text)
            Next
            ' Pages are compared by their Text in TabPages order, so renaming or reordering any
            ' tab fails this.
            Assert.Equal(New String() {"About", "Video", "Folders", "Browser"}, tabs)
            Assert.StartsWith("This program is provided AS IS.", form.txtAbout.Text)
            Assert.NotNull(form.PictureBox1.Image)
        End Using
    End Sub

    <Fact>
    Public Sub ExitClosesTheWindowAndEndsTheMessageLoop()
        Dim form As New WelmeMex.frmMain
        Dim openAfterExit As Boolean = True
        ' Shown fires once the message loop started by Application.Run is running; the handler
        ' closes the form itself if Exit left it visible, so Run returns instead of the test
        ' hanging.
        AddHandler form.Shown, Sub()
                                   form.btnExit.PerformClick()
                                   openAfterExit = form.Visible
                                   If openAfterExit Then form.Close()
                               End Sub
        Application.Run(form)
        Assert.False(openAfterExit)
    End Sub

    <Fact>
    Public Sub BrowserTabNavigatesToTheSite()
        Using form As WelmeMex.frmMain = ShowOn("tabBrowser")
            form.Panel1.Refresh()
            ' AxWebBrowser.Navigate keeps the address it was given as the control's Text, which is
            ' what is read here.
            Assert.Equal("http://samplestudio.example//programming/vb/welmemex.php?nomenu=1", form.AxWebBrowser1.Text)
        End Using
    End Sub

End Class
