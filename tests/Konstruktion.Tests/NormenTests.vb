Imports System.IO

''' <summary>
''' Where the tests read and write files: Ablage is the folder that holds the stored norm PDFs, and
''' Download is where a norm search saves the PDF it loads.
''' </summary>
Public Class NormenTests
    Private Const Ablage = "/srv/konstruktion-ftp/normen/"
    Private Const Download = "C:\Users\Public\Downloads\Norm.pdf"

    ''' <summary>A PDF on this machine, as the user picks it for upload.</summary>
    Private Function PdfDatei() As String
        ' Neu adds digits from the current tick count to the name, so each call gets a new file
        ' name in the temp folder and the stored name after upload is new as well.
        Dim pfad = Path.Combine(Path.GetTempPath(), Neu("Norm") & ".pdf")
        File.Copy(Ablage & "KeineVorschau.pdf", pfad)
        Return pfad
    End Function

    <Fact>
    Public Sub NormSuchenPdfLadenAusgabeWählenUndVollansicht()
        Run(Sub()
                Dim f = Reiter("TP_Normen")
                Ctl(f, "RB_DIN").Checked = True
                ' Deletes the file before the search, so the byte comparison below can only pass
                ' if this search downloaded it again.
                File.Delete(Download)
                Ctl(f, "TXT_Suche_Norm").Text = "6935"
                ' Unlike the material search, the norm search starts on Enter, not on a text
                ' change.
                Taste(Ctl(f, "TXT_Suche_Norm"), Keys.Enter)
                Assert.Equal("Kaltbiegen von Flacherzeugnissen aus Stahl", Ctl(f, "TXT_Thema").Text)
                ' Both editions of the number are listed, and the path and download below belong
                ' to 2011-10, so a search shows the newer edition first.
                Assert.Equal({"1975-10", "2011-10"}, Einträge(Ctl(f, "CBO_Ausgabe").Items))
                Assert.Equal("ftp://files.example/normen/DIN6935_2011.pdf", Ctl(f, "TXT_PDF_Pfad").Text)
                Assert.Equal(File.ReadAllBytes(Ablage & "DIN6935_2011.pdf"), File.ReadAllBytes(Download))
                Assert.True(Ctl(f, "BTM_Vollansicht").Enabled)

                ' Choosing another edition loads that row's status and path.
                Ctl(f, "CBO_Ausgabe").SelectedItem = "1975-10"
                Assert.Equal("ersetzt", Ctl(f, "TXT_Status").Text)
                Assert.Equal("ftp://files.example/normen/DIN6935_1975.pdf", Ctl(f, "TXT_PDF_Pfad").Text)

                Ctl(f, "BTM_Vollansicht").PerformClick()
                Assert.NotNull(Offen("FRM_PDF_Zoom"))
                ' Closed here so the zoom window does not stay open for the later steps and tests.
                Offen("FRM_PDF_Zoom").Close()

                Ctl(f, "RB_EN").Checked = True
                Ctl(f, "TXT_Suche_Norm_EN").Text = "10083-2"
                Taste(Ctl(f, "TXT_Suche_Norm_EN"), Keys.Enter)
                Assert.Equal("Vergütungsstähle - Unlegierte Stähle", Ctl(f, "TXT_Thema").Text)
                ' An edition picked after an EN search is one of the EN number.
                Dim norm = Neu("1")
                ' Two editions of a fresh EN number with the same path: 2000-01 'ersetzt' and
                ' 2010-01 'gültig'. The two parameters are each used twice.
                Wert("INSERT INTO tbl_normen (Norm_KZ, Norm, Ausgabe, Status, Pfad) VALUES ('DIN EN', @p0, '2000-01', 'ersetzt', @p1), ('DIN EN', @p0, '2010-01', 'gültig', @p1)",
                     norm, "ftp://files.example/normen/KeineVorschau.pdf")
                Ctl(f, "TXT_Suche_Norm_EN").Text = norm
                Taste(Ctl(f, "TXT_Suche_Norm_EN"), Keys.Enter)
                ' 'gültig' comes from the 2010-01 row, so the newer edition is the one
                ' preselected.
                Assert.Equal("gültig", Ctl(f, "TXT_Status").Text)
                Ctl(f, "CBO_Ausgabe").SelectedItem = "2000-01"
                Assert.Equal("ersetzt", Ctl(f, "TXT_Status").Text)
                Ctl(f, "RB_ISO").Checked = True
                Ctl(f, "TXT_Suche_Norm_ISO").Text = "4762"
                Taste(Ctl(f, "TXT_Suche_Norm_ISO"), Keys.Enter)
                Assert.Equal("Zylinderschrauben mit Innensechskant", Ctl(f, "TXT_Thema").Text)
                ' NeueNormOhneUndMitPdf types into the DIN search box without choosing a norm
                ' type, so the tab is left on DIN.
                Ctl(f, "RB_DIN").Checked = True
            End Sub)
    End Sub

    <Fact>
    Public Sub NormÄndernOhneUndMitNeuemPdf()
        Run(Sub()
                Dim f = Reiter("TP_Normen")
                Dim norm = Neu("9")
                Wert("INSERT INTO tbl_normen SET Norm_KZ = 'DIN EN', Norm = @p0, Thema = 'Prüfnorm', Ausgabe = '2020-01', Pfad = 'ftp://files.example/normen/KeineVorschau.pdf'", norm)
                Ctl(f, "RB_EN").Checked = True
                Ctl(f, "TXT_Suche_Norm_EN").Text = norm
                Taste(Ctl(f, "TXT_Suche_Norm_EN"), Keys.Enter)
                Ctl(f, "BTM_Normen_Change").PerformClick()
                Ctl(f, "TXT_Status").Text = "zurückgezogen"
                ' Without a new PDF, saving updates the row and shows exactly one box, 'Daten
                ' wurden geändert!'.
                Assert.Equal({"Daten wurden geändert!"}, Meldungen(Sub() Ctl(f, "BTM_Normen_Save1").PerformClick()))
                Assert.Equal("zurückgezogen", Wert("SELECT Status FROM tbl_normen WHERE Norm = @p0", norm))

                ' The search box still holds the number, so Enter loads the changed row again.
                Taste(Ctl(f, "TXT_Suche_Norm_EN"), Keys.Enter)
                Ctl(f, "BTM_Normen_Change").PerformClick()
                Dim pdf = PdfDatei()
                ' Choosing a PDF fills two fields: the local path, and the bare file name that is
                ' used for the upload.
                Ctl(f, "TXT_PDF_Pfad").Text = pdf
                Ctl(f, "TXT_NormDateiName").Text = Path.GetFileName(pdf)
                ' With a new PDF the same save button reports 'angelegt' rather than 'geändert'.
                Assert.Equal({"Daten wurden angelegt!"}, Meldungen(Sub() Ctl(f, "BTM_Normen_Save1").PerformClick()))
                ' The stored path is the store prefix plus the file name, never the local temp
                ' path.
                Assert.Equal("ftp://files.example/normen/" & Path.GetFileName(pdf), Wert("SELECT Pfad FROM tbl_normen WHERE Norm = @p0", norm))
                Assert.True(File.Exists(Ablage & Path.GetFileName(pdf)))
            End Sub)
    End Sub

    <Fact>
    Public Sub NeueNormOhneUndMitPdf()
        Run(Sub()
                Dim f = Reiter("TP_Normen")
                Ctl(f, "BTM_Neue_Norm").PerformClick()
                ' Zulang has 256 characters, more than the column takes, so the insert fails.
                Ctl(f, "TXT_Thema").Text = Zulang
                ' Assert.Single requires that the failed save shows exactly one box, the database
                ' error.
                Assert.StartsWith("Data too long", Assert.Single(Meldungen(Sub() Ctl(f, "BTM_Normen_Save2").PerformClick())))
                ' The save button stays enabled after the failure, so the entry can be corrected
                ' and saved again.
                Assert.True(Ctl(f, "BTM_Normen_Save2").Enabled)
                Ctl(f, "BTM_Normen_Cancel2").PerformClick()
                For Each mitPdf In {False, True}
                    Dim norm = Neu("8")
                    Ctl(f, "BTM_Neue_Norm").PerformClick()
                    ' In new-norm mode the DIN search box takes the new number.
                    Ctl(f, "TXT_Suche_Norm").Text = norm
                    Ctl(f, "TXT_Thema").Text = "Neue Prüfnorm"
                    Ctl(f, "TXT_Ausgabe").Text = "2026-12"
                    Dim datei = "KeineVorschau.pdf"
                    If mitPdf Then
                        Dim pdf = PdfDatei()
                        datei = Path.GetFileName(pdf)
                        Ctl(f, "TXT_PDF_Pfad").Text = pdf
                        Ctl(f, "TXT_NormDateiName").Text = datei
                    End If
                    Assert.Equal({"Daten wurden angelegt!"}, Meldungen(Sub() Ctl(f, "BTM_Normen_Save2").PerformClick()))
                    Assert.Equal("ftp://files.example/normen/" & datei, Wert("SELECT Pfad FROM tbl_normen WHERE Norm = @p0", norm))
                    Assert.Equal("2026-12", Wert("SELECT Ausgabe FROM tbl_normen WHERE Norm = @p0", norm))
                    Assert.True(File.Exists(Ablage & datei))
                    ' After saving, the form returns to view mode, where the change button shows
                    ' again.
                    Assert.True(Ctl(f, "BTM_Normen_Change").Visible)
                Next
            End Sub)
    End Sub
End Class
