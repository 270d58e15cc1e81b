Public Class surovina

    ' Fills the window with sur1(i), its empty oxide entries left out; i = 0 empties it for a new
    ' raw material.
    Public Sub nacti(ByVal i As Integer)
        For Each t In {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5}
            t.Text = ""
        Next
        DataGridView1.Rows.Clear()
        If i = 0 Then Exit Sub
        TextBox1.Text = sur1(i).nazev
        TextBox2.Text = sur1(i).cena
        TextBox3.Text = sur1(i).pozn
        TextBox4.Text = sur1(i).vlh
        TextBox5.Text = sur1(i).ztr
        For k = 1 To 100
            If sur1(i).slozeni(k).vzorec <> "" Then DataGridView1.Rows.Add(sur1(i).slozeni(k).vzorec, sur1(i).slozeni(k).obsah)
        Next
    End Sub

    ' Saves under the name in TextBox1: the same name is replaced, a new one added as psu + 1.
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        Dim i As Integer
        For i = 1 To psu
            If sur1(i).nazev = TextBox1.Text Then Exit For
        Next
        If i > psu Then psu = i
        sur1(i).nazev = TextBox1.Text
        sur1(i).cena = Val(dot(TextBox2.Text))
        sur1(i).pozn = TextBox3.Text
        sur1(i).vlh = Val(dot(TextBox4.Text))
        sur1(i).ztr = Val(dot(TextBox5.Text))
        mrizka(DataGridView1, sur1(i).slozeni, 100)
        ulozdata()
        start()
        Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        Close()
    End Sub

End Class
