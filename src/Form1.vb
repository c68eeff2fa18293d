''' <summary>
''' Makes the RightClickDropDown control visible when the form loads.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RightClickDropDown.Visible = True

    End Sub
End Class
