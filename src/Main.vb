''' <summary>
''' Clicking Button1 shows the Scan form's single shared default instance.
''' </summary>
Public Class Main
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Scan.Show()
    End Sub
End Class
