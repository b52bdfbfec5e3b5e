''' <summary>
''' Shows this program's name and version and, on request, compares that version with one fetched
''' over HTTP while listing a fetched change history. On load the form becomes a child window of the
''' main form and clears its message and history boxes. The check button reads two web addresses
''' from a text file in the startup folder and downloads both texts. It then fills the history box
''' and shows a green message for a match or a red one otherwise. Any error during the check is
''' reported in a message box.
''' </summary>
Public Class CheckForUpdateForm

    Private Sub CheckForUpdateForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Errors here, such as a failure to attach to the main form, are swallowed by the
            ' empty catch, so the form still opens.
            Me.MdiParent = My.Forms.SoftwareMainForm
            SoftwareNameLabel.Text = Application.ProductName
            CurrentVersionLabel.Text = Application.ProductVersion
            MessageLabel.Text = ""
            HistoryTextBox.Text = ""
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CloseButton_Click(sender As Object, e As EventArgs) Handles CloseButton.Click
        ' Any error raised while closing is ignored.
        On Error Resume Next
        Me.Close()
    End Sub

    Private Sub CheckButton_Click(sender As Object, e As EventArgs) Handles CheckButton.Click
        Try
            Dim FileVersionLocation As String = ""
            Dim FileHistoryLocation As String = ""
            Dim versionInfo As String = "vhistlocation.txt" 'This file must be in the application's startup folder
            MessageLabel.Text = ""
            HistoryTextBox.Text = ""

            ' A missing file throws here and ends up in the message box.
            Dim readerProperties As System.IO.StreamReader = System.IO.File.OpenText(Application.StartupPath & "\" & versionInfo)
            ' Each pass reads two lines, the version address then the history address, so only the
            ' last pair counts. With an odd line count the second read returns Nothing, and
            ' creating the request from it throws.
            While readerProperties.Peek <> -1
                FileVersionLocation = readerProperties.ReadLine
                FileHistoryLocation = readerProperties.ReadLine
            End While
            readerProperties.Close()

            'First Check version ================================================
            Dim remoteFile As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(FileVersionLocation), System.Net.HttpWebRequest)
            Dim remoteFileHistory As System.Net.HttpWebRequest = DirectCast(System.Net.WebRequest.Create(FileHistoryLocation), System.Net.HttpWebRequest)

            ' Both responses are fetched before anything is shown, so any network error lands in
            ' the catch, which shows it, with the labels left empty.
            Dim FileVersionResponse As System.Net.HttpWebResponse = DirectCast(remoteFile.GetResponse, System.Net.HttpWebResponse)
            Dim FileHistoryResponse As System.Net.HttpWebResponse = DirectCast(remoteFileHistory.GetResponse, System.Net.HttpWebResponse)
            Dim FileVersionReader As System.IO.StreamReader
            FileVersionReader = New System.IO.StreamReader(FileVersionResponse.GetResponseStream)
            Dim FileHistoryReader As System.IO.StreamReader
            FileHistoryReader = New System.IO.StreamReader(FileHistoryResponse.GetResponseStream)
            Dim VersionData As String = FileVersionReader.ReadToEnd

            Dim Versiondatacur As String = Application.ProductVersion

            ' Each history line gets a line break appended. For example, lines "1.0 first" and
            ' "1.1 fix" become both lines, each followed by a line break.
            While FileHistoryReader.Peek <> -1
                HistoryTextBox.Text = HistoryTextBox.Text & FileHistoryReader.ReadLine & vbNewLine
            End While

            ' The raw text is shown, including any trailing line break.
            LatestVersionLabel.Text = VersionData
            ' The served version must match this build's exactly; a line end around it is ignored.
            If Versiondatacur = VersionData.Trim() Then
                MessageLabel.Text = "You have the Latest version!"
                MessageLabel.ForeColor = Color.Green
            Else
                ' Any mismatch takes this branch, even when the served version is older than the
                ' running one.
                MessageLabel.Text = "There is an updated version" & vbCrLf & _
                              "Details are below!"
                MessageLabel.ForeColor = Color.Red
            End If

            ' Closing each reader also closes the response stream under it.
            FileHistoryReader.Close()
            FileVersionReader.Close()

        Catch ex As Exception
            MsgBox("An error has occurred: " & ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub
End Class
