Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tabAbout As System.Windows.Forms.TabPage
    Friend WithEvents tabVideo As System.Windows.Forms.TabPage
    Friend WithEvents tabFolders As System.Windows.Forms.TabPage
    Friend WithEvents txtAbout As System.Windows.Forms.TextBox
    Friend WithEvents txtFolders As System.Windows.Forms.TextBox
    Friend WithEvents txtVideo As System.Windows.Forms.TextBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents btnVideoRead As System.Windows.Forms.Button
    Friend WithEvents txtVideoLine1 As System.Windows.Forms.TextBox
    Friend WithEvents btnVideoNew As System.Windows.Forms.Button
    Friend WithEvents btnVideoDefault As System.Windows.Forms.Button
    Friend WithEvents txtVideoLine2 As System.Windows.Forms.TextBox
    Friend WithEvents lblVideoKey1 As System.Windows.Forms.Label
    Friend WithEvents lblVideoKey2 As System.Windows.Forms.Label
    Friend WithEvents txtVideoDefault As System.Windows.Forms.TextBox
    Friend WithEvents lnkLanreRio As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tabBrowser As System.Windows.Forms.TabPage
    Friend WithEvents AxWebBrowser1 As AxSHDocVw.AxWebBrowser
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lnkFolder As System.Windows.Forms.LinkLabel
    Friend WithEvents btnFolder_Increase As System.Windows.Forms.Button
    Friend WithEvents btnFolder_Default As System.Windows.Forms.Button
    Friend WithEvents btnFolder_Reset As System.Windows.Forms.Button
    Friend WithEvents btnFolder_Apply As System.Windows.Forms.Button
    Friend WithEvents txtFolder_Display As System.Windows.Forms.TextBox
    Friend WithEvents lblFolder_Output As System.Windows.Forms.Label
    Friend WithEvents lstFolder_Views As System.Windows.Forms.ListBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.tabAbout = New System.Windows.Forms.TabPage
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lnkLanreRio = New System.Windows.Forms.LinkLabel
        Me.txtAbout = New System.Windows.Forms.TextBox
        Me.tabVideo = New System.Windows.Forms.TabPage
        Me.txtVideoDefault = New System.Windows.Forms.TextBox
        Me.lblVideoKey2 = New System.Windows.Forms.Label
        Me.lblVideoKey1 = New System.Windows.Forms.Label
        Me.txtVideoLine2 = New System.Windows.Forms.TextBox
        Me.btnVideoDefault = New System.Windows.Forms.Button
        Me.btnVideoNew = New System.Windows.Forms.Button
        Me.txtVideoLine1 = New System.Windows.Forms.TextBox
        Me.btnVideoRead = New System.Windows.Forms.Button
        Me.txtVideo = New System.Windows.Forms.TextBox
        Me.tabFolders = New System.Windows.Forms.TabPage
        Me.lblFolder_Output = New System.Windows.Forms.Label
        Me.txtFolder_Display = New System.Windows.Forms.TextBox
        Me.lstFolder_Views = New System.Windows.Forms.ListBox
        Me.btnFolder_Apply = New System.Windows.Forms.Button
        Me.btnFolder_Reset = New System.Windows.Forms.Button
        Me.btnFolder_Default = New System.Windows.Forms.Button
        Me.btnFolder_Increase = New System.Windows.Forms.Button
        Me.lnkFolder = New System.Windows.Forms.LinkLabel
        Me.txtFolders = New System.Windows.Forms.TextBox
        Me.tabBrowser = New System.Windows.Forms.TabPage
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.AxWebBrowser1 = New AxSHDocVw.AxWebBrowser
        Me.btnExit = New System.Windows.Forms.Button
        Me.lblTitle = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.tabAbout.SuspendLayout()
        Me.tabVideo.SuspendLayout()
        Me.tabFolders.SuspendLayout()
        Me.tabBrowser.SuspendLayout()
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Alignment = System.Windows.Forms.TabAlignment.Bottom
        Me.TabControl1.Controls.Add(Me.tabAbout)
        Me.TabControl1.Controls.Add(Me.tabVideo)
        Me.TabControl1.Controls.Add(Me.tabFolders)
        Me.TabControl1.Controls.Add(Me.tabBrowser)
        Me.TabControl1.Location = New System.Drawing.Point(8, 72)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(368, 384)
        Me.TabControl1.TabIndex = 0
        '
        'tabAbout
        '
        Me.tabAbout.Controls.Add(Me.PictureBox1)
        Me.tabAbout.Controls.Add(Me.lnkLanreRio)
        Me.tabAbout.Controls.Add(Me.txtAbout)
        Me.tabAbout.Location = New System.Drawing.Point(4, 4)
        Me.tabAbout.Name = "tabAbout"
        Me.tabAbout.Size = New System.Drawing.Size(360, 358)
        Me.tabAbout.TabIndex = 0
        Me.tabAbout.Text = "About"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(48, 88)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(266, 200)
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'lnkLanreRio
        '
        Me.lnkLanreRio.Location = New System.Drawing.Point(120, 312)
        Me.lnkLanreRio.Name = "lnkLanreRio"
        Me.lnkLanreRio.Size = New System.Drawing.Size(128, 32)
        Me.lnkLanreRio.TabIndex = 1
        Me.lnkLanreRio.TabStop = True
        Me.lnkLanreRio.Text = "Sample Studio Site"
        Me.lnkLanreRio.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtAbout
        '
        Me.txtAbout.BackColor = System.Drawing.SystemColors.Control
        Me.txtAbout.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtAbout.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtAbout.Location = New System.Drawing.Point(8, 8)
        Me.txtAbout.Multiline = True
        Me.txtAbout.Name = "txtAbout"
        Me.txtAbout.ReadOnly = True
        Me.txtAbout.Size = New System.Drawing.Size(296, 72)
        Me.txtAbout.TabIndex = 0
        Me.txtAbout.Text = "This program is provided AS IS." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "It is currently NOT SUPPORTED in any way." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "You agree to" & _
        " use this program at your OWN RISK." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "If you do not accept this, then DO NOT use this program."
        '
        'tabVideo
        '
        Me.tabVideo.Controls.Add(Me.txtVideoDefault)
        Me.tabVideo.Controls.Add(Me.lblVideoKey2)
        Me.tabVideo.Controls.Add(Me.lblVideoKey1)
        Me.tabVideo.Controls.Add(Me.txtVideoLine2)
        Me.tabVideo.Controls.Add(Me.btnVideoDefault)
        Me.tabVideo.Controls.Add(Me.btnVideoNew)
        Me.tabVideo.Controls.Add(Me.txtVideoLine1)
        Me.tabVideo.Controls.Add(Me.btnVideoRead)
        Me.tabVideo.Controls.Add(Me.txtVideo)
        Me.tabVideo.Location = New System.Drawing.Point(4, 4)
        Me.tabVideo.Name = "tabVideo"
        Me.tabVideo.Size = New System.Drawing.Size(360, 358)
        Me.tabVideo.TabIndex = 1
        Me.tabVideo.Text = "Video"
        '
        'txtVideoDefault
        '
        Me.txtVideoDefault.BackColor = System.Drawing.SystemColors.Control
        Me.txtVideoDefault.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtVideoDefault.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtVideoDefault.Location = New System.Drawing.Point(8, 256)
        Me.txtVideoDefault.Multiline = True
        Me.txtVideoDefault.Name = "txtVideoDefault"
        Me.txtVideoDefault.ReadOnly = True
        Me.txtVideoDefault.Size = New System.Drawing.Size(304, 64)
        Me.txtVideoDefault.TabIndex = 10
        Me.txtVideoDefault.Text = "The default values should look something like this:" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Key 1:  C:\Windows\System32\ShMedia.dll" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Key 2:  Both"
        '
        'lblVideoKey2
        '
        Me.lblVideoKey2.Location = New System.Drawing.Point(16, 192)
        Me.lblVideoKey2.Name = "lblVideoKey2"
        Me.lblVideoKey2.Size = New System.Drawing.Size(56, 16)
        Me.lblVideoKey2.TabIndex = 9
        Me.lblVideoKey2.Text = "Key 2:"
        Me.lblVideoKey2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblVideoKey1
        '
        Me.lblVideoKey1.Location = New System.Drawing.Point(16, 168)
        Me.lblVideoKey1.Name = "lblVideoKey1"
        Me.lblVideoKey1.Size = New System.Drawing.Size(56, 16)
        Me.lblVideoKey1.TabIndex = 8
        Me.lblVideoKey1.Text = "Key 1:"
        Me.lblVideoKey1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtVideoLine2
        '
        Me.txtVideoLine2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVideoLine2.Location = New System.Drawing.Point(80, 192)
        Me.txtVideoLine2.Name = "txtVideoLine2"
        Me.txtVideoLine2.ReadOnly = True
        Me.txtVideoLine2.Size = New System.Drawing.Size(248, 20)
        Me.txtVideoLine2.TabIndex = 7
        Me.txtVideoLine2.Text = ""
        '
        'btnVideoDefault
        '
        Me.btnVideoDefault.Location = New System.Drawing.Point(128, 224)
        Me.btnVideoDefault.Name = "btnVideoDefault"
        Me.btnVideoDefault.Size = New System.Drawing.Size(96, 24)
        Me.btnVideoDefault.TabIndex = 4
        Me.btnVideoDefault.Text = "Set Default"
        '
        'btnVideoNew
        '
        Me.btnVideoNew.Location = New System.Drawing.Point(16, 224)
        Me.btnVideoNew.Name = "btnVideoNew"
        Me.btnVideoNew.Size = New System.Drawing.Size(96, 24)
        Me.btnVideoNew.TabIndex = 3
        Me.btnVideoNew.Text = "Set New (Clear)"
        '
        'txtVideoLine1
        '
        Me.txtVideoLine1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtVideoLine1.Location = New System.Drawing.Point(80, 168)
        Me.txtVideoLine1.Name = "txtVideoLine1"
        Me.txtVideoLine1.ReadOnly = True
        Me.txtVideoLine1.Size = New System.Drawing.Size(248, 20)
        Me.txtVideoLine1.TabIndex = 2
        Me.txtVideoLine1.Text = ""
        '
        'btnVideoRead
        '
        Me.btnVideoRead.Location = New System.Drawing.Point(16, 136)
        Me.btnVideoRead.Name = "btnVideoRead"
        Me.btnVideoRead.Size = New System.Drawing.Size(96, 24)
        Me.btnVideoRead.TabIndex = 1
        Me.btnVideoRead.Text = "Read Key"
        '
        'txtVideo
        '
        Me.txtVideo.BackColor = System.Drawing.SystemColors.Control
        Me.txtVideo.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtVideo.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtVideo.Location = New System.Drawing.Point(8, 8)
        Me.txtVideo.Multiline = True
        Me.txtVideo.Name = "txtVideo"
        Me.txtVideo.ReadOnly = True
        Me.txtVideo.Size = New System.Drawing.Size(328, 128)
        Me.txtVideo.TabIndex = 0
        Me.txtVideo.Text = "This will prevent Windows XP from scanning AVI files. When " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "you have a large AVI file and try to delete it, Windows will" & _
        " " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "sometimes say the file can not be deleted as it is in use by " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "something else. " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Click " & _
        "on a button to either change the setting or restore it." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "HKEY_LOCAL_MACHINE\SOFTWARE\Classes\CLSID" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "\{87D62D94-" & _
        "71B3-4b9a-9489-5FE6850DC73E}\InProcServer32"
        '
        'tabFolders
        '
        Me.tabFolders.Controls.Add(Me.lblFolder_Output)
        Me.tabFolders.Controls.Add(Me.txtFolder_Display)
        Me.tabFolders.Controls.Add(Me.lstFolder_Views)
        Me.tabFolders.Controls.Add(Me.btnFolder_Apply)
        Me.tabFolders.Controls.Add(Me.btnFolder_Reset)
        Me.tabFolders.Controls.Add(Me.btnFolder_Default)
        Me.tabFolders.Controls.Add(Me.btnFolder_Increase)
        Me.tabFolders.Controls.Add(Me.lnkFolder)
        Me.tabFolders.Controls.Add(Me.txtFolders)
        Me.tabFolders.Location = New System.Drawing.Point(4, 4)
        Me.tabFolders.Name = "tabFolders"
        Me.tabFolders.Size = New System.Drawing.Size(360, 358)
        Me.tabFolders.TabIndex = 2
        Me.tabFolders.Text = "Folders"
        '
        'lblFolder_Output
        '
        Me.lblFolder_Output.Location = New System.Drawing.Point(168, 296)
        Me.lblFolder_Output.Name = "lblFolder_Output"
        Me.lblFolder_Output.Size = New System.Drawing.Size(136, 16)
        Me.lblFolder_Output.TabIndex = 8
        Me.lblFolder_Output.Text = "Output Message:"
        '
        'txtFolder_Display
        '
        Me.txtFolder_Display.BackColor = System.Drawing.SystemColors.Control
        Me.txtFolder_Display.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtFolder_Display.Location = New System.Drawing.Point(168, 320)
        Me.txtFolder_Display.Name = "txtFolder_Display"
        Me.txtFolder_Display.ReadOnly = True
        Me.txtFolder_Display.Size = New System.Drawing.Size(176, 20)
        Me.txtFolder_Display.TabIndex = 7
        Me.txtFolder_Display.Text = ""
        Me.txtFolder_Display.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lstFolder_Views
        '
        Me.lstFolder_Views.Items.AddRange(New Object() {"400", "800", "1000", "2000", "4000", "8000"})
        Me.lstFolder_Views.Location = New System.Drawing.Point(248, 192)
        Me.lstFolder_Views.Name = "lstFolder_Views"
        Me.lstFolder_Views.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lstFolder_Views.ScrollAlwaysVisible = True
        Me.lstFolder_Views.Size = New System.Drawing.Size(96, 56)
        Me.lstFolder_Views.TabIndex = 6
        '
        'btnFolder_Apply
        '
        Me.btnFolder_Apply.Location = New System.Drawing.Point(208, 256)
        Me.btnFolder_Apply.Name = "btnFolder_Apply"
        Me.btnFolder_Apply.Size = New System.Drawing.Size(136, 32)
        Me.btnFolder_Apply.TabIndex = 5
        Me.btnFolder_Apply.Text = "Apply Custom Views"
        '
        'btnFolder_Reset
        '
        Me.btnFolder_Reset.Location = New System.Drawing.Point(16, 312)
        Me.btnFolder_Reset.Name = "btnFolder_Reset"
        Me.btnFolder_Reset.Size = New System.Drawing.Size(136, 32)
        Me.btnFolder_Reset.TabIndex = 4
        Me.btnFolder_Reset.Text = "Reset Folder Views"
        '
        'btnFolder_Default
        '
        Me.btnFolder_Default.Location = New System.Drawing.Point(16, 272)
        Me.btnFolder_Default.Name = "btnFolder_Default"
        Me.btnFolder_Default.Size = New System.Drawing.Size(136, 32)
        Me.btnFolder_Default.TabIndex = 3
        Me.btnFolder_Default.Text = "Default Folder Views"
        '
        'btnFolder_Increase
        '
        Me.btnFolder_Increase.Location = New System.Drawing.Point(16, 232)
        Me.btnFolder_Increase.Name = "btnFolder_Increase"
        Me.btnFolder_Increase.Size = New System.Drawing.Size(136, 32)
        Me.btnFolder_Increase.TabIndex = 2
        Me.btnFolder_Increase.Text = "Increase Folder Views"
        '
        'lnkFolder
        '
        Me.lnkFolder.Location = New System.Drawing.Point(24, 200)
        Me.lnkFolder.Name = "lnkFolder"
        Me.lnkFolder.Size = New System.Drawing.Size(152, 16)
        Me.lnkFolder.TabIndex = 1
        Me.lnkFolder.TabStop = True
        Me.lnkFolder.Text = "Click here for more info."
        '
        'txtFolders
        '
        Me.txtFolders.BackColor = System.Drawing.SystemColors.Control
        Me.txtFolders.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.txtFolders.Cursor = System.Windows.Forms.Cursors.Default
        Me.txtFolders.Location = New System.Drawing.Point(8, 8)
        Me.txtFolders.Multiline = True
        Me.txtFolders.Name = "txtFolders"
        Me.txtFolders.ReadOnly = True
        Me.txtFolders.Size = New System.Drawing.Size(344, 192)
        Me.txtFolders.TabIndex = 0
        Me.txtFolders.Text = "By default, Windows XP only remembers so many folder views. " & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Once you have reached this limit, Windows no l" & _
        "onger saves some folder views." & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "HKEY_CURRENT_USER\Software\Microsoft\Windows" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "\Shel" & _
        "lNoRoam\BagMRU" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "HKEY_CURRENT_USER\Software\Microsoft\Windows" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "\ShellNoRo" & _
        "am\Bags" & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & Microsoft.VisualBasic.ChrW(13) & Microsoft.VisualBasic.ChrW(10) & "Windows defaults to 400 views saved (200 local folders, 200 netw" & _
        "ork folders). This can increase that amount to 4000, clear out the current views if W" & _
        "indows won't save any more, or let you select a custom number of views for Windows " & _
        "to save."
        '
        'tabBrowser
        '
        Me.tabBrowser.Controls.Add(Me.Panel1)
        Me.tabBrowser.Controls.Add(Me.AxWebBrowser1)
        Me.tabBrowser.Location = New System.Drawing.Point(4, 4)
        Me.tabBrowser.Name = "tabBrowser"
        Me.tabBrowser.Size = New System.Drawing.Size(360, 358)
        Me.tabBrowser.TabIndex = 4
        Me.tabBrowser.Text = "Browser"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Panel1.Location = New System.Drawing.Point(88, 312)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(176, 24)
        Me.Panel1.TabIndex = 3
        '
        'AxWebBrowser1
        '
        Me.AxWebBrowser1.ContainingControl = Me
        Me.AxWebBrowser1.Enabled = True
        Me.AxWebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.AxWebBrowser1.OcxState = CType(resources.GetObject("AxWebBrowser1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxWebBrowser1.Size = New System.Drawing.Size(360, 296)
        Me.AxWebBrowser1.TabIndex = 2
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(16, 8)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(80, 32)
        Me.btnExit.TabIndex = 1
        Me.btnExit.Text = "Exit"
        '
        'lblTitle
        '
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.Location = New System.Drawing.Point(120, 16)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(248, 40)
        Me.lblTitle.TabIndex = 2
        Me.lblTitle.Text = "LanreRio Tweaker"
        Me.lblTitle.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(386, 462)
        Me.Controls.Add(Me.lblTitle)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "LanreRio Tweaker"
        Me.TabControl1.ResumeLayout(False)
        Me.tabAbout.ResumeLayout(False)
        Me.tabVideo.ResumeLayout(False)
        Me.tabFolders.ResumeLayout(False)
        Me.tabBrowser.ResumeLayout(False)
        CType(Me.AxWebBrowser1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
