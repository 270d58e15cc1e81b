''' <summary>
''' Estimates a set of glass properties from the composition in slozeni and writes them into the
''' vlastnosti form. vypoc first copies the udaj1 and udaj2 values of ten named oxides into module
''' fields. It derives two boron split fractions (b1, b2) and three lead split fractions (pb1 to
''' pb3), then runs one accumulation pass per property. Each pass combines coefficients from that
''' property's table (hust, nd, disp, abbe, rozt, cp, tepel, teplot, ye) with special-cased PbO and
''' B2O3 terms weighted by those fractions, and shows the result next to the share of the
''' composition that contributed. A last pass sums the lakat_a, lakat_b and lakat_t coefficients
''' against udaj2 values and fills one grid row; all working values are module-level, so they
''' persist between calls.
''' </summary>
Module vypocty

    'pomocne promenne
    Private dsio2, SiO2_1, ZnO_3, MgO_5, BaO_6, CaO_4, B2O3_9, PbO_2, Na2O_8, K2O_7, Al2O3_10 As Single 'udaje vzorcu
    ''' <summary>
    ''' The m-suffixed fields hold each oxide's udaj2 value, which only the lead split reads, while
    ''' the unsuffixed fields hold udaj1, which the boron balance and ratio read.
    ''' </summary>
    Private SiO2_1m, ZnO_3m, MgO_5m, BaO_6m, CaO_4m, B2O3_9m, PbO_2m, Na2O_8m, K2O_7m, Al2O3_10m As Single 'molarni procenta
    Private i, j As Short 'iterator
    Private hlaska1 As String
    Private hlaska As Single
    ''' <summary>
    ''' b1, b2 and pb1 to pb3 are assigned only inside some branches of vypoc, so when no branch
    ''' fires they keep the values from the previous call, or 0 before the first one.
    ''' </summary>
    Private no, b1, b2, b3, x, y, pb1, pb2, pb3, y1, y2, y3, s As Single

    'vypocty
    Public proc, hus, sum1, sum2, ndi, dispi, abbee, rozta, cpp, tepell, teplott, ee, lak_aa, lak_bb, lak_tt As Single
    ''' <summary>
    ''' pom accumulates the udaj1 share of components whose lakat_a coefficient is nonzero; it is
    ''' shown times 100 in TextBox23.
    ''' </summary>
    Private pom As Single

    Public Sub vypoc()

        ' With kg below 1 the routine returns before any field or control is changed, so the form
        ' keeps whatever values it already showed.
        If kg < 1 Then Exit Sub

        vlastnosti.TextBox1.Text = glass.nazev
        ' Resetting before the scan makes an oxide absent from slozeni count as 0 instead of
        ' keeping its value from the previous composition.
        SiO2_1 = 0 : ZnO_3 = 0 : MgO_5 = 0 : BaO_6 = 0 : CaO_4 = 0 : B2O3_9 = 0 : PbO_2 = 0 : Na2O_8 = 0 : K2O_7 = 0 : Al2O3_10 = 0
        SiO2_1m = 0 : ZnO_3m = 0 : MgO_5m = 0 : BaO_6m = 0 : CaO_4m = 0 : B2O3_9m = 0 : PbO_2m = 0 : Na2O_8m = 0 : K2O_7m = 0 : Al2O3_10m = 0
        ' Each matching row overwrites the field, so if a formula appears more than once in
        ' slozeni the last matching row wins.
        For i = 1 To m
            If slozeni(i).vzorec = "SiO2" Then
                SiO2_1 = slozeni(i).udaj1
                SiO2_1m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "ZnO" Then
                ZnO_3 = slozeni(i).udaj1
                ZnO_3m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "MgO" Then
                MgO_5 = slozeni(i).udaj1
                MgO_5m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "BaO" Then
                BaO_6 = slozeni(i).udaj1
                BaO_6m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "PbO" Then
                PbO_2 = slozeni(i).udaj1
                PbO_2m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "Na2O" Then
                Na2O_8 = slozeni(i).udaj1
                Na2O_8m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "K2O" Then
                K2O_7 = slozeni(i).udaj1
                K2O_7m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "Al2O3" Then
                Al2O3_10 = slozeni(i).udaj1
                Al2O3_10m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "CaO" Then
                CaO_4 = slozeni(i).udaj1
                CaO_4m = slozeni(i).udaj2
            End If
            If slozeni(i).vzorec = "B2O3" Then
                B2O3_9 = slozeni(i).udaj1
                B2O3_9m = slozeni(i).udaj2
            End If
        Next

        '------------------------------------------------------------------------------------
        'Vypocet boru
        dsio2 = SiO2_1 - (0.5 * (ZnO_3 + MgO_5) + BaO_6 + CaO_4 + 2 * (B2O3_9 + PbO_2 + Na2O_8) + 4 * K2O_7)

        ' A negative balance stores the text tx(jaz, 58) and sets hlaska to 1; it also sends a
        ' ratio above 1.2 into the fixed two-thirds/one-third branch below.
        If dsio2 < 0 Then
            hlaska1 = tx(jaz, 58)
            hlaska = 1
        End If

        ' Without B2O3 the ratio would divide by zero, so the split is skipped and b1, b2 keep
        ' their old values; the B2O3 branches in the property passes then never run, because they
        ' need a B2O3 row with nonzero udaj1.
        If B2O3_9 = 0 Then GoTo 300

        ' no is the summed udaj1 of the six listed oxides per unit of B2O3; for example 0.12 of
        ' those oxides against 0.15 of B2O3 gives no = 0.8.
        no = (PbO_2 + BaO_6 + CaO_4 + K2O_7 + Na2O_8 + Al2O3_10) / B2O3_9

        If no > 1.2 And dsio2 >= 0 Then
            b1 = 1
            b2 = 0
        End If

        ' Below 1.2 the split is linear, so no = 0.8 gives b1 = 0.6 and b2 = 0.4. In every branch
        ' b1 + b2 = 1. A ratio of exactly 1.2 matches none of the three tests and leaves b1 and b2
        ' unchanged.
        If no < 1.2 Then
            b1 = no - 0.2
            b2 = 1 - b1
        End If

        If no > 1.2 And dsio2 < 0 Then
            b1 = 0.6666667
            b2 = 0.33333334
        End If

        '-------------------------------------------------------------------------------------
        'Vypocet olova
300:

        ' When PbO's udaj2 is 0 the lead split is skipped and pb1 to pb3 keep their previous
        ' values.
        If PbO_2m = 0 Then GoTo 310

        ' x feeds only y3 in the middle range of y.
        x = 4 * K2O_7m / (SiO2_1m - 2 * PbO_2m)

        ' y is PbO's share of PbO plus SiO2 in udaj2 terms; for y of 0.4 or more neither branch
        ' runs, so pb1 to pb3 keep their earlier values.
        y = PbO_2m / (PbO_2m + SiO2_1m)

        ' Below 0.21 the whole PbO weight goes to the first part.
        If y < 0.21 Then
            pb1 = 1
            pb2 = 0
            pb3 = 0
        End If

        If y >= 0.21 And y < 0.4 Then
            ' For example, y = 0.3 and x = 0.85 give y1 = 0.2525, y3 = 0 and y2 = 0.0475. The
            ' common factor PbO + SiO2 cancels in the normalisation, which leaves pb1 ≈ 0.842, pb2
            ' ≈ 0.158 and pb3 = 0.
            y1 = 0.11 + 0.475 * y
            y3 = 0.0165 * (x - 0.85)
            y2 = y - (y1 + y3)
            pb1 = (PbO_2m + SiO2_1m) * y1
            pb2 = (PbO_2m + SiO2_1m) * y2
            pb3 = (PbO_2m + SiO2_1m) * y3

            ' Dividing by s makes pb1 + pb2 + pb3 = 1, so the three PbO parts in each pass
            ' together carry the full PbO weight.
            s = pb1 + pb2 + pb3
            pb1 = pb1 / s
            pb2 = pb2 / s
            pb3 = pb3 / s
        End If

310:

        '-------------------------------------------------------------------------------------
        'Vypocet hustoty a hmotnosti
        proc = 0
        hus = 0 'hustota
        ' Every property pass computes Σ(w·c/d) / Σ(w/d), where w is a component's udaj1, c is the
        ' table's udaj2 and d is its udaj1. With w = 0.5 for two components and (d, c) = (60, 2.2)
        ' and (100, 2.6), sum1 = 0.031333 and sum2 = 0.013333, giving 2.35.
        sum1 = 0 'vlastnosti upravene podle procent
        sum2 = 0

        For i = 1 To m

            ' Zero-weight rows are skipped entirely, so they neither add to proc nor trigger a
            ' table lookup.
            If slozeni(i).udaj1 = 0 Then Continue For

            ' PbO does not use the hust table. It is split into three terms with fixed coefficient
            ' and divisor pairs weighted by pb1 to pb3, and GoTo 320 jumps to Next i so the table
            ' scan is bypassed.
            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 11.7 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 10.2 / 223 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 10.2 / 223 * pb3

                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 320
            End If

            ' B2O3 is handled the same way, as two terms weighted by b1 and b2, with the jump
            ' again skipping the table scan.
            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 2.95 / 43 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 1.85 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 43 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 320
            End If

            ' The scan does not stop at the first match, so a formula listed twice in hust
            ' contributes twice.
            For j = 1 To pox
                If slozeni(i).vzorec = hust(j).vzorec Then
                    ' Skipping zero table values keeps the divisor nonzero, and skipping formulas
                    ' containing "-" leaves those components out of both the result and proc.
                    If slozeni(i).vzorec.Contains("-") Or hust(j).udaj1 = 0 Or hust(j).udaj2 = 0 Then Continue For

                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * hust(j).udaj2 / hust(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / hust(j).udaj1

                End If
            Next j

320:
        Next i

        ' If nothing contributed, sum1 and sum2 are both 0 and the Single division yields NaN
        ' instead of raising an error.
        hus = sum1 / sum2
        vlastnosti.TextBox2.Text = Format(hus, "##.###")
        ' proc is the summed udaj1 of the components that contributed; shown times 100, a
        ' composition whose udaj1 values sum to 1 and are all covered displays 100.
        vlastnosti.TextBox11.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Vypocet indexu lomu   -   nd
        ndi = 0 'index lomu
        ' The accumulators are shared module fields that still hold the density totals, so each
        ' pass must reset them before reuse.
        proc = 0
        sum1 = 0
        sum2 = 0

        ' This pass repeats the density pattern with the nd table and its own PbO and B2O3
        ' constants.
        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 2.46 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 2.46 / 223 * pb2
                ' The third PbO term has a different coefficient from the second, so the pb2/pb3
                ' split changes this result.
                sum1 = sum1 + slozeni(i).udaj1 * 2.5 / 223 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 321
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 1.61 / 43 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 1.464 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 43 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 321
            End If

            For j = 1 To pox
                If slozeni(i).vzorec = nd(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or nd(j).udaj1 = 0 Or nd(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * nd(j).udaj2 / nd(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / nd(j).udaj1
                End If
            Next j

321:
        Next i

        ndi = sum1 / sum2
        vlastnosti.TextBox3.Text = Format(ndi, "#.####")
        vlastnosti.TextBox12.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Vycet dispersie   -   disp
        dispi = 0
        proc = 0
        sum1 = 0
        sum2 = 0

        ' The dispersion pass has the same structure, driven by the disp table.
        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 0.077 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 0.077 / 223 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 0.116 / 223 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 322
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 0.0075 / 43 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 0.0067 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 43 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 322
            End If

            For j = 1 To pox
                If slozeni(i).vzorec = disp(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or disp(j).udaj1 = 0 Or disp(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * disp(j).udaj2 / disp(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / disp(j).udaj1
                End If
            Next j
322:
        Next i

        dispi = sum1 / sum2
        ' The "0.#####" format keeps a leading zero, because this value is typically well below 1.
        vlastnosti.TextBox4.Text = Format(dispi, "0.#####")
        vlastnosti.TextBox13.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Vypocet Abbeho cisla  -   abbe
        proc = 0
        abbee = 0
        sum1 = 0
        sum2 = 0

        ' The Abbe pass is computed from its own abbe table and constants, not from ndi and dispi.
        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 19 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 19 / 223 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 12.9 / 223 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 323
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 81.3 / 43 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 69.3 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 43 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 323
            End If

            For j = 1 To pox
                If slozeni(i).vzorec = abbe(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or abbe(j).udaj1 = 0 Or abbe(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * abbe(j).udaj2 / abbe(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / abbe(j).udaj1
                End If
            Next j
323:
        Next i

        abbee = sum1 / sum2
        vlastnosti.TextBox5.Text = Format(abbee, "###.##")
        vlastnosti.TextBox14.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Vypocet roztazonsoti  -   roz
        proc = 0
        rozta = 0
        sum1 = 0
        sum2 = 0

        ' The expansion pass has the same structure, driven by the rozt table.
        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 11.72 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 32.24 / 223 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 32.24 / 223 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 223 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 324
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 2.1 / 43 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 2.06 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 43 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 324
            End If

            For j = 1 To pox
                If slozeni(i).vzorec = rozt(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or rozt(j).udaj1 = 0 Or rozt(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * rozt(j).udaj2 / rozt(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / rozt(j).udaj1
                End If
            Next j
324:
        Next i

        rozta = sum1 / sum2
        vlastnosti.TextBox6.Text = Format(rozta, "##.###")
        vlastnosti.TextBox15.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Vypocet Citlivosit na zmenu teploty pri 25 stupnich Celsia - cp
        proc = 0
        cpp = 0
        sum1 = 0
        sum2 = 0

        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            ' All three PbO terms share one coefficient and divisor here, and pb1 + pb2 + pb3 = 1
            ' whenever a lead branch set them, so the lead split does not change this value. The
            ' same holds for the two B2O3 terms, since b1 + b2 = 1.
            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 210 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 210 / 343 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 210 / 343 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 325
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 880 / 70 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 880 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 325
            End If

            ' Table components follow the same weighted rule, using the cp table.
            For j = 1 To pox
                If slozeni(i).vzorec = cp(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or cp(j).udaj1 = 0 Or cp(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * cp(j).udaj2 / cp(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / cp(j).udaj1
                End If
            Next j
325:
        Next i


        cpp = sum1 / sum2
        vlastnosti.TextBox7.Text = Format(cpp, "##.###")
        vlastnosti.TextBox16.Text = Format(proc * 100, "###.##")


        '-------------------------------------------------------------------------------------
        'Vypocet Tepelne kapacity  -  tepel
        proc = 0
        tepell = 0
        sum1 = 0
        sum2 = 0

        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            ' As in the previous pass, identical coefficients and divisors make the PbO and B2O3
            ' splits cancel out of the heat-capacity result.
            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 0.53 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 0.53 / 343 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 0.53 / 343 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 326
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 1.51 / 70 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 1.51 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 326
            End If

            For j = 1 To pox
                If slozeni(i).vzorec = tepel(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or tepel(j).udaj1 = 0 Or tepel(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * tepel(j).udaj2 / tepel(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / tepel(j).udaj1
                End If
            Next j

326:
        Next i


        tepell = sum1 / sum2
        vlastnosti.TextBox8.Text = Format(tepell, "#0.###")
        vlastnosti.TextBox17.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Vypocet teploty sklereni  -  teplot
        proc = 0
        teplott = 0
        sum1 = 0
        sum2 = 0

        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            ' PbO and B2O3 again use one coefficient and divisor per oxide, so only their total
            ' weights matter for this temperature.
            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 28 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 28 / 343 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 28 / 343 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 327
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 75 / 70 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 75 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 327
            End If

            For j = 1 To pox
                If slozeni(i).vzorec = teplot(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or teplot(j).udaj1 = 0 Or teplot(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * teplot(j).udaj2 / teplot(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / teplot(j).udaj1
                End If
            Next j
327:
        Next i

        teplott = sum1 / sum2
        vlastnosti.TextBox9.Text = Format(teplott, "##.###")
        vlastnosti.TextBox18.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Vypocet Modul pruznosti  -  ye
        proc = 0
        ee = 0
        sum1 = 0
        sum2 = 0

        For i = 1 To m
            If slozeni(i).udaj1 = 0 Then Continue For

            ' The PbO split cancels here, but the two B2O3 terms use divisors 43 and 70, so b1 and
            ' b2 do affect this result.
            If slozeni(i).vzorec = "PbO" Then
                sum1 = sum1 + slozeni(i).udaj1 * 3550 / 343 * pb1
                sum1 = sum1 + slozeni(i).udaj1 * 3550 / 343 * pb2
                sum1 = sum1 + slozeni(i).udaj1 * 3550 / 343 * pb3
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb1
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb2
                sum2 = sum2 + slozeni(i).udaj1 / 343 * pb3
                proc = proc + slozeni(i).udaj1
                GoTo 328
            End If

            If slozeni(i).vzorec = "B2O3" Then
                sum1 = sum1 + slozeni(i).udaj1 * 6160 / 43 * b1
                sum1 = sum1 + slozeni(i).udaj1 * 6160 / 70 * b2
                sum2 = sum2 + slozeni(i).udaj1 / 43 * b1
                sum2 = sum2 + slozeni(i).udaj1 / 70 * b2
                proc = proc + slozeni(i).udaj1
                GoTo 328
            End If

            For j = 1 To pox
                If slozeni(i).vzorec = ye(j).vzorec Then
                    If slozeni(i).vzorec.Contains("-") Or ye(j).udaj1 = 0 Or ye(j).udaj2 = 0 Then Continue For
                    proc = proc + slozeni(i).udaj1
                    sum1 = sum1 + slozeni(i).udaj1 * ye(j).udaj2 / ye(j).udaj1
                    sum2 = sum2 + slozeni(i).udaj1 / ye(j).udaj1
                End If
            Next j
328:
        Next i


        ee = sum1 / sum2
        vlastnosti.TextBox10.Text = Format(ee, "##.###")
        vlastnosti.TextBox19.Text = Format(proc * 100, "###.##")

        '-------------------------------------------------------------------------------------
        'Viskozita (Lakatos)  -   lakat_a, lakat_b, lakat_t
        lak_aa = 0
        lak_bb = 0
        lak_tt = 0
        pom = 0

        ' The Lakatos sums use udaj2, not udaj1, and apply no "-" or zero-value filter. The same
        ' index j is used for lakat_a, lakat_b and lakat_t, so those three tables must keep the
        ' same row order as each other.
        For i = 1 To m
            For j = 1 To pox
                If slozeni(i).vzorec = lakat_a(j).vzorec Then
                    lak_aa = lak_aa + lakat_a(j).udaj1 * slozeni(i).udaj2
                    ' pom adds udaj1, not udaj2, and only when the A coefficient is nonzero, so it
                    ' reports the weight share covered by that coefficient.
                    If lakat_a(j).udaj1 <> 0 Then pom = pom + slozeni(i).udaj1
                    lak_bb = lak_bb + lakat_b(j).udaj1 * slozeni(i).udaj2
                    lak_tt = lak_tt + lakat_t(j).udaj1 * slozeni(i).udaj2
                End If
            Next j
        Next i

        vlastnosti.TextBox23.Text = Format(pom * 100, "##0.##")
        vlastnosti.TextBox20.Text = Format(lak_aa, "0.######")
        vlastnosti.TextBox21.Text = Format(lak_bb, "#####0.##")
        vlastnosti.TextBox22.Text = Format(lak_tt, "####0.###")


        ' Each grid column evaluates lak_tt + lak_bb / (lak_aa + k) for k = 2, 3, 4, 5, 7.62 and
        ' 13.1 in turn; lak_tt = 200, lak_bb = 4000 and lak_aa = -1 put 4200 in column 1. The
        ' "####" format rounds to a whole number. Column 1 stores the number returned by Val,
        ' while columns 2 to 6 store the formatted text.
        vlastnosti.DataGridView1.Item(1, 0).Value = Val(Format(lak_tt + (lak_bb / (lak_aa + 2)), "####"))
        vlastnosti.DataGridView1.Item(2, 0).Value = Format(lak_tt + (lak_bb / (lak_aa + 3)), "####")
        vlastnosti.DataGridView1.Item(3, 0).Value = Format(lak_tt + (lak_bb / (lak_aa + 4)), "####")
        vlastnosti.DataGridView1.Item(4, 0).Value = Format(lak_tt + (lak_bb / (lak_aa + 5)), "####")
        vlastnosti.DataGridView1.Item(5, 0).Value = Format(lak_tt + (lak_bb / (lak_aa + 7.62)), "####")
        vlastnosti.DataGridView1.Item(6, 0).Value = Format(lak_tt + (lak_bb / (lak_aa + 13.1)), "####")
    End Sub

End Module
