' Saves new and edited rows of tbl_werkstoffe, reads tbl_bleche for the chosen Blechart, opens
' other forms, and looks up tbl_normen rows together with their PDF. Editing a tbl_werkstoffe row
' takes a password step: BTM_Change_Click shows the password box, Enter there calls PW, and a
' match unlocks the fields for BTM_SaveChange_Click. The tbl_werkstoffe and tbl_bleche handlers
' share the class fields con, SQL, myCmd and LESEN, and open and close con around each statement.
' A tbl_normen lookup starts with Enter in the search box that the DIN, EN or ISO radio button
' enabled. It fills the record fields and the CBO_Ausgabe list, then calls PDF() to fetch the file
' by FTP into WB1. BTM_Normen_Change_Click switches to edit mode, which the radio handlers detect
' because BTM_Neue_Norm is hidden.
Imports MySql.Data.MySqlClient
Imports System.Net
Imports System.IO

Partial Public Class FRM_Hauptmenü
    Inherits System.Windows.Forms.Form

#Region "Neuen Werkstoff anlegen"
    ''' <summary>
    ''' Inserts one tbl_werkstoffe row from the form fields. On success the user is told, and the
    ''' form is reset through MaskeLeeren, Deaktivieren and NeuLaden. A MySqlException shows its
    ''' message and leaves the fields as typed.
    ''' </summary>
    Private Sub BTM_Save_Click(sender As Object, e As EventArgs) Handles BTM_Save.Click

        ' Every comma becomes a point, so "7,85" is stored as "7.85". The KeyPress filter lets
        ' both separators through.
        TXT_Dichte.Text = Replace(TXT_Dichte.Text, ",", ".")
        ' An empty Werkstoff_Nr is stored as "-", so the column never receives an empty string
        ' from this form.
        If TXT_WerkstoffNr.Text = "" Then
            TXT_WerkstoffNr.Text = "-"
        End If

        ' Other exception types are not caught here. They leave the handler, and the Finally block
        ' still closes con first.
        Try
            con.Open()
            SQL = "INSERT INTO db_konstruktion.tbl_werkstoffe SET
                    Typ=@Typ,
                    Werkstoff=@Werkstoff,
                    Werkstoff_Nr=@Werkstoff_Nr,
                    Norm=@Norm,
                    Dichte=@Dichte,
                    Gruppe=@Gruppe,
                    Gruppe2=@Gruppe2,
                    Schmelzpunkt=@Schmelzpunkt,
                    Re=@Re,
                    Rm=@Rm,
                    Bruchdehnung=@Bruchdehnung,
                    E_Modul=@E_Modul,
                    Eigenschaften=@Eigenschaften,
                    Verwendung=@Verwendung"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Typ", CBO_Typ.Text)
            myCmd.Parameters.AddWithValue("@Werkstoff", TXT_Werkstoff.Text)
            myCmd.Parameters.AddWithValue("@Werkstoff_Nr", TXT_WerkstoffNr.Text)
            myCmd.Parameters.AddWithValue("@Norm", TXT_Norm.Text)
            myCmd.Parameters.AddWithValue("@Dichte", TXT_Dichte.Text)
            myCmd.Parameters.AddWithValue("@Gruppe", TXT_Gruppe.Text)
            myCmd.Parameters.AddWithValue("@Gruppe2", TXT_Gruppe2.Text)
            myCmd.Parameters.AddWithValue("@Schmelzpunkt", TXT_Grad.Text)
            ' Re and Rm combine the prefix combo text, two spaces and the number, so prefix "X"
            ' with "235" stores "X  235".
            myCmd.Parameters.AddWithValue("@Re", CBO_Prefix_Re.Text & "  " & TXT_Re.Text)
            myCmd.Parameters.AddWithValue("@Rm", CBO_Prefix_Rm.Text & "  " & TXT_Rm.Text)
            myCmd.Parameters.AddWithValue("@Bruchdehnung", TXT_A.Text)
            myCmd.Parameters.AddWithValue("@E_Modul", TXT_E.Text)
            myCmd.Parameters.AddWithValue("@Eigenschaften", TXT_Eigenschaft.Text)
            myCmd.Parameters.AddWithValue("@Verwendung", TXT_Verwendung.Text)
            ' ExecuteReader runs the INSERT. The returned reader is assigned to LESEN but nothing
            ' is read from it.
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch ex2 As MySqlException
            ' Exit Sub skips the success message and the reset. The Finally block still runs
            ' before the handler returns.
            MessageBox.Show(ex2.Message)
            Exit Sub
        Finally
            con.Close()
        End Try
        MessageBox.Show("Daten wurden angelegt!")
        MaskeLeeren()
        Deaktivieren()
        NeuLaden()
    End Sub

#End Region

#Region "Daten ändern"
    ''' <summary>
    ''' Only opens the password step. The fields are unlocked later, by PW, once the password box
    ''' gets Enter and the entry matches.
    ''' </summary>
    Private Sub BTM_Change_Click(sender As Object, e As EventArgs) Handles BTM_Change.Click
        TXT_Passwort.Visible = True
        TXT_Passwort.Text = ""
        LBL_Passwort.Visible = True
        BTM_Neu.Visible = False
        BTM_Cancel.Visible = True
        TXT_Passwort.Select()

    End Sub

    ''' <summary>
    ''' Updates the row whose ID_Werkstoff equals TXT_ID.Text. Otherwise the statement, the error
    ''' handling and the reset mirror BTM_Save_Click, with Deaktivieren called before MaskeLeeren
    ''' here.
    ''' </summary>
    Private Sub BTM_SaveChange_Click(sender As Object, e As EventArgs) Handles BTM_SaveChange.Click

        ' Same normalisation as on insert: every comma in Dichte becomes a point, and an empty
        ' Werkstoff_Nr becomes "-".
        TXT_Dichte.Text = Replace(TXT_Dichte.Text, ",", ".")
        If TXT_WerkstoffNr.Text = "" Then
            TXT_WerkstoffNr.Text = "-"
        End If

        Try
            con.Open()
            SQL = "UPDATE db_konstruktion.tbl_werkstoffe SET
                    Typ=@Typ,
                    Werkstoff=@Werkstoff,
                    Werkstoff_Nr=@Werkstoff_Nr,
                    Norm=@Norm,
                    Dichte=@Dichte,
                    Gruppe=@Gruppe,
                    Gruppe2=@Gruppe2,
                    Schmelzpunkt=@Schmelzpunkt,
                    Re=@Re,
                    Rm=@Rm,
                    Bruchdehnung=@Bruchdehnung,
                    E_Modul=@E_Modul,
                    Eigenschaften=@Eigenschaften,
                    Verwendung=@Verwendung
                    WHERE ID_Werkstoff = @ID"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Typ", CBO_Typ.Text)
            myCmd.Parameters.AddWithValue("@Werkstoff", TXT_Werkstoff.Text)
            myCmd.Parameters.AddWithValue("@Werkstoff_Nr", TXT_WerkstoffNr.Text)
            myCmd.Parameters.AddWithValue("@Norm", TXT_Norm.Text)
            myCmd.Parameters.AddWithValue("@Dichte", TXT_Dichte.Text)
            myCmd.Parameters.AddWithValue("@Gruppe", TXT_Gruppe.Text)
            myCmd.Parameters.AddWithValue("@Gruppe2", TXT_Gruppe2.Text)
            myCmd.Parameters.AddWithValue("@Schmelzpunkt", TXT_Grad.Text)
            ' Here Re and Rm are sent exactly as typed. The prefix combo text is not added, as it
            ' is in the insert.
            myCmd.Parameters.AddWithValue("@Re", TXT_Re.Text)
            myCmd.Parameters.AddWithValue("@Rm", TXT_Rm.Text)
            myCmd.Parameters.AddWithValue("@Bruchdehnung", TXT_A.Text)
            myCmd.Parameters.AddWithValue("@E_Modul", TXT_E.Text)
            myCmd.Parameters.AddWithValue("@Eigenschaften", TXT_Eigenschaft.Text)
            myCmd.Parameters.AddWithValue("@Verwendung", TXT_Verwendung.Text)
            ' If TXT_ID.Text matches no row, the UPDATE changes nothing and the success message is
            ' still shown.
            myCmd.Parameters.AddWithValue("@ID", TXT_ID.Text)
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch ex2 As MySqlException
            MessageBox.Show(ex2.Message)
            Exit Sub

        Finally
            con.Close()
        End Try

        MessageBox.Show("Daten wurden geändert!")
        Deaktivieren()
        MaskeLeeren()
        NeuLaden()
    End Sub

