Public Class StartTests

    <Fact>
    Public Sub ProgramStartsWithMainInsideTheMainWindow()
        Ui.Run(Sub()
                   Assert.True(Forms.SoftwareMainForm.Visible)
                   Assert.True(Forms.SoftwareMainForm.IsMdiContainer)
                   Assert.True(Forms.Main.Visible)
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
                   Assert.Equal(entry.GetName().Version.ToString(), Forms.About.VersionLabel.Text.Replace("Version ", ""))
                   Assert.Equal(CType(entry.GetCustomAttributes(GetType(Reflection.AssemblyProductAttribute), False)(0), Reflection.AssemblyProductAttribute).Product, Forms.About.ProductNameLabel.Text)
                   Ui.Click(Forms.About.CloseButton)
                   Assert.False(Forms.SoftwareMainForm.MdiChildren.Any(Function(f) f.Name = "About"))
               End Sub)
    End Sub

End Class
