Partial Public Class TrafficLightForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The Handles clause, not the method name, ties this to the form's Load event.
    ''' </summary>
    Private Sub TrafficLightForm_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Handles binds this to the EQ value label's Click event, so ValueLabel1 must stay a
    ''' WithEvents field of this class or the Handles clause no longer compiles.
    ''' </summary>
    Private Sub ValueLabel1_Click(sender As System.Object, e As System.EventArgs) Handles ValueLabel1.Click

    End Sub
End Class
