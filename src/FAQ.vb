Public Class FAQ
    Private Sub FAQ_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Read Registry Key for Install Directory to locate the FAQ and ensure that it exists
        Dim RegistryReadInstallDir As String
        ' The file name is appended directly, so InstallPath must end with a backslash.
        RegistryReadInstallDir = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "InstallPath", Nothing)
        'Read the actual FAQ
        If My.Computer.FileSystem.FileExists(RegistryReadInstallDir & "FAQ.rtf") Then
            RichTextBox1.LoadFile(RegistryReadInstallDir & "FAQ.rtf", RichTextBoxStreamType.RichText)
        ElseIf My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\FAQ.rtf") Then
            RichTextBox1.LoadFile(Environment.CurrentDirectory & "\FAQ.rtf", RichTextBoxStreamType.RichText)
        End If
    End Sub

    ''' <summary>
    ''' The shell opens the link text with its default handler.
    ''' </summary>
    Private Sub RichTextBox1_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        'Change to the default browser
        Process.Start(e.LinkText)
    End Sub
End Class
