''' <summary>
''' Shows the sample code with entries joined by "~".
''' </summary>
Public Class Example

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        'Close the form as the user acknowledges
        Me.Close()
    End Sub
End Class
