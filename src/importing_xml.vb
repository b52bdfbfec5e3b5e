' Loads the property file at the given path and copies its contents into controls on the
' xml_importer form. It uses only the first "Properties" element. For each "Property" child, the
' text of every recognised element is appended to a matching list box. A "Units" child instead
' sets the unit label text and, through the liquid density unit, picks the SI or US radio button.
' Runtime errors are suppressed throughout, and the function returns the empty string on every
' path.
Imports System.Xml
Module importing_xml
    Public Function Myxml_import(mypath As String)
        ' With Resume Next, a failed Load does not stop the function: the document stays empty,
        ' the lookup below finds no element, and the invalid-file message is shown instead.
        On Error Resume Next
        ' Nothing later assigns the function result, so callers always receive "" whether the
        ' import worked or not.
        Myxml_import = ""
        Dim xmldoc As New XmlDocument

        Dim nodeValue As XmlNode

        Dim str As String = ""

        ' Clearing the resolver stops Load from fetching external DTDs or entities that the file
        ' refers to.
        xmldoc.XmlResolver = Nothing
        xmldoc.Load(mypath)
        'Evaluating Physical Properties

        nodeValue = xmldoc.GetElementsByTagName("Properties")(0)
        ' Indexing an empty XmlNodeList with (0) yields Nothing rather than throwing, so this test
        ' catches both a missing element and a document that failed to load.
        If Not nodeValue Is Nothing Then
        Else
            ' Exit Function leaves every list box and label untouched.
            MsgBox("Invalid Property File!," + vbCrLf + "Please make sure that you generate this file using GarreTor Physical Properties database", MsgBoxStyle.Critical)
            Exit Function
        End If

        ' Error suppression stays active for the loops, so a statement that fails only skips that
        ' statement and processing goes on with the next one.
        On Error Resume Next

        ' Children named anything other than "Property" or "Units" are ignored; elements are
        ' handled in document order.
        For Each A As XmlNode In nodeValue.ChildNodes
            If A.Name = "Property" Then

                ' Each list box gains one item per matching element, so item i lines up across
                ' lists only when every Property carries every element.
                For Each B As XmlNode In A.ChildNodes

                    If B.Name = "Component" Then
                        str = B.InnerText
                        ' Items are appended without clearing the list first, so importing a
                        ' second file adds to the entries already shown.
                        xml_importer.ComponentListBox.Items.Add(str)
                    End If

                    If B.Name = "Molecular_Weight" Then
                        str = B.InnerText
                        xml_importer.MolWtListBox.Items.Add(str)
                    End If

                    If B.Name = "Liquid_Density" Then
                        str = B.InnerText
                        xml_importer.DenLListBox.Items.Add(str)
                    End If

                    If B.Name = "Heat_Capacity" Then
                        str = B.InnerText
                        xml_importer.CpListBox.Items.Add(str)
                    End If

                    If B.Name = "Liquid_Viscosity" Then
                        str = B.InnerText
                        xml_importer.ViscLListBox.Items.Add(str)
                    End If

                    If B.Name = "Liquid_Thermal_Conductivity" Then
                        str = B.InnerText
                        xml_importer.KListBox.Items.Add(str)
                    End If

                    If B.Name = "Vapour_Viscosity" Then
                        str = B.InnerText
                        xml_importer.ViscVListBox.Items.Add(str)
                    End If

                    If B.Name = "Surface_Tension" Then
                        str = B.InnerText
                        xml_importer.STListBox.Items.Add(str)
                    End If

                    If B.Name = "Ideal_Gas_Heat_Capacity" Then
                        str = B.InnerText
                        xml_importer.GCpListBox.Items.Add(str)
                    End If

                    If B.Name = "Vapour_Thermal_Conductivity" Then
                        str = B.InnerText
                        xml_importer.KvListBox.Items.Add(str)
                    End If

                    If B.Name = "Heat_of_Vaporization" Then
                        str = B.InnerText
                        xml_importer.HvListBox.Items.Add(str)
                    End If

                    If B.Name = "Critical_Pressure" Then
                        str = B.InnerText
                        xml_importer.PcListBox.Items.Add(str)
                    End If

                    If B.Name = "Critical_Temperature" Then
                        str = B.InnerText
                        xml_importer.TcListBox.Items.Add(str)
                    End If

                    If B.Name = "Critical_Volume" Then
                        str = B.InnerText
                        xml_importer.VcListBox.Items.Add(str)
                    End If

                    ' The tag must match this spelling exactly, or the value is skipped.
                    If B.Name = "Compresibility_Factor" Then
                        str = B.InnerText
                        xml_importer.KcListBox.Items.Add(str)
                    End If

                    ' The Units branch sets no label for this element or for
                    ' Compresibility_Factor.
                    If B.Name = "Acentric_Factor" Then
                        str = B.InnerText
                        xml_importer.AcListBox.Items.Add(str)
                    End If

                    If B.Name = "Boiling_Point" Then
                        str = B.InnerText
                        xml_importer.BpListBox.Items.Add(str)
                    End If

                    If B.Name = "Melting_Point" Then
                        str = B.InnerText
                        xml_importer.MpListBox.Items.Add(str)
                    End If

                    If B.Name = "Vapour_Pressure" Then
                        str = B.InnerText
                        xml_importer.VPListBox.Items.Add(str)
                    End If

                Next

            ElseIf A.Name = "Units" Then

                ' Labels are overwritten rather than appended, so if a file holds several Units
                ' elements the last one wins.
                For Each C As XmlNode In A.ChildNodes

                    ' "kg/m3" selects SI and "lb/ft3" selects US. Any other text still appears in
                    ' the label but leaves both radio buttons as they were.
                    If C.Name = "Liquid_Density" Then
                        str = C.InnerText
                        If str = "kg/m3" Then
                            xml_importer.SIRadioButton.Checked = True
                            xml_importer.USRadioButton.Checked = False
                        ElseIf str = "lb/ft3" Then
                            xml_importer.SIRadioButton.Checked = False
                            xml_importer.USRadioButton.Checked = True
                        End If
                        xml_importer.DenLUnitLabel.Text = str
                    End If

                    If C.Name = "Molecular_Weight" Then
                        str = C.InnerText
                        xml_importer.MolWtUnitLabel.Text = str
                    End If

                    If C.Name = "Heat_Capacity" Then
                        str = C.InnerText
                        xml_importer.cpunitLabel.Text = str
                    End If

                    If C.Name = "Liquid_Viscosity" Then
                        str = C.InnerText
                        xml_importer.ViscLUnitLabel.Text = str
                    End If

                    If C.Name = "Liquid_Thermal_Conductivity" Then
                        str = C.InnerText
                        xml_importer.KUnitLabel.Text = str
                    End If

                    If C.Name = "Vapour_Viscosity" Then
                        str = C.InnerText
                        xml_importer.ViscVUnitLabel.Text = str
                    End If

                    If C.Name = "Surface_Tension" Then
                        str = C.InnerText
                        xml_importer.STUnitLabel.Text = str
                    End If

                    If C.Name = "Ideal_Gas_Heat_Capacity" Then
                        str = C.InnerText
                        xml_importer.GCpUnitLabel.Text = str
                    End If

                    If C.Name = "Vapour_Thermal_Conductivity" Then
                        str = C.InnerText
                        xml_importer.KvUnitLabel.Text = str
                    End If

                    If C.Name = "Heat_of_Vaporization" Then
                        str = C.InnerText
                        xml_importer.HvUnitLabel.Text = str
                    End If

                    If C.Name = "Critical_Pressure" Then
                        str = C.InnerText
                        xml_importer.PcUnitLabel.Text = str
                    End If

                    If C.Name = "Critical_Temperature" Then
                        str = C.InnerText
                        xml_importer.TcUnitLabel.Text = str
                    End If

                    If C.Name = "Critical_Volume" Then
                        str = C.InnerText
                        xml_importer.VcUnitLabel.Text = str
                    End If

                    If C.Name = "Boiling_Point" Then
                        str = C.InnerText
                        xml_importer.BpUnitLabel.Text = str
                    End If

                    If C.Name = "Melting_Point" Then
                        str = C.InnerText
                        xml_importer.MpUnitLabel.Text = str
                    End If

                    If C.Name = "Vapour_Pressure" Then
                        str = C.InnerText
                        xml_importer.VPUnitLabel.Text = str
                    End If

                Next

            End If

        Next

    End Function

End Module