#End Region

#Region "Aktualisierung abbrechen"
    ''' <summary>
    ''' Drops any pending edit by calling Deaktivieren and MaskeLeeren, without touching the
    ''' database.
    ''' </summary>
    Private Sub BTM_Cancel_Click(sender As Object, e As EventArgs) Handles BTM_Cancel.Click
        Deaktivieren()
        MaskeLeeren()
    End Sub
#End Region

#Region "Zahlen checken"

    ''' <summary>
    ''' Typed characters other than digits, backspace, comma, minus and point are swallowed.
    ''' AndAlso binds tighter than OrElse, so the digit range is tested as one condition.
    ''' </summary>
    Private Sub TXT_Zahlen_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXT_Dichte.KeyPress, TXT_Grad.KeyPress, TXT_Rm.KeyPress, TXT_Re.KeyPress, TXT_A.KeyPress, TXT_E.KeyPress

        ' Asc gives the character code of the typed key. Keys.Back compares as 8, the backspace
        ' code, so "5" passes while "a" (97) is swallowed.
        Dim asciiValue As Integer = Asc(e.KeyChar)
        If Not (asciiValue >= Asc("0") AndAlso asciiValue <= Asc("9") OrElse
        asciiValue = Keys.Back OrElse asciiValue = Asc(",") OrElse asciiValue = Asc("-") OrElse
        asciiValue = Asc(".")) Then
            e.Handled = True
        End If

    End Sub

