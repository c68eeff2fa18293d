''' <summary>
''' Turns the control's background black when it is right-clicked; loading it does nothing.
''' </summary>
Public Class UserControl1

    Private Sub UserControl1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub UserControl1_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseClick
        ' Clicks with any other mouse button leave the color unchanged.
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Me.BackColor = Color.Black
        End If
    End Sub

End Class
