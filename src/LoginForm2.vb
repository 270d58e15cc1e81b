''' <summary>
''' Program entry: reads kmen.ini from the current directory and loads the data with `start`, or
''' runs `adresar` when the file is missing. OK opens Form1 only when the password checks out.
''' </summary>
Public Class LoginForm2

    Public Shared Sub Main()
        Application.EnableVisualStyles()
        Application.Run(My.Forms.LoginForm2)
    End Sub

    Private Sub LoginForm2_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        cesta = My.Computer.FileSystem.CurrentDirectory
        kmenini = cesta & "\kmen.ini"
        texty()
        If My.Computer.FileSystem.FileExists(kmenini) Then
            FileOpen(4, kmenini, OpenMode.Input)
            heslo = LineInput(4)
            cesta = LineInput(4)
            dcesta = LineInput(4)
            ' The order is password, program folder, data folder, language; `ulozini` writes it
            ' back in the same order.
            jaz = LineInput(4)
            FileClose(4)
            start()
        Else
            adresar()
        End If
    End Sub

    Private Sub OK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OK.Click
        If overit(PasswordTextBox.Text) Then
            ' The password is kept as its `otisk` hash, so saved settings never hold it in plain
            ' text.
            heslo = otisk(PasswordTextBox.Text)
            Form1.Show()
            Hide()
        Else
            MsgBox(tx(jaz, 11))
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Cancel.Click
        Close()
    End Sub

End Class
