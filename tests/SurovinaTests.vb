''' <summary>
''' Exercise the raw material window: saving a new raw material adds it to the list and the file,
''' and a batch then computes with it; saving under an existing name replaces that entry.
''' </summary>
Public Class SurovinaTests
    <Fact>
    Public Sub NewRawMaterialIsSavedListedAndComputedInABatch()
        Dim d = pripravit()
        Dim s = forms.surovina
        s.nacti(0)
        s.Show()
        s.TextBox1.Text = "beloba"
        ' A decimal comma is saved with a point: 12.5.
        s.TextBox2.Text = "12,5"
        s.TextBox3.Text = "ZnO"
        s.TextBox4.Text = "0"
        s.TextBox5.Text = "0"
        s.DataGridView1.Rows.Add("ZnO", "0,99")
        s.Button1.PerformClick()
        ' Saving also closes the window.
        Assert.False(s.Visible)
        ' Appended after the eight raw materials.
        Assert.Equal(9, psu)
        Assert.Equal("beloba", forms.Form1.ListBox1.Items(8))
        Assert.Contains("""beloba"",12.5,""ZnO"",0,0", File.ReadAllText(Path.Combine(d, "suroviny.kme")))
        Assert.Equal("ZnO", sur1(9).slozeni(1).vzorec)
        ' Only one composition row was filled.
        Assert.Equal("", sur1(9).slozeni(2).vzorec)

        Dim f = hlavni()
        f.Button3.PerformClick()
        f.DataGridView1.Rows.Add("kremen", "80")
        f.DataGridView1.Rows.Add("beloba", "20")
        f.Button1.PerformClick()
        ' 80 + 20 × 0.99 = 99.8 kg of oxides.
        Assert.Equal(99.8, cislo(f.TextBox6.Text), 3)
        Assert.Equal("ZnO", f.DataGridView2.Item(0, 1).Value)
        ' ZnO is 19.8 kg of the 99.8 kg.
        Assert.Equal(19.8 / 99.8 * 100, cislo(f.DataGridView2.Item(1, 1).Value), 3)
    End Sub

    <Fact>
    Public Sub ChangedRawMaterialKeepsTheCountAndWritesTheNewValues()
        pripravit()
        Dim s = forms.surovina
        s.nacti(2)
        s.Show()
        Assert.Equal("soda", s.TextBox1.Text)
        Assert.Equal(10, cislo(s.TextBox4.Text))
        Assert.Equal(1, s.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
        s.TextBox2.Text = "11"
        s.DataGridView1.Item(1, 0).Value = "0,6"
        s.Button1.PerformClick()
        ' Same name replaces it, so the count stays 8.
        Assert.Equal(8, psu)
        Assert.Equal("soda", sur1(2).nazev)
        Assert.Equal(11, sur1(2).cena, 3)
        Assert.Equal(0.6, sur1(2).slozeni(1).obsah, 3)
        ' The loss that was not edited keeps its value of 20.
        Assert.Equal(20, sur1(2).ztr, 3)
    End Sub
End Class
