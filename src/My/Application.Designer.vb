Namespace My

    ''' <summary>
    ''' Starts the program with SoftwareMainForm as its main window; its Load shows Main inside it.
    ''' </summary>
    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.HelicalCoilHex.SoftwareMainForm
        End Sub

    End Class

End Namespace
