''' <summary>
''' Check program start: the login window reading kmen.ini and the data, and `start` filling an
''' empty data folder with the shipped files.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub LoginReadsIniStartsAndOpensMainWindowInItsLanguage()
        Dim d = pripravit()
        Dim p = slozka()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "texty.kme"), Path.Combine(p, "texty.kme"))
        ' Lines: password, program folder, data folder, language 2.
        File.WriteAllText(Path.Combine(p, "kmen.ini"), "tajne" & vbLf & p & vbLf & d & vbLf & "2" & vbLf)
        heslo = "" : dcesta = "" : jaz = 0
        ' Dropping the default instance makes the next Form1 a fresh one.
        forms.Form1 = Nothing
        Dim puvodni = Environment.CurrentDirectory
        Environment.CurrentDirectory = p
        Try
            ' Show raises Load, which reads kmen.ini from the current directory and runs `start`.
            forms.LoginForm2.Show()
        Finally
            Environment.CurrentDirectory = puvodni
        End Try
        Assert.Equal("tajne", heslo)
        Assert.Equal(d, dcesta)
        Assert.Equal(2, jaz)
        ' Ten oxides come from the file written by `pripravit`.
        Assert.Equal(10, forms.Form1.ListBox2.Items.Count)
        Assert.Equal("kremen", forms.Form1.ListBox1.Items(0))
        ' TextBox2 shows eight raw materials.
        Assert.Equal("8", forms.Form1.TextBox2.Text)
        Assert.Equal({"okenni", "olovnate"}, forms.Form1.ListBox3.Items.Cast(Of String)())
        Assert.Equal("2", forms.Form1.TextBox3.Text)

        forms.LoginForm2.PasswordTextBox.Text = "tajne"
        forms.LoginForm2.OK.PerformClick()
        Assert.True(forms.Form1.Visible)
        Assert.False(forms.LoginForm2.Visible)
        Assert.Equal("Glass batch calculation", forms.Form1.Text)
        Assert.True(forms.Form1.RadioButton4.Checked)
        ' Language 2 is English.
        Assert.Equal("Wrong password", tx(jaz, 11))
        ' Saved settings keep the password as its hash, which the password still opens.
        ulozini()
        Assert.DoesNotContain("tajne", File.ReadAllText(Path.Combine(p, "kmen.ini")))
        Assert.True(overit("tajne"))
        Assert.False(overit("tajn"))
        forms.Form1.Hide()
        ' Closing the windows keeps them out of later tests.
        forms.LoginForm2.Close()
    End Sub

    <Fact>
    Public Sub StartCopiesTheShippedDataIntoAnEmptyFolder()
        dcesta = slozka()
        ' `start` copies the shipped data files into the empty folder.
        start()
        Assert.True(File.Exists(Path.Combine(dcesta, "sklo.kme")))
        Assert.Equal(53, pox)
        Assert.Equal("Ta2O5", ox(53).vzorec)
        Assert.Equal("SO4 2-", ox(32).vzorec)
        Assert.Equal(9, psu)
        Assert.Equal(3, psk)
        Assert.Equal("Písek", sur1(1).nazev)
        Assert.Equal(0.998, sur1(1).slozeni(1).obsah, 3)
        Assert.Equal("Kyselina boritá", skl(2).navazka(2).vzorec)
    End Sub
End Class
