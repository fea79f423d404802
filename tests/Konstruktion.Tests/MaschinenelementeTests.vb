''' <summary>
''' Covers the machine-elements tab. Four buttons each open their own window. In the screw window
''' the choice of screw type, then thread, then length narrows the grid and fills in norm,
''' clearance-hole and counterbore values. A new screw is saved through the same window: it is first
''' refused as too long, then stored and added to the grid.
''' </summary>
Public Class MaschinenelementeTests

    <Fact>
    Public Sub KnöpfeÖffnenIhreFenster()
        Run(Sub()
                ' Each pair names a button and the window it must open. Three of these windows are
                ' FRM_Leerfenster ones, and each window is closed before the next is opened.
                For Each paar In {({"BTM_Schrauben", "FRM_Schrauben"}), ({"BTM_Passfedern", "FRM_Passfedern"}),
                                  ({"BTM_Sicherungsringe", "FRM_Sicherungsringe"}), ({"BTM_Scheiben", "FRM_Scheiben"})}
                    Dim fenster = Öffnen("TP_Maschinenelemente", paar(0), paar(1))
                    Assert.NotNull(fenster)
                    fenster.Close()
                Next
            End Sub)
    End Sub

    <Fact>
    Public Sub SchraubeNachArtGewindeUndLängeSuchen()
        Run(Sub()
                Dim f = Öffnen("TP_Maschinenelemente", "BTM_Schrauben", "FRM_Schrauben")
                Ctl(f, "CBO_Schraubenart").SelectedItem = "Zylinderschraube mit Innensechskant"
                Assert.Equal("ISO 4762", Ctl(f, "TXT_Norm").Text)
                ' The screw type sets the norm, the threads on offer, five grid rows and a
                ' counterbore picture.
                Assert.Equal({"M6", "M8"}, Einträge(Ctl(f, "CBO_Gewinde").Items))
                Assert.Equal(5, Ctl(f, "DGV").Rows.Count)
                Assert.NotNull(Ctl(f, "PB_Senkung").Image)

                ' The thread narrows the lengths to three and the grid to three rows, and fills
                ' the counterbore values. Picking length 20 then leaves a single row.
                Ctl(f, "CBO_Gewinde").SelectedItem = "M6"
                Assert.Equal({"16", "20", "25"}, Einträge(Ctl(f, "CBO_Länge").Items))
                Assert.Equal("6,6", Ctl(f, "TXT_dh_Senk").Text)
                Assert.Equal("6,4", Ctl(f, "TXT_t_Senk").Text)
                Assert.Equal(3, Ctl(f, "DGV").Rows.Count)

                Ctl(f, "CBO_Länge").SelectedItem = "20"
                Assert.Equal(1, Ctl(f, "DGV").Rows.Count)

                ' The series index picks the clearance-hole row: index 0 gives H12 and 6,4 mm,
                ' index 2 gives H14 and 7 mm.
                Ctl(f, "CBO_Reihe_DB").SelectedIndex = 0
                Assert.Equal("H12", Ctl(f, "TXT_TK_DB").Text)
                Assert.Equal("6,4", Ctl(f, "TXT_dh_DB").Text)
                Ctl(f, "CBO_Reihe_DB").SelectedIndex = 2
                Assert.Equal("H14", Ctl(f, "TXT_TK_DB").Text)
                Assert.Equal("7", Ctl(f, "TXT_dh_DB").Text)

                Ctl(f, "CBO_Reihe_Senk").SelectedIndex = 1
                Assert.Equal("13", Ctl(f, "TXT_d1_Senk").Text)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub SenkschraubeZeigtIhreSenkungUndGrößereReiheIhrenDurchmesser()
        Run(Sub()
                Dim f = Öffnen("TP_Maschinenelemente", "BTM_Schrauben", "FRM_Schrauben")
                Ctl(f, "CBO_Schraubenart").SelectedItem = "Senkschraube mit Innensechskant"
                ' A countersunk screw relabels the counterbore block and gives M6 its own depth of
                ' 3,3. A hex screw hides the label and removes the picture.
                Assert.Equal("für Senkschrauben", Ctl(f, "LBL_Senkungen").Text)
                Ctl(f, "CBO_Gewinde").SelectedItem = "M6"
                Assert.Equal("3,3", Ctl(f, "TXT_t_Senk").Text)
                Ctl(f, "CBO_Schraubenart").SelectedItem = "Sechskantschraube"
                Assert.False(Ctl(f, "LBL_Senkungen").Visible)
                Assert.Null(Ctl(f, "PB_Senkung").Image)
                f.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub NeueSchraubeAnlegen()
        Run(Sub()
                Dim f = Öffnen("TP_Maschinenelemente", "BTM_Schrauben", "FRM_Schrauben")
                ' The weight is built to be unique, so the stored row can be found again. The
                ' query swaps its comma for a point.
                Dim gewicht = "0," & Neu("")
                Dim zeilen = Ctl(f, "DGV").Rows.Count
                Ctl(f, "BTM_anlegen").PerformClick()
                Ctl(f, "CBO_Schraube").SelectedItem = "Sechskantschraube"
                Assert.Equal("ISO 4017", Ctl(f, "TXT_NormNeu").Text)
                ' For the hex screw the head-size label reads "e" instead of dk.
                Assert.Equal("e", Ctl(f, "LBL_dk").Text)
                Ctl(f, "CBO_GewindeNeu").SelectedItem = "M12"
                Ctl(f, "CBO_LängeNeu").SelectedItem = "60 mm"
                Ctl(f, "TXT_dk").Text = "20,03"
                Ctl(f, "TXT_k").Text = "7,5"
                Ctl(f, "TXT_s").Text = "18"
                Ctl(f, "TXT_b_a").Text = "4"
                Ctl(f, "TXT_Gewicht").Text = Zulang
                Assert.StartsWith("Data too long", Assert.Single(Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick())))
                ' After the refused save, dk already shows a point in place of the comma.
                Assert.Equal("20.03", Ctl(f, "TXT_dk").Text)
                Ctl(f, "TXT_Gewicht").Text = gewicht
                Assert.Equal({"Schraube wurde angelegt!"}, Meldungen(Sub() Ctl(f, "BTM_Save").PerformClick()))

                ' The grid gains exactly one row, and the save button is hidden once the screw is
                ' stored.
                Assert.Equal(zeilen + 1, Ctl(f, "DGV").Rows.Count)
                Assert.Equal("20.03", Wert("SELECT dk_e FROM db303800x3048251.tbl_schrauben WHERE ID_Schraubenart = '2' AND Gewinde = 'M12' AND Gewicht = @p0", gewicht.Replace(",", ".")))
                Assert.False(Ctl(f, "BTM_Save").Visible)
                f.Close()
            End Sub)
    End Sub
End Class
