''' <summary>
''' Checks start-up and the main window's buttons. It covers the MDI layout and the version text,
''' the About box, and the update check against a local HttpListener. It also covers buttons that
''' start external files or links. Launches are observed through small shell scripts that create
''' marker files, which Ui.Appears then checks for. Shared files such as settings.dat, the help PDF
''' and the example files are deleted or restored in Finally blocks.
''' </summary>
<Collection("Program")>
Public Class StartTests

    <Fact>
    Public Sub ProgramStartsWithMainInsideTheMainWindow()
        Ui.Run(Sub()
                   Assert.True(Forms.SoftwareMainForm.Visible)
                   Assert.True(Forms.SoftwareMainForm.IsMdiContainer)
                   Assert.True(Forms.Main.Visible)
                   ' Main is an MDI child of SoftwareMainForm.
                   Assert.Same(Forms.SoftwareMainForm, Forms.Main.MdiParent)
                   ' The version is the running exe's, the test runner's here.
                   Dim version = "v" & Reflection.Assembly.GetEntryAssembly().GetName().Version.ToString()
                   Assert.Equal("HCHex - " & version, Forms.Main.VersionLabel.Text)
                   Assert.Equal("Helical Coil Exchanger Design (HCHex - " & version & ") - Demo version", Forms.SoftwareMainForm.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramInformation()
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.AboutButton)
                   Dim entry = Reflection.Assembly.GetEntryAssembly()
                   ' Strips the "Version " prefix, so the rest must equal the entry assembly's
                   ' version exactly.
                   Assert.Equal(entry.GetName().Version.ToString(), Forms.About.VersionLabel.Text.Replace("Version ", ""))
                   Assert.Equal(CType(entry.GetCustomAttributes(GetType(Reflection.AssemblyProductAttribute), False)(0), Reflection.AssemblyProductAttribute).Product, Forms.About.ProductNameLabel.Text)
                   Ui.Click(Forms.About.CloseButton)
                   Assert.False(Forms.SoftwareMainForm.MdiChildren.Any(Function(f) f.Name = "About"))
               End Sub)
    End Sub

    <Fact>
    Public Sub UpdateCheckComparesTheServedVersionWithThisBuild()
        ' The update addresses come from vhistlocation.txt. Only the first one's host is served
        ' here: its own path answers with the served version, and every other path answers with
        ' the history text.
        Dim addresses = File.ReadAllLines(Path.Combine(Application.StartupPath, "vhistlocation.txt")).Select(Function(a) New Uri(a)).ToArray()
        Dim served As String = Nothing
        Using listener As New Net.HttpListener()
            ' GetLeftPart(Authority) keeps the scheme, host and port, so the listener takes every
            ' path on that host.
            listener.Prefixes.Add(addresses(0).GetLeftPart(UriPartial.Authority) & "/")
            listener.Start()
            ' The loop answers requests on a background task and reads served at request time, so
            ' the UI steps can change the answer between checks.
            Threading.Tasks.Task.Run(Sub()
                                         Do
                                             Dim context = listener.GetContext()
                                             Dim body = Text.Encoding.UTF8.GetBytes(If(context.Request.Url.AbsolutePath = addresses(0).AbsolutePath, served, "v1 first release"))
                                             context.Response.OutputStream.Write(body, 0, body.Length)
                                             context.Response.Close()
                                         Loop
                                     End Sub)
            Ui.Run(Sub()
                       Forms.SoftwareMainForm.CheckVersionHistoryToolStripMenuItem.PerformClick()
                       Dim check = Forms.CheckForUpdateForm
                       ' This build's ProductVersion followed by a newline must count as the
                       ' latest version.
                       served = Application.ProductVersion & vbLf
                       Ui.Click(check.CheckButton)
                       Assert.Equal("You have the Latest version!", check.MessageLabel.Text)
                       Assert.Contains("v1 first release", check.HistoryTextBox.Text)
                       ' A higher served version makes the form announce an update and show that
                       ' version.
                       served = "99.0.0.0"
                       Ui.Click(check.CheckButton)
                       Assert.StartsWith("There is an updated version", check.MessageLabel.Text)
                       Assert.Equal("99.0.0.0", check.LatestVersionLabel.Text)
                   End Sub)
        End Using
    End Sub

    <Fact>
    Public Sub PropertiesDatabaseButtonStartsThePathSavedInSettings()
        Dim marker = Path.GetTempFileName()
        File.Delete(marker)
        Dim database = Path.GetTempFileName()
        ' The script creates the marker file, so the marker exists only if the button started this
        ' path.
        File.WriteAllText(database, "#!/bin/sh" & vbLf & "touch '" & marker & "'" & vbLf)
        ' chmod makes the script runnable, which needs a Unix-like host.
        Process.Start("chmod", "+x " & database).WaitForExit()
        Dim settings = Path.Combine(Application.StartupPath, "settings.dat")
        ' The fourth line holds the path that the database button starts; the other lines are
        ' fixed True or False values.
        File.WriteAllLines(settings, {"True", "False", "True", database, "False", "True"})
        Try
            Ui.Run(Sub() Ui.Click(Forms.SoftwareMainForm.PhysDBButton))
            Assert.True(Ui.Appears(marker))
        Finally
            File.Delete(settings)
            File.Delete(database)
            File.Delete(marker)
        End Try
    End Sub

    <Fact>
    Public Sub HelpAndWebLinksOpenTheirTargetsAndFoulingOffersOnlyAVideo()
        Dim help = Path.Combine(Application.StartupPath, "hchexhelp.pdf")
        ' Mono starts an address handed to Process.Start as a path under the current folder, so a
        ' script standing there shows that the link opened exactly its address.
        Dim site = Path.Combine(Environment.CurrentDirectory, "https:", "www.vendor-products.example")
        Directory.CreateDirectory(Path.GetDirectoryName(site))
        File.WriteAllText(site, "#!/bin/sh" & vbLf & "touch ""$0.opened""" & vbLf)
        Process.Start("chmod", "+x " & site).WaitForExit()
        Ui.Run(Sub()
                   Dim link = Forms.Main.LinkLabel3
                   ' Invoking OnLinkClicked by reflection acts as a click on the first link
                   ' without a mouse.
                   link.GetType().GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
                   Ui.Click(Forms.SoftwareMainForm.Help1Button)
                   ' With the help file present, Help opens it and shows no message.
                   Assert.Empty(Messages)
                   File.Move(help, help & ".moved")
                   Try
                       Ui.Click(Forms.SoftwareMainForm.Help1Button)
                   Finally
                       File.Move(help & ".moved", help)
                   End Try
                   Assert.Equal("Failed to open the help file - File doesn't exist!", Messages.Single())

                   ' Queues No as the reply to the question that the Fouling button asks.
                   Replies.Enqueue(DialogResult.No)
                   Ui.Click(Forms.SoftwareMainForm.FoulingButton)
                   Assert.StartsWith("The Fouling factors database isn't incuded with this Demo", Messages.Last())
               End Sub)
        ' Checked after Ui.Run. The folder is removed before the assert, so it is cleaned up even
        ' when the check fails.
        Dim opened = Ui.Appears(site & ".opened")
        Directory.Delete(Path.GetDirectoryName(site), True)
        Assert.True(opened)
    End Sub

End Class
