''' <summary>
''' Drives the calculation windows through their controls and checks the result boxes against values
''' worked by hand, with German decimal commas. Each test opens its window by naming a main-menu
''' tab, a button and the window it expects. It types into the input boxes and reads the results
''' straight away, so the windows recompute on every text change without a separate calculate click.
''' The motor-terms and friction tests also save rows through their windows. They first send an
''' over-long text that the database refuses, then a fresh name, and then check the stored row and
''' the reloaded list.
''' </summary>
Public Class BerechnungenTests

    <Fact>
    Public Sub MotorBegriffeAnzeigenAnlegenUndÄndern()
        Run(Sub()
                Dim f = Öffnen("TP_Elektrotechnik", "BTM_Motoren", "FRM_Motoren")
                Ctl(f, "CBO_Begriffe_Motor").SelectedItem = "Schlupf"
                Assert.StartsWith("Unterschied zwischen Drehfeld", Ctl(f, "TXT_Motoren_Begriffe").Text)

                Dim begriff = Neu("Begriff")
                Ctl(f, "BTM_anlegen").PerformClick()
                Ctl(f, "TXT_Begriff").Text = begriff
                Ctl(f, "TXT_Motoren_Begriffe").Text = Zulang
                ' The over-long description is refused with exactly one message starting "Data too
                ' long", and the typed term stays in its box so it can be corrected and saved
                ' again.
                Assert.StartsWith("Data too long", Assert.Single(Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick())))
                Assert.Equal(begriff, Ctl(f, "TXT_Begriff").Text)
                Ctl(f, "TXT_Motoren_Begriffe").Text = "alt"
                ' The combo already lists the new term right after the successful save, so the
                ' window reloads its list from the table after inserting.
                Assert.Equal({"Daten wurden angelegt!"}, Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick()))
                Assert.Contains(begriff, Einträge(Ctl(f, "CBO_Begriffe_Motor").Items))

                Ctl(f, "CBO_Begriffe_Motor").SelectedItem = begriff
                Ctl(f, "BTM_Change").PerformClick()
                Ctl(f, "TXT_Motoren_Begriffe").Text = Zulang
                Assert.StartsWith("Data too long", Assert.Single(Meldungen(Sub() Ctl(f, "BTM_SaveChange").PerformClick())))
                Ctl(f, "TXT_Motoren_Begriffe").Text = "neu"
                ' The message of this change is not checked. Selecting the term again reloads its
                ' text, and finding "neu" proves the change reached the database.
                Meldungen(Sub() Ctl(f, "BTM_SaveChange").PerformClick())
                Ctl(f, "CBO_Begriffe_Motor").SelectedItem = begriff
                Assert.Equal("neu", Ctl(f, "TXT_Motoren_Begriffe").Text)

                Ctl(f, "BTM_Motor_Berechnung").PerformClick()
                Assert.NotNull(Offen("FRM_Berechnungen_Motor"))
                Offen("FRM_Berechnungen_Motor").Close()
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub MotorLeistungWirkungsgradDrehmomentUndTrägheit()
        Run(Sub()
                Dim f = Öffnen("TP_Berechnungen", "BTM_Berechnung_Motor", "FRM_Berechnungen_Motor")
                Ctl(f, "TXT_P2_Wirkungsgrad").Text = "5"
                Ctl(f, "TXT_U_Wirkungsgrad").Text = "400"
                Ctl(f, "TXT_I_Wirkungsgrad").Text = "10"
                Ctl(f, "TXT_Phi_Wirkungsgrad").Text = "0,85"
                ' √3 · 400 V · 10 A · 0,85 ≈ 5 889 W gives P1 = 5,89 kW, and 5 / 5,89 ≈ 0,849
                ' gives an efficiency of 0,85, shown as 85 %.
                Assert.Equal("5,89", Ctl(f, "TXT_P1").Text)
                Assert.Equal("0,85", Ctl(f, "TXT_n_Wirkungsgrad").Text)
                Assert.Equal("85", Ctl(f, "TXT_Prozent").Text)
                ' Text that is no number, or a speed of 0, gives an empty result.
                Ctl(f, "TXT_P2_Wirkungsgrad").Text = "-"
                Assert.Equal("", Ctl(f, "TXT_n_Wirkungsgrad").Text)
                ' An emptied input empties the efficiency.
                Ctl(f, "TXT_U_Wirkungsgrad").Text = ""
                Assert.Equal("", Ctl(f, "TXT_n_Wirkungsgrad").Text)

                ' 1500 W at 1450 1/min is ω = 2π · 1450 / 60 ≈ 151,8 1/s, and 1500 / 151,8 ≈ 9,88
                ' Nm. A speed of 0 or an empty speed box empties the torque instead.
                Ctl(f, "TXT_P2_Drehmoment").Text = "1500"
                Ctl(f, "TXT_n_Drehmoment").Text = "1450"
                Assert.Equal("9,88", Ctl(f, "TXT_M_Drehmoment").Text)
                Ctl(f, "TXT_n_Drehmoment").Text = "0"
                Assert.Equal("", Ctl(f, "TXT_M_Drehmoment").Text)
                Ctl(f, "TXT_n_Drehmoment").Text = ""
                Assert.Equal("", Ctl(f, "TXT_M_Drehmoment").Text)

                Ctl(f, "TXT_m_Trägheitsmoment").Text = "10"
                Ctl(f, "TXT_r_Trägheitsmoment").Text = "0,1"
                ' ½ · 10 kg · (0,1 m)² = 0,05 kg·m², shown with three decimals.
                Assert.Equal("0,050", Ctl(f, "TXT_J_Trägheitsmoment").Text)
                Ctl(f, "TXT_m_Trägheitsmoment").Text = "-"
                Assert.Equal("", Ctl(f, "TXT_J_Trägheitsmoment").Text)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub BiegeradiusAusgleichwertUndGestreckteLängen()
        Run(Sub()
                Dim f = Öffnen("TP_Berechnungen", "BTM_Berechnung_Biegen", "FRM_Biegeumformen")
                Ctl(f, "CBO_Rm").SelectedItem = "390-490"
                Ctl(f, "CBO_s").SelectedItem = "2"
                ' The tensile-strength range 390-490 together with a thickness of 2 gives a
                ' smallest bending radius of 3 from the table.
                Assert.Equal("3", Ctl(f, "TXT_r").Text)

                Ctl(f, "TXT_a").Text = "50"
                Ctl(f, "TXT_b").Text = "30"
                Ctl(f, "TXT_n").Text = "1"
                ' The length follows the table value v as soon as it is loaded.
                Ctl(f, "CBO_s_v").SelectedItem = "1"
                Ctl(f, "CBO_r").SelectedItem = "1"
                ' With one bend, 50 + 30 − 1,9 = 78,10, and the length changes as soon as radius
                ' and thickness have loaded v.
                Assert.Equal("1,9", Ctl(f, "TXT_v").Text)
                Assert.Equal("78,10", Ctl(f, "TXT_GestrL").Text)

                ' At 90° the factor k is 0,65 and v is −1,92, so the length is 50 + 30 − 1,92 =
                ' 78,08.
                Ctl(f, "TXT_a2").Text = "50"
                Ctl(f, "TXT_b2").Text = "30"
                Ctl(f, "TXT_Wb").Text = "90"
                Assert.Equal("0,65", Ctl(f, "TXT_k").Text)
                Assert.Equal("-1,92", Ctl(f, "TXT_v3").Text)
                Assert.Equal("78,08", Ctl(f, "TXT_GestrL2").Text)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub BiegewinkelÜber90UndNullNutzenDenTangens()
        Run(Sub()
                Dim f = Öffnen("TP_Bleche", "BTM_Biegen", "FRM_Biegeumformen")
                Ctl(f, "TXT_a2").Text = "50"
                Ctl(f, "TXT_b2").Text = "30"
                Ctl(f, "TXT_Wb").Text = "120"
                ' At 120° the compensation is only −0,92, so the length grows to 80 − 0,92 =
                ' 79,08.
                Assert.Equal("-0,92", Ctl(f, "TXT_v3").Text)
                Assert.Equal("79,08", Ctl(f, "TXT_GestrL2").Text)
                ' Radius and thickness from the table keep the formula of the angle.
                Ctl(f, "CBO_s_v").SelectedItem = "1"
                Ctl(f, "CBO_r").SelectedItem = "1"
                Assert.Equal("-0,92", Ctl(f, "TXT_v3").Text)
                ' A lone minus sign while typing counts as 0.
                Ctl(f, "TXT_Wb").Text = "-"
                Assert.Equal("", Ctl(f, "TXT_v3").Text)
                ' An emptied angle box is refilled with "0", and an angle of 0 leaves the
                ' compensation empty.
                Ctl(f, "TXT_Wb").Text = ""
                Assert.Equal("0", Ctl(f, "TXT_Wb").Text)
                Assert.Equal("", Ctl(f, "TXT_v3").Text)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub ReibpaarungReibkraftUndNeuePaarung()
        Run(Sub()
                Dim f = Öffnen("TP_Berechnungen", "BTM_Berechnung_Reibung", "FRM_Berechnungen_Reibung")
                Ctl(f, "CBO_Werkstoffpaarung").SelectedItem = "Stahl / Stahl"
                ' The table values of a pairing appear with a point, as they come from the
                ' database, not in the German format.
                Assert.Equal("0.2", Ctl(f, "TXT_H_trocken").Text)
                Assert.Equal("0.05", Ctl(f, "TXT_G_geschmiert").Text)
                Ctl(f, "TXT_Mü").Text = "0,15"
                Ctl(f, "TXT_Fn").Text = "200"
                ' 0,15 · 200 N = 30,00 N. A word as the normal force empties the result instead of
                ' raising an error.
                Assert.Equal("30,00", Ctl(f, "TXT_Fr").Text)
                Ctl(f, "TXT_Fn").Text = "zwei"
                Assert.Equal("", Ctl(f, "TXT_Fr").Text)

                Dim paarung = Neu("Paarung")
                Ctl(f, "BTM_Neu").PerformClick()
                Ctl(f, "TXT_H_trocken").Text = "0,3"
                Ctl(f, "TXT_Werkstoffpaarung").Text = Zulang
                Assert.StartsWith("Data too long", Assert.Single(Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick())))
                ' After the refused save the typed 0,3 reads 0.3, so the comma was turned into a
                ' point before the insert. The entries stay in place for the retry.
                Assert.Equal("0.3", Ctl(f, "TXT_H_trocken").Text)
                Ctl(f, "TXT_Werkstoffpaarung").Text = paarung
                Assert.Equal({"Werkstoffpaarung wurde angelegt!"}, Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick()))
                Assert.Equal("0.3", Wert("SELECT Haftreibung_trocken FROM tbl_reibung WHERE Werkstoffe = @p0", paarung))
                Assert.Contains(paarung, Einträge(Ctl(f, "CBO_Werkstoffpaarung").Items))
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub GewichtskraftAusMasse()
        Run(Sub()
                Dim f = Öffnen("TP_Berechnungen", "BTM_Berechnung_Gewichtskraft", "FRM_Berechnungen_Gewichtskraft")
                Ctl(f, "TXT_Masse").Text = "10"
                ' 10 kg · 9,81 = 98,10 N. The point in "1.2" is read like a comma, so 1,2 · 9,81 =
                ' 11,772 rounds to 11,77. An empty box counts as 0 and gives 0,00 rather than an
                ' empty result.
                Assert.Equal("98,10", Ctl(f, "TXT_Kraft").Text)
                ' A point counts as decimal mark like the comma.
                Ctl(f, "TXT_Masse").Text = "1.2"
                Assert.Equal("11,77", Ctl(f, "TXT_Kraft").Text)
                Ctl(f, "TXT_Masse").Text = ""
                Assert.Equal("0,00", Ctl(f, "TXT_Kraft").Text)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub FlächeUndDichteDesWerkstoffs()
        Run(Sub()
                Dim f = Öffnen("TP_Berechnungen", "BTM_Berechnung_Dichte", "FRM_Berechnungen_Flächen")
                Ctl(f, "TB_SeiteA").Text = "20"
                Ctl(f, "TB_SeiteB").Text = "30"
                ' 20 · 30 = 600,00 mm², and 2,5 · 30 = 75,00 mm² once "2.5" is read with its point
                ' as the decimal mark.
                Assert.Equal("600,00 mm²", Ctl(f, "BT_Ergebnis").Text)
                Ctl(f, "TB_SeiteA").Text = "2.5"
                Assert.Equal("75,00 mm²", Ctl(f, "BT_Ergebnis").Text)
                Ctl(f, "CBO_WerkstoffDB").SelectedItem = "Aluminium"
                ' Unlike the friction values, the density from the database is shown with a comma
                ' and two decimals.
                Assert.Equal("2,70", Ctl(f, "TXT_DichteDB").Text)
                f.Close()
            End Sub)
    End Sub
End Class
