' Runs the materials part of the main menu form. On load it fills autocomplete suggestion lists
' for many text boxes and two combo boxes from MySQL tables. The user can then look up a material
' by name or by number, and the matching row is copied into the detail fields. Every query shares
' the one connection con, and each method opens it and closes it again before returning, so no
' method may start another query while con is open. The type radio buttons write a one-letter code
' into TXT_Typ, which filters the two search suggestion lists. Aktivieren, Deaktivieren and
' BTM_Neu_Click switch the form between browsing with read-only fields and entering a new
' material.
Imports System.IO
Imports MySql.Data.MySqlClient

Partial Public Class FRM_Hauptmenü
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The single connection used by every query in this file; each method opens it, reads and
    ''' closes it, so it is closed between calls.
    ''' </summary>
    Dim con As New MySqlConnection("server=mysql.hosting.example;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")

    ''' <summary>
    ''' Built while the form is constructed, from whatever SQL holds at that moment; the handlers
    ''' below assign a fresh command to myCmd for each query.
    ''' </summary>
    Dim myCmd As New MySqlCommand(SQL, con)
    ''' <summary>
    ''' da keeps the command object created on the line above; assigning a new command to myCmd
    ''' later does not change what da runs.
    ''' </summary>
    Dim da As New MySqlDataAdapter(myCmd)
    Dim dt As New DataTable
    Dim bs As New BindingSource

    ''' <summary>
    ''' InitializeComponent creates the designer controls; the field initializers above have already
    ''' run, before any control exists.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Copies input to output in 4096-byte chunks; with a stream that fills each read, 10000 bytes
    ''' go as 4096, 4096 and 1808, then a read of 0 ends the loop.
    ''' </summary>
    Public Shared Sub CopyStream(input As Stream, output As Stream)
        Dim buffer(4095) As Byte
        Dim bytesRead As Integer
        Do
            bytesRead = input.Read(buffer, 0, buffer.Length)
            ' Only bytesRead bytes are written, so leftover bytes from an earlier, fuller read are
            ' never copied; Read returns 0 only at the end of the stream, so a short nonzero read
            ' keeps the loop going.
            If bytesRead > 0 Then output.Write(buffer, 0, bytesRead)
        Loop While bytesRead > 0
    End Sub

    ''' <summary>
    ''' Reloads only the two search suggestion lists, both filtered by the current TXT_Typ; each
    ''' clears its list first, so repeated calls don't add entries twice.
    ''' </summary>
    Private Sub NeuLaden()
        Suche_WerkstoffNr_Auto()
        Suche_Werkstoff_Auto()
    End Sub

    ''' <summary>
    ''' Starts in browsing mode with Save and Cancel hidden, fills every suggestion list, then fills
    ''' the sheet and user combo boxes; each step reuses con after the previous one has closed it.
    ''' </summary>
    Private Sub FRM_Hauptmenü_Load(sender As Object, e As EventArgs) Handles Me.Load
        'Reset
        BTM_Save.Visible = False
        BTM_Cancel.Visible = False

        'AUTOCOMPLETE LOAD
        Norm_Auto()
        ' Each of these calls opens and closes con itself and catches nothing, so an error in one
        ' of them leaves Load before the combo boxes below are filled.
        WerkstoffNr_Auto()
        Werkstoff_Auto()
        Gruppe_Auto()
        Gruppe2_Auto()
        Suche_WerkstoffNr_Auto()
        Suche_Werkstoff_Auto()
        Normen_Auto()
        Normen_EN_Auto()
        Normen_ISO_Auto()
        Thema_Auto()
        Status_Auto()
        Englisch_Auto()
        Deutsch_Auto()
        Verben_Auto()

        'COMBO BOXEN LADEN

        'BLECHE
        Try
            ' Every Blechart value of tbl_bleche is appended; Items is not cleared first, so
            ' running this block a second time would list each entry twice.
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_bleche"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader()
            Do While LESEN.Read()
                Dim CBO_Bleche = LESEN.GetString("Blechart")
                CBO_Blechart.Items.Add(CBO_Bleche)

            Loop
            ' On success both this Close and the one in Finally run; the second finds con already
            ' closed and does nothing.
            con.Close()
        Catch ex As Exception
            ' An error here shows its message, and Load goes on to the user list below instead of
            ' stopping.
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        'USER COMBO BOX

        Try

            con.Open()
            ' Only users whose App column equals TXT_App.Text are listed; with an empty TXT_App
            ' only rows with an empty App match.
            SQL = "SELECT * FROM db_konstruktion.tbl_00 WHERE App = @App"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@App", TXT_App.Text)
            LESEN = myCmd.ExecuteReader()
            Do While LESEN.Read()
                Dim Benutzer = LESEN.GetString("User")
                CBO_User.Items.Add(Benutzer)
            Loop
            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            con.Close()
        End Try

        ' Each Select replaces the previous one, so TXT_Suche_Sdb, selected last, is the control
        ' left active.
        TXT_Suche_Norm.Select()
        TXT_Suche_Werk_Nr.Select()
        TXT_Suche_Englisch.Select()
        TXT_Suche_Sdb.Select()

    End Sub

    ''' <summary>
    ''' Setting the two search boxes to empty fires their TextChanged handlers, which query for an
    ''' empty name or number before the detail fields are cleared; any row such a query loads is
    ''' wiped by the lines that follow.
    ''' </summary>
    Private Sub MaskeLeeren()
        TXT_ID.Text = ""
        TXT_Suche_Werk_Nr.Text = ""
        TXT_Suche_Werkstoff.Text = ""

        TXT_Werkstoff.Text = ""
        TXT_WerkstoffNr.Text = ""
        TXT_Norm.Text = ""
        TXT_Dichte.Text = ""
        TXT_Gruppe.Text = ""
        TXT_Gruppe2.Text = ""
        TXT_Grad.Text = ""

        TXT_Re.Text = ""
        TXT_Rm.Text = ""
        TXT_A.Text = ""
        TXT_E.Text = ""
        TXT_Eigenschaft.Text = ""
        TXT_Verwendung.Text = ""

        TXT_Passwort.Text = ""
        CBO_Typ.Text = ""
    End Sub

    ''' <summary>
    ''' Unlocks the detail fields for entry and locks the type radio buttons, so TXT_Typ and the
    ''' search suggestion lists stay fixed while a material is entered; the type is chosen through
    ''' CBO_Typ instead. Search boxes and buttons are left to BTM_Neu_Click.
    ''' </summary>
    Private Sub Aktivieren()
        TXT_Werkstoff.ReadOnly = False
        TXT_WerkstoffNr.ReadOnly = False
        TXT_Norm.ReadOnly = False
        TXT_Dichte.ReadOnly = False
        TXT_Gruppe.ReadOnly = False
        TXT_Gruppe2.ReadOnly = False
        TXT_Grad.ReadOnly = False

        TXT_Re.ReadOnly = False
        TXT_Rm.ReadOnly = False
        TXT_A.ReadOnly = False
        TXT_E.ReadOnly = False
        TXT_Eigenschaft.ReadOnly = False
        TXT_Verwendung.ReadOnly = False

        CBO_Typ.Enabled = True
        RB_Metall.Enabled = False
        RB_Kunststoffe.Enabled = False
        RB_Gase.Enabled = False
        RB_Fluid.Enabled = False
        RB_Steine.Enabled = False
    End Sub

    ''' <summary>
    ''' Undoes Aktivieren and the visibility changes of BTM_Neu_Click: the search boxes and
    ''' BTM_WerkNr return, the detail fields become read-only, Neu and Change are offered, and Save,
    ''' SaveChange and Cancel hide. Field contents are left as they are, so call MaskeLeeren
    ''' separately if they should be emptied.
    ''' </summary>
    Private Sub Deaktivieren()
        LBL_Suche.Visible = True
        TXT_Suche_Werk_Nr.Visible = True
        TXT_Suche_Werk_Nr.ReadOnly = False
        BTM_WerkNr.Visible = True
        TXT_ID.Visible = True

        TXT_WerkstoffNr.ReadOnly = True
        TXT_Werkstoff.ReadOnly = True
        TXT_Norm.ReadOnly = True
        TXT_Dichte.ReadOnly = True
        TXT_Gruppe.ReadOnly = True
        TXT_Gruppe2.ReadOnly = True
        TXT_Grad.ReadOnly = True

        TXT_Re.ReadOnly = True
        TXT_Rm.ReadOnly = True
        TXT_A.ReadOnly = True
        TXT_E.ReadOnly = True
        TXT_Eigenschaft.ReadOnly = True
        TXT_Verwendung.ReadOnly = True

        BTM_Neu.Visible = True
        BTM_Neu.Enabled = True
        BTM_Change.Visible = True
        BTM_Change.Enabled = True
        BTM_Save.Visible = False
        BTM_SaveChange.Visible = False
        BTM_Cancel.Visible = False

        BTM_SaveChange.Visible = False
        TXT_Suche_Werkstoff.Visible = True
        TXT_Suche_Werkstoff.ReadOnly = False

        LBL_Werkstoff1.Visible = True

        TXT_Passwort.Visible = False
        LBL_Passwort.Visible = False
        CBO_Prefix_Re.Visible = False
        CBO_Prefix_Rm.Visible = False

        BTM_Neu.Visible = True
        BTM_Cancel.Visible = False

        ' The type control switches back from CBO_Typ to the radio buttons, mirroring Aktivieren.
        CBO_Typ.Enabled = False
        RB_Metall.Enabled = True
        RB_Kunststoffe.Enabled = True
        RB_Gase.Enabled = True
        RB_Fluid.Enabled = True
        RB_Steine.Enabled = True
    End Sub

    ''' <summary>
    ''' Open sits before Try, so a failed open never reaches the Close in Finally; once open,
    ''' Finally closes con whether reading succeeds or throws, and the exception still reaches the
    ''' caller. The list is not cleared, so a second call adds every number again.
    ''' </summary>
    Sub WerkstoffNr_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Werkstoff_Nr) FROM tbl_werkstoffe", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_WerkstoffNr
                            ' Setting mode and source inside the loop gives the same result as
                            ' setting them once; with zero rows they are never set and the box
                            ' keeps its designer settings.
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            ' suggestions(0) is the single selected column, converted to String as
                            ' it is added.
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the neighbouring queries this one has no DISTINCT, so a name stored in several rows
    ''' is added once per row.
    ''' </summary>
    Sub Werkstoff_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT Werkstoff FROM tbl_werkstoffe", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Werkstoff
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as WerkstoffNr_Auto, feeding the distinct Gruppe values into TXT_Gruppe.
    ''' </summary>
    Sub Gruppe_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Gruppe) FROM tbl_werkstoffe", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Gruppe
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Same pattern, feeding the distinct Gruppe2 values into TXT_Gruppe2, which BTM_Info2_Click
    ''' later compares against fixed group names.
    ''' </summary>
    Sub Gruppe2_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Gruppe2) FROM tbl_werkstoffe", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Gruppe2
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern for the Norm field; it reads tbl_werkstoffe, while the Normen_* methods below
    ''' read tbl_normen.
    ''' </summary>
    Sub Norm_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Norm) FROM tbl_werkstoffe", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Norm
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Clears its list first because the radio handlers rerun it on every type change; without the
    ''' Clear, numbers of the previous type would stay suggested.
    ''' </summary>
    Sub Suche_WerkstoffNr_Auto()
        TXT_Suche_Werk_Nr.AutoCompleteCustomSource.Clear() 'Zurücksetzen der Einträge
        con.Open()
        Try
            ' LIKE with a plain letter such as "M" contains no % or _ wildcard, so it matches Typ
            ' exactly "M"; an empty TXT_Typ matches only rows whose Typ is empty.
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Werkstoff_Nr) FROM tbl_werkstoffe WHERE Typ LIKE @Typ", con)
                sqlSuggest.Parameters.AddWithValue("@Typ", TXT_Typ.Text)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Suche_Werk_Nr
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same filtering and clearing as Suche_WerkstoffNr_Auto, but for material names in
    ''' TXT_Suche_Werkstoff.
    ''' </summary>
    Sub Suche_Werkstoff_Auto()
        TXT_Suche_Werkstoff.AutoCompleteCustomSource.Clear() 'Zurücksetzen der Einträge
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Werkstoff) FROM tbl_werkstoffe WHERE Typ LIKE @Typ", con)
                sqlSuggest.Parameters.AddWithValue("@Typ", TXT_Typ.Text)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Suche_Werkstoff
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Fills TXT_Suche_Norm with norms whose Norm_KZ is exactly 'DIN'; the next two methods split
    ''' the other prefixes into their own boxes, and rows with any other Norm_KZ value reach none of
    ''' the three.
    ''' </summary>
    Sub Normen_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("Select DISTINCT(Norm) From tbl_normen WHERE Norm_KZ = 'DIN'", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Suche_Norm
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Only rows with Norm_KZ exactly 'DIN EN' are used, so 'DIN' or 'DIN EN ISO' norms don't show
    ''' up here.
    ''' </summary>
    Sub Normen_EN_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("Select DISTINCT(Norm) From tbl_normen WHERE Norm_KZ = 'DIN EN'", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Suche_Norm_EN
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only rows with Norm_KZ exactly 'DIN EN ISO' feed TXT_Suche_Norm_ISO.
    ''' </summary>
    Sub Normen_ISO_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("Select DISTINCT(Norm) From tbl_normen WHERE Norm_KZ = 'DIN EN ISO'", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Suche_Norm_ISO
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Suggests every distinct topic from tbl_normen, without any Norm_KZ filter.
    ''' </summary>
    Sub Thema_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Thema) FROM tbl_normen", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Thema
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Suggests every distinct status from tbl_normen, without any Norm_KZ filter.
    ''' </summary>
    Sub Status_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Status) FROM tbl_normen", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Status
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Suggests the English words of tbl_vokabeln for the vocabulary search box.
    ''' </summary>
    Sub Englisch_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Englisch) FROM tbl_vokabeln", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Suche_Englisch
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same as Englisch_Auto for the German column, feeding TXT_Suche_Deutsch.
    ''' </summary>
    Sub Deutsch_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Deutsch) FROM tbl_vokabeln", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Suche_Deutsch
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Only the first verb column, Verb1, is offered as a suggestion.
    ''' </summary>
    Sub Verben_Auto()
        con.Open()
        Try
            Using sqlSuggest = New MySqlCommand("SELECT DISTINCT(Verb1) FROM tbl_irregular_verbs", con)
                Using suggestions As MySqlDataReader = sqlSuggest.ExecuteReader()
                    While suggestions.Read()
                        With TXT_Verben
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            .AutoCompleteCustomSource.Add(suggestions(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While
                    suggestions.Close()
                End Using
            End Using
        Finally
            con.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Shows the VB default instance of the form, so clicking again while it is open reuses that
    ''' window rather than creating a second one; the three handlers below work the same way.
    ''' </summary>
    Private Sub BTM_Schrauben_Click(sender As Object, e As EventArgs) Handles BTM_Schrauben.Click
        FRM_Schrauben.Show()
    End Sub

    Private Sub BTM_Scheiben_Click(sender As Object, e As EventArgs) Handles BTM_Scheiben.Click
        FRM_Scheiben.Show()
    End Sub

    Private Sub BTM_Passfedern_Click(sender As Object, e As EventArgs) Handles BTM_Passfedern.Click
        FRM_Passfedern.Show()
    End Sub

    Private Sub BTM_Sicherungsringe_Click(sender As Object, e As EventArgs) Handles BTM_Sicherungsringe.Click
        FRM_Sicherungsringe.Show()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        'Change the color of the link text
        'by setting LinkVisited
        'to True.
        LinkLabel1.LinkVisited = True
        'Call the Process.Start method to open the default
        'browser with a URL:
        System.Diagnostics.Process.Start("http://www.werkstoff-info.example")
    End Sub

    ''' <summary>
    ''' CheckedChanged also fires on the button that loses its check, so one switch of type runs two
    ''' of these handlers and reloads both lists twice.
    ''' </summary>
    Private Sub RB_Metall_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Metall.CheckedChanged
        ' The letter in TXT_Typ is what both Suche_*_Auto queries bind to @Typ.
        TXT_Typ.Text = "M"
        Suche_Werkstoff_Auto()
        Suche_WerkstoffNr_Auto()
    End Sub

    Private Sub RB_Kunststoffe_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Kunststoffe.CheckedChanged
        TXT_Typ.Text = "K"
        Suche_Werkstoff_Auto()
        Suche_WerkstoffNr_Auto()
    End Sub

    Private Sub RB_Gase_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Gase.CheckedChanged
        TXT_Typ.Text = "G"
        Suche_Werkstoff_Auto()
        Suche_WerkstoffNr_Auto()
    End Sub

    Private Sub RB_Fluid_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Fluid.CheckedChanged
        TXT_Typ.Text = "F"
        Suche_Werkstoff_Auto()
        Suche_WerkstoffNr_Auto()
    End Sub

    Private Sub RB_Steine_CheckedChanged(sender As Object, e As EventArgs) Handles RB_Steine.CheckedChanged
        TXT_Typ.Text = "S"
        Suche_Werkstoff_Auto()
        Suche_WerkstoffNr_Auto()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke and needs an exact match, so typing a four-letter name runs four
    ''' queries; the partial ones usually find nothing and leave the fields showing the previous
    ''' material.
    ''' </summary>
    Private Sub TXT_Suche_Werkstoff_TextChanged(sender As Object, e As EventArgs) Handles TXT_Suche_Werkstoff.TextChanged

        ' Only a search box that holds text clears the other one, so the other one's handler,
        ' finding its own box empty, leaves the text typed here in place.
        If TXT_Suche_Werkstoff.Text <> "" Then TXT_Suche_Werk_Nr.Text = "" 'Suchbegiffe löschen
        ' The other box is cleared before con.Open because that fires its own handler, which opens
        ' con itself; opening here first would make that inner Open fail on an already open
        ' connection.
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_werkstoffe WHERE Werkstoff = @Werkstoff"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Werkstoff", TXT_Suche_Werkstoff.Text)
            LESEN = myCmd.ExecuteReader()
            ' With several matching rows each one overwrites the fields and the last row read
            ' wins; with no rows nothing is touched.
            Do While LESEN.Read()
                ' Any exception here, such as a column value that can't be read as a string, ends
                ' the loop and is shown by the Catch, leaving the fields partly filled.
                Dim ID = LESEN.GetString("ID_Werkstoff")
                Dim Typ = LESEN.GetString("Typ")
                Dim Werkstoff = LESEN.GetString("Werkstoff")
                Dim Werk_Nr = LESEN.GetString("Werkstoff_Nr")
                Dim Norm = LESEN.GetString("Norm")
                Dim Dichte = LESEN.GetString("Dichte")
                Dim Gruppe = LESEN.GetString("Gruppe")
                Dim Gruppe2 = LESEN.GetString("Gruppe2")
                Dim Grad = LESEN.GetString("Schmelzpunkt")
                Dim Re = LESEN.GetString("Re")
                Dim Rm = LESEN.GetString("Rm")
                Dim Bruchdehnung = LESEN.GetString("Bruchdehnung")
                Dim E_Modul = LESEN.GetString("E_Modul")
                Dim Eigenschaften = LESEN.GetString("Eigenschaften")
                Dim Verwendung = LESEN.GetString("Verwendung")


                TXT_ID.Text = ID
                CBO_Typ.Text = Typ
                TXT_Werkstoff.Text = Werkstoff
                TXT_WerkstoffNr.Text = Werk_Nr
                TXT_Norm.Text = Norm
                TXT_Dichte.Text = Dichte
                TXT_Gruppe.Text = Gruppe
                TXT_Gruppe2.Text = Gruppe2
                TXT_Grad.Text = Grad

                TXT_Re.Text = Re
                TXT_Rm.Text = Rm
                TXT_A.Text = Bruchdehnung
                TXT_E.Text = E_Modul
                TXT_Eigenschaft.Text = Eigenschaften
                TXT_Verwendung.Text = Verwendung

            Loop
            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Mirrors the name search above, keyed on the exact Werkstoff_Nr instead of the name.
    ''' </summary>
    Private Sub TXT_Suche_Werk_Nr_TextChanged(sender As Object, e As EventArgs) Handles TXT_Suche_Werk_Nr.TextChanged

        ' Clearing the name box fires its handler, which queries for an empty name before this
        ' handler's own query runs, so this query's result is what stays in the fields.
        If TXT_Suche_Werk_Nr.Text <> "" Then TXT_Suche_Werkstoff.Text = "" 'Suchbegiffe löschen

        Try
            con.Open()

            SQL = "SELECT * FROM db_konstruktion.tbl_werkstoffe WHERE Werkstoff_Nr = @WerkstoffNr"

            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@WerkstoffNr", TXT_Suche_Werk_Nr.Text)
            LESEN = myCmd.ExecuteReader()
            Do While LESEN.Read()
                Dim ID = LESEN.GetString("ID_Werkstoff")
                Dim Typ = LESEN.GetString("Typ")
                Dim Werkstoff = LESEN.GetString("Werkstoff")
                Dim Werk_Nr = LESEN.GetString("Werkstoff_Nr")
                Dim Norm = LESEN.GetString("Norm")
                Dim Dichte = LESEN.GetString("Dichte")
                Dim Gruppe = LESEN.GetString("Gruppe")
                Dim Gruppe2 = LESEN.GetString("Gruppe2")
                Dim Grad = LESEN.GetString("Schmelzpunkt")
                Dim Re = LESEN.GetString("Re")
                Dim Rm = LESEN.GetString("Rm")
                Dim Bruchdehnung = LESEN.GetString("Bruchdehnung")
                Dim E_Modul = LESEN.GetString("E_Modul")
                Dim Eigenschaften = LESEN.GetString("Eigenschaften")
                Dim Verwendung = LESEN.GetString("Verwendung")


                TXT_ID.Text = ID
                CBO_Typ.Text = Typ
                TXT_Werkstoff.Text = Werkstoff
                TXT_WerkstoffNr.Text = Werk_Nr
                TXT_Norm.Text = Norm
                TXT_Dichte.Text = Dichte
                TXT_Gruppe.Text = Gruppe
                TXT_Gruppe2.Text = Gruppe2
                TXT_Grad.Text = Grad

                TXT_Re.Text = Re
                TXT_Rm.Text = Rm
                TXT_A.Text = Bruchdehnung
                TXT_E.Text = E_Modul
                TXT_Eigenschaft.Text = Eigenschaften
                TXT_Verwendung.Text = Verwendung

            Loop
            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            con.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Any Backspace, even one that deletes a single character, empties the whole form; the search
    ''' boxes are set to empty text, so their TextChanged handlers don't clear each other.
    ''' </summary>
    Private Sub Suche_KeyUp(sender As Object, e As KeyEventArgs) Handles TXT_Suche_Werk_Nr.KeyUp, TXT_Suche_Werkstoff.KeyUp


        If e.KeyCode = Keys.Back Then 'Wenn (Backspace) gedrückt wird, Eingabefeld zurücksetzen
            MaskeLeeren()
            e.Handled = True
        End If

    End Sub

    ''' <summary>
    ''' Picks an information form by the exact text of TXT_Gruppe; for example "Federstahl" opens
    ''' FRM_Federstahl, while "allgemein" falls through to the message, because only BTM_Info2_Click
    ''' maps that value.
    ''' </summary>
    Private Sub BTM_Info1_Click(sender As Object, e As EventArgs) Handles BTM_Info1.Click
        'Info Button für slle Stähle
        If TXT_Gruppe.Text = "Vergütungsstahl" Then
            FRM_Vergütungsstahl.Show()
        ElseIf TXT_Gruppe.Text = "Automatenstahl" Then
            FRM_Automatenstahl.Show()
        ElseIf TXT_Gruppe.Text = "Einsatzstahl" Then
            FRM_Einsatzstahl.Show()
        ElseIf TXT_Gruppe.Text = "Nichteisenmetalle" Then
            FRM_Nichteisenmetalle.Show()
        ElseIf TXT_Gruppe.Text = "Nitrierstahl" Then
            FRM_Nitrierstahl.Show()
        ElseIf TXT_Gruppe.Text = "Federstahl" Then
            FRM_Federstahl.Show()
        Else
            MsgBox("Keine weiteren Informationen vorhanden!")
        End If

    End Sub

    ''' <summary>
    ''' Same lookup on TXT_Gruppe2, with the extra case "allgemein" opening FRM_Baustahl.
    ''' </summary>
    Private Sub BTM_Info2_Click(sender As Object, e As EventArgs) Handles BTM_Info2.Click
        If TXT_Gruppe2.Text = "Vergütungsstahl" Then
            FRM_Vergütungsstahl.Show()
        ElseIf TXT_Gruppe2.Text = "allgemein" Then
            FRM_Baustahl.Show()
        ElseIf TXT_Gruppe2.Text = "Automatenstahl" Then
            FRM_Automatenstahl.Show()
        ElseIf TXT_Gruppe2.Text = "Einsatzstahl" Then
            FRM_Einsatzstahl.Show()
        ElseIf TXT_Gruppe2.Text = "Nichteisenmetalle" Then
            FRM_Nichteisenmetalle.Show()
        ElseIf TXT_Gruppe2.Text = "Nitrierstahl" Then
            FRM_Nitrierstahl.Show()
        ElseIf TXT_Gruppe2.Text = "Federstahl" Then
            FRM_Federstahl.Show()
        Else
            MsgBox("Keine weiteren Informationen vorhanden!")
        End If
    End Sub

    Private Sub BTM_WerkNr_Click(sender As Object, e As EventArgs) Handles BTM_WerkNr.Click
        FRM_Nummernsystem.Show()
    End Sub

    ''' <summary>
    ''' Switches to entry mode: Aktivieren unlocks the fields, the search controls hide, and
    ''' MaskeLeeren then empties everything. The search boxes' TextChanged queries still run during
    ''' that clearing even though the boxes are hidden.
    ''' </summary>
    Private Sub BTM_Neu_Click(sender As Object, e As EventArgs) Handles BTM_Neu.Click
        Aktivieren()
        LBL_Suche.Visible = False
        TXT_Suche_Werk_Nr.Visible = False
        TXT_Suche_Werkstoff.Visible = False
        TXT_ID.Visible = False
        LBL_Werkstoff1.Visible = False
        BTM_WerkNr.Visible = False
        ' The Re and Rm prefix boxes appear only in entry mode; Deaktivieren hides them again.
        CBO_Prefix_Re.Visible = True
        CBO_Prefix_Rm.Visible = True
        MaskeLeeren()
        ' Neu stays visible but disabled so it can't be pressed twice, while Change and SaveChange
        ' give way to Save and Cancel.
        BTM_Neu.Enabled = False
        BTM_Change.Visible = False
        BTM_Save.Visible = True
        BTM_SaveChange.Visible = False
        BTM_Cancel.Visible = True
    End Sub


End Class
