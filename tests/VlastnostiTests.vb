Public Class VlastnostiTests
    ' The batch through Form1's compute button (vypocet), then vypoc as the properties button runs it.
    Private Function spocti(ByVal ParamArray davka As String()) As KMEN_4._03.vlastnosti
        Dim f = hlavni()
        f.Button3.PerformClick()
        For k = 0 To davka.Length - 1 Step 2
            f.DataGridView1.Rows.Add(davka(k), davka(k + 1))
        Next
        f.Button1.PerformClick()
        vypoc()
        Return forms.vlastnosti
    End Function

    ' SiO2 80.6, B2O3 13, Na2O 4, Al2O3 2.4 % (soda: 0.5 kg Na2O per kg, 10 % moisture).
    Private ReadOnly borosilikat As String() = {"kremen", "80.6", "boritan", "13", "soda", "8.888889", "korund", "2.4"}
    ' SiO2 72.92, Na2O 9.38, CaO 8.33, MgO 4.17, Al2O3 3.13, K2O 2.08 %.
    Private ReadOnly sest As String() = {"kremen", "70", "soda", "20", "vapno", "8", "magnezie", "4", "korund", "3", "potas", "2"}

    ' SiO2 60, PbO 30, K2O 10 %.
    Private ReadOnly olovnate As String() = {"kremen", "60", "klejt", "30", "potas", "10"}

    <Fact>
    Public Sub BorosilicateAndLeadGlassGiveTheWeightedTableMeans()
        pripravit()
        Dim v = spocti(borosilikat)
        ' B2O3 split by no = (4 + 2.4) / 13: b1 0.2923 over 43, b2 0.7077 over 70.
        Assert.Equal(2.3079, hus, 0.001)
        Assert.Equal(1.4861, ndi, 0.001)
        Assert.Equal(6720.6, ee, 1.0)
        Assert.Equal(2.308, cislo(v.TextBox2.Text), 0.001)
        Assert.Equal(100, cislo(v.TextBox11.Text), 0.01)

        v = spocti(olovnate)
        ' PbO / (PbO + SiO2) in moles below 0.21: all PbO over 343.
        Assert.Equal(3.0188, hus, 0.001)
        Assert.Equal(1.5565, ndi, 0.001)
        Assert.Equal(6140.1, ee, 1.0)
    End Sub

    <Fact>
    Public Sub SameGlassGivesTheSameValuesAfterAnother()
        pripravit()
        spocti(sest)
        spocti(borosilikat)
        Dim prvni = {hus, ndi, ee, abbee}
        spocti(olovnate)
        spocti(borosilikat)
        Assert.Equal(prvni, {hus, ndi, ee, abbee})
    End Sub

    <Fact>
    Public Sub SixComponentGlassCountsEveryComponentWithTableValuesAndGivesTheViscosityGrid()
        pripravit()
        Dim v = spocti(sest)
        Assert.Equal(100, cislo(v.TextBox11.Text), 0.01)
        ' The modulus table has no MgO value: 100 - 4.17 %.
        Assert.Equal(95.83, cislo(v.TextBox19.Text), 0.01)
        Assert.Equal(8763.0, ee, 1.0)
        Assert.Equal(2.01995, cislo(v.TextBox20.Text), 0.0001)
        Assert.Equal(5194.48, cislo(v.TextBox21.Text), 0.01)
        Assert.Equal(228.174, cislo(v.TextBox22.Text), 0.001)
        Assert.Equal(100, cislo(v.TextBox23.Text), 0.01)
        Dim k = {2, 3, 4, 5, 7.62, 13.1}
        For c = 1 To 6
            Assert.Equal(228.174 + 5194.48 / (2.01995 + k(c - 1)), cislo(v.DataGridView1.Item(c, 0).Value), 0.51)
        Next
    End Sub

    <Fact>
    Public Sub BelowOneKgLeavesTheDialogUntouched()
        pripravit()
        Dim v = spocti(borosilikat)
        spocti("kremen", "0,5")
        Assert.Equal(2.308, cislo(v.TextBox2.Text), 0.001)
    End Sub
End Class
