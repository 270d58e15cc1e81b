Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        prirazeni()
        texty2()
        jazyky()(jaz).Checked = True
        RadioButton1.Checked = True
    End Sub

    ' The language buttons in the order of jaz: 0 čeština, 1 slovenčina, 2 English.
    Private Function jazyky() As RadioButton()
        Return {RadioButton5, RadioButton3, RadioButton4}
    End Function

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

End Class
