''' <summary>
''' Loads Readme.rtf from the InstallPath registry folder, or else from the current directory. The
''' path is joined without a separator, so InstallPath must end in a backslash. If neither file
''' exists, the box stays empty. Clicked links go to Process.Start, which opens them with their
''' default handler.
''' </summary>
Public Class Readme

    Private Sub Readme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Dim REGVRFY_INSTDIR As String = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "InstallPath", Nothing)
        If My.Computer.FileSystem.FileExists(REGVRFY_INSTDIR + "Readme.rtf") Then
            RichTextBox1.LoadFile(REGVRFY_INSTDIR + "Readme.rtf", RichTextBoxStreamType.RichText)
        ElseIf My.Computer.FileSystem.FileExists(Environment.CurrentDirectory + "\Readme.rtf") Then
            RichTextBox1.LoadFile(Environment.CurrentDirectory + "\Readme.rtf", RichTextBoxStreamType.RichText)
        End If
    End Sub

    Private Sub RichTextBox1_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        Process.Start(e.LinkText)
    End Sub
End Class
