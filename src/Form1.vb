''' <summary>
''' Main window of the batch program, working on shared module state. It reads the batch grid into
''' the shared `glass` record before any computing or saving, keeps stored glasses in `skl` (1 to
''' `psk`) and appends oxides to `ox` (1 to `pox`). After each change to stored data it calls
''' `ulozdata` and then `start`, which write the files and reload the lists. The language buttons
''' set `jaz`, then refresh the texts and kmen.ini.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        prirazeni()
        texty2()
        ' `jaz` comes from kmen.ini and indexes this three-button array, so it must be 0, 1 or 2.
        jazyky()(jaz).Checked = True
        RadioButton1.Checked = True
    End Sub

    ' The language buttons in the order of jaz: 0 čeština, 1 slovenčina, 2 English.
    Private Function jazyky() As RadioButton()
        Return {RadioButton5, RadioButton3, RadioButton4}
    End Function

    Private Sub jazyk_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton5.CheckedChanged, RadioButton3.CheckedChanged, RadioButton4.CheckedChanged
        ' The previously checked button also raises this event when it clears; leaving here means
        ' texts and kmen.ini are written once per switch.
        If Not sender.Checked Then Exit Sub
        ' The position in `jazyky` is the language number: RadioButton3 gives 1 and RadioButton4
        ' gives 2.
        jaz = Array.IndexOf(jazyky(), sender)
        texty2()
        ulozini()
    End Sub

    ' The batch grid into glass: rows 1 to pos, kg typed with a decimal comma or point.
    Private Sub davka()
        glass.nazev = TextBox8.Text
        glass.pozn = TextBox9.Text
        pos = DataGridView1.Rows.Count
        ' Kg written with a decimal comma are read too: "5,5" becomes 5.5.
        mrizka(DataGridView1, glass.navazka, 30)
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button1.Click
        davka()
        ' Example: kremen 70, soda 40 and vapno 12 give 100 kg of oxides, 122 kg of batch and a
        ' cost of 700, which is 7 per kg of oxide.
        vypocet()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button2.Click
        ' The whole compute path runs first, so `vypoc` and `vlastnost` work on the batch as it is
        ' now.
        Button1_Click(sender, e)
        vypoc()
        vlastnost()
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button3.Click
        mazej()
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button4.Click
        davka()
        Dim i As Integer
        ' If no name matches, the loop ends with i = psk + 1, so the glass is appended; a matching
        ' name is overwritten in place.
        For i = 1 To psk
            If skl(i).nazev = glass.nazev Then Exit For
        Next
        If i > psk Then psk = i
        skl(i).nazev = glass.nazev
        skl(i).pozn = glass.pozn
        ' All 30 entries are copied, so the stored glass matches `glass` entry for entry.
        For k = 1 To 30
            skl(i).navazka(k) = glass.navazka(k)
        Next
        ' `start` reloads ListBox3 from the saved file, so the new name appears in it.
        ulozdata()
        start()
    End Sub

    Private Sub Button5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button5.Click
        If ListBox3.SelectedIndex < 0 Then Exit Sub
        ' `sklsez` maps a list position to a name, which is needed because a search can filter
        ' ListBox3.
        Dim nazev = sklsez(ListBox3.SelectedIndex + 1)
        mazej()
        For i = 1 To psk
            If skl(i).nazev <> nazev Then Continue For
            TextBox8.Text = skl(i).nazev
            TextBox9.Text = skl(i).pozn
            For k = 1 To 30
                ' Only entries with a formula become rows.
                If skl(i).navazka(k).vzorec <> "" Then DataGridView1.Rows.Add(skl(i).navazka(k).vzorec, skl(i).navazka(k).obsah)
            Next
            Exit For
        Next
        ' Reading the loaded rows back makes `glass` hold this glass's batch.
        davka()
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button6.Click
        If ListBox3.SelectedIndex < 0 Then Exit Sub
        ' `ulozdata` leaves out the glass named here; it is reset afterwards so that later saves
        ' keep every glass.
        vymazsklo = sklsez(ListBox3.SelectedIndex + 1)
        ulozdata()
        start()
        vymazsklo = ""
    End Sub

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button7.Click
        If ListBox1.SelectedIndex >= 0 Then DataGridView1.Rows.Add(ListBox1.SelectedItem)
    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button8.Click
        hledej = TextBox10.Text
        vyber()
    End Sub

    Private Sub novyoxid_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button9.Click, M24ToolStripMenuItem.Click
        ' An empty answer adds nothing; `pox` grows only after both fields are set.
        Dim vzorec = InputBox(tx(jaz, 9))
        If vzorec = "" Then Exit Sub
        ox(pox + 1).vzorec = vzorec
        ox(pox + 1).obsah = Val(dot(InputBox("g/mol")))
        pox = pox + 1
        ulozdata()
        start()
    End Sub

    Private Sub konec_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Button10.Click, ToolStripMenuItem2.Click
        Close()
    End Sub

    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' The login window is only hidden, so closing this window has to end the application.
        Application.Exit()
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles ListBox1.DoubleClick
        If RadioButton1.Checked Then Button7_Click(sender, e) Else M22ToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub M11ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M11ToolStripMenuItem.Click
        aktual()
    End Sub

    Private Sub M21ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M21ToolStripMenuItem.Click
        surovina.nacti(0)
        surovina.ShowDialog()
    End Sub

    Private Sub M22ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M22ToolStripMenuItem.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' `sur1` starts at 1 while list indexes start at 0.
        surovina.nacti(ListBox1.SelectedIndex + 1)
        surovina.ShowDialog()
    End Sub

    Private Sub M23ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M23ToolStripMenuItem.Click
        If ListBox1.SelectedIndex < 0 Then Exit Sub
        ' `ulozdata` leaves out raw material `imaz` and moves the rest up; a second save does not
        ' delete again.
        maz = True
        imaz = ListBox1.SelectedIndex + 1
        ulozdata()
        start()
    End Sub

    Private Sub M31ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M31ToolStripMenuItem.Click
        adresar()
    End Sub

    Private Sub M32ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M32ToolStripMenuItem.Click
        ' Picking a file makes its folder `dcesta`; cancelling keeps the old one.
        cesta2()
        start()
    End Sub

    Private Sub M33ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles M33ToolStripMenuItem.Click
        zmena()
    End Sub

End Class
