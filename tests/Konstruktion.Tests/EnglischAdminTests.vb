''' <summary>
''' Exercises the English tab's dictionary and the admin tab's user management against the live
''' tables. Translations are looked up as the text changes, and the English and German search boxes
''' empty each other. A word pair saved through FRM_Vokabel_Neu reaches the English autocomplete
''' list only after the refresh button is clicked. The admin tab opens only after a code is entered
''' with Enter, and Freischalten enters it again before each step. Users are shown, created, changed
''' and deleted. A row removed directly in the table meanwhile is reported as not found rather than
''' as deleted.
''' </summary>
Public Class EnglischAdminTests

    <Fact>
    Public Sub ÜbersetzenUndUnregelmäßigeVerben()
        Run(Sub()
                Dim f = Reiter("TP_Englisch")
                Ctl(f, "TXT_Suche_Englisch").Text = "screw"
                Assert.Equal("Schraube", Ctl(f, "TXT_Deutsch").Text)
                ' The user deletes the word: each search box clears the other and its result.
                Ctl(f, "TXT_Suche_Englisch").Text = ""
                ' An empty box plus a Back key press stands for the user deleting the word, and
                ' afterwards the German result is empty as well.
                Taste(Ctl(f, "TXT_Suche_Englisch"), Keys.Back)
                Assert.Equal("", Ctl(f, "TXT_Deutsch").Text)
                Ctl(f, "TXT_Suche_Deutsch").Text = "Mutter"
                Assert.Equal("nut", Ctl(f, "TXT_Englisch").Text)
                ' Typing into the German box empties the English search box.
                Assert.Equal("", Ctl(f, "TXT_Suche_Englisch").Text)
                Ctl(f, "TXT_Verben").Text = "drive"
                ' An irregular verb fills its past form and past participle.
                Assert.Equal("drove", Ctl(f, "TXT_Verb2").Text)
                Assert.Equal("driven", Ctl(f, "TXT_Verb3").Text)
                Taste(Ctl(f, "TXT_Verben"), Keys.Back)
                ' Back in the verb box empties the verb fields again.
                Assert.Equal("", Ctl(f, "TXT_Verb1").Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub NeueVokabelAnlegenUndVorschlägeAuffrischen()
        Run(Sub()
                Dim f = Reiter("TP_Englisch")
                Ctl(f, "BTM_Vokabel_Neu").PerformClick()
                Dim v = Offen("FRM_Vokabel_Neu")
                Dim wort = Neu("gear")
                Ctl(v, "TXT_Englisch").Text = wort
                ' With only the English word filled, the save is refused with a single message and
                ' nothing is stored.
                Assert.Equal({"Englisch oder Deutsch fehlt!"}, Meldungen(Sub() Ctl(v, "BTM_Save").PerformClick()))
                Ctl(v, "TXT_Deutsch").Text = "Zahnrad"
                Assert.Equal({"Daten wurden angelegt!"}, Meldungen(Sub() Ctl(v, "BTM_Save").PerformClick()))
                Assert.Equal("Zahnrad", Wert("SELECT Deutsch FROM tbl_vokabeln WHERE Englisch = @p0", wort))
                Assert.Equal("", Ctl(v, "TXT_Englisch").Text)
                v.Close()

                ' Before the refresh the new word is missing from the suggestions, and the refresh
                ' reads the table again.
                Assert.DoesNotContain(wort, Einträge(Ctl(f, "TXT_Suche_Englisch").AutoCompleteCustomSource))
                Ctl(f, "BTM_Refresh").PerformClick()
                Assert.Contains(wort, Einträge(Ctl(f, "TXT_Suche_Englisch").AutoCompleteCustomSource))
                Ctl(f, "TXT_Suche_Englisch").Text = wort
                Assert.Equal("Zahnrad", Ctl(f, "TXT_Deutsch").Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Unlocks the admin tab the way a user does: the code goes into the box and Enter submits it.
    ''' </summary>
    Private Sub Freischalten(f As Form, code As String)
        Ctl(f, "TXT_Passwort_Admin").Text = code
        Taste(Ctl(f, "TXT_Passwort_Admin"), Keys.Enter)
    End Sub

    <Fact>
    Public Sub FalscherAdminCodeUndLeererNameWerdenAbgewiesen()
        Run(Sub()
                Dim f = Reiter("TP_Admin")
                Ctl(f, "TXT_Passwort_Admin").Text = "falsch"
                ' A wrong code brings a refusal, keeps the user fields hidden and leaves creation
                ' disabled.
                Assert.Equal({"Zugriff verweigert!"}, Meldungen(Sub() Taste(Ctl(f, "TXT_Passwort_Admin"), Keys.Enter)))
                Assert.False(Ctl(f, "TXT_User").Visible)
                Assert.False(Ctl(f, "RB_Anlegen").Enabled)
                ' Neither a user picked with a wrong password nor a wrong password entered while a
                ' user is shown unlocks changing and deleting.
                Ctl(f, "CBO_User").SelectedIndex = -1
                Ctl(f, "CBO_User").SelectedItem = "admin"
                Assert.False(Ctl(f, "BTM_Delete_Admin").Enabled)
                Freischalten(f, "ADMIN_PASSWORD")
                Assert.True(Ctl(f, "BTM_Delete_Admin").Enabled)
                Ctl(f, "TXT_Passwort_Admin").Text = "falsch"
                Assert.Equal({"Zugriff verweigert!"}, Meldungen(Sub() Taste(Ctl(f, "TXT_Passwort_Admin"), Keys.Enter)))
                ' A wrong code entered while a user is shown locks changing and deleting again.
                Assert.False(Ctl(f, "BTM_Change_Admin").Enabled)
                Assert.False(Ctl(f, "BTM_Delete_Admin").Enabled)

                Freischalten(f, "ADMIN_PASSWORD")
                Ctl(f, "RB_Anlegen").Checked = True
                Ctl(f, "TXT_PW").Text = "geheim"
                Assert.Equal({"Anwendername oder Passwort fehlt!"}, Meldungen(Sub() Ctl(f, "BTM_Anlegen_Admin").PerformClick()))
                Ctl(f, "TXT_User").Text = "jemand"
                Ctl(f, "TXT_PW").Text = ""
                Assert.Equal({"Anwendername oder Passwort fehlt!"}, Meldungen(Sub() Ctl(f, "BTM_Anlegen_Admin").PerformClick()))
                ' The two refused attempts, one without a name and one without a password, left no
                ' row behind.
                Assert.Equal(0L, Wert("SELECT COUNT(*) FROM tbl_00 WHERE User = 'jemand'"))
                Ctl(f, "BTM_Verwerfen_Admin").PerformClick()
            End Sub)
    End Sub

    <Fact>
    Public Sub AnwenderZeigenAnlegenÄndernUndLöschen()
        Run(Sub()
                Dim f = Reiter("TP_Admin")
                Freischalten(f, "ADMIN_PASSWORD")
                Assert.True(Ctl(f, "TXT_User").Visible)
                Ctl(f, "RB_Suchen_Admin").Checked = True
                Ctl(f, "CBO_User").SelectedIndex = -1
                Ctl(f, "CBO_User").SelectedItem = "admin"
                ' Showing a user fills password, firm and the rights check boxes from the stored
                ' row.
                Assert.Equal("admin", Ctl(f, "TXT_PW").Text)
                Assert.Equal("Musterfirma", Ctl(f, "TXT_Firma").Text)
                Assert.True(Ctl(f, "ChB_Aendern").Checked)

                Dim name = Neu("Anwender")
                Ctl(f, "RB_Anlegen").Checked = True
                Ctl(f, "TXT_User").Text = name
                Ctl(f, "TXT_PW").Text = "geheim"
                Ctl(f, "TXT_Firma").Text = "Alt GmbH"
                Ctl(f, "ChB_Erstellen").Checked = True
                Assert.Equal({"Anwender wurde angelegt!"}, Meldungen(Sub() Ctl(f, "BTM_Anlegen_Admin").PerformClick()))
                ' The rights check box is stored as "True" under the application name
                ' Konstruktionstool, and the new name joins the combo list at once.
                Assert.Equal("True", Wert("SELECT Erstellen FROM tbl_00 WHERE User = @p0 AND App = 'Konstruktionstool'", name))
                Assert.Contains(name, Einträge(Ctl(f, "CBO_User").Items))

                Freischalten(f, "ADMIN_PASSWORD")
                Ctl(f, "RB_Suchen_Admin").Checked = True
                Ctl(f, "CBO_User").SelectedItem = name
                Ctl(f, "BTM_Change_Admin").PerformClick()
                Ctl(f, "TXT_Firma").Text = "Neu GmbH"
                Assert.Equal({"Daten wurden geändert!"}, Meldungen(Sub() Ctl(f, "BTM_speichern_Admin").PerformClick()))
                Assert.Equal("Neu GmbH", Wert("SELECT Firma FROM tbl_00 WHERE User = @p0", name))

                Freischalten(f, "ADMIN_PASSWORD")
                ' Saving emptied the combo's text; .NET then drops the selection, Mono keeps it.
                Ctl(f, "CBO_User").SelectedIndex = -1
                Ctl(f, "CBO_User").SelectedItem = name
                ' Another admin deleted the account meanwhile: nothing is reported as deleted.
                Dim id = Wert("SELECT ID_Login FROM tbl_00 WHERE User = @p0", name)
                Wert("DELETE FROM tbl_00 WHERE ID_Login = @p0", id)
                ' The delete finds no row and says so. After the row is put back with the same ID
                ' and name, the same click deletes it.
                Assert.Equal({"Anwender wurde nicht gefunden!"}, Meldungen(Sub() Ctl(f, "BTM_Delete_Admin").PerformClick()))
                Wert("INSERT INTO tbl_00 SET ID_Login = @p0, User = @p1, App = 'Konstruktionstool'", id, name)
                Assert.Equal({"Anwender wurde gelöscht!"}, Meldungen(Sub() Ctl(f, "BTM_Delete_Admin").PerformClick()))
                Assert.Equal(0L, Wert("SELECT COUNT(*) FROM tbl_00 WHERE User = @p0", name))
                ' The deleted user also leaves the combo list.
                Assert.DoesNotContain(name, Einträge(Ctl(f, "CBO_User").Items))
            End Sub)
    End Sub
End Class
