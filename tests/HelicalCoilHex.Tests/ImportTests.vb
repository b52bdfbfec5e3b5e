''' <summary>
''' Checks the XML property import. The import button opens xml_importer, and Myxml_import then
''' either reads a temporary file into the importer's lists and unit labels or refuses it with a
''' message. Each file is written to a temp path before Ui.Run and deleted after it.
''' </summary>
<Collection("Program")>
Public Class ImportTests

    <Fact>
    Public Sub ImportFillsTheListsAndUnitLabels()
        Dim xml = Path.GetTempFileName()
        ' Two Property elements and one Units element sit under Properties. Each list gets one
        ' item per Property, in file order, and the unit labels come from Units.
        File.WriteAllText(xml, "<Data><Properties>" &
            "<Property><Component>Water</Component><Liquid_Density>998.2</Liquid_Density><Boiling_Point>100</Boiling_Point></Property>" &
            "<Property><Component>Toluene</Component><Liquid_Density>862.3</Liquid_Density><Boiling_Point>110.6</Boiling_Point></Property>" &
            "<Units><Liquid_Density>lb/ft3</Liquid_Density><Boiling_Point>'F</Boiling_Point></Units>" &
            "</Properties></Data>")
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.xml_importButton)
                   HelicalCoilHex.importing_xml.Myxml_import(xml)
                   Dim importer = Forms.xml_importer
                   Assert.Equal({"Water", "Toluene"}, importer.ComponentListBox.Items.Cast(Of String))
                   Assert.Equal({"998.2", "862.3"}, importer.DenLListBox.Items.Cast(Of String))
                   Assert.Equal("lb/ft3", importer.DenLUnitLabel.Text)
                   Assert.Equal("'F", importer.BpUnitLabel.Text)
                   ' For a file in these US units the US option ends up checked.
                   Assert.True(importer.USRadioButton.Checked)
                   importer.Close()
               End Sub)
        File.Delete(xml)
    End Sub

    <Fact>
    Public Sub ImportRefusesAFileWithoutProperties()
        Dim xml = Path.GetTempFileName()
        ' Property sits directly under Data with no Properties parent; the import refuses this and
        ' leaves the component list empty.
        File.WriteAllText(xml, "<Data><Property><Component>Water</Component></Property></Data>")
        Ui.Run(Sub()
                   Ui.Click(Forms.SoftwareMainForm.xml_importButton)
                   HelicalCoilHex.importing_xml.Myxml_import(xml)
                   Assert.StartsWith("Invalid Property File!", Messages.Single())
                   Assert.Empty(Forms.xml_importer.ComponentListBox.Items)
               End Sub)
        File.Delete(xml)
    End Sub

End Class
