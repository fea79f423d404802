''' <summary>
''' Tests the materials and sheet tabs of the main menu through their named controls, on the UI
''' thread that Run provides. Results are checked on the form and, for saves, by reading
''' tbl_werkstoffe back with Wert. All tests share one main menu, so a test that needs empty search
''' boxes first presses Backspace to clear what an earlier test left. Rows that a test creates get a
''' Neu name so reruns don't collide. Message boxes are caught by Meldungen, and any box a test
''' doesn't wait for fails it.
''' </summary>
Public Class WerkstoffeTests

    <Fact>
    Public Sub NachNummerOderNameSuchenNachTypFilternUndMitRücktasteLeeren()
        Run(Sub()
                Dim f = Reiter("TP_Werkstoffe")
                ' Backspace empties the form that an earlier search left.
                Taste(Ctl(f, "TXT_Suche_Werk_Nr"), Keys.Back)
                ' Setting the text starts the lookup at once; no Enter is needed.
                Ctl(f, "TXT_Suche_Werk_Nr").Text = "1.0038"
                Assert.Equal("S235JR", Ctl(f, "TXT_Werkstoff").Text)
                Assert.Equal("allgemein", Ctl(f, "TXT_Gruppe2").Text)
                ' Backspace clears the whole search box and the result fields, not just one
                ' character.
                Taste(Ctl(f, "TXT_Suche_Werk_Nr"), Keys.Back)
                Assert.Equal("", Ctl(f, "TXT_Suche_Werk_Nr").Text)
                Assert.Equal("", Ctl(f, "TXT_Werkstoff").Text)
                Ctl(f, "TXT_Suche_Werkstoff").Text = "C45"
                Assert.Equal("1.0503", Ctl(f, "TXT_WerkstoffNr").Text)
                Assert.Equal("Vergütungsstahl", Ctl(f, "TXT_Gruppe").Text)
                ' A number typed while the name search holds text replaces that search.
                Ctl(f, "TXT_Suche_Werk_Nr").Text = "1.0038"
                Assert.Equal("S235JR", Ctl(f, "TXT_Werkstoff").Text)
                Assert.Equal("", Ctl(f, "TXT_Suche_Werkstoff").Text)
                Taste(Ctl(f, "TXT_Suche_Werkstoff"), Keys.Back)
                Assert.Equal("", Ctl(f, "TXT_Suche_Werkstoff").Text)
                Assert.Equal("", Ctl(f, "TXT_WerkstoffNr").Text)

                ' With the plastics filter the name suggestions hold only PA6.
                Ctl(f, "RB_Kunststoffe").Checked = True
                Assert.Equal({"PA6"}, Einträge(Ctl(f, "TXT_Suche_Werkstoff").AutoCompleteCustomSource))
                ' Switching back to metals rebuilds the suggestions of both search boxes, without
                ' the plastic.
                Ctl(f, "RB_Metall").Checked = True
                Assert.Contains("C45", Einträge(Ctl(f, "TXT_Suche_Werkstoff").AutoCompleteCustomSource))
                Assert.Contains("1.0503", Einträge(Ctl(f, "TXT_Suche_Werk_Nr").AutoCompleteCustomSource))
                Assert.DoesNotContain("PA6", Einträge(Ctl(f, "TXT_Suche_Werkstoff").AutoCompleteCustomSource))
            End Sub)
    End Sub

    <Fact>
    Public Sub NeuenWerkstoffAnlegenOderAbbrechen()
        Run(Sub()
                Dim f = Reiter("TP_Werkstoffe")
                Dim name = Neu("Werkstoff")
                Ctl(f, "BTM_Neu").PerformClick()
                Ctl(f, "CBO_Typ").Text = "M"
                Ctl(f, "TXT_Werkstoff").Text = name
                Ctl(f, "TXT_Dichte").Text = "7,9"
                Ctl(f, "CBO_Prefix_Re").SelectedItem = ">="
                Ctl(f, "TXT_Re").Text = "355"
                Ctl(f, "CBO_Prefix_Rm").SelectedItem = "≈"
                Ctl(f, "TXT_Rm").Text = "510"
                Ctl(f, "TXT_Verwendung").Text = Zulang
                Assert.StartsWith("Data too long", Assert.Single(Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick())))
                Assert.Equal(name, Ctl(f, "TXT_Werkstoff").Text)
                Ctl(f, "TXT_Verwendung").Text = ""
                Assert.Equal({"Daten wurden angelegt!"}, Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick()))
                ' Re is stored as prefix, two spaces, then value: '>=' + '  ' + '355' gives '>=
                ' 355'.
                Assert.Equal(">=  355", Wert("SELECT Re FROM tbl_werkstoffe WHERE Werkstoff = @p0", name))
                Assert.Equal("≈  510", Wert("SELECT Rm FROM tbl_werkstoffe WHERE Werkstoff = @p0", name))
                Assert.Equal("7.9", Wert("SELECT Dichte FROM tbl_werkstoffe WHERE Werkstoff = @p0", name))
                ' No material number was entered, so '-' is stored in its place.
                Assert.Equal("-", Wert("SELECT Werkstoff_Nr FROM tbl_werkstoffe WHERE Werkstoff = @p0", name))
                ' After saving, the form is back in view mode with read-only fields.
                Assert.True(Ctl(f, "TXT_Werkstoff").ReadOnly)

                Ctl(f, "BTM_Neu").PerformClick()
                Assert.False(Ctl(f, "TXT_Werkstoff").ReadOnly)
                ' Cancel returns to the same view state that a save leaves.
                Ctl(f, "BTM_Cancel").PerformClick()
                Assert.True(Ctl(f, "TXT_Werkstoff").ReadOnly)
                Assert.True(Ctl(f, "BTM_Neu").Enabled)
                Assert.False(Ctl(f, "BTM_Save").Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub WerkstoffMitCodeÄndern()
        Run(Sub()
                Dim f = Reiter("TP_Werkstoffe")
                Dim name = Neu("Werkstoff")
                ' The row is inserted directly with only type, name and group.
                Wert("INSERT INTO tbl_werkstoffe SET Typ = 'M', Werkstoff = @p0, Gruppe = 'Federstahl'", name)
                Taste(Ctl(f, "TXT_Suche_Werkstoff"), Keys.Back)
                Ctl(f, "TXT_Suche_Werkstoff").Text = name
                Assert.Equal("Federstahl", Ctl(f, "TXT_Gruppe").Text)
                Ctl(f, "BTM_Change").PerformClick()
                Ctl(f, "TXT_Passwort").Text = "15963"
                Taste(Ctl(f, "TXT_Passwort"), Keys.Enter)
                Assert.False(Ctl(f, "TXT_Verwendung").ReadOnly)
                Ctl(f, "TXT_Verwendung").Text = Zulang
                Assert.StartsWith("Data too long", Assert.Single(Meldungen(Sub() Ctl(f, "BTM_SaveChange").PerformClick())))
                Ctl(f, "TXT_Verwendung").Text = "Blattfedern"
                Assert.Equal({"Daten wurden geändert!"}, Meldungen(Sub() Ctl(f, "BTM_SaveChange").PerformClick()))
                Assert.Equal("Blattfedern", Wert("SELECT Verwendung FROM tbl_werkstoffe WHERE Werkstoff = @p0", name))
                ' After a change is saved, the save button hides again.
                Assert.False(Ctl(f, "BTM_SaveChange").Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub FalscherCodeSperrtDieÄnderung()
        Run(Sub()
                Dim f = Reiter("TP_Werkstoffe")
                Taste(Ctl(f, "TXT_Suche_Werkstoff"), Keys.Back)
                Ctl(f, "TXT_Suche_Werkstoff").Text = "C45"
                Ctl(f, "BTM_Change").PerformClick()
                Ctl(f, "TXT_Passwort").Text = "15964"
                ' A different code shows exactly one refusal box and leaves the fields locked.
                Assert.Equal({"Zugriff verweigert!"}, Meldungen(Sub() Taste(Ctl(f, "TXT_Passwort"), Keys.Enter)))
                Assert.True(Ctl(f, "TXT_Werkstoff").ReadOnly)
                Assert.False(Ctl(f, "BTM_SaveChange").Visible)
            End Sub)
    End Sub

    <Fact>
    Public Sub InfoKnöpfeZeigenDieGruppe()
        Run(Sub()
                Dim f = Reiter("TP_Werkstoffe")
                ' Each triple holds the button, the group text it reads, and the window it should
                ' open. Vergütungsstahl is checked through both buttons.
                For Each paar In {({"BTM_Info1", "Vergütungsstahl", "FRM_Vergütungsstahl"}), ({"BTM_Info1", "Automatenstahl", "FRM_Automatenstahl"}),
                                  ({"BTM_Info1", "Einsatzstahl", "FRM_Einsatzstahl"}), ({"BTM_Info1", "Nichteisenmetalle", "FRM_Nichteisenmetalle"}),
                                  ({"BTM_Info1", "Nitrierstahl", "FRM_Nitrierstahl"}), ({"BTM_Info1", "Federstahl", "FRM_Federstahl"}),
                                  ({"BTM_Info2", "allgemein", "FRM_Baustahl"}), ({"BTM_Info2", "Vergütungsstahl", "FRM_Vergütungsstahl"})}
                    ' BTM_Info1 reads TXT_Gruppe and BTM_Info2 reads TXT_Gruppe2.
                    Ctl(f, If(paar(0) = "BTM_Info1", "TXT_Gruppe", "TXT_Gruppe2")).Text = paar(1)
                    Ctl(f, paar(0)).PerformClick()
                    Assert.NotNull(Offen(paar(2)))
                    ' Each window is closed, so the next Offen lookup finds only the window of the
                    ' next pair.
                    Offen(paar(2)).Close()
                Next
                Ctl(f, "TXT_Gruppe").Text = "Thermoplast"
                ' A group without its own window shows a message instead.
                Assert.Equal({"Keine weiteren Informationen vorhanden!"}, Meldungen(Sub() Ctl(f, "BTM_Info1").PerformClick()))
                Ctl(f, "BTM_WerkNr").PerformClick()
                Assert.NotNull(Offen("FRM_Nummernsystem"))
                Offen("FRM_Nummernsystem").Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub BlechartZeigtDickeUndInfo()
        Run(Sub()
                Dim f = Reiter("TP_Bleche")
                Ctl(f, "CBO_Blechart").SelectedItem = "DC04"
                Assert.Equal("0,35 - 3,0 mm", Ctl(f, "TXT_Blechdicke").Text)
                ' Only the start of the info text is checked.
                Assert.StartsWith("Kaltgewalztes Feinblech zum Tiefziehen", Ctl(f, "TXT_Info_Blechart").Text)
            End Sub)
    End Sub
End Class
