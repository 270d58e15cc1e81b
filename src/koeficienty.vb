''' <summary>
''' Fills twelve module-level arrays with fixed per-component data, one row per index, each row
''' holding a formula string in vzorec and two numbers in udaj1 and udaj2. The only routine,
''' prirazeni, writes the tables one after another and reads nothing back, so the values it leaves
''' never depend on earlier state. Code that reads the arrays sees these values only after the
''' routine has run. Nine tables keep their per-component factor in udaj2, while the three lakat
''' tables keep a coefficient in udaj1.
''' </summary>
Module koeficienty
    ''' <summary>
    ''' Every table below lists the same 53 formulas in the same order, so one index names the same
    ''' component in all twelve tables. A new component has to go in at the same index in every
    ''' table. Renumbering a single table breaks that match. Only indices 1 to 53 are written here
    ''' and index 0 is never set, so each array must reach index 53 before this runs. The routine
    ''' only assigns, so calling it again writes the same values back.
    ''' </summary>
    Public Sub prirazeni()
        ' Which components carry values differs per table. Here Rb2O, Cs2O, Ga2O3, HfO2 and Nb2O5
        ' are 0 in both fields, although nd, disp and abbe give them values. SnO at 28 and SnO2 at
        ' 50 carry the same numbers here, 151 and 6.9.
        hust(1).vzorec = "SiO2" : hust(1).udaj1 = 60 : hust(1).udaj2 = 2.27
        ' PbO keeps udaj1 at 343 in every table that fills its row, except the three lakat tables,
        ' where udaj1 holds the coefficient itself. udaj1 is written separately in each table, so
        ' a value that looks shared is shared only because the literals happen to agree. Code that
        ' takes udaj1 from one table and udaj2 from another depends on those two literals matching
        ' for the row.
        hust(2).vzorec = "PbO" : hust(2).udaj1 = 343 : hust(2).udaj2 = 11.7
        ' These numbers are VB literals, and VB source always uses a period as the decimal
        ' separator, whatever the machine's regional settings. So 6.8 is six and eight tenths even
        ' where decimals are shown with a comma. The same holds for every fractional value in all
        ' twelve tables, including the negative ones written with a leading minus.
        hust(3).vzorec = "ZnO" : hust(3).udaj1 = 223 : hust(3).udaj2 = 6.8
        ' CaO carries udaj1 84 in every table that fills it except the lakat ones. Its largest
        ' factor anywhere is 37700 in ye, and its sign flips between lakat_b and lakat_t, −4566.7
        ' against 584.23.
        hust(4).vzorec = "CaO" : hust(4).udaj1 = 84 : hust(4).udaj2 = 3.7
        ' MgO at index 5 has a factor in hust, nd, disp, abbe, rozt, cp, tepel and teplot, and in
        ' all three lakat tables, but is 0 in both fields of ye. A component filled in most tables
        ' therefore says nothing about any single one, and each row has to be checked in the table
        ' that is actually read.
        hust(5).vzorec = "MgO" : hust(5).udaj1 = 140 : hust(5).udaj2 = 2.9
        hust(6).vzorec = "BaO" : hust(6).udaj1 = 213 : hust(6).udaj2 = 8.0
        hust(7).vzorec = "K2O" : hust(7).udaj1 = 94 : hust(7).udaj2 = 2.92
        ' Na2O has more negative entries than any other component: tepel at −1.24 and all three
        ' lakat coefficients. Its factors in hust, nd, disp, abbe, rozt, cp, teplot and ye are all
        ' positive.
        hust(8).vzorec = "Na2O" : hust(8).udaj1 = 62 : hust(8).udaj2 = 3.03
        hust(9).vzorec = "B2O3" : hust(9).udaj1 = 43 : hust(9).udaj2 = 2.95
        ' Al2O3 is one of exactly eight components, with SiO2, PbO, ZnO, CaO, BaO, K2O and Na2O,
        ' that have a non-zero factor in all twelve tables. This counts udaj2 in the nine factor
        ' tables and udaj1 in the lakat tables. Every other component is 0 in at least one table,
        ' so a check that a component has data everywhere holds only for these eight.
        hust(10).vzorec = "Al2O3" : hust(10).udaj1 = 59 : hust(10).udaj2 = 2.5
        hust(11).vzorec = "P2O5" : hust(11).udaj1 = 63 : hust(11).udaj2 = 2.35
        ' Sb2O3 at 12 and As2O3 at 13 carry a non-zero udaj2 in all nine factor tables, hust
        ' through ye, yet both are 0 in all three lakat tables.
        hust(12).vzorec = "Sb2O3" : hust(12).udaj1 = 154 : hust(12).udaj2 = 5.8
        ' As2O3 at 13 ends the block of rows 1 to 13. cp, teplot and ye put all of their non-zero
        ' values inside this block, so for those three tables nothing from index 14 onward
        ' matters.
        hust(13).vzorec = "As2O3" : hust(13).udaj1 = 107 : hust(13).udaj2 = 3.3
        ' Rows 14, 16, 17, 19 to 26 and 29 to 36 are 0 in both fields in every one of the twelve
        ' tables. They hold only a formula and keep the later indices in place. Dropping one would
        ' shift every component after it.
        hust(14).vzorec = "Se" : hust(14).udaj1 = 0 : hust(14).udaj2 = 0
        ' CdO at 15 is filled in hust, nd, disp, abbe and tepel. rozt keeps its udaj1 of 188 with
        ' udaj2 at 0, and cp, teplot, ye and all three lakat tables are 0 in both fields.
        hust(15).vzorec = "CdO" : hust(15).udaj1 = 188 : hust(15).udaj2 = 8.5
        hust(16).vzorec = "Au" : hust(16).udaj1 = 0 : hust(16).udaj2 = 0
        hust(17).vzorec = "Nd2O3" : hust(17).udaj1 = 0 : hust(17).udaj2 = 0
        ' Li2O sits at 18, after the empty rows 14, 16 and 17, so its index depends on those
        ' placeholders staying where they are. Among hust, nd, disp, abbe, rozt and tepel, its
        ' udaj1 of 30 is the smallest udaj1 in each table. cp, teplot and ye leave Li2O at 0 in
        ' both fields.
        hust(18).vzorec = "Li2O" : hust(18).udaj1 = 30 : hust(18).udaj2 = 2.5
        hust(19).vzorec = "CuO" : hust(19).udaj1 = 0 : hust(19).udaj2 = 0
        hust(20).vzorec = "Fe2O3" : hust(20).udaj1 = 0 : hust(20).udaj2 = 0
        hust(21).vzorec = "CoO" : hust(21).udaj1 = 0 : hust(21).udaj2 = 0
        hust(22).vzorec = "Cr2O3" : hust(22).udaj1 = 0 : hust(22).udaj2 = 0
        hust(23).vzorec = "Ag" : hust(23).udaj1 = 0 : hust(23).udaj2 = 0
        hust(24).vzorec = "MnO2" : hust(24).udaj1 = 0 : hust(24).udaj2 = 0
        hust(25).vzorec = "CeO2" : hust(25).udaj1 = 0 : hust(25).udaj2 = 0
        hust(26).vzorec = "NiO" : hust(26).udaj1 = 0 : hust(26).udaj2 = 0
        ' TiO at 27 has factors in hust, nd, disp, abbe and rozt. tepel keeps its udaj1 of 80 with
        ' udaj2 at 0, and cp, teplot, ye and the three lakat tables are 0 in both fields.
        hust(27).vzorec = "TiO" : hust(27).udaj1 = 80 : hust(27).udaj2 = 3.53
        hust(28).vzorec = "SnO" : hust(28).udaj1 = 151 : hust(28).udaj2 = 6.9
        hust(29).vzorec = "UO2" : hust(29).udaj1 = 0 : hust(29).udaj2 = 0
        ' The ion and element entries keep their spelling exactly, including the space in "SO4 2-"
        ' and "S 2-". Any match against vzorec has to use the same text. "S 2-" at 34 and "S" at
        ' 36 are separate rows.
        hust(30).vzorec = "F-" : hust(30).udaj1 = 0 : hust(30).udaj2 = 0
        hust(31).vzorec = "Cl-" : hust(31).udaj1 = 0 : hust(31).udaj2 = 0
        hust(32).vzorec = "SO4 2-" : hust(32).udaj1 = 0 : hust(32).udaj2 = 0
        hust(33).vzorec = "NO3-" : hust(33).udaj1 = 0 : hust(33).udaj2 = 0
        hust(34).vzorec = "S 2-" : hust(34).udaj1 = 0 : hust(34).udaj2 = 0
        hust(35).vzorec = "C" : hust(35).udaj1 = 0 : hust(35).udaj2 = 0
        hust(36).vzorec = "S" : hust(36).udaj1 = 0 : hust(36).udaj2 = 0
        hust(37).vzorec = "Rb2O" : hust(37).udaj1 = 0 : hust(37).udaj2 = 0
        hust(38).vzorec = "Cs2O" : hust(38).udaj1 = 0 : hust(38).udaj2 = 0
        ' Wherever hust and nd both fill a row, their udaj1 values are equal, from SiO2 at 60 down
        ' to BeO at 110 and SrO at 164 here. On those rows the two tables differ only in udaj2.
        ' SnO is the one row where hust has a udaj1, 151, and nd has 0.
        hust(39).vzorec = "BeO" : hust(39).udaj1 = 110 : hust(39).udaj2 = 3.05
        hust(40).vzorec = "SrO" : hust(40).udaj1 = 164 : hust(40).udaj2 = 5.6
        hust(41).vzorec = "Ga2O3" : hust(41).udaj1 = 0 : hust(41).udaj2 = 0
        ' In2O3, Sc2O3, Y2O3, Tl2O and GeO2 are filled only in hust, nd, disp and abbe, as are
        ' SnO2, Bi2O3 and Ta2O5. Every other table leaves these rows at 0 in both fields.
        hust(42).vzorec = "In2O3" : hust(42).udaj1 = 147 : hust(42).udaj2 = 7.1
        ' An integer literal such as 4 for Sc2O3 here, or 10 for Bi2O3 below, stores the same
        ' number that 4.0 or 10.0 would. Entries written without a fractional part are full
        ' values, not truncated ones.
        hust(43).vzorec = "Sc2O3" : hust(43).udaj1 = 77 : hust(43).udaj2 = 4
        hust(44).vzorec = "Y2O3" : hust(44).udaj1 = 121 : hust(44).udaj2 = 5.5
        hust(45).vzorec = "La2O3" : hust(45).udaj1 = 171 : hust(45).udaj2 = 7.2
        hust(46).vzorec = "Tl2O" : hust(46).udaj1 = 236 : hust(46).udaj2 = 8.4
        hust(47).vzorec = "GeO2" : hust(47).udaj1 = 105 : hust(47).udaj2 = 3.64
        hust(48).vzorec = "ZrO2" : hust(48).udaj1 = 123 : hust(48).udaj2 = 5.6
        hust(49).vzorec = "HfO2" : hust(49).udaj1 = 0 : hust(49).udaj2 = 0
        hust(50).vzorec = "SnO2" : hust(50).udaj1 = 151 : hust(50).udaj2 = 6.9
        ' Bi2O3 and PbO hold the two largest factors in hust, 10 and 11.7, and also in nd and
        ' disp, while in abbe only Tl2O at 17.7 lies below them. A high nd paired with a high disp
        ' gives a low abbe value, in line with the ratio set out at the abbe table.
        hust(51).vzorec = "Bi2O3" : hust(51).udaj1 = 241 : hust(51).udaj2 = 10
        hust(52).vzorec = "Nb2O5" : hust(52).udaj1 = 0 : hust(52).udaj2 = 0
        ' The filled hust factors all lie between 2.27 for SiO2 and 11.7 for PbO. An entry outside
        ' that span, or one written with the decimal point in the wrong place, stands out against
        ' its neighbours.
        hust(53).vzorec = "Ta2O5" : hust(53).udaj1 = 213 : hust(53).udaj2 = 8.9


        ' nd has the widest coverage of the tables. Besides the rows that are empty everywhere,
        ' only SnO at 28 is 0 here. Rb2O through Ta2O5 all carry values, including HfO2, Nb2O5 and
        ' Ga2O3, which are 0 in hust.
        nd(1).vzorec = "SiO2" : nd(1).udaj1 = 60 : nd(1).udaj2 = 1.475
        ' Every filled nd factor lies between 1.475 for SiO2 and 2.46 for PbO. Each is above 1, so
        ' the numerator nd − 1 in the abbe relation is positive on every filled row. The rows left
        ' at 0 here have no abbe value either: abbe stores 0 for them, not anything worked out
        ' from nd and disp.
        nd(2).vzorec = "PbO" : nd(2).udaj1 = 343 : nd(2).udaj2 = 2.46
        nd(3).vzorec = "ZnO" : nd(3).udaj1 = 223 : nd(3).udaj2 = 1.96
        nd(4).vzorec = "CaO" : nd(4).udaj1 = 84 : nd(4).udaj2 = 1.83
        nd(5).vzorec = "MgO" : nd(5).udaj1 = 140 : nd(5).udaj2 = 1.63
        nd(6).vzorec = "BaO" : nd(6).udaj1 = 213 : nd(6).udaj2 = 2.025
        nd(7).vzorec = "K2O" : nd(7).udaj1 = 94 : nd(7).udaj2 = 1.58
        nd(8).vzorec = "Na2O" : nd(8).udaj1 = 62 : nd(8).udaj2 = 1.59
        nd(9).vzorec = "B2O3" : nd(9).udaj1 = 43 : nd(9).udaj2 = 1.61
        nd(10).vzorec = "Al2O3" : nd(10).udaj1 = 59 : nd(10).udaj2 = 1.49
        nd(11).vzorec = "P2O5" : nd(11).udaj1 = 63 : nd(11).udaj2 = 1.5
        nd(12).vzorec = "Sb2O3" : nd(12).udaj1 = 154 : nd(12).udaj2 = 2.07
        nd(13).vzorec = "As2O3" : nd(13).udaj1 = 107 : nd(13).udaj2 = 1.57
        nd(14).vzorec = "Se" : nd(14).udaj1 = 0 : nd(14).udaj2 = 0
        nd(15).vzorec = "CdO" : nd(15).udaj1 = 188 : nd(15).udaj2 = 2.07
        nd(16).vzorec = "Au" : nd(16).udaj1 = 0 : nd(16).udaj2 = 0
        nd(17).vzorec = "Nd2O3" : nd(17).udaj1 = 0 : nd(17).udaj2 = 0
        nd(18).vzorec = "Li2O" : nd(18).udaj1 = 30 : nd(18).udaj2 = 1.65
        nd(19).vzorec = "CuO" : nd(19).udaj1 = 0 : nd(19).udaj2 = 0
        nd(20).vzorec = "Fe2O3" : nd(20).udaj1 = 0 : nd(20).udaj2 = 0
        nd(21).vzorec = "CoO" : nd(21).udaj1 = 0 : nd(21).udaj2 = 0
        nd(22).vzorec = "Cr2O3" : nd(22).udaj1 = 0 : nd(22).udaj2 = 0
        nd(23).vzorec = "Ag" : nd(23).udaj1 = 0 : nd(23).udaj2 = 0
        nd(24).vzorec = "MnO2" : nd(24).udaj1 = 0 : nd(24).udaj2 = 0
        nd(25).vzorec = "CeO2" : nd(25).udaj1 = 0 : nd(25).udaj2 = 0
        nd(26).vzorec = "NiO" : nd(26).udaj1 = 0 : nd(26).udaj2 = 0
        nd(27).vzorec = "TiO" : nd(27).udaj1 = 80 : nd(27).udaj2 = 2.13
        nd(28).vzorec = "SnO" : nd(28).udaj1 = 0 : nd(28).udaj2 = 0
        nd(29).vzorec = "UO2" : nd(29).udaj1 = 0 : nd(29).udaj2 = 0
        nd(30).vzorec = "F-" : nd(30).udaj1 = 0 : nd(30).udaj2 = 0
        nd(31).vzorec = "Cl-" : nd(31).udaj1 = 0 : nd(31).udaj2 = 0
        nd(32).vzorec = "SO4 2-" : nd(32).udaj1 = 0 : nd(32).udaj2 = 0
        nd(33).vzorec = "NO3-" : nd(33).udaj1 = 0 : nd(33).udaj2 = 0
        nd(34).vzorec = "S 2-" : nd(34).udaj1 = 0 : nd(34).udaj2 = 0
        nd(35).vzorec = "C" : nd(35).udaj1 = 0 : nd(35).udaj2 = 0
        nd(36).vzorec = "S" : nd(36).udaj1 = 0 : nd(36).udaj2 = 0
        ' From Rb2O at 37 onward, nd fills every row. Together with disp and abbe, it is the only
        ' place that carries udaj1 for Rb2O 187, Cs2O 282, Ga2O3 102, HfO2 210 and Nb2O5 125;
        ' every other table leaves those rows at 0.
        nd(37).vzorec = "Rb2O" : nd(37).udaj1 = 187 : nd(37).udaj2 = 1.67
        nd(38).vzorec = "Cs2O" : nd(38).udaj1 = 282 : nd(38).udaj2 = 1.77
        nd(39).vzorec = "BeO" : nd(39).udaj1 = 110 : nd(39).udaj2 = 1.72
        nd(40).vzorec = "SrO" : nd(40).udaj1 = 164 : nd(40).udaj2 = 1.87
        nd(41).vzorec = "Ga2O3" : nd(41).udaj1 = 102 : nd(41).udaj2 = 1.67
        nd(42).vzorec = "In2O3" : nd(42).udaj1 = 147 : nd(42).udaj2 = 2.01
        nd(43).vzorec = "Sc2O3" : nd(43).udaj1 = 77 : nd(43).udaj2 = 1.99
        nd(44).vzorec = "Y2O3" : nd(44).udaj1 = 121 : nd(44).udaj2 = 1.95
        nd(45).vzorec = "La2O3" : nd(45).udaj1 = 171 : nd(45).udaj2 = 2.08
        nd(46).vzorec = "Tl2O" : nd(46).udaj1 = 236 : nd(46).udaj2 = 2.09
        nd(47).vzorec = "GeO2" : nd(47).udaj1 = 105 : nd(47).udaj2 = 1.607
        nd(48).vzorec = "ZrO2" : nd(48).udaj1 = 123 : nd(48).udaj2 = 2.17
        nd(49).vzorec = "HfO2" : nd(49).udaj1 = 210 : nd(49).udaj2 = 1.9
        nd(50).vzorec = "SnO2" : nd(50).udaj1 = 151 : nd(50).udaj2 = 2.03
        nd(51).vzorec = "Bi2O3" : nd(51).udaj1 = 241 : nd(51).udaj2 = 2.45
        nd(52).vzorec = "Nb2O5" : nd(52).udaj1 = 125 : nd(52).udaj2 = 2.05
        ' Ta2O5 at 53 closes nd, as it closes every table. A component added at 54 needs a row at
        ' 54 in all twelve tables, including those where its factor would be 0. A table that
        ' skipped the row would leave that element's vzorec unset instead of holding the formula.
        nd(53).vzorec = "Ta2O5" : nd(53).udaj1 = 213 : nd(53).udaj2 = 2.25

        ' disp covers the same rows as nd and repeats nd's udaj1 value row for row. Keep the two
        ' tables aligned when adding a component, because the abbe values follow from both.
        disp(1).vzorec = "SiO2" : disp(1).udaj1 = 60 : disp(1).udaj2 = 0.00695
        disp(2).vzorec = "PbO" : disp(2).udaj1 = 343 : disp(2).udaj2 = 0.077
        disp(3).vzorec = "ZnO" : disp(3).udaj1 = 223 : disp(3).udaj2 = 0.0285
        disp(4).vzorec = "CaO" : disp(4).udaj1 = 84 : disp(4).udaj2 = 0.0177
        disp(5).vzorec = "MgO" : disp(5).udaj1 = 140 : disp(5).udaj2 = 0.013
        disp(6).vzorec = "BaO" : disp(6).udaj1 = 213 : disp(6).udaj2 = 0.0228
        ' K2O gives the ratio exactly: (1.58 − 1) / 0.0125 = 0.58 / 0.0125 = 46.4, the value
        ' written for K2O in abbe.
        disp(7).vzorec = "K2O" : disp(7).udaj1 = 94 : disp(7).udaj2 = 0.0125
        disp(8).vzorec = "Na2O" : disp(8).udaj1 = 62 : disp(8).udaj2 = 0.0143
        disp(9).vzorec = "B2O3" : disp(9).udaj1 = 43 : disp(9).udaj2 = 0.008
        disp(10).vzorec = "Al2O3" : disp(10).udaj1 = 59 : disp(10).udaj2 = 0.0085
        disp(11).vzorec = "P2O5" : disp(11).udaj1 = 63 : disp(11).udaj2 = 0.0072
        disp(12).vzorec = "Sb2O3" : disp(12).udaj1 = 154 : disp(12).udaj2 = 0.046
        disp(13).vzorec = "As2O3" : disp(13).udaj1 = 107 : disp(13).udaj2 = 0.016
        disp(14).vzorec = "Se" : disp(14).udaj1 = 0 : disp(14).udaj2 = 0
        disp(15).vzorec = "CdO" : disp(15).udaj1 = 188 : disp(15).udaj2 = 0.03
        disp(16).vzorec = "Au" : disp(16).udaj1 = 0 : disp(16).udaj2 = 0
        disp(17).vzorec = "Nd2O3" : disp(17).udaj1 = 0 : disp(17).udaj2 = 0
        ' Li2O: (1.65 − 1) / 0.0127 = 0.65 / 0.0127 ≈ 51.18, which abbe stores rounded to 51.2.
        disp(18).vzorec = "Li2O" : disp(18).udaj1 = 30 : disp(18).udaj2 = 0.0127
        disp(19).vzorec = "CuO" : disp(19).udaj1 = 0 : disp(19).udaj2 = 0
        disp(20).vzorec = "Fe2O3" : disp(20).udaj1 = 0 : disp(20).udaj2 = 0
        disp(21).vzorec = "CoO" : disp(21).udaj1 = 0 : disp(21).udaj2 = 0
        disp(22).vzorec = "Cr2O3" : disp(22).udaj1 = 0 : disp(22).udaj2 = 0
        disp(23).vzorec = "Ag" : disp(23).udaj1 = 0 : disp(23).udaj2 = 0
        disp(24).vzorec = "MnO2" : disp(24).udaj1 = 0 : disp(24).udaj2 = 0
        disp(25).vzorec = "CeO2" : disp(25).udaj1 = 0 : disp(25).udaj2 = 0
        disp(26).vzorec = "NiO" : disp(26).udaj1 = 0 : disp(26).udaj2 = 0
        ' TiO: (2.13 − 1) / 0.0546 = 1.13 / 0.0546 ≈ 20.70, stored in abbe as 20.7.
        disp(27).vzorec = "TiO" : disp(27).udaj1 = 80 : disp(27).udaj2 = 0.0546
        disp(28).vzorec = "SnO" : disp(28).udaj1 = 0 : disp(28).udaj2 = 0
        disp(29).vzorec = "UO2" : disp(29).udaj1 = 0 : disp(29).udaj2 = 0
        disp(30).vzorec = "F-" : disp(30).udaj1 = 0 : disp(30).udaj2 = 0
        disp(31).vzorec = "Cl-" : disp(31).udaj1 = 0 : disp(31).udaj2 = 0
        disp(32).vzorec = "SO4 2-" : disp(32).udaj1 = 0 : disp(32).udaj2 = 0
        disp(33).vzorec = "NO3-" : disp(33).udaj1 = 0 : disp(33).udaj2 = 0
        disp(34).vzorec = "S 2-" : disp(34).udaj1 = 0 : disp(34).udaj2 = 0
        disp(35).vzorec = "C" : disp(35).udaj1 = 0 : disp(35).udaj2 = 0
        disp(36).vzorec = "S" : disp(36).udaj1 = 0 : disp(36).udaj2 = 0
        ' Rb2O: (1.67 − 1) / 0.0134 = 0.67 / 0.0134 = 50, matching abbe's 50. Ga2O3 at 41 has the
        ' same nd value, 1.67, but disp 0.0139, which gives about 48.2. The two rows differ in
        ' abbe only through disp.
        disp(37).vzorec = "Rb2O" : disp(37).udaj1 = 187 : disp(37).udaj2 = 0.0134
        disp(38).vzorec = "Cs2O" : disp(38).udaj1 = 282 : disp(38).udaj2 = 0.0174
        ' BeO: 0.72 / 0.0092 ≈ 78.26, stored as 78.3. That is the largest abbe factor apart from
        ' B2O3 at 81.3, because a small disp with a moderate nd gives a large ratio.
        disp(39).vzorec = "BeO" : disp(39).udaj1 = 110 : disp(39).udaj2 = 0.0092
        disp(40).vzorec = "SrO" : disp(40).udaj1 = 164 : disp(40).udaj2 = 0.018
        disp(41).vzorec = "Ga2O3" : disp(41).udaj1 = 102 : disp(41).udaj2 = 0.0139
        disp(42).vzorec = "In2O3" : disp(42).udaj1 = 147 : disp(42).udaj2 = 0.032
        disp(43).vzorec = "Sc2O3" : disp(43).udaj1 = 77 : disp(43).udaj2 = 0.0254
        disp(44).vzorec = "Y2O3" : disp(44).udaj1 = 121 : disp(44).udaj2 = 0.0207
        disp(45).vzorec = "La2O3" : disp(45).udaj1 = 171 : disp(45).udaj2 = 0.0252
        disp(46).vzorec = "Tl2O" : disp(46).udaj1 = 236 : disp(46).udaj2 = 0.0618
        disp(47).vzorec = "GeO2" : disp(47).udaj1 = 105 : disp(47).udaj2 = 0.0146
        ' ZrO2: (2.17 − 1) / 0.0387 = 1.17 / 0.0387 ≈ 30.23, stored in abbe as 30.2.
        disp(48).vzorec = "ZrO2" : disp(48).udaj1 = 123 : disp(48).udaj2 = 0.0387
        disp(49).vzorec = "HfO2" : disp(49).udaj1 = 210 : disp(49).udaj2 = 0.0257
        disp(50).vzorec = "SnO2" : disp(50).udaj1 = 151 : disp(50).udaj2 = 0.029
        disp(51).vzorec = "Bi2O3" : disp(51).udaj1 = 241 : disp(51).udaj2 = 0.076
        disp(52).vzorec = "Nb2O5" : disp(52).udaj1 = 125 : disp(52).udaj2 = 0.0409
        ' Ta2O5: (2.25 − 1) / 0.0451 = 1.25 / 0.0451 ≈ 27.72, stored in abbe as 27.7.
        disp(53).vzorec = "Ta2O5" : disp(53).udaj1 = 213 : disp(53).udaj2 = 0.0451

        ' For most rows the abbe factor equals (nd factor − 1) / disp factor at the same index.
        ' For SiO2 that is (1.475 − 1) / 0.00695 ≈ 68.3, and for Na2O it is (1.59 − 1) / 0.0143 ≈
        ' 41.3. The three tables are filled independently, so editing an nd or disp value leaves
        ' this table as it was.
        abbe(1).vzorec = "SiO2" : abbe(1).udaj1 = 60 : abbe(1).udaj2 = 68.3
        ' PbO: (2.46 − 1) / 0.077 = 1.46 / 0.077 ≈ 18.96, written here as the integer literal 19.
        abbe(2).vzorec = "PbO" : abbe(2).udaj1 = 343 : abbe(2).udaj2 = 19
        abbe(3).vzorec = "ZnO" : abbe(3).udaj1 = 223 : abbe(3).udaj2 = 33.7
        abbe(4).vzorec = "CaO" : abbe(4).udaj1 = 84 : abbe(4).udaj2 = 46.9
        abbe(5).vzorec = "MgO" : abbe(5).udaj1 = 140 : abbe(5).udaj2 = 48.4
        ' BaO: (2.025 − 1) / 0.0228 = 1.025 / 0.0228 ≈ 44.96, written as 45.
        abbe(6).vzorec = "BaO" : abbe(6).udaj1 = 213 : abbe(6).udaj2 = 45
        abbe(7).vzorec = "K2O" : abbe(7).udaj1 = 94 : abbe(7).udaj2 = 46.4
        abbe(8).vzorec = "Na2O" : abbe(8).udaj1 = 62 : abbe(8).udaj2 = 41.3
        abbe(9).vzorec = "B2O3" : abbe(9).udaj1 = 43 : abbe(9).udaj2 = 81.3
        abbe(10).vzorec = "Al2O3" : abbe(10).udaj1 = 59 : abbe(10).udaj2 = 57.6
        ' P2O5: (1.5 − 1) / 0.0072 = 0.5 / 0.0072 ≈ 69.44, stored as 69.4. This is the third
        ' largest abbe factor, after B2O3 and BeO.
        abbe(11).vzorec = "P2O5" : abbe(11).udaj1 = 63 : abbe(11).udaj2 = 69.4
        abbe(12).vzorec = "Sb2O3" : abbe(12).udaj1 = 154 : abbe(12).udaj2 = 23.3
        abbe(13).vzorec = "As2O3" : abbe(13).udaj1 = 107 : abbe(13).udaj2 = 35.6
        abbe(14).vzorec = "Se" : abbe(14).udaj1 = 0 : abbe(14).udaj2 = 0
        ' CdO: (2.07 − 1) / 0.03 ≈ 35.67, stored as 35.7. Sb2O3 at 12 has the same nd of 2.07 but
        ' disp 0.046, giving 1.07 / 0.046 ≈ 23.26 and the stored 23.3.
        abbe(15).vzorec = "CdO" : abbe(15).udaj1 = 188 : abbe(15).udaj2 = 35.7
        abbe(16).vzorec = "Au" : abbe(16).udaj1 = 0 : abbe(16).udaj2 = 0
        abbe(17).vzorec = "Nd2O3" : abbe(17).udaj1 = 0 : abbe(17).udaj2 = 0
        abbe(18).vzorec = "Li2O" : abbe(18).udaj1 = 30 : abbe(18).udaj2 = 51.2
        abbe(19).vzorec = "CuO" : abbe(19).udaj1 = 0 : abbe(19).udaj2 = 0
        abbe(20).vzorec = "Fe2O3" : abbe(20).udaj1 = 0 : abbe(20).udaj2 = 0
        abbe(21).vzorec = "CoO" : abbe(21).udaj1 = 0 : abbe(21).udaj2 = 0
        abbe(22).vzorec = "Cr2O3" : abbe(22).udaj1 = 0 : abbe(22).udaj2 = 0
        abbe(23).vzorec = "Ag" : abbe(23).udaj1 = 0 : abbe(23).udaj2 = 0
        abbe(24).vzorec = "MnO2" : abbe(24).udaj1 = 0 : abbe(24).udaj2 = 0
        abbe(25).vzorec = "CeO2" : abbe(25).udaj1 = 0 : abbe(25).udaj2 = 0
        abbe(26).vzorec = "NiO" : abbe(26).udaj1 = 0 : abbe(26).udaj2 = 0
        abbe(27).vzorec = "TiO" : abbe(27).udaj1 = 80 : abbe(27).udaj2 = 20.7
        abbe(28).vzorec = "SnO" : abbe(28).udaj1 = 0 : abbe(28).udaj2 = 0
        abbe(29).vzorec = "UO2" : abbe(29).udaj1 = 0 : abbe(29).udaj2 = 0
        abbe(30).vzorec = "F-" : abbe(30).udaj1 = 0 : abbe(30).udaj2 = 0
        abbe(31).vzorec = "Cl-" : abbe(31).udaj1 = 0 : abbe(31).udaj2 = 0
        abbe(32).vzorec = "SO4 2-" : abbe(32).udaj1 = 0 : abbe(32).udaj2 = 0
        abbe(33).vzorec = "NO3-" : abbe(33).udaj1 = 0 : abbe(33).udaj2 = 0
        abbe(34).vzorec = "S 2-" : abbe(34).udaj1 = 0 : abbe(34).udaj2 = 0
        abbe(35).vzorec = "C" : abbe(35).udaj1 = 0 : abbe(35).udaj2 = 0
        abbe(36).vzorec = "S" : abbe(36).udaj1 = 0 : abbe(36).udaj2 = 0
        abbe(37).vzorec = "Rb2O" : abbe(37).udaj1 = 187 : abbe(37).udaj2 = 50
        abbe(38).vzorec = "Cs2O" : abbe(38).udaj1 = 282 : abbe(38).udaj2 = 44.3
        abbe(39).vzorec = "BeO" : abbe(39).udaj1 = 110 : abbe(39).udaj2 = 78.3
        ' SrO: (1.87 − 1) / 0.018 = 0.87 / 0.018 ≈ 48.33, stored as 48.3.
        abbe(40).vzorec = "SrO" : abbe(40).udaj1 = 164 : abbe(40).udaj2 = 48.3
        abbe(41).vzorec = "Ga2O3" : abbe(41).udaj1 = 102 : abbe(41).udaj2 = 48.2
        abbe(42).vzorec = "In2O3" : abbe(42).udaj1 = 147 : abbe(42).udaj2 = 31.7
        abbe(43).vzorec = "Sc2O3" : abbe(43).udaj1 = 77 : abbe(43).udaj2 = 39.1
        abbe(44).vzorec = "Y2O3" : abbe(44).udaj1 = 121 : abbe(44).udaj2 = 46.1
        abbe(45).vzorec = "La2O3" : abbe(45).udaj1 = 171 : abbe(45).udaj2 = 43
        ' Tl2O's 17.7 is the smallest filled abbe factor, and its disp of 0.0618 is the largest
        ' after PbO and Bi2O3.
        abbe(46).vzorec = "Tl2O" : abbe(46).udaj1 = 236 : abbe(46).udaj2 = 17.7
        abbe(47).vzorec = "GeO2" : abbe(47).udaj1 = 105 : abbe(47).udaj2 = 41.6
        abbe(48).vzorec = "ZrO2" : abbe(48).udaj1 = 123 : abbe(48).udaj2 = 30.2
        ' HfO2: (1.9 − 1) / 0.0257 = 0.9 / 0.0257 ≈ 35.02, written as 35.
        abbe(49).vzorec = "HfO2" : abbe(49).udaj1 = 210 : abbe(49).udaj2 = 35
        abbe(50).vzorec = "SnO2" : abbe(50).udaj1 = 151 : abbe(50).udaj2 = 35.5
        abbe(51).vzorec = "Bi2O3" : abbe(51).udaj1 = 241 : abbe(51).udaj2 = 19.1
        abbe(52).vzorec = "Nb2O5" : abbe(52).udaj1 = 125 : abbe(52).udaj2 = 25.2
        ' abbe ends at Ta2O5 with 27.7. The filled abbe factors all lie between 17.7 for Tl2O and
        ' 81.3 for B2O3.
        abbe(53).vzorec = "Ta2O5" : abbe(53).udaj1 = 213 : abbe(53).udaj2 = 27.7

        ' Factors here may be negative, for example MgO −4.26, BeO −10.58 and ZrO2 −11.1. Some
        ' rows keep udaj1 while udaj2 is 0 (P2O5, CdO, SnO), so a non-zero udaj1 does not mean
        ' this table gives a factor. La2O3 has udaj1 179 here, against 171 in hust, nd, disp and
        ' abbe. udaj1 is set per table, so changing it in one table does not change the others.
        rozt(1).vzorec = "SiO2" : rozt(1).udaj1 = 60 : rozt(1).udaj2 = 1.941
        rozt(2).vzorec = "PbO" : rozt(2).udaj1 = 343 : rozt(2).udaj2 = 11.72
        rozt(3).vzorec = "ZnO" : rozt(3).udaj1 = 223 : rozt(3).udaj2 = 10
        rozt(4).vzorec = "CaO" : rozt(4).udaj1 = 84 : rozt(4).udaj2 = 14.56
        rozt(5).vzorec = "MgO" : rozt(5).udaj1 = 140 : rozt(5).udaj2 = -4.26
        rozt(6).vzorec = "BaO" : rozt(6).udaj1 = 213 : rozt(6).udaj2 = 22.06
        rozt(7).vzorec = "K2O" : rozt(7).udaj1 = 94 : rozt(7).udaj2 = 49.78
        ' Na2O at 41.28 and K2O at 49.78 are the two largest rozt factors. The next largest is
        ' Li2O at 26.88, then BaO at 22.06.
        rozt(8).vzorec = "Na2O" : rozt(8).udaj1 = 62 : rozt(8).udaj2 = 41.28
        rozt(9).vzorec = "B2O3" : rozt(9).udaj1 = 43 : rozt(9).udaj2 = 2.1
        rozt(10).vzorec = "Al2O3" : rozt(10).udaj1 = 59 : rozt(10).udaj2 = 3.7
        rozt(11).vzorec = "P2O5" : rozt(11).udaj1 = 63 : rozt(11).udaj2 = 0
        rozt(12).vzorec = "Sb2O3" : rozt(12).udaj1 = 154 : rozt(12).udaj2 = 11.22
        rozt(13).vzorec = "As2O3" : rozt(13).udaj1 = 107 : rozt(13).udaj2 = 7.78
        rozt(14).vzorec = "Se" : rozt(14).udaj1 = 0 : rozt(14).udaj2 = 0
        rozt(15).vzorec = "CdO" : rozt(15).udaj1 = 188 : rozt(15).udaj2 = 0
        rozt(16).vzorec = "Au" : rozt(16).udaj1 = 0 : rozt(16).udaj2 = 0
        rozt(17).vzorec = "Nd2O3" : rozt(17).udaj1 = 0 : rozt(17).udaj2 = 0
        rozt(18).vzorec = "Li2O" : rozt(18).udaj1 = 30 : rozt(18).udaj2 = 26.88
        rozt(19).vzorec = "CuO" : rozt(19).udaj1 = 0 : rozt(19).udaj2 = 0
        rozt(20).vzorec = "Fe2O3" : rozt(20).udaj1 = 0 : rozt(20).udaj2 = 0
        rozt(21).vzorec = "CoO" : rozt(21).udaj1 = 0 : rozt(21).udaj2 = 0
        rozt(22).vzorec = "Cr2O3" : rozt(22).udaj1 = 0 : rozt(22).udaj2 = 0
        rozt(23).vzorec = "Ag" : rozt(23).udaj1 = 0 : rozt(23).udaj2 = 0
        rozt(24).vzorec = "MnO2" : rozt(24).udaj1 = 0 : rozt(24).udaj2 = 0
        rozt(25).vzorec = "CeO2" : rozt(25).udaj1 = 0 : rozt(25).udaj2 = 0
        rozt(26).vzorec = "NiO" : rozt(26).udaj1 = 0 : rozt(26).udaj2 = 0
        ' TiO's 0.34 is the smallest non-zero rozt factor. It is a real value, unlike the 0 in
        ' udaj2 that P2O5, CdO and SnO carry here beside a non-zero udaj1.
        rozt(27).vzorec = "TiO" : rozt(27).udaj1 = 80 : rozt(27).udaj2 = 0.34
        rozt(28).vzorec = "SnO" : rozt(28).udaj1 = 151 : rozt(28).udaj2 = 0
        rozt(29).vzorec = "UO2" : rozt(29).udaj1 = 0 : rozt(29).udaj2 = 0
        rozt(30).vzorec = "F-" : rozt(30).udaj1 = 0 : rozt(30).udaj2 = 0
        rozt(31).vzorec = "Cl-" : rozt(31).udaj1 = 0 : rozt(31).udaj2 = 0
        rozt(32).vzorec = "SO4 2-" : rozt(32).udaj1 = 0 : rozt(32).udaj2 = 0
        rozt(33).vzorec = "NO3-" : rozt(33).udaj1 = 0 : rozt(33).udaj2 = 0
        rozt(34).vzorec = "S 2-" : rozt(34).udaj1 = 0 : rozt(34).udaj2 = 0
        rozt(35).vzorec = "C" : rozt(35).udaj1 = 0 : rozt(35).udaj2 = 0
        rozt(36).vzorec = "S" : rozt(36).udaj1 = 0 : rozt(36).udaj2 = 0
        ' From Rb2O at 37 to Ta2O5 at 53, rozt fills only BeO, SrO, La2O3 and ZrO2. Rb2O, Cs2O,
        ' Ga2O3 through Y2O3, Tl2O, GeO2 and every row after ZrO2 are 0 in both fields, although
        ' hust or nd fills most of them.
        rozt(37).vzorec = "Rb2O" : rozt(37).udaj1 = 0 : rozt(37).udaj2 = 0
        rozt(38).vzorec = "Cs2O" : rozt(38).udaj1 = 0 : rozt(38).udaj2 = 0
        rozt(39).vzorec = "BeO" : rozt(39).udaj1 = 110 : rozt(39).udaj2 = -10.58
        rozt(40).vzorec = "SrO" : rozt(40).udaj1 = 164 : rozt(40).udaj2 = 20.5
        rozt(41).vzorec = "Ga2O3" : rozt(41).udaj1 = 0 : rozt(41).udaj2 = 0
        rozt(42).vzorec = "In2O3" : rozt(42).udaj1 = 0 : rozt(42).udaj2 = 0
        rozt(43).vzorec = "Sc2O3" : rozt(43).udaj1 = 0 : rozt(43).udaj2 = 0
        rozt(44).vzorec = "Y2O3" : rozt(44).udaj1 = 0 : rozt(44).udaj2 = 0
        rozt(45).vzorec = "La2O3" : rozt(45).udaj1 = 179 : rozt(45).udaj2 = 5.76
        rozt(46).vzorec = "Tl2O" : rozt(46).udaj1 = 0 : rozt(46).udaj2 = 0
        rozt(47).vzorec = "GeO2" : rozt(47).udaj1 = 0 : rozt(47).udaj2 = 0
        rozt(48).vzorec = "ZrO2" : rozt(48).udaj1 = 123 : rozt(48).udaj2 = -11.1
        rozt(49).vzorec = "HfO2" : rozt(49).udaj1 = 0 : rozt(49).udaj2 = 0
        rozt(50).vzorec = "SnO2" : rozt(50).udaj1 = 0 : rozt(50).udaj2 = 0
        rozt(51).vzorec = "Bi2O3" : rozt(51).udaj1 = 0 : rozt(51).udaj2 = 0
        rozt(52).vzorec = "Nb2O5" : rozt(52).udaj1 = 0 : rozt(52).udaj2 = 0
        rozt(53).vzorec = "Ta2O5" : rozt(53).udaj1 = 0 : rozt(53).udaj2 = 0

        ' In this table B2O3 has udaj1 70, while hust, nd, disp, abbe, rozt and tepel use 43 for
        ' it. Values are set only for rows 1 to 13, and P2O5 among them is 0 in both fields. Every
        ' row from Se onward is 0.
        cp(1).vzorec = "SiO2" : cp(1).udaj1 = 60 : cp(1).udaj2 = 710
        ' In cp, teplot and ye, udaj1 is non-zero exactly on the rows that have a factor; every
        ' row these tables leave empty is 0 in both fields. rozt and tepel differ, keeping udaj1
        ' on some rows whose udaj2 is 0.
        cp(2).vzorec = "PbO" : cp(2).udaj1 = 343 : cp(2).udaj2 = 210
        cp(3).vzorec = "ZnO" : cp(3).udaj1 = 223 : cp(3).udaj2 = 440
        cp(4).vzorec = "CaO" : cp(4).udaj1 = 84 : cp(4).udaj2 = 630
        cp(5).vzorec = "MgO" : cp(5).udaj1 = 140 : cp(5).udaj2 = 1020
        cp(6).vzorec = "BaO" : cp(6).udaj1 = 213 : cp(6).udaj2 = 270
        cp(7).vzorec = "K2O" : cp(7).udaj1 = 94 : cp(7).udaj2 = 650
        cp(8).vzorec = "Na2O" : cp(8).udaj1 = 62 : cp(8).udaj2 = 1070
        cp(9).vzorec = "B2O3" : cp(9).udaj1 = 70 : cp(9).udaj2 = 880
        cp(10).vzorec = "Al2O3" : cp(10).udaj1 = 59 : cp(10).udaj2 = 820
        cp(11).vzorec = "P2O5" : cp(11).udaj1 = 0 : cp(11).udaj2 = 0
        cp(12).vzorec = "Sb2O3" : cp(12).udaj1 = 154 : cp(12).udaj2 = 500
        cp(13).vzorec = "As2O3" : cp(13).udaj1 = 107 : cp(13).udaj2 = 520
        cp(14).vzorec = "Se" : cp(14).udaj1 = 0 : cp(14).udaj2 = 0
        cp(15).vzorec = "CdO" : cp(15).udaj1 = 0 : cp(15).udaj2 = 0
        cp(16).vzorec = "Au" : cp(16).udaj1 = 0 : cp(16).udaj2 = 0
        cp(17).vzorec = "Nd2O3" : cp(17).udaj1 = 0 : cp(17).udaj2 = 0
        cp(18).vzorec = "Li2O" : cp(18).udaj1 = 0 : cp(18).udaj2 = 0
        cp(19).vzorec = "CuO" : cp(19).udaj1 = 0 : cp(19).udaj2 = 0
        cp(20).vzorec = "Fe2O3" : cp(20).udaj1 = 0 : cp(20).udaj2 = 0
        cp(21).vzorec = "CoO" : cp(21).udaj1 = 0 : cp(21).udaj2 = 0
        cp(22).vzorec = "Cr2O3" : cp(22).udaj1 = 0 : cp(22).udaj2 = 0
        cp(23).vzorec = "Ag" : cp(23).udaj1 = 0 : cp(23).udaj2 = 0
        cp(24).vzorec = "MnO2" : cp(24).udaj1 = 0 : cp(24).udaj2 = 0
        cp(25).vzorec = "CeO2" : cp(25).udaj1 = 0 : cp(25).udaj2 = 0
        cp(26).vzorec = "NiO" : cp(26).udaj1 = 0 : cp(26).udaj2 = 0
        cp(27).vzorec = "TiO" : cp(27).udaj1 = 0 : cp(27).udaj2 = 0
        cp(28).vzorec = "SnO" : cp(28).udaj1 = 0 : cp(28).udaj2 = 0
        cp(29).vzorec = "UO2" : cp(29).udaj1 = 0 : cp(29).udaj2 = 0
        cp(30).vzorec = "F-" : cp(30).udaj1 = 0 : cp(30).udaj2 = 0
        cp(31).vzorec = "Cl-" : cp(31).udaj1 = 0 : cp(31).udaj2 = 0
        cp(32).vzorec = "SO4 2-" : cp(32).udaj1 = 0 : cp(32).udaj2 = 0
        cp(33).vzorec = "NO3-" : cp(33).udaj1 = 0 : cp(33).udaj2 = 0
        cp(34).vzorec = "S 2-" : cp(34).udaj1 = 0 : cp(34).udaj2 = 0
        cp(35).vzorec = "C" : cp(35).udaj1 = 0 : cp(35).udaj2 = 0
        cp(36).vzorec = "S" : cp(36).udaj1 = 0 : cp(36).udaj2 = 0
        cp(37).vzorec = "Rb2O" : cp(37).udaj1 = 0 : cp(37).udaj2 = 0
        cp(38).vzorec = "Cs2O" : cp(38).udaj1 = 0 : cp(38).udaj2 = 0
        cp(39).vzorec = "BeO" : cp(39).udaj1 = 0 : cp(39).udaj2 = 0
        cp(40).vzorec = "SrO" : cp(40).udaj1 = 0 : cp(40).udaj2 = 0
        cp(41).vzorec = "Ga2O3" : cp(41).udaj1 = 0 : cp(41).udaj2 = 0
        cp(42).vzorec = "In2O3" : cp(42).udaj1 = 0 : cp(42).udaj2 = 0
        cp(43).vzorec = "Sc2O3" : cp(43).udaj1 = 0 : cp(43).udaj2 = 0
        cp(44).vzorec = "Y2O3" : cp(44).udaj1 = 0 : cp(44).udaj2 = 0
        cp(45).vzorec = "La2O3" : cp(45).udaj1 = 0 : cp(45).udaj2 = 0
        cp(46).vzorec = "Tl2O" : cp(46).udaj1 = 0 : cp(46).udaj2 = 0
        cp(47).vzorec = "GeO2" : cp(47).udaj1 = 0 : cp(47).udaj2 = 0
        cp(48).vzorec = "ZrO2" : cp(48).udaj1 = 0 : cp(48).udaj2 = 0
        cp(49).vzorec = "HfO2" : cp(49).udaj1 = 0 : cp(49).udaj2 = 0
        cp(50).vzorec = "SnO2" : cp(50).udaj1 = 0 : cp(50).udaj2 = 0
        cp(51).vzorec = "Bi2O3" : cp(51).udaj1 = 0 : cp(51).udaj2 = 0
        cp(52).vzorec = "Nb2O5" : cp(52).udaj1 = 0 : cp(52).udaj2 = 0
        cp(53).vzorec = "Ta2O5" : cp(53).udaj1 = 0 : cp(53).udaj2 = 0

        ' Na2O is the only negative factor in this table, −1.24. P2O5, Li2O and TiO keep their
        ' udaj1 value with udaj2 at 0. Rows after TiO are all 0.
        tepel(1).vzorec = "SiO2" : tepel(1).udaj1 = 60 : tepel(1).udaj2 = 0.87
        tepel(2).vzorec = "PbO" : tepel(2).udaj1 = 343 : tepel(2).udaj2 = 0.53
        tepel(3).vzorec = "ZnO" : tepel(3).udaj1 = 223 : tepel(3).udaj2 = 0.7
        tepel(4).vzorec = "CaO" : tepel(4).udaj1 = 84 : tepel(4).udaj2 = 1.17
        tepel(5).vzorec = "MgO" : tepel(5).udaj1 = 140 : tepel(5).udaj2 = 1.34
        tepel(6).vzorec = "BaO" : tepel(6).udaj1 = 213 : tepel(6).udaj2 = 0.31
        tepel(7).vzorec = "K2O" : tepel(7).udaj1 = 94 : tepel(7).udaj2 = 0.58
        tepel(8).vzorec = "Na2O" : tepel(8).udaj1 = 62 : tepel(8).udaj2 = -1.24
        tepel(9).vzorec = "B2O3" : tepel(9).udaj1 = 43 : tepel(9).udaj2 = 1.51
        tepel(10).vzorec = "Al2O3" : tepel(10).udaj1 = 59 : tepel(10).udaj2 = 1.07
        tepel(11).vzorec = "P2O5" : tepel(11).udaj1 = 63 : tepel(11).udaj2 = 0
        tepel(12).vzorec = "Sb2O3" : tepel(12).udaj1 = 154 : tepel(12).udaj2 = 0.65
        tepel(13).vzorec = "As2O3" : tepel(13).udaj1 = 107 : tepel(13).udaj2 = 0.7
        tepel(14).vzorec = "Se" : tepel(14).udaj1 = 0 : tepel(14).udaj2 = 0
        ' CdO is the only row after As2O3 at 13 that carries a tepel factor. It is also the only
        ' component filled in tepel but not in cp or teplot.
        tepel(15).vzorec = "CdO" : tepel(15).udaj1 = 188 : tepel(15).udaj2 = 8.5
        tepel(16).vzorec = "Au" : tepel(16).udaj1 = 0 : tepel(16).udaj2 = 0
        tepel(17).vzorec = "Nd2O3" : tepel(17).udaj1 = 0 : tepel(17).udaj2 = 0
        tepel(18).vzorec = "Li2O" : tepel(18).udaj1 = 30 : tepel(18).udaj2 = 0
        tepel(19).vzorec = "CuO" : tepel(19).udaj1 = 0 : tepel(19).udaj2 = 0
        tepel(20).vzorec = "Fe2O3" : tepel(20).udaj1 = 0 : tepel(20).udaj2 = 0
        tepel(21).vzorec = "CoO" : tepel(21).udaj1 = 0 : tepel(21).udaj2 = 0
        tepel(22).vzorec = "Cr2O3" : tepel(22).udaj1 = 0 : tepel(22).udaj2 = 0
        tepel(23).vzorec = "Ag" : tepel(23).udaj1 = 0 : tepel(23).udaj2 = 0
        tepel(24).vzorec = "MnO2" : tepel(24).udaj1 = 0 : tepel(24).udaj2 = 0
        tepel(25).vzorec = "CeO2" : tepel(25).udaj1 = 0 : tepel(25).udaj2 = 0
        tepel(26).vzorec = "NiO" : tepel(26).udaj1 = 0 : tepel(26).udaj2 = 0
        tepel(27).vzorec = "TiO" : tepel(27).udaj1 = 80 : tepel(27).udaj2 = 0
        tepel(28).vzorec = "SnO" : tepel(28).udaj1 = 0 : tepel(28).udaj2 = 0
        tepel(29).vzorec = "UO2" : tepel(29).udaj1 = 0 : tepel(29).udaj2 = 0
        tepel(30).vzorec = "F-" : tepel(30).udaj1 = 0 : tepel(30).udaj2 = 0
        tepel(31).vzorec = "Cl-" : tepel(31).udaj1 = 0 : tepel(31).udaj2 = 0
        tepel(32).vzorec = "SO4 2-" : tepel(32).udaj1 = 0 : tepel(32).udaj2 = 0
        tepel(33).vzorec = "NO3-" : tepel(33).udaj1 = 0 : tepel(33).udaj2 = 0
        tepel(34).vzorec = "S 2-" : tepel(34).udaj1 = 0 : tepel(34).udaj2 = 0
        tepel(35).vzorec = "C" : tepel(35).udaj1 = 0 : tepel(35).udaj2 = 0
        tepel(36).vzorec = "S" : tepel(36).udaj1 = 0 : tepel(36).udaj2 = 0
        tepel(37).vzorec = "Rb2O" : tepel(37).udaj1 = 0 : tepel(37).udaj2 = 0
        tepel(38).vzorec = "Cs2O" : tepel(38).udaj1 = 0 : tepel(38).udaj2 = 0
        tepel(39).vzorec = "BeO" : tepel(39).udaj1 = 0 : tepel(39).udaj2 = 0
        tepel(40).vzorec = "SrO" : tepel(40).udaj1 = 0 : tepel(40).udaj2 = 0
        tepel(41).vzorec = "Ga2O3" : tepel(41).udaj1 = 0 : tepel(41).udaj2 = 0
        tepel(42).vzorec = "In2O3" : tepel(42).udaj1 = 0 : tepel(42).udaj2 = 0
        tepel(43).vzorec = "Sc2O3" : tepel(43).udaj1 = 0 : tepel(43).udaj2 = 0
        tepel(44).vzorec = "Y2O3" : tepel(44).udaj1 = 0 : tepel(44).udaj2 = 0
        tepel(45).vzorec = "La2O3" : tepel(45).udaj1 = 0 : tepel(45).udaj2 = 0
        tepel(46).vzorec = "Tl2O" : tepel(46).udaj1 = 0 : tepel(46).udaj2 = 0
        tepel(47).vzorec = "GeO2" : tepel(47).udaj1 = 0 : tepel(47).udaj2 = 0
        tepel(48).vzorec = "ZrO2" : tepel(48).udaj1 = 0 : tepel(48).udaj2 = 0
        tepel(49).vzorec = "HfO2" : tepel(49).udaj1 = 0 : tepel(49).udaj2 = 0
        tepel(50).vzorec = "SnO2" : tepel(50).udaj1 = 0 : tepel(50).udaj2 = 0
        tepel(51).vzorec = "Bi2O3" : tepel(51).udaj1 = 0 : tepel(51).udaj2 = 0
        tepel(52).vzorec = "Nb2O5" : tepel(52).udaj1 = 0 : tepel(52).udaj2 = 0
        tepel(53).vzorec = "Ta2O5" : tepel(53).udaj1 = 0 : tepel(53).udaj2 = 0

        ' Coverage matches cp: rows 1 to 13 except P2O5 carry values, and everything from Se
        ' onward is 0. B2O3 again uses udaj1 70 rather than the 43 found in the density and index
        ' tables.
        teplot(1).vzorec = "SiO2" : teplot(1).udaj1 = 60 : teplot(1).udaj2 = 54
        teplot(2).vzorec = "PbO" : teplot(2).udaj1 = 343 : teplot(2).udaj2 = 28
        teplot(3).vzorec = "ZnO" : teplot(3).udaj1 = 223 : teplot(3).udaj2 = 22.5
        teplot(4).vzorec = "CaO" : teplot(4).udaj1 = 84 : teplot(4).udaj2 = 40
        teplot(5).vzorec = "MgO" : teplot(5).udaj1 = 140 : teplot(5).udaj2 = 35
        teplot(6).vzorec = "BaO" : teplot(6).udaj1 = 213 : teplot(6).udaj2 = 20
        teplot(7).vzorec = "K2O" : teplot(7).udaj1 = 94 : teplot(7).udaj2 = 28
        teplot(8).vzorec = "Na2O" : teplot(8).udaj1 = 62 : teplot(8).udaj2 = 36
        teplot(9).vzorec = "B2O3" : teplot(9).udaj1 = 70 : teplot(9).udaj2 = 75
        teplot(10).vzorec = "Al2O3" : teplot(10).udaj1 = 59 : teplot(10).udaj2 = 42
        teplot(11).vzorec = "P2O5" : teplot(11).udaj1 = 0 : teplot(11).udaj2 = 0
        teplot(12).vzorec = "Sb2O3" : teplot(12).udaj1 = 154 : teplot(12).udaj2 = 24
        teplot(13).vzorec = "As2O3" : teplot(13).udaj1 = 107 : teplot(13).udaj2 = 34
        teplot(14).vzorec = "Se" : teplot(14).udaj1 = 0 : teplot(14).udaj2 = 0
        teplot(15).vzorec = "CdO" : teplot(15).udaj1 = 0 : teplot(15).udaj2 = 0
        teplot(16).vzorec = "Au" : teplot(16).udaj1 = 0 : teplot(16).udaj2 = 0
        teplot(17).vzorec = "Nd2O3" : teplot(17).udaj1 = 0 : teplot(17).udaj2 = 0
        teplot(18).vzorec = "Li2O" : teplot(18).udaj1 = 0 : teplot(18).udaj2 = 0
        teplot(19).vzorec = "CuO" : teplot(19).udaj1 = 0 : teplot(19).udaj2 = 0
        teplot(20).vzorec = "Fe2O3" : teplot(20).udaj1 = 0 : teplot(20).udaj2 = 0
        teplot(21).vzorec = "CoO" : teplot(21).udaj1 = 0 : teplot(21).udaj2 = 0
        teplot(22).vzorec = "Cr2O3" : teplot(22).udaj1 = 0 : teplot(22).udaj2 = 0
        teplot(23).vzorec = "Ag" : teplot(23).udaj1 = 0 : teplot(23).udaj2 = 0
        teplot(24).vzorec = "MnO2" : teplot(24).udaj1 = 0 : teplot(24).udaj2 = 0
        teplot(25).vzorec = "CeO2" : teplot(25).udaj1 = 0 : teplot(25).udaj2 = 0
        teplot(26).vzorec = "NiO" : teplot(26).udaj1 = 0 : teplot(26).udaj2 = 0
        teplot(27).vzorec = "TiO" : teplot(27).udaj1 = 0 : teplot(27).udaj2 = 0
        teplot(28).vzorec = "SnO" : teplot(28).udaj1 = 0 : teplot(28).udaj2 = 0
        teplot(29).vzorec = "UO2" : teplot(29).udaj1 = 0 : teplot(29).udaj2 = 0
        teplot(30).vzorec = "F-" : teplot(30).udaj1 = 0 : teplot(30).udaj2 = 0
        teplot(31).vzorec = "Cl-" : teplot(31).udaj1 = 0 : teplot(31).udaj2 = 0
        teplot(32).vzorec = "SO4 2-" : teplot(32).udaj1 = 0 : teplot(32).udaj2 = 0
        teplot(33).vzorec = "NO3-" : teplot(33).udaj1 = 0 : teplot(33).udaj2 = 0
        teplot(34).vzorec = "S 2-" : teplot(34).udaj1 = 0 : teplot(34).udaj2 = 0
        teplot(35).vzorec = "C" : teplot(35).udaj1 = 0 : teplot(35).udaj2 = 0
        teplot(36).vzorec = "S" : teplot(36).udaj1 = 0 : teplot(36).udaj2 = 0
        teplot(37).vzorec = "Rb2O" : teplot(37).udaj1 = 0 : teplot(37).udaj2 = 0
        teplot(38).vzorec = "Cs2O" : teplot(38).udaj1 = 0 : teplot(38).udaj2 = 0
        teplot(39).vzorec = "BeO" : teplot(39).udaj1 = 0 : teplot(39).udaj2 = 0
        teplot(40).vzorec = "SrO" : teplot(40).udaj1 = 0 : teplot(40).udaj2 = 0
        teplot(41).vzorec = "Ga2O3" : teplot(41).udaj1 = 0 : teplot(41).udaj2 = 0
        teplot(42).vzorec = "In2O3" : teplot(42).udaj1 = 0 : teplot(42).udaj2 = 0
        teplot(43).vzorec = "Sc2O3" : teplot(43).udaj1 = 0 : teplot(43).udaj2 = 0
        teplot(44).vzorec = "Y2O3" : teplot(44).udaj1 = 0 : teplot(44).udaj2 = 0
        teplot(45).vzorec = "La2O3" : teplot(45).udaj1 = 0 : teplot(45).udaj2 = 0
        teplot(46).vzorec = "Tl2O" : teplot(46).udaj1 = 0 : teplot(46).udaj2 = 0
        teplot(47).vzorec = "GeO2" : teplot(47).udaj1 = 0 : teplot(47).udaj2 = 0
        teplot(48).vzorec = "ZrO2" : teplot(48).udaj1 = 0 : teplot(48).udaj2 = 0
        teplot(49).vzorec = "HfO2" : teplot(49).udaj1 = 0 : teplot(49).udaj2 = 0
        teplot(50).vzorec = "SnO2" : teplot(50).udaj1 = 0 : teplot(50).udaj2 = 0
        teplot(51).vzorec = "Bi2O3" : teplot(51).udaj1 = 0 : teplot(51).udaj2 = 0
        teplot(52).vzorec = "Nb2O5" : teplot(52).udaj1 = 0 : teplot(52).udaj2 = 0
        ' teplot ends with rows 14 to 53 at 0, the same empty stretch as cp, so the two tables
        ' fill exactly the same twelve rows: 1 to 10, 12 and 13.
        teplot(53).vzorec = "Ta2O5" : teplot(53).udaj1 = 0 : teplot(53).udaj2 = 0

        ' Only SiO2, PbO, ZnO, CaO, BaO, K2O, Na2O, Al2O3, Sb2O3 and As2O3 have entries. MgO, B2O3
        ' and P2O5 are 0 in both fields even though most other tables give them values. Factors
        ' here run into the tens of thousands, for example CaO at 37700.
        ye(1).vzorec = "SiO2" : ye(1).udaj1 = 60 : ye(1).udaj2 = 6690
        ye(2).vzorec = "PbO" : ye(2).udaj1 = 343 : ye(2).udaj2 = 3550
        ye(3).vzorec = "ZnO" : ye(3).udaj1 = 223 : ye(3).udaj2 = 13100
        ' CaO at 37700 is nearly three times the next largest ye factor, ZnO at 13100, and more
        ' than twelve times the smallest, K2O at 3100.
        ye(4).vzorec = "CaO" : ye(4).udaj1 = 84 : ye(4).udaj2 = 37700
        ye(5).vzorec = "MgO" : ye(5).udaj1 = 0 : ye(5).udaj2 = 0
        ye(6).vzorec = "BaO" : ye(6).udaj1 = 213 : ye(6).udaj2 = 7960
        ye(7).vzorec = "K2O" : ye(7).udaj1 = 94 : ye(7).udaj2 = 3100
        ye(8).vzorec = "Na2O" : ye(8).udaj1 = 62 : ye(8).udaj2 = 6380
        ye(9).vzorec = "B2O3" : ye(9).udaj1 = 0 : ye(9).udaj2 = 0
        ye(10).vzorec = "Al2O3" : ye(10).udaj1 = 59 : ye(10).udaj2 = 11300
        ye(11).vzorec = "P2O5" : ye(11).udaj1 = 0 : ye(11).udaj2 = 0
        ye(12).vzorec = "Sb2O3" : ye(12).udaj1 = 154 : ye(12).udaj2 = 6150
        ye(13).vzorec = "As2O3" : ye(13).udaj1 = 107 : ye(13).udaj2 = 3500
        ye(14).vzorec = "Se" : ye(14).udaj1 = 0 : ye(14).udaj2 = 0
        ye(15).vzorec = "CdO" : ye(15).udaj1 = 0 : ye(15).udaj2 = 0
        ye(16).vzorec = "Au" : ye(16).udaj1 = 0 : ye(16).udaj2 = 0
        ye(17).vzorec = "Nd2O3" : ye(17).udaj1 = 0 : ye(17).udaj2 = 0
        ye(18).vzorec = "Li2O" : ye(18).udaj1 = 0 : ye(18).udaj2 = 0
        ye(19).vzorec = "CuO" : ye(19).udaj1 = 0 : ye(19).udaj2 = 0
        ye(20).vzorec = "Fe2O3" : ye(20).udaj1 = 0 : ye(20).udaj2 = 0
        ye(21).vzorec = "CoO" : ye(21).udaj1 = 0 : ye(21).udaj2 = 0
        ye(22).vzorec = "Cr2O3" : ye(22).udaj1 = 0 : ye(22).udaj2 = 0
        ye(23).vzorec = "Ag" : ye(23).udaj1 = 0 : ye(23).udaj2 = 0
        ye(24).vzorec = "MnO2" : ye(24).udaj1 = 0 : ye(24).udaj2 = 0
        ye(25).vzorec = "CeO2" : ye(25).udaj1 = 0 : ye(25).udaj2 = 0
        ye(26).vzorec = "NiO" : ye(26).udaj1 = 0 : ye(26).udaj2 = 0
        ye(27).vzorec = "TiO" : ye(27).udaj1 = 0 : ye(27).udaj2 = 0
        ye(28).vzorec = "SnO" : ye(28).udaj1 = 0 : ye(28).udaj2 = 0
        ye(29).vzorec = "UO2" : ye(29).udaj1 = 0 : ye(29).udaj2 = 0
        ye(30).vzorec = "F-" : ye(30).udaj1 = 0 : ye(30).udaj2 = 0
        ye(31).vzorec = "Cl-" : ye(31).udaj1 = 0 : ye(31).udaj2 = 0
        ye(32).vzorec = "SO4 2-" : ye(32).udaj1 = 0 : ye(32).udaj2 = 0
        ye(33).vzorec = "NO3-" : ye(33).udaj1 = 0 : ye(33).udaj2 = 0
        ye(34).vzorec = "S 2-" : ye(34).udaj1 = 0 : ye(34).udaj2 = 0
        ye(35).vzorec = "C" : ye(35).udaj1 = 0 : ye(35).udaj2 = 0
        ye(36).vzorec = "S" : ye(36).udaj1 = 0 : ye(36).udaj2 = 0
        ye(37).vzorec = "Rb2O" : ye(37).udaj1 = 0 : ye(37).udaj2 = 0
        ye(38).vzorec = "Cs2O" : ye(38).udaj1 = 0 : ye(38).udaj2 = 0
        ye(39).vzorec = "BeO" : ye(39).udaj1 = 0 : ye(39).udaj2 = 0
        ye(40).vzorec = "SrO" : ye(40).udaj1 = 0 : ye(40).udaj2 = 0
        ye(41).vzorec = "Ga2O3" : ye(41).udaj1 = 0 : ye(41).udaj2 = 0
        ye(42).vzorec = "In2O3" : ye(42).udaj1 = 0 : ye(42).udaj2 = 0
        ye(43).vzorec = "Sc2O3" : ye(43).udaj1 = 0 : ye(43).udaj2 = 0
        ye(44).vzorec = "Y2O3" : ye(44).udaj1 = 0 : ye(44).udaj2 = 0
        ye(45).vzorec = "La2O3" : ye(45).udaj1 = 0 : ye(45).udaj2 = 0
        ye(46).vzorec = "Tl2O" : ye(46).udaj1 = 0 : ye(46).udaj2 = 0
        ye(47).vzorec = "GeO2" : ye(47).udaj1 = 0 : ye(47).udaj2 = 0
        ye(48).vzorec = "ZrO2" : ye(48).udaj1 = 0 : ye(48).udaj2 = 0
        ye(49).vzorec = "HfO2" : ye(49).udaj1 = 0 : ye(49).udaj2 = 0
        ye(50).vzorec = "SnO2" : ye(50).udaj1 = 0 : ye(50).udaj2 = 0
        ye(51).vzorec = "Bi2O3" : ye(51).udaj1 = 0 : ye(51).udaj2 = 0
        ye(52).vzorec = "Nb2O5" : ye(52).udaj1 = 0 : ye(52).udaj2 = 0
        ye(53).vzorec = "Ta2O5" : ye(53).udaj1 = 0 : ye(53).udaj2 = 0

        ' In the three lakat tables the coefficient sits in udaj1, and udaj2 is 0 on every row.
        ' That is the reverse of the tables above, where udaj2 holds the per-component factor.
        ' Reading udaj2 here gives 0 for every component. Only SiO2, PbO, ZnO, CaO, MgO, BaO, K2O,
        ' Na2O, Al2O3 and Li2O have non-zero coefficients. B2O3 is 0.
        lakat_a(1).vzorec = "SiO2" : lakat_a(1).udaj1 = 1.50848 : lakat_a(1).udaj2 = 0
        lakat_a(2).vzorec = "PbO" : lakat_a(2).udaj1 = 1.32178 : lakat_a(2).udaj2 = 0
        lakat_a(3).vzorec = "ZnO" : lakat_a(3).udaj1 = 3.13803 : lakat_a(3).udaj2 = 0
        lakat_a(4).vzorec = "CaO" : lakat_a(4).udaj1 = 1.22366 : lakat_a(4).udaj2 = 0
        ' MgO is 0 in ye but non-zero in all three lakat tables: 5.63513 here, 6590 in lakat_b and
        ' −410.44 in lakat_t.
        lakat_a(5).vzorec = "MgO" : lakat_a(5).udaj1 = 5.63513 : lakat_a(5).udaj2 = 0
        lakat_a(6).vzorec = "BaO" : lakat_a(6).udaj1 = 1.73879 : lakat_a(6).udaj2 = 0
        lakat_a(7).vzorec = "K2O" : lakat_a(7).udaj1 = 0.90479 : lakat_a(7).udaj2 = 0
        lakat_a(8).vzorec = "Na2O" : lakat_a(8).udaj1 = -1.37112 : lakat_a(8).udaj2 = 0
        ' B2O3 has a factor in every udaj2 table except ye, yet it is 0 in all three lakat tables.
        lakat_a(9).vzorec = "B2O3" : lakat_a(9).udaj1 = 0 : lakat_a(9).udaj2 = 0
        ' Al2O3's coefficients are 1.29799, 2830 and 308.48 in lakat_a, lakat_b and lakat_t,
        ' positive in all three. SiO2 and Al2O3 are the only components positive in every lakat
        ' table.
        lakat_a(10).vzorec = "Al2O3" : lakat_a(10).udaj1 = 1.29799 : lakat_a(10).udaj2 = 0
        lakat_a(11).vzorec = "P2O5" : lakat_a(11).udaj1 = 0 : lakat_a(11).udaj2 = 0
        lakat_a(12).vzorec = "Sb2O3" : lakat_a(12).udaj1 = 0 : lakat_a(12).udaj2 = 0
        lakat_a(13).vzorec = "As2O3" : lakat_a(13).udaj1 = 0 : lakat_a(13).udaj2 = 0
        lakat_a(14).vzorec = "Se" : lakat_a(14).udaj1 = 0 : lakat_a(14).udaj2 = 0
        lakat_a(15).vzorec = "CdO" : lakat_a(15).udaj1 = 0 : lakat_a(15).udaj2 = 0
        lakat_a(16).vzorec = "Au" : lakat_a(16).udaj1 = 0 : lakat_a(16).udaj2 = 0
        lakat_a(17).vzorec = "Nd2O3" : lakat_a(17).udaj1 = 0 : lakat_a(17).udaj2 = 0
        ' Li2O at 18 is the one lakat component outside rows 1 to 10. B2O3 at 9, rows 11 to 17 and
        ' every row after 18 are 0 in all three lakat tables.
        lakat_a(18).vzorec = "Li2O" : lakat_a(18).udaj1 = 0.90151 : lakat_a(18).udaj2 = 0
        lakat_a(19).vzorec = "CuO" : lakat_a(19).udaj1 = 0 : lakat_a(19).udaj2 = 0
        lakat_a(20).vzorec = "Fe2O3" : lakat_a(20).udaj1 = 0 : lakat_a(20).udaj2 = 0
        lakat_a(21).vzorec = "CoO" : lakat_a(21).udaj1 = 0 : lakat_a(21).udaj2 = 0
        lakat_a(22).vzorec = "Cr2O3" : lakat_a(22).udaj1 = 0 : lakat_a(22).udaj2 = 0
        lakat_a(23).vzorec = "Ag" : lakat_a(23).udaj1 = 0 : lakat_a(23).udaj2 = 0
        lakat_a(24).vzorec = "MnO2" : lakat_a(24).udaj1 = 0 : lakat_a(24).udaj2 = 0
        lakat_a(25).vzorec = "CeO2" : lakat_a(25).udaj1 = 0 : lakat_a(25).udaj2 = 0
        lakat_a(26).vzorec = "NiO" : lakat_a(26).udaj1 = 0 : lakat_a(26).udaj2 = 0
        lakat_a(27).vzorec = "TiO" : lakat_a(27).udaj1 = 0 : lakat_a(27).udaj2 = 0
        lakat_a(28).vzorec = "SnO" : lakat_a(28).udaj1 = 0 : lakat_a(28).udaj2 = 0
        lakat_a(29).vzorec = "UO2" : lakat_a(29).udaj1 = 0 : lakat_a(29).udaj2 = 0
        lakat_a(30).vzorec = "F-" : lakat_a(30).udaj1 = 0 : lakat_a(30).udaj2 = 0
        lakat_a(31).vzorec = "Cl-" : lakat_a(31).udaj1 = 0 : lakat_a(31).udaj2 = 0
        lakat_a(32).vzorec = "SO4 2-" : lakat_a(32).udaj1 = 0 : lakat_a(32).udaj2 = 0
        lakat_a(33).vzorec = "NO3-" : lakat_a(33).udaj1 = 0 : lakat_a(33).udaj2 = 0
        lakat_a(34).vzorec = "S 2-" : lakat_a(34).udaj1 = 0 : lakat_a(34).udaj2 = 0
        lakat_a(35).vzorec = "C" : lakat_a(35).udaj1 = 0 : lakat_a(35).udaj2 = 0
        lakat_a(36).vzorec = "S" : lakat_a(36).udaj1 = 0 : lakat_a(36).udaj2 = 0
        lakat_a(37).vzorec = "Rb2O" : lakat_a(37).udaj1 = 0 : lakat_a(37).udaj2 = 0
        lakat_a(38).vzorec = "Cs2O" : lakat_a(38).udaj1 = 0 : lakat_a(38).udaj2 = 0
        lakat_a(39).vzorec = "BeO" : lakat_a(39).udaj1 = 0 : lakat_a(39).udaj2 = 0
        lakat_a(40).vzorec = "SrO" : lakat_a(40).udaj1 = 0 : lakat_a(40).udaj2 = 0
        lakat_a(41).vzorec = "Ga2O3" : lakat_a(41).udaj1 = 0 : lakat_a(41).udaj2 = 0
        lakat_a(42).vzorec = "In2O3" : lakat_a(42).udaj1 = 0 : lakat_a(42).udaj2 = 0
        lakat_a(43).vzorec = "Sc2O3" : lakat_a(43).udaj1 = 0 : lakat_a(43).udaj2 = 0
        lakat_a(44).vzorec = "Y2O3" : lakat_a(44).udaj1 = 0 : lakat_a(44).udaj2 = 0
        lakat_a(45).vzorec = "La2O3" : lakat_a(45).udaj1 = 0 : lakat_a(45).udaj2 = 0
        lakat_a(46).vzorec = "Tl2O" : lakat_a(46).udaj1 = 0 : lakat_a(46).udaj2 = 0
        lakat_a(47).vzorec = "GeO2" : lakat_a(47).udaj1 = 0 : lakat_a(47).udaj2 = 0
        lakat_a(48).vzorec = "ZrO2" : lakat_a(48).udaj1 = 0 : lakat_a(48).udaj2 = 0
        lakat_a(49).vzorec = "HfO2" : lakat_a(49).udaj1 = 0 : lakat_a(49).udaj2 = 0
        lakat_a(50).vzorec = "SnO2" : lakat_a(50).udaj1 = 0 : lakat_a(50).udaj2 = 0
        lakat_a(51).vzorec = "Bi2O3" : lakat_a(51).udaj1 = 0 : lakat_a(51).udaj2 = 0
        lakat_a(52).vzorec = "Nb2O5" : lakat_a(52).udaj1 = 0 : lakat_a(52).udaj2 = 0
        lakat_a(53).vzorec = "Ta2O5" : lakat_a(53).udaj1 = 0 : lakat_a(53).udaj2 = 0

        ' Same layout as lakat_a: the value is in udaj1, udaj2 is always 0, and the same ten
        ' components are non-zero. Signs are mixed, for example PbO −3650.3 against SiO2 5991.5.
        lakat_b(1).vzorec = "SiO2" : lakat_b(1).udaj1 = 5991.5 : lakat_b(1).udaj2 = 0
        lakat_b(2).vzorec = "PbO" : lakat_b(2).udaj1 = -3650.3 : lakat_b(2).udaj2 = 0
        lakat_b(3).vzorec = "ZnO" : lakat_b(3).udaj1 = 1121.1 : lakat_b(3).udaj2 = 0
        lakat_b(4).vzorec = "CaO" : lakat_b(4).udaj1 = -4566.7 : lakat_b(4).udaj2 = 0
        lakat_b(5).vzorec = "MgO" : lakat_b(5).udaj1 = 6590 : lakat_b(5).udaj2 = 0
        lakat_b(6).vzorec = "BaO" : lakat_b(6).udaj1 = -3622.9 : lakat_b(6).udaj2 = 0
        lakat_b(7).vzorec = "K2O" : lakat_b(7).udaj1 = -1519 : lakat_b(7).udaj2 = 0
        ' Na2O is negative in all three lakat tables, −1.37112, −6802 and −53.25, and it is the
        ' only component that is.
        lakat_b(8).vzorec = "Na2O" : lakat_b(8).udaj1 = -6802 : lakat_b(8).udaj2 = 0
        lakat_b(9).vzorec = "B2O3" : lakat_b(9).udaj1 = 0 : lakat_b(9).udaj2 = 0
        lakat_b(10).vzorec = "Al2O3" : lakat_b(10).udaj1 = 2830 : lakat_b(10).udaj2 = 0
        lakat_b(11).vzorec = "P2O5" : lakat_b(11).udaj1 = 0 : lakat_b(11).udaj2 = 0
        lakat_b(12).vzorec = "Sb2O3" : lakat_b(12).udaj1 = 0 : lakat_b(12).udaj2 = 0
        lakat_b(13).vzorec = "As2O3" : lakat_b(13).udaj1 = 0 : lakat_b(13).udaj2 = 0
        lakat_b(14).vzorec = "Se" : lakat_b(14).udaj1 = 0 : lakat_b(14).udaj2 = 0
        lakat_b(15).vzorec = "CdO" : lakat_b(15).udaj1 = 0 : lakat_b(15).udaj2 = 0
        lakat_b(16).vzorec = "Au" : lakat_b(16).udaj1 = 0 : lakat_b(16).udaj2 = 0
        lakat_b(17).vzorec = "Nd2O3" : lakat_b(17).udaj1 = 0 : lakat_b(17).udaj2 = 0
        lakat_b(18).vzorec = "Li2O" : lakat_b(18).udaj1 = -611.6 : lakat_b(18).udaj2 = 0
        lakat_b(19).vzorec = "CuO" : lakat_b(19).udaj1 = 0 : lakat_b(19).udaj2 = 0
        lakat_b(20).vzorec = "Fe2O3" : lakat_b(20).udaj1 = 0 : lakat_b(20).udaj2 = 0
        lakat_b(21).vzorec = "CoO" : lakat_b(21).udaj1 = 0 : lakat_b(21).udaj2 = 0
        lakat_b(22).vzorec = "Cr2O3" : lakat_b(22).udaj1 = 0 : lakat_b(22).udaj2 = 0
        lakat_b(23).vzorec = "Ag" : lakat_b(23).udaj1 = 0 : lakat_b(23).udaj2 = 0
        lakat_b(24).vzorec = "MnO2" : lakat_b(24).udaj1 = 0 : lakat_b(24).udaj2 = 0
        lakat_b(25).vzorec = "CeO2" : lakat_b(25).udaj1 = 0 : lakat_b(25).udaj2 = 0
        lakat_b(26).vzorec = "NiO" : lakat_b(26).udaj1 = 0 : lakat_b(26).udaj2 = 0
        lakat_b(27).vzorec = "TiO" : lakat_b(27).udaj1 = 0 : lakat_b(27).udaj2 = 0
        lakat_b(28).vzorec = "SnO" : lakat_b(28).udaj1 = 0 : lakat_b(28).udaj2 = 0
        lakat_b(29).vzorec = "UO2" : lakat_b(29).udaj1 = 0 : lakat_b(29).udaj2 = 0
        lakat_b(30).vzorec = "F-" : lakat_b(30).udaj1 = 0 : lakat_b(30).udaj2 = 0
        lakat_b(31).vzorec = "Cl-" : lakat_b(31).udaj1 = 0 : lakat_b(31).udaj2 = 0
        lakat_b(32).vzorec = "SO4 2-" : lakat_b(32).udaj1 = 0 : lakat_b(32).udaj2 = 0
        lakat_b(33).vzorec = "NO3-" : lakat_b(33).udaj1 = 0 : lakat_b(33).udaj2 = 0
        lakat_b(34).vzorec = "S 2-" : lakat_b(34).udaj1 = 0 : lakat_b(34).udaj2 = 0
        lakat_b(35).vzorec = "C" : lakat_b(35).udaj1 = 0 : lakat_b(35).udaj2 = 0
        lakat_b(36).vzorec = "S" : lakat_b(36).udaj1 = 0 : lakat_b(36).udaj2 = 0
        lakat_b(37).vzorec = "Rb2O" : lakat_b(37).udaj1 = 0 : lakat_b(37).udaj2 = 0
        lakat_b(38).vzorec = "Cs2O" : lakat_b(38).udaj1 = 0 : lakat_b(38).udaj2 = 0
        lakat_b(39).vzorec = "BeO" : lakat_b(39).udaj1 = 0 : lakat_b(39).udaj2 = 0
        lakat_b(40).vzorec = "SrO" : lakat_b(40).udaj1 = 0 : lakat_b(40).udaj2 = 0
        lakat_b(41).vzorec = "Ga2O3" : lakat_b(41).udaj1 = 0 : lakat_b(41).udaj2 = 0
        lakat_b(42).vzorec = "In2O3" : lakat_b(42).udaj1 = 0 : lakat_b(42).udaj2 = 0
        lakat_b(43).vzorec = "Sc2O3" : lakat_b(43).udaj1 = 0 : lakat_b(43).udaj2 = 0
        lakat_b(44).vzorec = "Y2O3" : lakat_b(44).udaj1 = 0 : lakat_b(44).udaj2 = 0
        lakat_b(45).vzorec = "La2O3" : lakat_b(45).udaj1 = 0 : lakat_b(45).udaj2 = 0
        lakat_b(46).vzorec = "Tl2O" : lakat_b(46).udaj1 = 0 : lakat_b(46).udaj2 = 0
        lakat_b(47).vzorec = "GeO2" : lakat_b(47).udaj1 = 0 : lakat_b(47).udaj2 = 0
        lakat_b(48).vzorec = "ZrO2" : lakat_b(48).udaj1 = 0 : lakat_b(48).udaj2 = 0
        lakat_b(49).vzorec = "HfO2" : lakat_b(49).udaj1 = 0 : lakat_b(49).udaj2 = 0
        lakat_b(50).vzorec = "SnO2" : lakat_b(50).udaj1 = 0 : lakat_b(50).udaj2 = 0
        lakat_b(51).vzorec = "Bi2O3" : lakat_b(51).udaj1 = 0 : lakat_b(51).udaj2 = 0
        lakat_b(52).vzorec = "Nb2O5" : lakat_b(52).udaj1 = 0 : lakat_b(52).udaj2 = 0
        lakat_b(53).vzorec = "Ta2O5" : lakat_b(53).udaj1 = 0 : lakat_b(53).udaj2 = 0

        ' Same layout again: the value is in udaj1 and udaj2 is 0, with non-zero entries only for
        ' the same ten components. Li2O carries the largest magnitude, −1515.11.
        lakat_t(1).vzorec = "SiO2" : lakat_t(1).udaj1 = 195.29 : lakat_t(1).udaj2 = 0
        lakat_t(2).vzorec = "PbO" : lakat_t(2).udaj1 = -207.86 : lakat_t(2).udaj2 = 0
        lakat_t(3).vzorec = "ZnO" : lakat_t(3).udaj1 = -49.03 : lakat_t(3).udaj2 = 0
        ' CaO at 584.23 is the largest positive lakat_t coefficient. Li2O at −1515.11 is the only
        ' magnitude above 600.
        lakat_t(4).vzorec = "CaO" : lakat_t(4).udaj1 = 584.23 : lakat_t(4).udaj2 = 0
        lakat_t(5).vzorec = "MgO" : lakat_t(5).udaj1 = -410.44 : lakat_t(5).udaj2 = 0
        lakat_t(6).vzorec = "BaO" : lakat_t(6).udaj1 = 95.4 : lakat_t(6).udaj2 = 0
        lakat_t(7).vzorec = "K2O" : lakat_t(7).udaj1 = -253.6 : lakat_t(7).udaj2 = 0
        lakat_t(8).vzorec = "Na2O" : lakat_t(8).udaj1 = -53.25 : lakat_t(8).udaj2 = 0
        lakat_t(9).vzorec = "B2O3" : lakat_t(9).udaj1 = 0 : lakat_t(9).udaj2 = 0
        lakat_t(10).vzorec = "Al2O3" : lakat_t(10).udaj1 = 308.48 : lakat_t(10).udaj2 = 0
        lakat_t(11).vzorec = "P2O5" : lakat_t(11).udaj1 = 0 : lakat_t(11).udaj2 = 0
        lakat_t(12).vzorec = "Sb2O3" : lakat_t(12).udaj1 = 0 : lakat_t(12).udaj2 = 0
        lakat_t(13).vzorec = "As2O3" : lakat_t(13).udaj1 = 0 : lakat_t(13).udaj2 = 0
        lakat_t(14).vzorec = "Se" : lakat_t(14).udaj1 = 0 : lakat_t(14).udaj2 = 0
        lakat_t(15).vzorec = "CdO" : lakat_t(15).udaj1 = 0 : lakat_t(15).udaj2 = 0
        lakat_t(16).vzorec = "Au" : lakat_t(16).udaj1 = 0 : lakat_t(16).udaj2 = 0
        lakat_t(17).vzorec = "Nd2O3" : lakat_t(17).udaj1 = 0 : lakat_t(17).udaj2 = 0
        lakat_t(18).vzorec = "Li2O" : lakat_t(18).udaj1 = -1515.11 : lakat_t(18).udaj2 = 0
        lakat_t(19).vzorec = "CuO" : lakat_t(19).udaj1 = 0 : lakat_t(19).udaj2 = 0
        lakat_t(20).vzorec = "Fe2O3" : lakat_t(20).udaj1 = 0 : lakat_t(20).udaj2 = 0
        lakat_t(21).vzorec = "CoO" : lakat_t(21).udaj1 = 0 : lakat_t(21).udaj2 = 0
        lakat_t(22).vzorec = "Cr2O3" : lakat_t(22).udaj1 = 0 : lakat_t(22).udaj2 = 0
        lakat_t(23).vzorec = "Ag" : lakat_t(23).udaj1 = 0 : lakat_t(23).udaj2 = 0
        lakat_t(24).vzorec = "MnO2" : lakat_t(24).udaj1 = 0 : lakat_t(24).udaj2 = 0
        lakat_t(25).vzorec = "CeO2" : lakat_t(25).udaj1 = 0 : lakat_t(25).udaj2 = 0
        lakat_t(26).vzorec = "NiO" : lakat_t(26).udaj1 = 0 : lakat_t(26).udaj2 = 0
        lakat_t(27).vzorec = "TiO" : lakat_t(27).udaj1 = 0 : lakat_t(27).udaj2 = 0
        lakat_t(28).vzorec = "SnO" : lakat_t(28).udaj1 = 0 : lakat_t(28).udaj2 = 0
        lakat_t(29).vzorec = "UO2" : lakat_t(29).udaj1 = 0 : lakat_t(29).udaj2 = 0
        lakat_t(30).vzorec = "F-" : lakat_t(30).udaj1 = 0 : lakat_t(30).udaj2 = 0
        lakat_t(31).vzorec = "Cl-" : lakat_t(31).udaj1 = 0 : lakat_t(31).udaj2 = 0
        lakat_t(32).vzorec = "SO4 2-" : lakat_t(32).udaj1 = 0 : lakat_t(32).udaj2 = 0
        lakat_t(33).vzorec = "NO3-" : lakat_t(33).udaj1 = 0 : lakat_t(33).udaj2 = 0
        lakat_t(34).vzorec = "S 2-" : lakat_t(34).udaj1 = 0 : lakat_t(34).udaj2 = 0
        lakat_t(35).vzorec = "C" : lakat_t(35).udaj1 = 0 : lakat_t(35).udaj2 = 0
        lakat_t(36).vzorec = "S" : lakat_t(36).udaj1 = 0 : lakat_t(36).udaj2 = 0
        lakat_t(37).vzorec = "Rb2O" : lakat_t(37).udaj1 = 0 : lakat_t(37).udaj2 = 0
        lakat_t(38).vzorec = "Cs2O" : lakat_t(38).udaj1 = 0 : lakat_t(38).udaj2 = 0
        lakat_t(39).vzorec = "BeO" : lakat_t(39).udaj1 = 0 : lakat_t(39).udaj2 = 0
        lakat_t(40).vzorec = "SrO" : lakat_t(40).udaj1 = 0 : lakat_t(40).udaj2 = 0
        lakat_t(41).vzorec = "Ga2O3" : lakat_t(41).udaj1 = 0 : lakat_t(41).udaj2 = 0
        lakat_t(42).vzorec = "In2O3" : lakat_t(42).udaj1 = 0 : lakat_t(42).udaj2 = 0
        lakat_t(43).vzorec = "Sc2O3" : lakat_t(43).udaj1 = 0 : lakat_t(43).udaj2 = 0
        lakat_t(44).vzorec = "Y2O3" : lakat_t(44).udaj1 = 0 : lakat_t(44).udaj2 = 0
        lakat_t(45).vzorec = "La2O3" : lakat_t(45).udaj1 = 0 : lakat_t(45).udaj2 = 0
        lakat_t(46).vzorec = "Tl2O" : lakat_t(46).udaj1 = 0 : lakat_t(46).udaj2 = 0
        lakat_t(47).vzorec = "GeO2" : lakat_t(47).udaj1 = 0 : lakat_t(47).udaj2 = 0
        lakat_t(48).vzorec = "ZrO2" : lakat_t(48).udaj1 = 0 : lakat_t(48).udaj2 = 0
        lakat_t(49).vzorec = "HfO2" : lakat_t(49).udaj1 = 0 : lakat_t(49).udaj2 = 0
        lakat_t(50).vzorec = "SnO2" : lakat_t(50).udaj1 = 0 : lakat_t(50).udaj2 = 0
        lakat_t(51).vzorec = "Bi2O3" : lakat_t(51).udaj1 = 0 : lakat_t(51).udaj2 = 0
        lakat_t(52).vzorec = "Nb2O5" : lakat_t(52).udaj1 = 0 : lakat_t(52).udaj2 = 0
        ' lakat_t(53) is the routine's last write. The tables are filled in sequence, so an
        ' exception on an earlier line, for example an index past an array's upper bound, would
        ' stop the routine and leave every later table unfilled.
        lakat_t(53).vzorec = "Ta2O5" : lakat_t(53).udaj1 = 0 : lakat_t(53).udaj2 = 0
    End Sub
End Module
