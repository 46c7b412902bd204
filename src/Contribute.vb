''' <summary>
''' Shows the contribution document and a donation button.
''' </summary>
Public Class Contribute

    Private Sub Contribute_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Read Registry Key for Install Directory to locate the contribution document and ensure that it exists
        Dim RegistryReadInstallDir As String
        ' The file name is appended directly, so InstallPath must end with a backslash.
        RegistryReadInstallDir = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\Example Software Company\Project Unification", "InstallPath", Nothing)
        'Read the actual contribution document
        If My.Computer.FileSystem.FileExists(RegistryReadInstallDir & "Contribute.rtf") Then
            RichTextBox1.LoadFile(RegistryReadInstallDir & "Contribute.rtf", RichTextBoxStreamType.RichText)
        ElseIf My.Computer.FileSystem.FileExists(Environment.CurrentDirectory & "\Contribute.rtf") Then
            RichTextBox1.LoadFile(Environment.CurrentDirectory & "\Contribute.rtf", RichTextBoxStreamType.RichText)
        End If
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Open donation link
        System.Diagnostics.Process.Start("HTTP://paypal.me/ExampleDonation")
    End Sub

    ''' <summary>
    ''' The shell opens the link text with its default handler.
    ''' </summary>
    Private Sub RichTextBox1_LinkClicked(sender As Object, e As LinkClickedEventArgs) Handles RichTextBox1.LinkClicked
        'Change to the default browser
        Process.Start(e.LinkText)
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'Close the form as the user acknowledges
        Me.Close()
    End Sub
End Class
