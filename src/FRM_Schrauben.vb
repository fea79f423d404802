' Windows Forms screen that lists screws stored in MySQL, narrows the list step by step, and lets
' the user add new screws. One connection, command, adapter, DataTable and BindingSource are
' shared by every handler; each query opens the connection, reads, and closes it again in Finally,
' so the next handler can open it. NeuLaden loads the joined screw list into dt. Choosing a type,
' then a thread, then a length filters that table through DataViews and fills the next combo box
' from the database. Choosing a thread also looks up hole and counterbore sizes, using the thread
' text as a column name. The Anlegen button shows a hidden entry panel, and Save inserts a row and
' reloads the list.
Imports MySql.Data.MySqlClient
Public Class FRM_Schrauben

    ''' <summary>
    ''' Single connection shared by all methods. ADO.NET refuses to open a connection that is
    ''' already open, so every Try block closes it in Finally before any other handler runs.
    ''' </summary>
    Dim con As New MySqlConnection("server=mysql.example;user id=DB_USER;password=DB_PASSWORD;database=db303800x3048251")
    ''' <summary>
    ''' Holds the text of the latest query; each method overwrites it before building a fresh
    ''' command from it.
    ''' </summary>
    Dim SQL As String
    ''' <summary>
    ''' Created while SQL is still Nothing; every method replaces myCmd with a new command, so this
    ''' first instance only serves to construct the adapter.
    ''' </summary>
    Dim myCmd As New MySqlCommand(SQL, con)
    Dim da As New MySqlDataAdapter(myCmd)
    ''' <summary>
    ''' Full joined screw list; the filter handlers build DataViews over it, so NeuLaden must have
    ''' filled it before any filtering shows rows.
    ''' </summary>
    Dim dt As New DataTable()
    Dim bs As New BindingSource()
    ''' <summary>
    ''' Each query assigns its new reader here; the reader is left behind when the connection closes
    ''' in Finally.
    ''' </summary>
    Dim LESEN As MySqlDataReader

    ' Daten nach Speichern oder Stornieren Neu Laden
    Private Sub NeuLaden()
        ' dt is emptied before Fill because Fill appends rows; without the clear, each reload
        ' would add the whole list again.
        MaskeLeeren()
        dt.Clear()
        Try
            con.Open()
            ' The join shows the type name and norm instead of the type key and renames
            ' ID_Schraube to ID. The column names Schraubenart, Gewinde and Laenge are what the
            ' RowFilter strings elsewhere refer to.
            SQL = "SELECT             
                   tbl_schrauben.ID_Schraube AS ID,
                   tbl_schraubenarten.Schraubenart,
                   tbl_schraubenarten.Norm,
                   tbl_schrauben.Gewinde,
                   tbl_schrauben.Laenge,
                   tbl_schrauben.Gewicht
                   FROM tbl_schrauben
                   JOIN tbl_schraubenarten ON tbl_schrauben.ID_Schraubenart = tbl_schraubenarten.ID_Schraubenart ORDER BY Schraubenart ASC, Gewinde ASC, Gewicht ASC, Laenge ASC"

            'Anzeige der Daten
            myCmd = New MySqlCommand(SQL, con)
            ' The adapter still holds the command it was built with, so the new command must be
            ' set as SelectCommand; otherwise Fill would run the empty initial query.
            da.SelectCommand = myCmd
            da.Fill(dt)
            ' The grid is bound through bs here. The filter handlers later replace DGV.DataSource
            ' with a DataView, and only NeuLaden restores this binding.
            bs.DataSource = dt
            DGV.DataSource = bs
            da.Update(dt)
            con.Close()
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
        ' Focus goes back to the type combo box so the next narrowing starts there.
        CBO_Schraubenart.Select()
    End Sub

    'Maske Leeren
    Private Sub MaskeLeeren()
        TXT_Norm.Text = ""
        TXT_ID_Schraube.Text = ""
        TXT_ID_Gewinde.Text = ""
        TXT_ID_Länge.Text = ""
        ' Emptying the thread and length lists forces them to be refilled from the next type or
        ' thread selection instead of mixing old and new entries.
        CBO_Gewinde.Items.Clear()
        CBO_Gewinde.Text = ""
        CBO_Länge.Items.Clear()
        CBO_Länge.Text = ""
        CBO_GewindeNeu.Items.Clear()
        CBO_LängeNeu.Items.Clear()
        TXT_Gewicht.Text = ""
        TXT_dk.Text = ""
        TXT_k.Text = ""
        TXT_s.Text = ""
        TXT_b_a.Text = ""
    End Sub

    'Beim Start der Form:
    Private Sub FRM_Schrauben_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The grid is loaded first, then the type list. Adding items does not select one, so the
        ' type handler first runs when the user picks a type.
        NeuLaden()

        'ComboBox füllen aus SQL-Connection beim Start der Form
        Try
            con.Open()
            ' Each row's Schraubenart becomes an item, in the order the table returns them. The
            ' list is not cleared here, so running this block again would add the names twice.
            SQL = "SELECT * FROM db303800x3048251.tbl_schraubenarten"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim Schraubenart As String = LESEN.GetString("Schraubenart")
                Me.CBO_Schraubenart.Items.Add(Schraubenart)
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    ' Neue Schraube anlegen
    'Maske für's anlegen korrigieren
    Private Sub Aktivieren()
        ' Shows the entry panel and the screw picture and hides the row chart PB_Reihen.
        ' Deaktivieren reverses the panel and re-enables the Anlegen button, but it does not show
        ' PB_Reihen again.
        LBL_Schraube.Visible = True
        CBO_Schraube.Visible = True
        TXT_ID_SchraubeNeu.Visible = True
        LBL_Norm.Visible = True
        TXT_NormNeu.Visible = True
        LBL_Gewinde.Visible = True
        CBO_GewindeNeu.Visible = True
        TXT_ID_GewindeNeu.Visible = True
        LBL_Länge.Visible = True
        CBO_LängeNeu.Visible = True
        LBL_Gewicht.Visible = True
        TXT_Gewicht.Visible = True
        LBL_kg.Visible = True
        TXT_dk.Visible = True
        LBL_dk.Visible = True
        TXT_k.Visible = True
        LBL_k.Visible = True
        TXT_s.Visible = True
        LBL_s.Visible = True
        TXT_b_a.Visible = True
        LBL_b_a.Visible = True
        BTM_Cancel.Visible = True
        BTM_Save.Visible = True
        PB.Visible = True
        PB_Reihen.Visible = False
    End Sub
    Private Sub Deaktivieren()
        LBL_Schraube.Visible = False
        CBO_Schraube.Visible = False
        TXT_ID_SchraubeNeu.Visible = False
        LBL_Norm.Visible = False
        TXT_NormNeu.Visible = False
        LBL_Gewinde.Visible = False
        CBO_GewindeNeu.Visible = False
        TXT_ID_GewindeNeu.Visible = False
        LBL_Länge.Visible = False
        CBO_LängeNeu.Visible = False
        LBL_Gewicht.Visible = False
        TXT_Gewicht.Visible = False
        LBL_kg.Visible = False
        TXT_dk.Visible = False
        LBL_dk.Visible = False
        TXT_k.Visible = False
        LBL_k.Visible = False
        TXT_s.Visible = False
        LBL_s.Visible = False
        TXT_b_a.Visible = False
        LBL_b_a.Visible = False
        BTM_Cancel.Visible = False
        BTM_Save.Visible = False
        BTM_anlegen.Enabled = True
        PB.Visible = False
    End Sub

    ' ComboBox auswählen und Werte in TextBox darstellen
    Private Sub CBO_Schraubenart_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Schraubenart.SelectedIndexChanged

        ' Maske löschen
        MaskeLeeren()

        'öffnen der SQL Tabelle tbl_schraubenarten 
        Try
            ' The row whose name equals the chosen text supplies the norm, the type key and the
            ' output label. If several rows matched, the last one read would win.
            con.Open()
            SQL = "SELECT * FROM db303800x3048251.tbl_schraubenarten WHERE Schraubenart = @Schraubenart"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Schraubenart", CBO_Schraubenart.Text)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim Norm As String = LESEN.GetString("Norm")
                Dim ID_Schraubenart As String = LESEN.GetString("ID_Schraubenart")
                Dim LBL As String = LESEN.GetString("Ausgabe")
                ' Setting the norm text fires TXT_Norm_TextChanged, which swaps the counterbore
                ' drawing and its labels.
                TXT_Norm.Text = Norm
                ' This type key is the parameter of the thread and length queries, so this lookup
                ' has to finish before the thread query below runs.
                TXT_ID_Schraube.Text = ID_Schraubenart
                LBL_Ausgabe.Text = LBL
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        'öffnen der SQL Tabelle tbl_schrauben und suchen aller möglichen Gewindetypen
        Dim dv1 As New DataView(dt)
        ' Prefix match: every row whose type name starts with the chosen text stays visible. For
        ' example, choosing "AB" also keeps rows of a type named "ABC".
        dv1.RowFilter = String.Format("Schraubenart LIKE '{0}%'", CBO_Schraubenart.Text)
        DGV.DataSource = dv1
        Try
            con.Open()
            ' DISTINCT lists each thread once, even though many screw rows of different lengths
            ' share it.
            SQL = "SELECT DISTINCT Gewinde FROM db303800x3048251.tbl_schrauben WHERE ID_Schraubenart = @ID_Schraubenart"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@ID_Schraubenart", TXT_ID_Schraube.Text)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim Gewinde As String = LESEN.GetString("Gewinde")
                Me.CBO_Gewinde.Items.Add(Gewinde)
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try


        ' Check Reihe + Werte für Senkungen und Durchgangsbohrungen auswählen
        Reihe_DB()
        Reihe_Senk()
        DH_senkung()
        Tiefe_Senk()

    End Sub

    'ComboBox auswählen und Längen anzeigen
    Private Sub CBO_Gewinde_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Gewinde.SelectedIndexChanged

        'Löschen älterer Daten
        CBO_Länge.Items.Clear()
        CBO_Länge.Text = ""

        'öffnen der SQL Tabelle tbl_schrauben und suchen alle Längen zu dem entsprechenden Gewinde und ID_Schraubenart
        Try
            con.Open()
            ' There is no DISTINCT here, so every matching screw row contributes its own length
            ' entry.
            SQL = "SELECT * FROM db303800x3048251.tbl_schrauben WHERE ID_Schraubenart = @ID_Schraubenart AND Gewinde = @Gewinde"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@ID_Schraubenart", TXT_ID_Schraube.Text)
            myCmd.Parameters.AddWithValue("@Gewinde", CBO_Gewinde.Text)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim Laenge As String = LESEN.GetString("Laenge")
                Me.CBO_Länge.Items.Add(Laenge)
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        'DataGridView
        Dim dv1 As New DataView(dt)
        ' Combines the type prefix with an exact thread match. For type "AB" and thread "M8", only
        ' rows whose type starts with AB and whose Gewinde equals M8 stay visible.
        dv1.RowFilter = String.Format("Schraubenart LIKE '{0}%' and Gewinde = '" & CBO_Gewinde.Text & "'", CBO_Schraubenart.Text)
        DGV.DataSource = dv1

        ' Check Reihe + Werte für Senkungen und Durchgangsbohrungen auswählen
        Reihe_DB()
        Reihe_Senk()
        DH_senkung()
        Tiefe_Senk()

    End Sub

    ' Längen auswählen
    Private Sub CBO_Länge_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Länge.SelectedIndexChanged
        Dim dv1 As New DataView(dt)
        ' Laenge is compared as quoted text, so the length in the combo box must equal the stored
        ' value written the same way.
        dv1.RowFilter = String.Format("Schraubenart LIKE '{0}%' and Gewinde = '" & CBO_Gewinde.Text & "' and Laenge = '" & CBO_Länge.Text & "'", CBO_Schraubenart.Text)
        DGV.DataSource = dv1
    End Sub


    ' DGV => Auswahl in ComboBox kopieren
    Private Sub DGV_CellContentClick(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellContentClick
        ' Header clicks report row index -1 and are ignored. Setting the text to a listed type
        ' selects that item, which runs the type handler and filters the grid.
        If e.RowIndex >= 0 Then
            Dim row As DataGridViewRow
            row = DGV.Rows(e.RowIndex)
            CBO_Schraubenart.Text = row.Cells("Schraubenart").Value.ToString
        End If
    End Sub

    'Link zur Webseite
    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' Marks the link as visited and opens the address with the system's default handler.
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://www.webdesign.example")
    End Sub

    'Klick auf anlegen 
    Private Sub BTM_anlegen_Click(sender As Object, e As EventArgs) Handles BTM_anlegen.Click

        ' The button stays disabled while the panel is open, so it cannot be started twice;
        ' Deaktivieren enables it again.
        BTM_anlegen.Enabled = False
        PB_Senkung.Image = Nothing
        Aktivieren()
        ' The pick lists are filled anew, so a panel opened again lists each entry once.
        CBO_Schraube.Items.Clear()
        CBO_GewindeNeu.Items.Clear()
        CBO_LängeNeu.Items.Clear()

        ' ComboBox.Schraube anlegen
        Try
            con.Open()
            SQL = "SELECT * FROM db303800x3048251.tbl_schraubenarten"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim Schraubenart As String = LESEN.GetString("Schraubenart")
                Me.CBO_Schraube.Items.Add(Schraubenart)
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        'ComboBox.Gewinde anlegen
        Try
            con.Open()
            ' Ordered by key, so the thread choices follow the table's own order rather than
            ' alphabetical order.
            SQL = "SELECT * FROM db303800x3048251.tbl_gewinde ORDER BY ID_Gewinde ASC"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim Gewinde As String = LESEN.GetString("Gewinde")
                Me.CBO_GewindeNeu.Items.Add(Gewinde)
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        'ComboBox.Länge anlegen
        Try
            con.Open()
            SQL = "SELECT * FROM db303800x3048251.tbl_laenge ORDER BY ID_Länge ASC"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                ' " mm" is added for display only. BTM_Save removes "mm" before inserting, so "12
                ' mm" is sent as "12 " with the space kept.
                Dim Laenge As String = LESEN.GetString("Laenge") & " mm"
                Me.CBO_LängeNeu.Items.Add(Laenge)
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        ' Focus moves to the weight field once all three pick lists are loaded.
        TXT_Gewicht.Select()
    End Sub

    'speichern/ Stornieren
    Private Sub BTM_Cancel_Click(sender As Object, e As EventArgs) Handles BTM_Cancel.Click
        ' Cancel only hides the panel; values typed so far stay in the hidden boxes until
        ' MaskeLeeren or the next save clears them.
        Deaktivieren()
        CBO_Schraubenart.Select()
    End Sub

    Private Sub BTM_Save_Click(sender As Object, e As EventArgs) Handles BTM_Save.Click
        ' Komma => Punkt
        TXT_Gewicht.Text = Replace(TXT_Gewicht.Text, ",", ".")
        TXT_dk.Text = Replace(TXT_dk.Text, ",", ".")
        TXT_k.Text = Replace(TXT_k.Text, ",", ".")
        TXT_s.Text = Replace(TXT_s.Text, ",", ".")
        TXT_b_a.Text = Replace(TXT_b_a.Text, ",", ".")
        CBO_LängeNeu.Text = Replace(CBO_LängeNeu.Text, "mm", "")

        'füllen der Werte in die Datenbank
        Try
            con.Open()
            ' MySQL's INSERT … SET form names each column next to its parameter, so the column
            ' order does not matter.
            SQL = "INSERT INTO db303800x3048251.tbl_schrauben SET
                    ID_Schraubenart=@ID_Schraubenart,
                    Gewinde=@Gewinde,
                    Laenge=@Laenge,
                    Gewicht=@Gewicht,
                    dk_e =@dk_e,
                    k =@k,
                    s =@s,
                    b_a =@b_a"
            myCmd = New MySqlCommand(SQL, con)
            ' The type key comes from TXT_ID_SchraubeNeu, which the CBO_Schraube handler fills.
            ' The Gewinde column receives the thread text itself, not the key held in
            ' TXT_ID_GewindeNeu.
            myCmd.Parameters.AddWithValue("@ID_Schraubenart", TXT_ID_SchraubeNeu.Text)
            myCmd.Parameters.AddWithValue("@Gewinde", CBO_GewindeNeu.Text)
            myCmd.Parameters.AddWithValue("@Laenge", CBO_LängeNeu.Text)
            myCmd.Parameters.AddWithValue("@Gewicht", TXT_Gewicht.Text)
            myCmd.Parameters.AddWithValue("@dk_e", TXT_dk.Text)
            myCmd.Parameters.AddWithValue("@k", TXT_k.Text)
            myCmd.Parameters.AddWithValue("@s", TXT_s.Text)
            myCmd.Parameters.AddWithValue("@b_a", TXT_b_a.Text)
            ' The INSERT runs as soon as the command executes; the returned reader is not read.
            LESEN = myCmd.ExecuteReader
            con.Close()

        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            ' On a database error the method returns after the message, so the panel stays open
            ' with the entered values; Finally still closes the connection.
            Exit Sub
        Finally
            con.Close()
        End Try

        ' Nach dem Speichern Maske Deaktivieren und die DGV neu anlegen
        MessageBox.Show("Schraube wurde angelegt!")
        ' Clears the fields, hides the panel, then reloads the grid so the new screw appears in
        ' the sorted list.
        MaskeLeeren()

        Deaktivieren()
        NeuLaden()

    End Sub

    ' ComboBox auswählen und Werte in TextBox darstellen
    Private Sub CBO_Schraube_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Schraube.SelectedIndexChanged

        'öffnen der SQL Tabelle tbl_schraubenarten 
        Try
            ' Fills the norm and type key for the new screw. Changing TXT_ID_SchraubeNeu fires its
            ' TextChanged handler, which picks the picture.
            con.Open()
            SQL = "SELECT * FROM db303800x3048251.tbl_schraubenarten WHERE Schraubenart = @Schraubenart"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Schraubenart", CBO_Schraube.Text)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim NormNeu As String = LESEN.GetString("Norm")
                Dim ID_SchraubeNeu As String = LESEN.GetString("ID_Schraubenart")
                TXT_NormNeu.Text = NormNeu
                TXT_ID_SchraubeNeu.Text = ID_SchraubeNeu
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        ' Vorgabe entsprechenden Buchstaben für neue Schraubenart
        If TXT_ID_SchraubeNeu.Text = "2" Or TXT_ID_SchraubeNeu.Text = "3" Or TXT_ID_SchraubeNeu.Text = "4" Or
            TXT_ID_SchraubeNeu.Text = "8" Or TXT_ID_SchraubeNeu.Text = "9" Or TXT_ID_SchraubeNeu.Text = "10" Then
            ' Type keys 2, 3, 4, 8, 9 and 10 relabel the fields as e and a; all others show dk and
            ' b. Only the captions change, and the values are still saved to dk_e and b_a.
            LBL_dk.Text = "e"
            LBL_b_a.Text = "a"
        Else
            LBL_dk.Text = "dk"
            LBL_b_a.Text = "b"
        End If
    End Sub

    'GewindeID suchen
    Private Sub CBO_GewindeNeu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_GewindeNeu.SelectedIndexChanged
        'öffnen der SQL Tabelle tbl_gewinde und suchen passenden ID
        Try
            ' Copies the key of the chosen thread. If no row matches, the loop body never runs and
            ' the box keeps its previous value.
            con.Open()
            SQL = "SELECT * FROM db303800x3048251.tbl_gewinde WHERE Gewinde = @Gewinde"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Gewinde", CBO_GewindeNeu.Text)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim ID_GewindeNeu As String = LESEN.GetString("ID_Gewinde")
                TXT_ID_GewindeNeu.Text = ID_GewindeNeu
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub TXT_ID_SchraubeNeu_TextChanged(sender As Object, e As EventArgs) Handles TXT_ID_SchraubeNeu.TextChanged
        ' Only keys 1, 2, 7 and 8 have a picture; any other key, including an empty box, clears
        ' it.
        If TXT_ID_SchraubeNeu.Text = "1" Then
            PB.Image = My.Resources.Resources.screw
        ElseIf TXT_ID_SchraubeNeu.Text = "2" Then
            PB.Image = My.Resources.Resources.Screw2
        ElseIf TXT_ID_SchraubeNeu.Text = "7" Then
            PB.Image = My.Resources.Resources.Screw7
        ElseIf TXT_ID_SchraubeNeu.Text = "8" Then
            PB.Image = My.Resources.Resources.Screw8
        Else
            PB.Image = Nothing
        End If
    End Sub


    Private Sub TXT_Norm_TextChanged(sender As Object, e As EventArgs) Handles TXT_Norm.TextChanged
        ' Exact text comparison: only these two norm strings show a counterbore drawing, and the
        ' row chart appears only for the first one.
        If TXT_Norm.Text = "ISO 4762" Then
            PB_Senkung.Image = My.Resources.Resources.Senkung_Zyl
            PB_Reihen.Visible = True
            LBL_Senkungen.Visible = True
            LBL_Senkungen.Text = "für Schrauben mit Zylinderkopf"
            LBL_DIN_Senkung.Visible = True
            LBL_DIN_Senkung.Text = "DIN 974-1 :1991-05"

        ElseIf TXT_Norm.Text = "ISO 10 642" Then
            PB_Senkung.Image = My.Resources.Resources.Senkung_Senk1
            PB_Reihen.Visible = False
            LBL_Senkungen.Visible = True
            LBL_Senkungen.Text = "für Senkschrauben"
            LBL_DIN_Senkung.Visible = True
            LBL_DIN_Senkung.Text = ("DIN 74-1 :2000-11")

        Else
            PB_Senkung.Image = Nothing
            PB_Reihen.Visible = False
            LBL_Senkungen.Visible = False
            LBL_DIN_Senkung.Visible = False

        End If
    End Sub

    '_________Durchgangsbohrung: Reihe => Wert
    ' check if Reihe + Gewinde = "" dann leere TextBox.Senkung 
    Private Sub Reihe_DB()
        ' The hole table holds one row per series and one column per thread size. The thread text
        ' is used as the column name, so thread "M8" reads column M8 of the selected series row. A
        ' missing column makes GetString throw, and the message box shows it.
        If CBO_Gewinde.Text = "" Then
            TXT_dh_DB.Text = ""
        Else
            Dim dh = CBO_Gewinde.Text
            Try
                con.Open()
                SQL = "SELECT * FROM db303800x3048251.tbl_durchgangsbohrung WHERE Reihe_DB = @Reihe_DB"
                myCmd = New MySqlCommand(SQL, con)
                myCmd.Parameters.AddWithValue("@Reihe_DB", CBO_Reihe_DB.Text)
                LESEN = myCmd.ExecuteReader
                While LESEN.Read
                    Dim dh_DB As String = LESEN.GetString(dh)
                    TXT_dh_DB.Text = dh_DB
                End While
                con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                con.Close()
            End Try
        End If
    End Sub
    'Endecheck Durchgangsbohrung
    Private Sub CBO_Reihe_DB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Reihe_DB.SelectedIndexChanged
        ' Indexes 0 to 2 set the tolerance text and look up the diameter again for the new series;
        ' any other index, such as -1, changes nothing.
        Select Case CBO_Reihe_DB.SelectedIndex
            Case 0
                TXT_TK_DB.Text = "H12"
                Reihe_DB()
            Case 1
                TXT_TK_DB.Text = "H13"
                Reihe_DB()
            Case 2
                TXT_TK_DB.Text = "H14"
                Reihe_DB()
        End Select
    End Sub

    '_________Senkungen: Reihe => Wert
    ' check if Reihe + Gewinde = "" dann leere TextBox.Senkung 
    Private Sub Reihe_Senk()
        ' Same column-by-thread lookup as Reihe_DB, but in the counterbore table and keyed by the
        ' counterbore series combo box.
        If CBO_Gewinde.Text = "" Then
            TXT_d1_Senk.Text = ""
        Else
            Dim d1 = CBO_Gewinde.Text
            Try
                con.Open()
                SQL = "SELECT * FROM db303800x3048251.tbl_din974_1 WHERE Reihe_Senk = @Reihe_Senk"
                myCmd = New MySqlCommand(SQL, con)
                myCmd.Parameters.AddWithValue("@Reihe_Senk", CBO_Reihe_Senk.Text)
                LESEN = myCmd.ExecuteReader
                While LESEN.Read
                    Dim Senk As String = LESEN.GetString(d1)
                    TXT_d1_Senk.Text = Senk
                End While
                con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                con.Close()
            End Try
        End If
    End Sub
    Private Sub Tiefe_Senk()
        If CBO_Gewinde.Text = "" Then
            TXT_t_Senk.Text = ""
        Else
            Dim Tiefe = CBO_Gewinde.Text
            Try
                con.Open()
                SQL = "SELECT * FROM db303800x3048251.tbl_din974_1 WHERE Reihe_Senk = @Reihe_Senk"
                myCmd = New MySqlCommand(SQL, con)
                ' The Reihe_Senk column is filtered with the norm text rather than the series
                ' combo box, so the depth comes from a row whose Reihe_Senk equals the norm
                ' string.
                myCmd.Parameters.AddWithValue("@Reihe_Senk", TXT_Norm.Text)
                LESEN = myCmd.ExecuteReader
                While LESEN.Read
                    Dim Tiefe_Wert As String = LESEN.GetString(Tiefe)
                    TXT_t_Senk.Text = Tiefe_Wert
                End While
                con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                con.Close()
            End Try
        End If
    End Sub
    Private Sub DH_senkung()
        If CBO_Gewinde.Text = "" Then
            TXT_dh_Senk.Text = ""
        Else
            Dim dh = CBO_Gewinde.Text
            Try
                con.Open()
                ' The series is fixed to 'mittel' here, so this hole diameter does not follow
                ' either series combo box.
                SQL = "SELECT * FROM db303800x3048251.tbl_durchgangsbohrung WHERE Reihe_DB = 'mittel'"
                myCmd = New MySqlCommand(SQL, con)
                LESEN = myCmd.ExecuteReader
                While LESEN.Read
                    Dim dh_senk As String = LESEN.GetString(dh)
                    TXT_dh_Senk.Text = dh_senk
                End While
                con.Close()
            Catch ex As Exception
                MessageBox.Show(ex.Message)
            Finally
                con.Close()
            End Try
        End If
    End Sub

    'Endecheck Reihe Senkung
    Private Sub CBO_Reihe_Senk_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Reihe_Senk.SelectedIndexChanged
        ' Only indexes 0 to 5 start the lookup; -1, which occurs when nothing is selected, is
        ' ignored.
        Select Case CBO_Reihe_Senk.SelectedIndex
            Case 0, 1, 2, 3, 4, 5
                Reihe_Senk()
        End Select
    End Sub

End Class
