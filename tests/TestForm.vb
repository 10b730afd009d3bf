Module TestForm

    ' A shown main window with the named tab page selected, so that its buttons can be clicked.
    Function ShowOn(ByVal tabName As String) As WelmeMex.frmMain
        Dim form As New WelmeMex.frmMain
        form.Show()
        form.TabControl1.SelectedTab = form.TabControl1.TabPages(tabName)
        Return form
    End Function

End Module