#End Region

#Region "Passwort checken"
    ''' <summary>
    ''' Only Enter triggers the check. Other keys just edit the password text.
    ''' </summary>
    Private Sub TXT_Passwort_Keydown(sender As Object, e As KeyEventArgs) Handles TXT_Passwort.KeyDown
        If e.KeyCode = Keys.Enter Then
            PW()
        End If
    End Sub
    ''' <summary>
    ''' Unlocks editing when the entry matches the code of the setting Werkstoffcode exactly, with
    ''' no spaces.
    ''' </summary>
    Private Sub PW()
        ' The expected password is read from the app settings on every check, so a changed config
        ' value applies on the next Enter.
        Dim Passwort As String = ConfigurationManager.AppSettings("Werkstoffcode")
        ' On a match, the search boxes are made read-only and the prefix combos and the save
        ' button are shown. BTM_Change is disabled so the unlock cannot be repeated while editing.
        If TXT_Passwort.Text = Passwort Then
            Aktivieren()
            TXT_Suche_Werk_Nr.ReadOnly = True
            TXT_Suche_Werkstoff.ReadOnly = True
            TXT_Werkstoff.ReadOnly = False
            CBO_Prefix_Re.Visible = True
            CBO_Prefix_Rm.Visible = True
            BTM_Neu.Visible = False
            BTM_Cancel.Visible = True
            BTM_SaveChange.Visible = True
            BTM_Change.Enabled = False


        Else
            MessageBox.Show("Zugriff verweigert!")
            ' A wrong entry shows the message and calls Deaktivieren.
            Deaktivieren()
        End If

    End Sub
#End Region

#Region "Bleche lesen"
    ''' <summary>
    ''' Shows Dicke and Info of the tbl_bleche row for the chosen Blechart. Each value is read with
    ''' GetString, so a NULL in either column throws and is reported.
    ''' </summary>
    Private Sub CBO_Blechart_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Blechart.SelectedIndexChanged
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_bleche WHERE Blechart = @Blechart"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Blechart", CBO_Blechart.Text)
            LESEN = myCmd.ExecuteReader()

            Dim Blechdicke As String
            Dim Blechinfo As String


            ' Each row overwrites both boxes, so with several matches the row read last is shown.
            ' With no match, the boxes keep their previous text.
            While LESEN.Read
                Blechdicke = LESEN.GetString("Dicke")
                Blechinfo = LESEN.GetString("Info")

                TXT_Blechdicke.Text = Blechdicke
                TXT_Info_Blechart.Text = Blechinfo

            End While
            con.Close()
        Catch ex As Exception
            ' Every exception type is caught here, unlike in the save handlers.
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

#End Region

#Region "Globale Buttons"

    ''' <summary>
    ''' Both buttons open the same form. Each handler in this region only calls Show on another
    ''' form's default instance.
    ''' </summary>
    Private Sub BTM_Biegen_Click(sender As Object, e As EventArgs) Handles BTM_Biegen.Click, BTM_Berechnung_Biegen.Click
        FRM_Biegeumformen.Show()
    End Sub
    Private Sub BTM_Motoren_Click(sender As Object, e As EventArgs) Handles BTM_Motoren.Click
        FRM_Motoren.Show()
    End Sub
    Private Sub BTM_Berechnung_Motor_Click(sender As Object, e As EventArgs) Handles BTM_Berechnung_Motor.Click
        FRM_Berechnungen_Motor.Show()
    End Sub
    Private Sub BTM_Berechnung_Reibung_Click(sender As Object, e As EventArgs) Handles BTM_Berechnung_Reibung.Click
        FRM_Berechnungen_Reibung.Show()

    End Sub

    Private Sub BTM_Berechnung_Gewichtskraft_Click(sender As Object, e As EventArgs) Handles BTM_Berechnung_Gewichtskraft.Click
        FRM_Berechnungen_Gewichtskraft.Show()
    End Sub

    Private Sub BTM_Berechnung_Dichte_Click(sender As Object, e As EventArgs) Handles BTM_Berechnung_Dichte.Click
        FRM_Berechnungen_Flächen.Show()
    End Sub
#End Region

#Region "Normen"

    ''' <summary>
    ''' The handler does not test RB_DIN.Checked, so it also runs when the button loses its check.
    ''' It makes TXT_Suche_Norm the only editable search box and clears the other two.
    ''' </summary>
    Private Sub RB_DIN_CheckedChanged(sender As Object, e As EventArgs) Handles RB_DIN.CheckedChanged
        ' BTM_Neue_Norm is hidden only in edit mode (see BTM_Normen_Change_Click). Outside edit
        ' mode, switching also sets the prefix in TXT_Norm_KZ and clears the loaded record and the
        ' viewer.
        If BTM_Neue_Norm.Visible = True Then
            TXT_Suche_Norm.ReadOnly = False
            TXT_Suche_Norm_EN.ReadOnly = True
            TXT_Suche_Norm_EN.Text = ""
            TXT_Suche_Norm_ISO.ReadOnly = True
            TXT_Suche_Norm_ISO.Text = ""
            TXT_Norm_KZ.Text = "DIN"
            TXT_PDF_Pfad.Text = ""

            TXT_ID_Normen.Text = ""
            TXT_Thema.Text = ""
            TXT_Ausgabe.Text = ""
            CBO_Ausgabe.Text = ""
            TXT_Status.Text = ""
            TXT_Ersatz.Text = ""
            TXT_Ersetzt.Text = ""
            WB1.Navigate("about:blank")

        Else
            ' In edit mode only the search boxes change. The loaded record and TXT_Norm_KZ stay as
            ' they are.
            TXT_Suche_Norm.ReadOnly = False
            TXT_Suche_Norm_EN.ReadOnly = True
            TXT_Suche_Norm_EN.Text = ""
            TXT_Suche_Norm_ISO.ReadOnly = True
            TXT_Suche_Norm_ISO.Text = ""
        End If

        TXT_Suche_Norm.Select()

    End Sub

    ''' <summary>
    ''' Same pattern as RB_DIN_CheckedChanged, with TXT_Suche_Norm_EN as the editable box and "DIN
    ''' EN" as the prefix.
    ''' </summary>
    Private Sub RB_EN_CheckedChanged(sender As Object, e As EventArgs) Handles RB_EN.CheckedChanged
        If BTM_Neue_Norm.Visible = True Then
            TXT_Suche_Norm.ReadOnly = True
            TXT_Suche_Norm.Text = ""
            TXT_Suche_Norm_EN.ReadOnly = False
            TXT_Suche_Norm_ISO.ReadOnly = True
            TXT_Suche_Norm_ISO.Text = ""
            TXT_Norm_KZ.Text = "DIN EN"
            TXT_PDF_Pfad.Text = ""
            TXT_ID_Normen.Text = ""
            TXT_Thema.Text = ""
            TXT_Ausgabe.Text = ""
            CBO_Ausgabe.Text = ""
            TXT_Status.Text = ""
            TXT_Ersatz.Text = ""
            TXT_Ersetzt.Text = ""
            WB1.Navigate("about:blank")

        Else
            TXT_Suche_Norm.ReadOnly = True
            TXT_Suche_Norm.Text = ""
            TXT_Suche_Norm_EN.ReadOnly = False
            TXT_Suche_Norm_ISO.ReadOnly = True
            TXT_Suche_Norm_ISO.Text = ""
        End If

        TXT_Suche_Norm_EN.Select()

    End Sub

    ''' <summary>
    ''' Same pattern as RB_DIN_CheckedChanged, with TXT_Suche_Norm_ISO as the editable box and "DIN
    ''' EN ISO" as the prefix.
    ''' </summary>
    Private Sub RB_ISO_CheckedChanged(sender As Object, e As EventArgs) Handles RB_ISO.CheckedChanged
        If BTM_Neue_Norm.Visible = True Then
            TXT_Suche_Norm.ReadOnly = True
            TXT_Suche_Norm.Text = ""
            TXT_Suche_Norm_EN.ReadOnly = True
            TXT_Suche_Norm_EN.Text = ""
            TXT_Suche_Norm_ISO.ReadOnly = False
            TXT_Norm_KZ.Text = "DIN EN ISO"
            TXT_PDF_Pfad.Text = ""
            TXT_ID_Normen.Text = ""
            TXT_Thema.Text = ""
            TXT_Ausgabe.Text = ""
            CBO_Ausgabe.Text = ""
            TXT_Status.Text = ""
            TXT_Ersatz.Text = ""
            TXT_Ersetzt.Text = ""
            WB1.Navigate("about:blank")

        Else
            TXT_Suche_Norm.ReadOnly = True
            TXT_Suche_Norm.Text = ""
            TXT_Suche_Norm_EN.ReadOnly = True
            TXT_Suche_Norm_EN.Text = ""
            TXT_Suche_Norm_ISO.ReadOnly = False
        End If

        TXT_Suche_Norm_ISO.Select()

    End Sub

    ''' <summary>
    ''' Looks up TXT_Suche_Norm on Enter in two queries. The first fills the record fields, the
    ''' second lists every distinct Ausgabe in CBO_Ausgabe. A non-empty Pfad then loads the PDF.
    ''' </summary>
    Private Sub TXT_Suche_Norm_Eingabe(sender As Object, e As KeyEventArgs) Handles TXT_Suche_Norm.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' The edition list is cleared before the guard below, so it ends up empty even when
            ' the lookup is skipped.
            CBO_Ausgabe.Items.Clear()

            Dim conNorm As MySqlConnection
            Dim myCmdNorm As MySqlCommand
            Dim SQLNorm As String

            ' The record query uses its own local connection. The editions query further down uses
            ' the shared class field con.
            conNorm = New MySqlConnection("server=mysql.konstruktion.example;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")

            ' Or evaluates both sides. The lookup is skipped only when both BTM_Normen_Cancel1 and
            ' BTM_Normen_Cancel2 are visible.
            If BTM_Normen_Cancel1.Visible = False Or BTM_Normen_Cancel2.Visible = False Then

                Try

                    TXT_PDF_Pfad.Text = ""
                    CBO_Ausgabe.Enabled = True
                    conNorm.Open()

                    SQLNorm = "SELECT * FROM db_konstruktion.tbl_normen WHERE Norm = @Norm"
                    myCmdNorm = New MySqlCommand(SQLNorm, conNorm)
                    myCmdNorm.Parameters.AddWithValue("@Norm", TXT_Suche_Norm.Text)
                    Dim LESEN3 As MySqlDataReader = myCmdNorm.ExecuteReader()

                    Dim ID_Norm As String
                    Dim Thema As String
                    Dim Ausgabe As String
                    Dim Status As String
                    Dim Ersatz As String
                    Dim Ersetzt As String
                    Dim Pfad As String

                    ' Every matching row overwrites the fields, and the query has no ORDER BY, so
                    ' with several editions the server's row order decides which one is shown.
                    ' CBO_Ausgabe.Text takes the same edition.
                    While LESEN3.Read
                        ID_Norm = LESEN3.GetString("ID_Norm")
                        Thema = LESEN3.GetString("Thema")
                        Ausgabe = LESEN3.GetString("Ausgabe")
                        Status = LESEN3.GetString("Status")
                        Ersatz = LESEN3.GetString("Ersatz")
                        Ersetzt = LESEN3.GetString("Ersetzt")
                        Pfad = LESEN3.GetString("Pfad")

                        TXT_ID_Normen.Text = ID_Norm
                        TXT_Thema.Text = Thema
                        TXT_Ausgabe.Text = Ausgabe
                        CBO_Ausgabe.Text = Ausgabe
                        TXT_Status.Text = Status
                        TXT_Ersatz.Text = Ersatz
                        TXT_Ersetzt.Text = Ersetzt
                        TXT_PDF_Pfad.Text = Pfad

                    End While
                    conNorm.Close()
                    ' Reached only when the query and all GetString calls succeed, even with zero
                    ' rows. A NULL column throws first, and the fields keep the values from rows
                    ' read before it.
                    BTM_Normen_Change.Enabled = True

                Catch ex2 As Exception
                    MessageBox.Show(ex2.Message)
                Finally
                    conNorm.Close()
                End Try

                ' Example: three rows for one Norm with editions A, A and B add only A and B to
                ' the list.
                Try
                    con.Open()
                    SQL = "SELECT DISTINCT Ausgabe FROM db_konstruktion.tbl_normen WHERE Norm = @Norm"
                    myCmd = New MySqlCommand(SQL, con)
                    myCmd.Parameters.AddWithValue("@Norm", TXT_Suche_Norm.Text)
                    LESEN = myCmd.ExecuteReader()

                    Dim Ausgabe As String


                    While LESEN.Read
                        Ausgabe = LESEN.GetString("Ausgabe")

                        CBO_Ausgabe.Items.Add(Ausgabe)
                    End While
                    con.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    con.Close()
                End Try
                TXT_Suche_Norm.Select()

                ' Pfad was cleared before the query, so it is still empty when no row matched or
                ' the record query failed. In that case the viewer is blanked and the full-view
                ' button disabled instead of calling PDF().
                If TXT_PDF_Pfad.Text = "" Then
                    BTM_Vollansicht.Enabled = False
                    WB1.Navigate("about:blank")
                Else
                    PDF()
                End If
            End If

        End If
    End Sub

    ''' <summary>
    ''' Same two-query lookup as TXT_Suche_Norm_Eingabe, with TXT_Suche_Norm_EN as the search value.
    ''' It does not move focus back to the search box at the end.
    ''' </summary>
    Private Sub TXT_Suche_Norm_EN_Eingabe(sender As Object, e As KeyEventArgs) Handles TXT_Suche_Norm_EN.KeyDown

        If e.KeyCode = Keys.Enter Then
            CBO_Ausgabe.Items.Clear()

            Dim conNorm As MySqlConnection
            Dim myCmdNorm As MySqlCommand
            Dim SQLNorm As String
            conNorm = New MySqlConnection("server=mysql.konstruktion.example;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")

            If BTM_Normen_Cancel1.Visible = False Or BTM_Normen_Cancel2.Visible = False Then

                Try

                    TXT_PDF_Pfad.Text = ""
                    CBO_Ausgabe.Enabled = True
                    conNorm.Open()

                    SQLNorm = "SELECT * FROM db_konstruktion.tbl_normen WHERE Norm = @Norm"
                    myCmdNorm = New MySqlCommand(SQLNorm, conNorm)
                    myCmdNorm.Parameters.AddWithValue("@Norm", TXT_Suche_Norm_EN.Text)
                    Dim LESEN3 As MySqlDataReader = myCmdNorm.ExecuteReader()

                    Dim ID_Norm As String
                    Dim Thema As String
                    Dim Ausgabe As String
                    Dim Status As String
                    Dim Ersatz As String
                    Dim Ersetzt As String
                    Dim Pfad As String

                    While LESEN3.Read
                        ID_Norm = LESEN3.GetString("ID_Norm")
                        Thema = LESEN3.GetString("Thema")
                        Ausgabe = LESEN3.GetString("Ausgabe")
                        Status = LESEN3.GetString("Status")
                        Ersatz = LESEN3.GetString("Ersatz")
                        Ersetzt = LESEN3.GetString("Ersetzt")
                        Pfad = LESEN3.GetString("Pfad")

                        TXT_ID_Normen.Text = ID_Norm
                        TXT_Thema.Text = Thema
                        TXT_Ausgabe.Text = Ausgabe
                        CBO_Ausgabe.Text = Ausgabe
                        TXT_Status.Text = Status
                        TXT_Ersatz.Text = Ersatz
                        TXT_Ersetzt.Text = Ersetzt
                        TXT_PDF_Pfad.Text = Pfad

                    End While
                    conNorm.Close()
                    BTM_Normen_Change.Enabled = True

                Catch ex2 As Exception
                    MessageBox.Show(ex2.Message)
                Finally
                    conNorm.Close()
                End Try

                Try
                    con.Open()
                    SQL = "SELECT DISTINCT Ausgabe FROM db_konstruktion.tbl_normen WHERE Norm = @Norm"
                    myCmd = New MySqlCommand(SQL, con)
                    myCmd.Parameters.AddWithValue("@Norm", TXT_Suche_Norm_EN.Text)
                    LESEN = myCmd.ExecuteReader()

                    Dim Ausgabe As String

                    While LESEN.Read
                        Ausgabe = LESEN.GetString("Ausgabe")

                        CBO_Ausgabe.Items.Add(Ausgabe)
                    End While
                    con.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    con.Close()
                End Try

                If TXT_PDF_Pfad.Text = "" Then
                    BTM_Vollansicht.Enabled = False
                    WB1.Navigate("about:blank")
                Else
                    PDF()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Same two-query lookup as TXT_Suche_Norm_Eingabe, with TXT_Suche_Norm_ISO as the search
    ''' value.
    ''' </summary>
    Private Sub TXT_Suche_Norm_EN_ISO_Eingabe(sender As Object, e As KeyEventArgs) Handles TXT_Suche_Norm_ISO.KeyDown

        If e.KeyCode = Keys.Enter Then
            CBO_Ausgabe.Items.Clear()

            Dim conNorm As MySqlConnection
            Dim myCmdNorm As MySqlCommand
            Dim SQLNorm As String
            conNorm = New MySqlConnection("server=mysql.konstruktion.example;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")

            If BTM_Normen_Cancel1.Visible = False Or BTM_Normen_Cancel2.Visible = False Then

                Try

                    TXT_PDF_Pfad.Text = ""
                    CBO_Ausgabe.Enabled = True
                    conNorm.Open()

                    SQLNorm = "SELECT * FROM db_konstruktion.tbl_normen WHERE Norm = @Norm"
                    myCmdNorm = New MySqlCommand(SQLNorm, conNorm)
                    myCmdNorm.Parameters.AddWithValue("@Norm", TXT_Suche_Norm_ISO.Text)
                    Dim LESEN3 As MySqlDataReader = myCmdNorm.ExecuteReader()

                    Dim ID_Norm As String
                    Dim Thema As String
                    Dim Ausgabe As String
                    Dim Status As String
                    Dim Ersatz As String
                    Dim Ersetzt As String
                    Dim Pfad As String

                    While LESEN3.Read
                        ID_Norm = LESEN3.GetString("ID_Norm")
                        Thema = LESEN3.GetString("Thema")
                        Ausgabe = LESEN3.GetString("Ausgabe")
                        Status = LESEN3.GetString("Status")
                        Ersatz = LESEN3.GetString("Ersatz")
                        Ersetzt = LESEN3.GetString("Ersetzt")
                        Pfad = LESEN3.GetString("Pfad")

                        TXT_ID_Normen.Text = ID_Norm
                        TXT_Thema.Text = Thema
                        TXT_Ausgabe.Text = Ausgabe
                        CBO_Ausgabe.Text = Ausgabe
                        TXT_Status.Text = Status
                        TXT_Ersatz.Text = Ersatz
                        TXT_Ersetzt.Text = Ersetzt
                        TXT_PDF_Pfad.Text = Pfad

                    End While
                    conNorm.Close()
                    BTM_Normen_Change.Enabled = True

                Catch ex2 As Exception
                    MessageBox.Show(ex2.Message)
                Finally
                    conNorm.Close()
                End Try

                Try
                    con.Open()
                    SQL = "SELECT DISTINCT Ausgabe FROM db_konstruktion.tbl_normen WHERE Norm = @Norm"
                    myCmd = New MySqlCommand(SQL, con)
                    myCmd.Parameters.AddWithValue("@Norm", TXT_Suche_Norm_ISO.Text)
                    LESEN = myCmd.ExecuteReader()

                    Dim Ausgabe As String

                    While LESEN.Read
                        Ausgabe = LESEN.GetString("Ausgabe")

                        CBO_Ausgabe.Items.Add(Ausgabe)
                    End While
                    con.Close()
                Catch ex As Exception
                    MessageBox.Show(ex.Message)
                Finally
                    con.Close()
                End Try

                If TXT_PDF_Pfad.Text = "" Then
                    BTM_Vollansicht.Enabled = False
                    WB1.Navigate("about:blank")
                Else
                    PDF()
                End If

            End If

        End If

    End Sub

    ''' <summary>
    ''' Downloads the file named by TXT_PDF_Pfad over FTP into one fixed local file, then shows that
    ''' file in WB1. Any exception, including a path that is empty or not an FTP address, only shows
    ''' its message, and BTM_Vollansicht keeps its previous state.
    ''' </summary>
    Private Sub PDF()

        Dim PATH As String = TXT_PDF_Pfad.Text

        Try
            ' The CType cast needs an ftp address. A file path makes WebRequest.Create return a
            ' non-FTP request, and the cast throws.
            Dim request As FtpWebRequest = CType(WebRequest.Create(PATH), FtpWebRequest)
            ' FTP user name and password come from the FtpBenutzer and FtpPasswort app settings.
            request.Credentials = New NetworkCredential(ConfigurationManager.AppSettings("FtpBenutzer"), ConfigurationManager.AppSettings("FtpPasswort"))
            request.Method = WebRequestMethods.Ftp.DownloadFile
            Dim responseStream As Stream = request.GetResponse.GetResponseStream
            ' File.Create truncates an existing file, so each download replaces the previous PDF
            ' at the same location.
            Dim datei As Stream = File.Create("C:\Users\Public\Downloads\Norm.pdf")
            responseStream.CopyTo(datei)
            datei.Close()
            responseStream.Close()
            ' WB1 is pointed at the local copy only after both streams are closed, so the file is
            ' complete when it is opened.
            WB1.Navigate("C:\Users\Public\Downloads\Norm.pdf")

            BTM_Vollansicht.Enabled = True
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the row for the selected edition. The number comes from the search box of the
    ''' checked prefix and the edition from the combo text. PDF() runs even when no row matched. In
    ''' that case the path is empty, request creation throws, and PDF reports it in a message box.
    ''' A failed query is reported instead and loads no PDF.
    ''' </summary>
    Private Sub CBO_Ausgabe_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Ausgabe.SelectedIndexChanged

        ' These locals hide the class fields con, myCmd and SQL. LESEN3 below has no local
        ' declaration, so it is the class field.
        Dim con As MySqlConnection
        Dim myCmd As MySqlCommand
        Dim SQL As String
        con = New MySqlConnection("server=mysql.konstruktion.example;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")

        Try
            con.Open()

            SQL = "SELECT * FROM db_konstruktion.tbl_normen WHERE Norm = @Norm AND Ausgabe = @Ausgabe"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Norm", If(RB_EN.Checked, TXT_Suche_Norm_EN.Text, If(RB_ISO.Checked, TXT_Suche_Norm_ISO.Text, TXT_Suche_Norm.Text)))
            myCmd.Parameters.AddWithValue("@Ausgabe", CBO_Ausgabe.Text)
            ' Both Norm and Ausgabe must match. The loop copies the matching row into every field
            ' except CBO_Ausgabe, which already holds the choice.
            LESEN3 = myCmd.ExecuteReader()

            Dim ID_Norm As String
            Dim Thema As String
            Dim Ausgabe As String
            Dim Status As String
            Dim Ersatz As String
            Dim Ersetzt As String
            Dim Pfad As String

            While LESEN3.Read
                ID_Norm = LESEN3.GetString("ID_Norm")
                Thema = LESEN3.GetString("Thema")
                Ausgabe = LESEN3.GetString("Ausgabe")
                Status = LESEN3.GetString("Status")
                Ersatz = LESEN3.GetString("Ersatz")
                Ersetzt = LESEN3.GetString("Ersetzt")
                Pfad = LESEN3.GetString("Pfad")

                TXT_ID_Normen.Text = ID_Norm
                TXT_Thema.Text = Thema
                TXT_Ausgabe.Text = Ausgabe
                TXT_Status.Text = Status
                TXT_Ersatz.Text = Ersatz
                TXT_Ersetzt.Text = Ersetzt
                TXT_PDF_Pfad.Text = Pfad

            End While

            con.Close()
            BTM_Normen_Change.Enabled = True

        Catch ex As Exception
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            con.Close()
        End Try

        ' Runs only after the query finished without an exception, because the Catch path exits
        ' first.
        PDF()


    End Sub

    ''' <summary>
    ''' Clicking the combo stops the viewer from showing the downloaded file before a new edition is
    ''' picked and PDF() rewrites it.
    ''' </summary>
    Private Sub CBO_Ausgabe_MouseClick(sender As Object, e As EventArgs) Handles CBO_Ausgabe.MouseClick
        WB1.Navigate("about:blank")
    End Sub

    ''' <summary>
    ''' Backspace in any of the three search boxes drops the loaded record. It clears every field,
    ''' blanks the viewer and disables CBO_Ausgabe and BTM_Normen_Change until the next lookup.
    ''' </summary>
    Private Sub Norm_KeyUp(sender As Object, e As KeyEventArgs) Handles TXT_Suche_Norm.KeyUp, TXT_Suche_Norm_ISO.KeyUp, TXT_Suche_Norm_EN.KeyUp
        If e.KeyCode = Keys.Back Then
            TXT_PDF_Pfad.Text = ""

            TXT_ID_Normen.Text = ""
            TXT_Thema.Text = ""
            TXT_Ausgabe.Text = ""
            CBO_Ausgabe.Text = ""
            CBO_Ausgabe.Enabled = False
            TXT_Status.Text = ""
            TXT_Ersatz.Text = ""
            TXT_Ersetzt.Text = ""
            WB1.Navigate("about:blank")
            e.Handled = True
            BTM_Normen_Change.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switches the loaded record into edit mode by unlocking Thema, Ausgabe, Status, Ersatz and
    ''' Ersetzt. It locks the edition combo and the full view, and shows the attachment and
    ''' save/cancel controls.
    ''' </summary>
    Private Sub BTM_Normen_Change_Click(sender As Object, e As EventArgs) Handles BTM_Normen_Change.Click


        BTM_Vollansicht.Enabled = False
        BTM_Neue_Norm.Enabled = False
        TXT_Thema.ReadOnly = False
        TXT_Ausgabe.Visible = True

        TXT_Ausgabe.ReadOnly = False
        CBO_Ausgabe.Enabled = False

        TXT_Ersatz.ReadOnly = False
        TXT_Status.ReadOnly = False
        TXT_Ersetzt.ReadOnly = False
        ' Hiding BTM_Neue_Norm is the signal the radio handlers test. While it is hidden,
        ' switching the prefix keeps the record and TXT_Norm_KZ.
        BTM_Neue_Norm.Visible = False
        TXT_NormDateiName.Visible = True
        BTM_PDF_Anhang.Visible = True
        BTM_Normen_Save1.Visible = True
        BTM_Normen_Cancel1.Visible = True
        BTM_Normen_Change.Enabled = False

        ' Focus returns to the search box matching TXT_Norm_KZ. Any value other than "DIN" or "DIN
        ' EN", including an empty one, selects the ISO box.
        If TXT_Norm_KZ.Text = "DIN" Then
            TXT_Suche_Norm.Select()
        ElseIf TXT_Norm_KZ.Text = "DIN EN" Then
            TXT_Suche_Norm_EN.Select()
        Else
            TXT_Suche_Norm_ISO.Select()
        End If

    End Sub

#End Region

End Class
