' Windows Forms window that reads and rewrites registry settings: the default value and
' ThreadingModel of one COM class registration under LocalMachine, and the BagMRU Size value and
' saved view subkeys under the current user's ShellNoRoam key. The three Video buttons share
' OpenVideoKey, which writes any failure into both text boxes and returns Nothing, so each handler
' just exits. The folder buttons share OpenShellNoRoam inside Using blocks, so the key is closed
' even when a write throws. The link, the picture and the panel's paint handler open web pages,
' and their errors are ignored.
Partial Public Class frmMain

    ''' <summary>
    ''' Windows Forms and the ActiveX browser control need a single-threaded apartment, hence
    ''' STAThread on the entry point.
    ''' </summary>
    <STAThread()> Public Shared Sub Main()
        Application.Run(New frmMain)
    End Sub

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub lnkLanreRio_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkLanreRio.LinkClicked
        ' A failure to start the default browser is swallowed, so clicking the link never raises
        ' an error.
        Try
            VisitLinkLanreRio()
        Catch ex As Exception
        End Try
    End Sub

    Public Sub VisitLinkLanreRio()
        Process.Start("http://www.samplestudio.example/")
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnVideoRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideoRead.Click
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = OpenVideoKey(False)
        If regKey Is Nothing Then Exit Sub

        Dim line1, line2 As String
        ' GetValue returns Nothing for a missing value, and in VB Nothing compares equal to "", so
        ' the checks below report both missing and emptied values as blank.
        line1 = regKey.GetValue("")
        line2 = regKey.GetValue("ThreadingModel")
        regKey.Close()

        txtVideoLine1.Text = line1
        txtVideoLine2.Text = line2

        If line1 = "" Then
            txtVideoLine1.Text = "Blank value found. Probably already changed."
        End If

        If line2 = "" Then
            txtVideoLine2.Text = "Blank value found. Probably already changed."
        End If

    End Sub

    Private Sub btnVideoNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideoNew.Click
        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = OpenVideoKey(True)
        If regKey Is Nothing Then Exit Sub

        ' Both values are set to empty strings rather than deleted, so the key itself remains and
        ' Read afterwards shows the blank message.
        regKey.SetValue("", "")
        regKey.SetValue("ThreadingModel", "")
        regKey.Close()

        txtVideoLine1.Text = "Configuration Changed!"
        txtVideoLine2.Text = "Configuration Changed!"
    End Sub

    Private Sub btnVideoDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVideoDefault.Click
        ' %SystemRoot% is expanded here so an absolute path is stored, for example
        ' C:\Windows\System32\ShMedia.dll when SystemRoot is C:\Windows.
        Dim shMediaPath As String = Environment.ExpandEnvironmentVariables("%SystemRoot%\System32\ShMedia.dll")

        Dim regKey As Microsoft.Win32.RegistryKey
        regKey = OpenVideoKey(True)
        If regKey Is Nothing Then Exit Sub

        regKey.SetValue("", shMediaPath)
        regKey.SetValue("ThreadingModel", "Both")

        ' The values are read back before Close, so the boxes show what the key now holds rather
        ' than what was meant to be written.
        txtVideoLine1.Text = regKey.GetValue("")
        txtVideoLine2.Text = regKey.GetValue("ThreadingModel")
        regKey.Close()

    End Sub

    ' Opens the Video key, writable for Set New and Set Default, which under LocalMachine needs
    ' administrator rights. Where the key is absent or that is refused, both boxes say so and
    ' Nothing is returned.
    Private Function OpenVideoKey(ByVal writable As Boolean) As Microsoft.Win32.RegistryKey
        Dim reason As String = "Key not found."
        Try
            Dim regKey As Microsoft.Win32.RegistryKey = Microsoft.Win32.Registry.LocalMachine.OpenSubKey("SOFTWARE\Classes\CLSID\{87D62D94-71B3-4b9a-9489-5FE6850DC73E}\InProcServer32", writable)
            If regKey IsNot Nothing Then Return regKey
        Catch ex As System.Security.SecurityException
            reason = ex.Message
        End Try
        txtVideoLine1.Text = reason
        txtVideoLine2.Text = reason
        Return Nothing
    End Function

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click
        Try
            VisitLinkLanreRio()
        Catch ex As Exception

        End Try

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint
        Dim siteName As String = "samplestudio.example"
        Dim siteFolder As String = "/programming/vb/welmemex.php?nomenu=1"
        Dim site As String = "http://" & siteName & "/" & siteFolder

        ' Errors from Navigate or Focus are ignored. Paint is raised whenever the panel is
        ' redrawn, so this navigation is issued again on each repaint.
        On Error Resume Next
        AxWebBrowser1.Navigate(site)
        AxWebBrowser1.Focus()


    End Sub

    Private Sub lnkFolder_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkFolder.LinkClicked
        Try
            VisitLinkFolder()
        Catch ex As Exception

        End Try
    End Sub

    Public Sub VisitLinkFolder()
        Process.Start("http://support.microsoft.com/default.aspx?scid=813711")
    End Sub

    Private Sub btnFolder_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder_Apply.Click
        ' The list item is converted with CInt before writing, so an item such as "5000" is stored
        ' as the DWORD 5000 rather than as a string.
        Dim views As String = lstFolder_Views.SelectedItem

        Using regKey As Microsoft.Win32.RegistryKey = OpenShellNoRoam()
            regKey.SetValue("BagMRU Size", CInt(views))
        End Using

        txtFolder_Display.Text = views & " Folder Views Applied (Custom)."
    End Sub

    Private Sub btnFolder_Increase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder_Increase.Click
        Using regKey As Microsoft.Win32.RegistryKey = OpenShellNoRoam()
            ' This writes the same DWORD value as the custom button, fixed at 4000; the Default
            ' button writes 400.
            regKey.SetValue("BagMRU Size", 4000)
        End Using
        txtFolder_Display.Text = "Folder Views Applied."
    End Sub

    Private Sub btnFolder_Default_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder_Default.Click
        Using regKey As Microsoft.Win32.RegistryKey = OpenShellNoRoam()
            regKey.SetValue("BagMRU Size", 400)
        End Using
        txtFolder_Display.Text = "Folder Views Applied."
    End Sub

    Private Sub btnFolder_Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFolder_Reset.Click
        ' The saved views go with all they hold; a subkey that is already gone is passed over.
        Using regKey As Microsoft.Win32.RegistryKey = OpenShellNoRoam()
            regKey.DeleteSubKeyTree("BagMRU", False)
            regKey.DeleteSubKeyTree("Bags", False)
        End Using
        txtFolder_Display.Text = "Folder Views Applied."
    End Sub

    ' The folder views are kept under ShellNoRoam. CreateSubKey opens it writable, creating it
    ' where it does not exist yet.
    Private Function OpenShellNoRoam() As Microsoft.Win32.RegistryKey
        Return Microsoft.Win32.Registry.CurrentUser.CreateSubKey("Software\Microsoft\Windows\ShellNoRoam")
    End Function

End Class
