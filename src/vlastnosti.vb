''' <summary>
''' Window for the computed glass properties; its button only closes it.
''' </summary>
Public Class vlastnosti

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Close()
    End Sub

End Class
