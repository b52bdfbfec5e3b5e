' Stand-in for the outside FSerializor library, which no package registry serves: it keeps the
' two members the program calls. A state file is XML, one element per named control:
' <Control Name="ShellMassFlowTextBox" Property="Text">1200</Control>.
Public Class FormSerialisor

    ''' <summary>
    ''' Writes the text of every named TextBox, ComboBox and ListBox under the control, the date of
    ''' every DateTimePicker, and the checked state of every CheckBox and RadioButton, to fileName.
    ''' Values are written culture-independent, so a file reads back on any machine.
    ''' </summary>
    Public Shared Sub Serialise(control As Control, fileName As String)
        Dim root As New XElement("Form", New XAttribute("Name", control.Name))
        AddValues(control, root)
        root.Save(fileName)
    End Sub

    Private Shared Sub AddValues(parent As Control, root As XElement)
        For Each c As Control In parent.Controls
            Dim prop As String = Nothing
            If TypeOf c Is TextBox OrElse TypeOf c Is ComboBox OrElse TypeOf c Is ListBox Then prop = "Text"
            If TypeOf c Is DateTimePicker Then prop = "Value"
            If TypeOf c Is CheckBox OrElse TypeOf c Is RadioButton Then prop = "Checked"
            If prop IsNot Nothing AndAlso c.Name <> "" Then
                Dim value = c.GetType().GetProperty(prop).GetValue(c, Nothing)
                root.Add(New XElement("Control", New XAttribute("Name", c.Name), New XAttribute("Property", prop),
                                      System.ComponentModel.TypeDescriptor.GetConverter(value).ConvertToInvariantString(value)))
            End If
            AddValues(c, root)
        Next
    End Sub

    ''' <summary>
    ''' Sets each stored property on the control of that name under the given control: check
    ''' states and other properties first, texts last, because some CheckedChanged handlers clear a
    ''' text box. A missing file throws.
    ''' </summary>
    Public Shared Sub Deserialise(control As Control, fileName As String)
        Dim entries = XElement.Load(fileName).Elements("Control").OrderBy(Function(x) x.@Property = "Text").ToList()
        For Each entry In entries
            For Each target As Control In control.Controls.Find(entry.@Name, True)
                Dim prop = target.GetType().GetProperty(entry.@Property)
                Dim converter = System.ComponentModel.TypeDescriptor.GetConverter(prop.PropertyType)
                prop.SetValue(target, converter.ConvertFromInvariantString(entry.Value), Nothing)
            Next
        Next
    End Sub

End Class
