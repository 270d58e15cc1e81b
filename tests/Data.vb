' Writes small data folders in the program's file formats and reaches the program's forms.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Data
    ' The default instances that the modules use (Form1.ListBox1, surovina.Label1, ...).
    Public ReadOnly Property forms As KMEN_4._03.My.MyProject.MyForms
        Get
            Return KMEN_4._03.My.MyProject.Forms
        End Get
    End Property

    Public Function slozka() As String
        Dim d = Path.Combine(Path.GetTempPath(), "kmen-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(d)
        Return d
    End Function

    ' formula, molar mass: the first ten rows of the coefficient tables.
    Public ReadOnly oxidy As String() = {"SiO2", "60", "PbO", "223", "ZnO", "81", "CaO", "56", "MgO", "40",
                                         "BaO", "153", "K2O", "94", "Na2O", "62", "B2O3", "70", "Al2O3", "102"}

    ' name, price, moisture %, loss %, formula, kg per kg (pure oxides but soda).
    Public ReadOnly suroviny As String(,) = {
        {"kremen", "2", "0", "0", "SiO2", "1"},
        {"soda", "10", "10", "20", "Na2O", "0.5"},
        {"vapno", "5", "0", "0", "CaO", "1"},
        {"boritan", "40", "0", "0", "B2O3", "1"},
        {"korund", "30", "0", "0", "Al2O3", "1"},
        {"klejt", "50", "0", "0", "PbO", "1"},
        {"potas", "20", "0", "0", "K2O", "1"},
        {"magnezie", "8", "0", "0", "MgO", "1"}}

    Public Function radky(ByVal hlava As String, ByVal pocet As Integer, ByVal ParamArray polozky As String()) As String
        Dim s = hlava & vbLf
        For k = 0 To pocet - 1
            If 2 * k < polozky.Length Then s &= """" & polozky(2 * k) & """," & polozky(2 * k + 1) & vbLf Else s &= """"",0" & vbLf
        Next
        Return s
    End Function

    ' A data folder with the texts, the oxides, the raw materials and two glasses; cesta and
    ' dcesta point at it and texty() and start() have read it.
    Public Function pripravit() As String
        Dim d = slozka()
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "texty.kme"), Path.Combine(d, "texty.kme"))
        File.WriteAllText(Path.Combine(d, "oxidy.kme"), radky("", 10, oxidy).Substring(1))
        Dim s = ""
        For i = 0 To suroviny.GetLength(0) - 1
            s &= radky("""" & suroviny(i, 0) & """," & suroviny(i, 1) & ",""pozn""," & suroviny(i, 2) & "," & suroviny(i, 3), 100, suroviny(i, 4), suroviny(i, 5))
        Next
        File.WriteAllText(Path.Combine(d, "suroviny.kme"), s)
        File.WriteAllText(Path.Combine(d, "sklo.kme"),
            radky("""okenni"",""float""", 30, "kremen", "72", "soda", "28", "vapno", "10") &
            radky("""olovnate"",""kristal""", 30, "kremen", "60", "klejt", "30"))
        cesta = d
        dcesta = d
        texty()
        start()
        Return d
    End Function

    ' Form1 shown, as the buttons only click on a visible form.
    Public Function hlavni() As KMEN_4._03.Form1
        forms.Form1.Show()
        Return forms.Form1
    End Function

    Public Function cislo(ByVal text As Object) As Double
        Return Val(dot(text))
    End Function
End Module
