''' <summary>
''' Drive the main window through its default instance on a fresh data folder made by `pripravit`.
''' Because the forms and module state are shared between tests, each test starts by rebuilding the
''' data and by clearing the batch. Buttons are clicked only on a shown form.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub ComputeGivesOxidePercentKgAndCosts()
        pripravit()
        Dim f = hlavni()
        ' The shared Form1 may still hold rows from an earlier test.
        f.Button3.PerformClick()
        f.DataGridView1.Rows.Add("kremen", "70")
        ' A decimal comma is accepted.
        f.DataGridView1.Rows.Add("soda", "40,0")
        f.DataGridView1.Rows.Add("vapno", "12")
        f.Button1.PerformClick()
        ' soda: 40 kg with 10 % moisture and 0.5 kg Na2O per kg gives 18 kg Na2O; costs
        ' 2 * 70 + 10 * 40 / 0.8 + 5 * 12.
        Assert.Equal(100, cislo(f.TextBox6.Text), 3)
        Assert.Equal(122, cislo(f.TextBox7.Text), 3)
        Assert.Equal(700, cislo(f.TextBox4.Text), 3)
        Assert.Equal(7, cislo(f.TextBox5.Text), 3)
        ' There is one row per oxide, in batch order.
        Assert.Equal(3, f.DataGridView2.Rows.Count)
        Assert.Equal({"SiO2", "Na2O", "CaO"}, Enumerable.Range(0, 3).Select(Function(r) f.DataGridView2.Item(0, r).Value))
        Assert.Equal({70.0, 18.0, 12.0}, Enumerable.Range(0, 3).Select(Function(r) Math.Round(cislo(f.DataGridView2.Item(1, r).Value), 3)))
    End Sub

    <Fact>
    Public Sub GlassIsSavedReplacedLoadedAndDeleted()
        Dim d = pripravit()
        Dim f = hlavni()
        f.Button3.PerformClick()
        f.DataGridView1.Rows.Add("kremen", "60")
        f.DataGridView1.Rows.Add("vapno", "5,5")
        f.TextBox8.Text = "nove"
        f.TextBox9.Text = "pokus"
        f.Button4.PerformClick()
        ' The two glasses from `pripravit` plus the new one make three.
        Assert.Equal(3, psk)
        Assert.Contains("""nove"",""pokus""", File.ReadAllText(Path.Combine(d, "sklo.kme")))
        Assert.Equal({"okenni", "olovnate", "nove"}, f.ListBox3.Items.Cast(Of String)())
        ' Entry 2 is vapno, entered as "5,5".
        Assert.Equal(5.5, skl(3).navazka(2).obsah, 3)

        f.DataGridView1.Item(1, 0).Value = "61"
        ' Saving under the same name replaces the glass, so the count stays at 3.
        f.Button4.PerformClick()
        Assert.Equal(3, psk)
        Assert.Equal(61, skl(3).navazka(1).obsah, 3)

        f.ListBox3.SelectedIndex = 0
        f.Button5.PerformClick()
        Assert.Equal("okenni", f.TextBox8.Text)
        Assert.Equal("float", f.TextBox9.Text)
        Assert.Equal(3, f.DataGridView1.Rows.Count)
        Assert.Equal("soda", f.DataGridView1.Item(0, 1).Value)
        ' Button5 ends by reading the grid back, so `glass` holds the loaded batch.
        Assert.Equal(28, glass.navazka(2).obsah, 3)

        f.ListBox3.SelectedIndex = 2
        ' Index 2 is "nove".
        f.Button6.PerformClick()
        Assert.Equal(2, psk)
        Assert.DoesNotContain("nove", File.ReadAllText(Path.Combine(d, "sklo.kme")))
        Assert.Equal("", vymazsklo)
        f.TextBox8.Text = "nove"
        f.Button4.PerformClick()
        ' The slot freed by the deletion is reused.
        Assert.Equal("nove", skl(3).nazev)

        ' A glass deleted before others: the next moves up whole, note and batch, before start().
        vymazsklo = "okenni"
        ' `ulozdata` rewrites `skl` without `start`, so the arrays are checked directly.
        ulozdata()
        vymazsklo = ""
        Assert.Equal({"olovnate", "kristal", "klejt"}, {skl(1).nazev, skl(1).pozn, skl(1).navazka(2).vzorec})
    End Sub

    <Fact>
    Public Sub SearchFiltersGlassesAndLoadsTheFoundOne()
        pripravit()
        Dim f = hlavni()
        f.TextBox10.Text = "olo"
        f.Button8.PerformClick()
        Assert.Equal({"olovnate"}, f.ListBox3.Items.Cast(Of String)())
        f.ListBox3.SelectedIndex = 0
        f.Button5.PerformClick()
        Assert.Equal("olovnate", f.TextBox8.Text)
        Assert.Equal("klejt", f.DataGridView1.Item(0, 1).Value)
    End Sub

    <Fact>
    Public Sub RawMaterialIsAddedToBatchAndDeleted()
        Dim d = pripravit()
        Dim f = hlavni()
        f.Button3.PerformClick()
        ' Raw materials are listed in table order, so index 2 is vapno.
        f.ListBox1.SelectedIndex = 2
        f.Button7.PerformClick()
        Assert.Equal("vapno", f.DataGridView1.Item(0, 0).Value)

        f.ListBox1.SelectedIndex = 1
        ' Deletes soda, which is `sur1(2)`.
        f.M23ToolStripMenuItem.PerformClick()
        Assert.Equal(7, psu)
        ' TextBox2 shows the raw material count.
        Assert.Equal("7", f.TextBox2.Text)
        Assert.DoesNotContain("soda", File.ReadAllText(Path.Combine(d, "suroviny.kme")))
        Assert.Equal("vapno", sur1(2).nazev)
        Assert.Equal("CaO", sur1(2).slozeni(1).vzorec)
        ' Magnezie moves from index 7 to 6.
        Assert.Equal("magnezie", f.ListBox1.Items(6))

        ' Deleted and saved again before start() reloads: the rest move up and none is lost.
        maz = True
        imaz = 1
        ulozdata()
        ' The second save shows the deletion flag was used up by the first.
        ulozdata()
        Assert.Equal("vapno", sur1(1).nazev)
        Assert.DoesNotContain("kremen", File.ReadAllText(Path.Combine(d, "suroviny.kme")))
        Assert.Contains("magnezie", File.ReadAllText(Path.Combine(d, "suroviny.kme")))
    End Sub

    <Fact>
    Public Sub LanguageSwitchChangesTextsAndKmenIni()
        Dim d = pripravit()
        Dim f = hlavni()
        ' PerformClick checks the button and raises its CheckedChanged event.
        f.RadioButton3.PerformClick()
        Assert.Equal(1, jaz)
        Assert.Equal("Výpočet sklárskeho kmeňa", f.Text)
        ' `texty2` also sets the texts of the raw material window.
        Assert.Equal("Názov", forms.surovina.Label1.Text)
        Assert.Equal("1", File.ReadAllLines(Path.Combine(d, "kmen.ini"))(3).Trim())
        f.RadioButton4.PerformClick()
        Assert.Equal("Compute", f.Button1.Text)
        Assert.Equal("2", File.ReadAllLines(Path.Combine(d, "kmen.ini"))(3).Trim())
    End Sub

    ' Runs dialog while a timer answers each window that it opens as a user would: with Cancel,
    ' or, where soubor is given, with soubor typed as the file name and Open.
    Private Sub odpovedet(ByVal dialog As Action, Optional ByVal soubor As String = Nothing)
        ' The tick runs on the UI thread inside the dialog's modal loop, so it can answer the
        ' window that `dialog()` waits on.
        Dim t As New Timer With {.Interval = 200}
        AddHandler t.Tick, Sub()
                               ' The window opened last is taken as the dialog.
                               Dim okno = Application.OpenForms(Application.OpenForms.Count - 1)
                               If soubor Is Nothing Then
                                   okno.DialogResult = DialogResult.Cancel
                               Else
                                   ' The file name box is found by its preset text.
                                   okno.Controls.OfType(Of ComboBox).First(Function(c) c.Text = "oxidy.kme").Text = soubor
                                   okno.AcceptButton.PerformClick()
                               End If
                           End Sub
        t.Start()
        dialog()
        ' Stopping the timer keeps later tests from being answered.
        t.Stop()
    End Sub

    <Fact>
    Public Sub DataFileTakesTheFolderOfThePickedFileAndStaysWhenCancelled()
        Dim d = pripravit()
        hlavni()
        ' Cancelling leaves `dcesta` as it was.
        odpovedet(AddressOf cesta2)
        Assert.Equal(d, dcesta)
        Dim jinde = slozka()
        File.Copy(Path.Combine(d, "oxidy.kme"), Path.Combine(jinde, "oxidy.kme"))
        odpovedet(AddressOf cesta2, Path.Combine(jinde, "oxidy.kme"))
        Assert.Equal(jinde, dcesta)
        Assert.Equal(jinde, File.ReadAllLines(Path.Combine(d, "kmen.ini"))(2))
    End Sub

    <Fact>
    Public Sub CancelledDataFolderOnTheFirstRunIsTheProgramFolder()
        Dim d = pripravit()
        ' An empty `dcesta` stands for a first run.
        dcesta = ""
        Dim puvodni = Environment.CurrentDirectory
        ' `adresar` falls back to the current directory; `Finally` restores it for other tests.
        Environment.CurrentDirectory = d
        Try
            odpovedet(AddressOf adresar)
        Finally
            Environment.CurrentDirectory = puvodni
        End Try
        Assert.Equal(d, dcesta)
        Assert.Equal(d, File.ReadAllLines(Path.Combine(d, "kmen.ini"))(2))
    End Sub
End Class
