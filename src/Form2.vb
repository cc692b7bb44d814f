Public Class Form2

    ''' <summary>
    ''' Opens the results form through its default instance, which reads this form's default
    ''' instance in turn.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TrafficLightForm.Show()
    End Sub
End Class
