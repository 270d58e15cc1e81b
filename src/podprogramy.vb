''' <summary>
''' Loads the oxide, raw material and glass tables from the data folder into shared arrays and
''' lists, computes the oxide make-up and cost of the current batch, and writes the tables and
''' settings back. start reads oxidy.kme, suroviny.kme and sklo.kme into ox, sur1 and skl. It sets
''' the counts pox, psu and psk, which vypocet, ulozdata and vyber later loop over, so it has to run
''' before them. vypocet turns the batch rows in glass.navazka(1 To pos) into the sorted slozeni
''' table and the cost fields of kc. Settings go to kmen.ini under cesta as four lines (heslo,
''' cesta, dcesta, jaz), and the captions come from tx, filled by texty and applied by texty2.
''' </summary>
Module podprogramy
    Public Sub start()
        Dim unik As String
        Dim i, j As Integer
        Dim k As Integer
        unik = "zavada.txt"
        ' Closing 100 and 110 first lets a repeated start, as adresar and zapis call it, reopen
        ' 110 without the number still being in use.
        FileClose(100)
        FileClose(110)

        ' zavada.txt receives an echo of each glass record read below: its index and name, its
        ' note and each of its formulas.
        FileOpen(110, unik, OpenMode.Output)

        ' Calls Saktivuj and Gaktivuj on every element 0 to 1000 of sur1 and skl before they are
        ' refilled.
        For i = 0 To 1000
            sur1(i).Saktivuj()
            skl(i).Gaktivuj()
        Next

        glass.Gaktivuj()
        Form1.ListBox1.Items.Clear()
        Form1.ListBox3.Items.Clear()
        Form1.ListBox2.Items.Clear()
        Dim sestava As String
        Dim existuje As Boolean
        sestava = dcesta & "\oxidy.kme"
        existuje = My.Computer.FileSystem.FileExists(sestava)
        ' A data file missing from dcesta is first copied there from the copy in the current
        ' directory; an existing file is never overwritten.
        If existuje = False Then IO.File.Copy("oxidy.kme", sestava, False)
        FileOpen(1, sestava, OpenMode.Input)
        sestava = dcesta & "\suroviny.kme"
        existuje = My.Computer.FileSystem.FileExists(sestava)
        If existuje = False Then IO.File.Copy("suroviny.kme", sestava, False)
        FileOpen(2, sestava, OpenMode.Input)
        ag = Len(glass) + 30 * ao
        sestava = dcesta & "\sklo.kme"
        existuje = My.Computer.FileSystem.FileExists(sestava)
        If existuje = False Then IO.File.Copy("sklo.kme", sestava, False)
        Dim sila As Integer
        sila = FileLen(sestava)
        FileOpen(3, sestava, OpenMode.Input)
        ' A first count of glass records: the file length divided by the size of one record, ag.
        psk = sila / ag
        Form1.TextBox3.Text = psk

        Dim vyb As String
        i = 1

        ' Each oxide record is a formula and its obsah. Trailing spaces are cut by scanning back
        ' from the end: "SiO2  " stops at j = 4 and keeps "SiO2", while an all-space value ends at
        ' j = 0 and becomes empty. Filling starts at index 1, so pox ends as the record count.
        Do Until EOF(1)
            Input(1, ox(i).vzorec)
            j = Len(ox(i).vzorec)
            Do While j >= 1
                vyb = Mid(ox(i).vzorec, j, 1)
                If vyb <> " " Then Exit Do
                j = j - 1
            Loop
            ox(i).vzorec = Mid(ox(i).vzorec, 1, j)
            Input(1, ox(i).obsah)
            Form1.ListBox2.Items.Add(ox(i).vzorec)
            i = i + 1
        Loop
        pox = i - 1
        Form1.TextBox1.Text = pox
        FileClose(1)
        i = 1

        ' A raw material record is name, cena, pozn, vlh, ztr and then exactly 100 formula/obsah
        ' pairs, the layout ulozdata writes.
        Do Until EOF(2)
            Input(2, sur1(i).nazev)
            j = Len(sur1(i).nazev)
            Do While j >= 1
                vyb = Mid(sur1(i).nazev, j, 1)
                If vyb <> " " Then Exit Do
                j = j - 1
            Loop
            sur1(i).nazev = Mid(sur1(i).nazev, 1, j)
            Input(2, sur1(i).cena)
            Input(2, sur1(i).pozn)
            j = Len(sur1(i).pozn)
            Do While j >= 1
                vyb = Mid(sur1(i).pozn, j, 1)
                If vyb <> " " Then Exit Do
                j = j - 1
            Loop
            sur1(i).pozn = Mid(sur1(i).pozn, 1, j)
            Input(2, sur1(i).vlh)
            Input(2, sur1(i).ztr)
            k = 1
            Do
                Input(2, sur1(i).slozeni(k).vzorec)
                j = Len(sur1(i).slozeni(k).vzorec)
                Do While j >= 1
                    vyb = Mid(sur1(i).slozeni(k).vzorec, j, 1)
                    If vyb <> " " Then Exit Do
                    j = j - 1
                Loop
                sur1(i).slozeni(k).vzorec = Mid(sur1(i).slozeni(k).vzorec, 1, j)
                Input(2, sur1(i).slozeni(k).obsah)

                k = k + 1
            Loop Until k > 100

            Form1.ListBox1.Items.Add(sur1(i).nazev)
            i = i + 1
        Loop
        psu = i - 1
        Form1.TextBox2.Text = psu
        FileClose(2)
        i = 1
        ' A glass record is name, pozn and exactly 30 formula/amount pairs; sklsez mirrors the
        ' names in the same order, as vyber later rebuilds it.
        Do Until EOF(3)

            Input(3, skl(i).nazev)
            PrintLine(110, i, skl(i).nazev)
            j = Len(skl(i).nazev)
            Do While j >= 1
                vyb = Mid(skl(i).nazev, j, 1)
                If vyb <> " " Then Exit Do
                j = j - 1
            Loop
            skl(i).nazev = Mid(skl(i).nazev, 1, j)
            Input(3, skl(i).pozn)
            PrintLine(110, skl(i).pozn)
            j = Len(skl(i).pozn)
            Do While j >= 1
                vyb = Mid(skl(i).pozn, j, 1)
                If vyb <> " " Then Exit Do
                j = j - 1
            Loop
            skl(i).pozn = Mid(skl(i).pozn, 1, j)

            k = 1
            Dim v As String
            Dim x As Single
            Do
                Input(3, v)
                PrintLine(110, v)
                j = Len(v)
                Do While j >= 1
                    vyb = Mid(v, j, 1)
                    If vyb <> " " Then Exit Do
                    j = j - 1
                Loop
                v = Mid(v, 1, j)
                Input(3, x)
                skl(i).navazka(k).vzorec = v
                skl(i).navazka(k).obsah = x
                k = k + 1
            Loop Until k > 30
            Form1.ListBox3.Items.Add(skl(i).nazev)
            sklsez(i) = skl(i).nazev
            i = i + 1
        Loop
        ' The counted psk replaces the file-size estimate shown before reading.
        psk = i - 1
        Form1.TextBox3.Text = psk

        FileClose(3)
    End Sub
    Public Sub adresar()
        cesta = My.Computer.FileSystem.CurrentDirectory
        MessageBox.Show("Vyber cestu k datům programu./Select the FOLDER with your data.", "ADRESÁŘ S DATY/DATA FOLDER.")
        ' Cancelled, the data folder stays; on the first run, with none yet, it is the program folder.
        If LoginForm2.FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            dcesta = LoginForm2.FolderBrowserDialog1.SelectedPath
        ElseIf dcesta = "" Then
            dcesta = cesta
        End If
        ' kmen.ini is written before start, so the chosen dcesta is kept even if loading from it
        ' fails.
        FileOpen(4, cesta & "\kmen.ini", OpenMode.Output)
        PrintLine(4, heslo)
        PrintLine(4, cesta)
        PrintLine(4, dcesta)
        PrintLine(4, jaz)
        FileClose(4)
        start()
    End Sub
    Public Sub aktual()
        Dim a As String
        a = InputBox(tx(jaz, 149))
    End Sub
    ''' <summary>
    ''' Each record of texty.kme is an index n and its three texts, stored as tx(0, n), tx(1, n) and
    ''' tx(2, n), so jaz picks the column wherever tx(jaz, n) is read; a repeated n keeps the last
    ''' record.
    ''' </summary>
    Public Sub texty()
        Dim n As Integer
        FileOpen(5, cesta & "\texty.kme", OpenMode.Input)
        Do Until EOF(5)
            Input(5, n)
            Input(5, tx(0, n))
            Input(5, tx(1, n))
            Input(5, tx(2, n))
        Loop
        FileClose(5)
    End Sub
    ''' <summary>
    ''' Copies the captions for the current jaz onto Form1, surovina and vlastnosti; texty has to
    ''' have filled tx first.
    ''' </summary>
    Public Sub texty2()
        Form1.Text = tx(jaz, 69)
        Form1.Label1.Text = tx(jaz, 90)
        Form1.Label2.Text = tx(jaz, 88)
        Form1.Label3.Text = tx(jaz, 89)
        Form1.Label4.Text = tx(jaz, 87)
        Form1.Label5.Text = tx(jaz, 86)
        Form1.Label6.Text = tx(jaz, 85)
        Form1.Label7.Text = tx(jaz, 84)
        Form1.Label8.Text = tx(jaz, 92)
        Form1.Label9.Text = tx(jaz, 91)
        Form1.Button1.Text = tx(jaz, 64)
        Form1.Button2.Text = tx(jaz, 71)
        Form1.Button3.Text = tx(jaz, 72)
        Form1.Button4.Text = tx(jaz, 73)
        Form1.Button5.Text = tx(jaz, 81)
        Form1.Button6.Text = tx(jaz, 80)
        Form1.Button7.Text = tx(jaz, 79)
        Form1.Button8.Text = tx(jaz, 77)
        Form1.Button10.Text = tx(jaz, 62)
        Form1.Button10.BackColor = Color.Pink
        Form1.RadioButton1.Text = tx(jaz, 82)
        Form1.RadioButton2.Text = tx(jaz, 83)
        Form1.M11ToolStripMenuItem.Text = tx(jaz, 93)
        Form1.M21ToolStripMenuItem.Text = tx(jaz, 119)
        Form1.M22ToolStripMenuItem.Text = tx(jaz, 120)
        Form1.M23ToolStripMenuItem.Text = tx(jaz, 121)
        Form1.M24ToolStripMenuItem.Text = tx(jaz, 122)
        Form1.M31ToolStripMenuItem.Text = tx(jaz, 130)
        Form1.M32ToolStripMenuItem.Text = tx(jaz, 131)
        Form1.M33ToolStripMenuItem.Text = tx(jaz, 70)
        Form1.ToolStripMenuItem2.Text = tx(jaz, 143)
        Form1.RadioButton3.Text = tx(jaz, 75)
        Form1.RadioButton4.Text = tx(jaz, 76)
        Form1.RadioButton5.Text = tx(jaz, 74)
        Form1.Button9.Text = tx(jaz, 136)
        Form1.Label10.Text = tx(jaz, 60)
        Form1.DataGridView1.Columns(0).HeaderCell.Value = tx(jaz, 10)
        Form1.DataGridView1.Columns(1).HeaderCell.Value = "kg"
        Form1.DataGridView2.Columns(0).HeaderCell.Value = tx(jaz, 9)
        Form1.DataGridView2.Columns(1).HeaderCell.Value = "%"

        surovina.Text = tx(jaz, 96)
        surovina.Label1.Text = tx(jaz, 102)
        surovina.Label2.Text = tx(jaz, 101)
        surovina.Label3.Text = tx(jaz, 100)
        surovina.Label4.Text = tx(jaz, 125)
        surovina.Label5.Text = tx(jaz, 126)
        surovina.Label8.Text = tx(jaz, 99)
        surovina.DataGridView1.Columns(0).HeaderText = tx(jaz, 57)
        surovina.DataGridView1.Columns(1).HeaderText = tx(jaz, 56)
        surovina.Button1.Text = tx(jaz, 97)
        surovina.Button2.Text = tx(jaz, 98)

        vlastnosti.Label1.Text = tx(jaz, 109)
        vlastnosti.Label2.Text = tx(jaz, 118)
        vlastnosti.Label3.Text = tx(jaz, 117)
        vlastnosti.Label4.Text = tx(jaz, 116)
        vlastnosti.Label5.Text = tx(jaz, 115)
        vlastnosti.Label6.Text = tx(jaz, 114)
        vlastnosti.Label7.Text = tx(jaz, 113)
        vlastnosti.Label8.Text = tx(jaz, 112)
        vlastnosti.Label9.Text = tx(jaz, 111)
        vlastnosti.Label10.Text = tx(jaz, 110)
        vlastnosti.Label11.Text = tx(jaz, 108)
        vlastnosti.Label12.Text = tx(jaz, 107)
        vlastnosti.Button1.Text = tx(jaz, 68)
        vlastnosti.DataGridView1.Columns(0).HeaderCell.Value = tx(jaz, 106)
        vlastnosti.DataGridView1.Item(0, 0).Value = tx(jaz, 105)
    End Sub
    ''' <summary>
    ''' The current password must pass overit; then the new one is asked twice (idrz is reused for
    ''' the repeat), and only a match is hashed with a fresh salt and saved through zapis, which
    ''' also reloads the data.
    ''' </summary>
    Public Sub zmena()
        Dim idrz, inov
        idrz = InputBox(tx(jaz, 1), tx(jaz, 2))

        If Not overit(idrz) Then
            MsgBox(tx(jaz, 11), MsgBoxStyle.Exclamation, tx(jaz, 12))
        Else
            inov = InputBox(tx(jaz, 13), tx(jaz, 12))
            idrz = InputBox(tx(jaz, 14), tx(jaz, 15))
            If inov = idrz Then
                heslo = otisk(inov)
                zapis()

            Else
                MsgBox(tx(jaz, 16), MsgBoxStyle.Exclamation, tx(jaz, 12))
            End If

        End If

    End Sub
    ''' <summary>
    ''' Same four-line kmen.ini as ulozini, followed by a full reload with start.
    ''' </summary>
    Public Sub zapis()
        FileOpen(4, cesta & "\kmen.ini", OpenMode.Output)
        PrintLine(4, heslo)
        PrintLine(4, cesta)
        PrintLine(4, dcesta)
        PrintLine(4, jaz)
        FileClose(4)
        start()
    End Sub
    ''' <summary>
    ''' Turns every comma into a point, so Val, which reads only a point as the decimal separator,
    ''' gives 2.5 for "2,5" rather than 2. text is ByVal, so the caller's string is untouched; carka
    ''' does the same in place.
    ''' </summary>
    Public Function dot(ByVal text As String) As String
        Dim i As Integer
        For i = 1 To Len(text)
            If Mid(text, i, 1) = "," Then Mid(text, i, 1) = "."
        Next
        dot = text
    End Function
    ' The rows of a two-column grid (formula, number typed with a decimal comma or point) into
    ' pole(1 To pocet); the entries past the last row are emptied.
    Public Sub mrizka(ByVal grid As DataGridView, ByVal pole() As oxid, ByVal pocet As Integer)
        For k = 1 To pocet
            pole(k).vzorec = ""
            pole(k).obsah = 0
            ' Rows past the grid's end, and the empty new-row line at its bottom, leave the entry
            ' cleared; & "" turns an empty cell's Nothing into an empty string.
            If k > grid.Rows.Count OrElse grid.Rows(k - 1).IsNewRow Then Continue For
            pole(k).vzorec = grid.Item(0, k - 1).Value & ""
            ' A cell holding "12,5" gives 12.5.
            pole(k).obsah = Val(dot(grid.Item(1, k - 1).Value & ""))
        Next
    End Sub
    ' The salted PBKDF2 hash of a password, "salt:hash" in Base64, as heslo and kmen.ini keep it;
    ' sul is the salt of a stored hash, or Nothing for a new one.
    Public Function otisk(ByVal text As String, Optional ByVal sul() As Byte = Nothing) As String
        If sul Is Nothing Then
            ' ReDim sul(15) gives 16 random bytes.
            ReDim sul(15)
            Security.Cryptography.RandomNumberGenerator.Create().GetBytes(sul)
        End If
        ' PBKDF2 with 10000 iterations. The 16-byte salt encodes as 24 Base64 characters ending in
        ' "==" and the 20-byte key as 28 ending in "=", which makes 53 characters with the colon;
        ' overit relies on that shape.
        Using k As New Security.Cryptography.Rfc2898DeriveBytes(text & "", sul, 10000)
            Return Convert.ToBase64String(sul) & ":" & Convert.ToBase64String(k.GetBytes(20))
        End Using
    End Function
    ' Whether text is the password that heslo holds as its hash, or as itself in a kmen.ini
    ' written before the hash.
    Public Function overit(ByVal text As String) As Boolean
        ' The pattern and length fit only the 24 + 1 + 28 form of otisk, so the stored salt is
        ' decoded and the entered text is hashed with it. Anything else is compared as plain text,
        ' with & "" making Nothing equal to an empty entry.
        If heslo Like "*==:*=" And Len(heslo) = 53 Then Return otisk(text, Convert.FromBase64String(Split(heslo, ":")(0))) = heslo
        Return heslo & "" = text & ""
    End Function
    ''' <summary>
    ''' Stores the folder of a chosen oxidy.kme as dcesta in kmen.ini. Unlike adresar and zapis, it
    ''' does not call start, so the loaded tables stay as they are until the next reload.
    ''' </summary>
    Public Sub cesta2()
        Dim retez As String
        Form1.OpenFileDialog1.Filter = "data (oxidy.kme)|oxidy.kme|Všechny soubory (*.*)|*.*"

        Form1.OpenFileDialog1.FileName = "oxidy.kme"
        If Form1.OpenFileDialog1.ShowDialog() <> DialogResult.OK Then Exit Sub

        dcesta = Form1.OpenFileDialog1.FileName
        Dim i As Integer
        ' Cuts dcesta back to the part before its last \ or /, e.g. "C:\kme\oxidy.kme" gives
        ' "C:\kme"; a name with no separator is kept whole.
        i = Len(dcesta)
        Do While i >= 1
            retez = Mid(dcesta, i, 1)
            If retez = "\" Or retez = "/" Then
                dcesta = Mid(dcesta, 1, i - 1)
                Exit Do
            End If
            i = i - 1
        Loop
        FileOpen(4, cesta & "\kmen.ini", OpenMode.Output)
        PrintLine(4, heslo)
        PrintLine(4, cesta)
        PrintLine(4, dcesta)
        PrintLine(4, jaz)
        FileClose(4)
    End Sub
    ''' <summary>
    ''' Rewrites kmen.ini in the order heslo, cesta, dcesta, jaz, the same order adresar, zapis and
    ''' cesta2 use.
    ''' </summary>
    Public Sub ulozini()
        FileOpen(4, cesta & "\kmen.ini", OpenMode.Output)
        PrintLine(4, heslo)
        PrintLine(4, cesta)
        PrintLine(4, dcesta)
        PrintLine(4, jaz)
        FileClose(4)
    End Sub
    ''' <summary>
    ''' In-place form of dot for a ByRef string; the Short counter limits it to 32767 characters.
    ''' </summary>
    Public Sub carka(ByRef tex As String)
        Dim i As Short
        For i = 1 To Len(tex)
            If Mid(tex, i, 1) = "," Then Mid(tex, i, 1) = "."
        Next
    End Sub
    ''' <summary>
    ''' pos = 0 empties the batch rows vypocet reads, and all 30 entries of glass.navazka are
    ''' blanked along with the name, note, grids and result boxes.
    ''' </summary>
    Public Sub mazej()
        moly = 0
        Form1.DataGridView1.Rows.Clear()
        Form1.DataGridView2.Rows.Clear()
        Form1.TextBox8.Text = ""
        Form1.TextBox9.Text = ""
        pos = 0
        glass.nazev = ""
        glass.pozn = ""
        Dim i As Short
        For i = 1 To 30
            glass.navazka(i).obsah = Nothing
            glass.navazka(i).vzorec = ""
        Next
    End Sub
    ''' <summary>
    ''' Each batch row glass.navazka(1 To pos) is matched by name to a raw material in sur1, and its
    ''' 100 components are summed into slozeni(1 To m), one entry per distinct formula. The result
    ''' is then sorted, turned into fractions of kg and shown in DataGridView2 with the totals and
    ''' costs.
    ''' </summary>
    Public Sub vypocet()
        Dim a(100) As udaj
        Dim max As Single

        Dim i, j, k, h As Short
        Dim molySiO2 As Single
        For i = 1 To 100
            slozeni(i).udaj1 = Nothing
            slozeni(i).udaj2 = Nothing
            slozeni(i).vzorec = ""
        Next
        Dim zapor As Boolean
        zapor = False
        m = 0
        kg = 0
        navsur = 0
        kc.kmen = 0
        kc.sklo = 0
        ' navsur sums every row, zero and negative ones included, before those rows are skipped.
        For i = 1 To pos
            navsur = navsur + glass.navazka(i).obsah
            If glass.navazka(i).obsah <= 0 Then Continue For
            For j = 1 To psu
                If glass.navazka(i).vzorec <> sur1(j).nazev Then Continue For
                ' The cost counts the amount before loss, dividing it by the share left after ztr
                ' percent: cena 10, amount 50 and ztr 20 give 10 * 50 / 80 * 100 = 625.
                kc.kmen = kc.kmen + sur1(j).cena * glass.navazka(i).obsah / (100 - sur1(j).ztr) * 100
                For k = 1 To 100
                    If sur1(j).slozeni(k).obsah <= 0 Then Continue For
                    ' The For bound is fixed when the loop starts, so when the last index h = m
                    ' has no match, m grows by one, the entry is appended and the loop ends. A
                    ' component adds obsah times amount less vlh percent: 60, 50 and vlh 10 give
                    ' 60 * 50 * 90 / 100 = 2700.
                    For h = 0 To m

                        If sur1(j).slozeni(k).vzorec <> slozeni(h).vzorec Then
                            If h = m Then
                                m = m + 1
                                slozeni(m).udaj1 = sur1(j).slozeni(k).obsah * glass.navazka(i).obsah * (100 - sur1(j).vlh) / 100
                                slozeni(m).vzorec = sur1(j).slozeni(k).vzorec
                            End If
                        Else
                            slozeni(h).udaj1 = slozeni(h).udaj1 + sur1(j).slozeni(k).obsah * glass.navazka(i).obsah * (100 - sur1(j).vlh) / 100
                            Exit For
                        End If
                    Next
                Next


                ' A match jumps past the warning, so tx 137 shows only for a row whose name is not
                ' in sur1(1 To psu).
                GoTo 1
            Next
            MessageBox.Show(tx(jaz, 137), glass.navazka(i).vzorec)
1:
        Next
        ' Warns for each summed formula absent from ox(1 To pox), since such a formula gets no
        ' mole value below.
        For i = 1 To m
            zapor = False
            For j = 1 To pox
                If slozeni(i).vzorec = ox(j).vzorec Then
                    zapor = True
                End If
            Next
            If zapor = False And slozeni(i).vzorec <> "" Then MessageBox.Show(tx(jaz, 140) & slozeni(i).vzorec)
        Next


        Dim lok As Short
        ' kg sums udaj1 over the formulas without a "-"; lok = 0 leaves the others out of the
        ' total.
        For i = 1 To m
            For j = 1 To Len(slozeni(i).vzorec)
                If Mid(slozeni(i).vzorec, j, 1) = "-" Then lok = 0 : Exit For
                lok = 1
            Next
            kg = kg + slozeni(i).udaj1 * lok
        Next

        ' udaj2 is udaj1 divided by the obsah of the oxide with the same formula, and these are
        ' summed into moly.
        For i = 1 To m
            For j = 1 To pox
                If slozeni(i).vzorec = ox(j).vzorec Then
                    slozeni(i).udaj2 = slozeni(i).udaj1 / ox(j).obsah
                    moly = moly + slozeni(i).udaj2
                End If
            Next
        Next
        ' With no SiO2 entry, molySiO2 stays 0 and the Single division below gives infinite or NaN
        ' values.
        For i = 1 To m
            If slozeni(i).vzorec = "SiO2" Then molySiO2 = slozeni(i).udaj2
        Next
        For i = 1 To m
            slozeni(i).udaj2 = slozeni(i).udaj2 / molySiO2     'kvuli kofu 2
        Next
        max = -101
        j = 0

        ' Entries with "-" are lowered by 100 for the sort and raised again after it, so they rank
        ' as if 100 smaller.
        For i = 1 To m
            If slozeni(i).vzorec.Contains("-") = True Then slozeni(i).udaj1 = slozeni(i).udaj1 - 100
        Next
        ' Selection sort, largest udaj1 first: each pass takes the largest value above -101,
        ' copies it to a(k) and marks it with -200 so later passes pass over it. Strict > keeps
        ' the first of equal values.
        For k = 1 To m
            For i = 1 To m
                If slozeni(i).udaj1 > max Then max = slozeni(i).udaj1 : j = i
            Next
            a(k).vzorec = slozeni(j).vzorec
            a(k).udaj1 = slozeni(j).udaj1
            a(k).udaj2 = slozeni(j).udaj2
            slozeni(j).udaj1 = -200
            max = -101
        Next

        For i = 1 To m
            If a(i).vzorec.Contains("-") = True Then a(i).udaj1 = a(i).udaj1 + 100
            slozeni(i).udaj1 = a(i).udaj1
            slozeni(i).udaj2 = a(i).udaj2
            slozeni(i).vzorec = a(i).vzorec
        Next

        ' The cost per kg of glass is kc.kmen divided by kg; an empty batch gives 0 / 0.
        kc.sklo = kc.kmen / kg

        Form1.TextBox6.Text = Format(kg, "# ##0.0")
        Form1.TextBox7.Text = Format(navsur, "# ##0.0")
        Form1.TextBox5.Text = Format(kc.sklo, "# ##0.00")
        Form1.TextBox4.Text = Format(kc.kmen, "# ##0.00")

        Form1.DataGridView2.Rows.Clear()
        For i = 1 To m
            ' For example, 2700 out of kg = 4000 becomes 0.675 and shows as 67.5000.
            slozeni(i).udaj1 = slozeni(i).udaj1 / kg   'kvuli kofu3
            Form1.DataGridView2.Rows.Add()
            Form1.DataGridView2.Item(0, i - 1).Value = slozeni(i).vzorec
            Form1.DataGridView2.Item(1, i - 1).Value = Format((slozeni(i).udaj1 * 100), "0.0000")
        Next
    End Sub
    ''' <summary>
    ''' Each table is copied to a .zal backup before its file is rewritten. Write and WriteLine give
    ''' the comma-separated, quoted fields that start reads back with Input: one line per record
    ''' head and one per formula pair.
    ''' </summary>
    Public Sub ulozdata()
        FileCopy(dcesta & "\suroviny.kme", dcesta & "\suroviny.zal")
        FileOpen(22, dcesta & "\suroviny.kme", OpenMode.Output)
        Dim i, j As Short

        For i = 1 To psu
            ' With maz set, the raw material at imaz is left out of the file.
            If maz And i = imaz Then Continue For
            Write(22, sur1(i).nazev)
            Write(22, sur1(i).cena)
            Write(22, sur1(i).pozn)
            Write(22, sur1(i).vlh)
            WriteLine(22, sur1(i).ztr)

            For j = 1 To 100
                Write(22, sur1(i).slozeni(j).vzorec)
                WriteLine(22, sur1(i).slozeni(j).obsah)
            Next
        Next
        ' The array is then closed up: psu 5 and imaz 2 make psu 4 and copy 4 + 1 - 2 = 3 entries,
        ' 3 to 5, onto 2 to 4.
        If maz = True Then
            psu = psu - 1
            Array.Copy(sur1, imaz + 1, sur1, imaz, psu + 1 - imaz)
        End If
        Form1.TextBox2.Text = psu
        FileClose(22)
        maz = False
        FileCopy(dcesta & "\oxidy.kme", dcesta & "\oxidy.zal")
        FileOpen(22, dcesta & "\oxidy.kme", OpenMode.Output)
        For i = 1 To pox
            Write(22, ox(i).vzorec)
            WriteLine(22, ox(i).obsah)
        Next
        FileClose(22)
        Dim n As Short
        n = 1

        FileCopy(dcesta & "\sklo.kme", dcesta & "\sklo.zal")
        FileOpen(22, dcesta & "\sklo.kme", OpenMode.Output)
        ' Every glass named vymazsklo is dropped. The For bound was fixed at the old psk, so
        ' decrementing psk inside does not cut the loop short, while n trails i and compacts skl
        ' in place.
        For i = 1 To psk
            If skl(i).nazev = vymazsklo Then
                psk = psk - 1
            Else
                Write(22, skl(i).nazev)
                WriteLine(22, skl(i).pozn)
                skl(n) = skl(i)

                For j = 1 To 30
                    Write(22, skl(i).navazka(j).vzorec)
                    WriteLine(22, skl(i).navazka(j).obsah)
                Next
                n = n + 1
            End If
        Next
        FileClose(22)
    End Sub
    Public Sub vlastnost()
        vlastnosti.ShowDialog()
    End Sub
    ''' <summary>
    ''' ListBox3 and sklsez are rebuilt from the glasses whose name contains hledej, in the same
    ''' order, so list item n - 1 matches sklsez(n). The match is case-sensitive, and an empty
    ''' hledej matches every glass.
    ''' </summary>
    Public Sub vyber()
        Dim i, j As Integer
        For i = 1 To 20000
            sklsez(i) = ""
        Next
        Form1.ListBox3.Items.Clear()
        j = 0

        For i = 1 To psk
            If skl(i).nazev.Contains(hledej) Then

                j = j + 1
                sklsez(j) = skl(i).nazev
                Form1.ListBox3.Items.Add(skl(i).nazev)
            End If
        Next

    End Sub
End Module
