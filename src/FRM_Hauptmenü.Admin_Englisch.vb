' Handles the main menu's account deletion, two-way vocabulary lookup and irregular-verb lookup.
' Every database handler here uses the shared connection con, the SQL text, the command myCmd and
' the reader LESEN. Each one opens con at the start of its query and closes it in Finally. The
' lookups run on every text change, so each keystroke in a search box sends one exact-match query.
' Backspace handlers empty the result fields, and closing this form ends the whole application.
Imports MySql.Data.MySqlClient

Partial Public Class FRM_Hauptmenü
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The DELETE runs through ExecuteReader, and RecordsAffected on that reader gives the number
    ''' of deleted rows. On zero rows or a MySQL error, Exit Sub skips the form reset below, but
    ''' Finally still closes con.
    ''' </summary>
    Private Sub BTM_Delete_Admin_Click(sender As Object, e As EventArgs) Handles BTM_Delete_Admin.Click
        Try
            con.Open()

            SQL = "DELETE FROM db_konstruktion.tbl_00 WHERE ID_Login = @ID_Login"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@ID_Login", TXT_ID_Login.Text)
            LESEN = myCmd.ExecuteReader
            ' An account that is already gone deletes nothing and is not reported as deleted.
            If LESEN.RecordsAffected = 0 Then
                MessageBox.Show("Anwender wurde nicht gefunden!")
                Exit Sub
            End If
            con.Close()

        Catch ex As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(ex.Message)
            Exit Sub
        Finally
            con.Close()
        End Try

        ' Only after a successful delete are the edit fields emptied and locked and the save,
        ' discard and permission controls hidden. This returns the admin area to search mode.
        CBO_User.Text = ""
        CBO_User.Items.Clear()
        TXT_ID_Login.Text = ""
        TXT_User.Text = ""
        TXT_PW.Text = ""
        TXT_Firma.Text = ""
        TXT_User.ReadOnly = True
        TXT_PW.ReadOnly = True
        TXT_Firma.ReadOnly = True
        BTM_speichern_Admin.Visible = False
        BTM_Verwerfen_Admin.Visible = False
        LBL_App.Visible = False
        TXT_App.Visible = False
        LBL_Berechtigungen.Visible = False
        ChB_Lesen.Visible = False
        ChB_Erstellen.Visible = False
        ChB_Aendern.Visible = False

        RB_Suchen_Admin.Checked = True
        RB_Anlegen.Checked = False
        RB_Anlegen.Enabled = True

        ' TXT_App is hidden above but not cleared, so the reloaded list holds the users of the app
        ' that was shown before the delete.
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_00 WHERE App = @App"

            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@App", TXT_App.Text)
            LESEN = myCmd.ExecuteReader
            Dim USER1

            ' Each matching row adds its User value to the combo box; if no row matches, the list
            ' stays empty.
            Do While LESEN.Read
                USER1 = LESEN.GetString("User")
                CBO_User.Items.Add(USER1)
            Loop
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
        TXT_Passwort_Admin.Text = ""
        ' This message appears even if the reload failed, because that Catch only shows the error
        ' and does not exit.
        MessageBox.Show("Anwender wurde gelöscht!")

    End Sub
    Private Sub FRM_Hauptmenü_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Application.Exit()
    End Sub

    ''' <summary>
    ''' If several rows match, the loop leaves the last row's German text in TXT_Deutsch. If none
    ''' match, TXT_Deutsch keeps whatever it held before.
    ''' </summary>
    Private Sub Englisch_TextChanged(sender As Object, e As EventArgs) Handles TXT_Suche_Englisch.TextChanged
        ' Only a search box that holds text clears the other one and its result.
        If TXT_Suche_Englisch.Text <> "" Then TXT_Suche_Deutsch.Text = ""
        ' Emptying the German search box in the line above raises Deutsch_TextChanged, which
        ' clears TXT_Deutsch and runs its own query before con is opened here.
        TXT_Englisch.Text = ""

        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_vokabeln WHERE Englisch = @Englisch"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Englisch", TXT_Suche_Englisch.Text)
            LESEN = myCmd.ExecuteReader
            Dim Suche_Deutsch
            Do While LESEN.Read
                Suche_Deutsch = LESEN.GetString("Deutsch")
                TXT_Deutsch.Text = (Suche_Deutsch)
            Loop
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors Englisch_TextChanged with the two languages swapped; clearing the English box here
    ''' triggers that handler in the same way.
    ''' </summary>
    Private Sub Deutsch_TextChanged(sender As Object, e As EventArgs) Handles TXT_Suche_Deutsch.TextChanged
        If TXT_Suche_Deutsch.Text <> "" Then TXT_Suche_Englisch.Text = ""
        TXT_Deutsch.Text = ""

        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_vokabeln WHERE Deutsch = @Deutsch"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Deutsch", TXT_Suche_Deutsch.Text)
            LESEN = myCmd.ExecuteReader

            Dim Suche_Englisch
            Do While LESEN.Read
                Suche_Englisch = LESEN.GetString("Englisch")
                TXT_Englisch.Text = (Suche_Englisch)
            Loop
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Backspace empties the German result field that belongs to the English search.
    ''' </summary>
    Private Sub Englisch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_Suche_Englisch.KeyUp
        If e.KeyCode = Keys.Back Then
            TXT_Deutsch.Text = ""
            e.Handled = True
        End If
    End Sub
    Private Sub Deutsch_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_Suche_Deutsch.KeyUp
        If e.KeyCode = Keys.Back Then
            TXT_Englisch.Text = ""
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Each change looks for an exact Verb1 match and fills all three forms from the last matching
    ''' row. With no match the old forms stay, so only the Backspace handler below clears them.
    ''' </summary>
    Private Sub Verben_TextChanged(sender As Object, e As EventArgs) Handles TXT_Verben.TextChanged
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_irregular_verbs WHERE Verb1 = @Verb1"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Verb1", TXT_Verben.Text)
            LESEN = myCmd.ExecuteReader
            Dim Suchen_Verben1
            Dim Suchen_Verben2
            Dim Suchen_Verben3
            Do While LESEN.Read
                Suchen_Verben1 = LESEN.GetString("Verb1")
                Suchen_Verben2 = LESEN.GetString("Verb2")
                Suchen_Verben3 = LESEN.GetString("Verb3")

                TXT_Verb1.Text = (Suchen_Verben1)
                TXT_Verb2.Text = (Suchen_Verben2)
                TXT_Verb3.Text = (Suchen_Verben3)

            Loop
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub
    ''' <summary>
    ''' All three verb forms are cleared together on Backspace.
    ''' </summary>
    Private Sub Verben_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TXT_Verben.KeyUp
        If e.KeyCode = Keys.Back Then
            TXT_Verb1.Text = ""
            TXT_Verb2.Text = ""
            TXT_Verb3.Text = ""
            e.Handled = True
        End If
    End Sub

    Private Sub Vokabel_Click(sender As Object, e As EventArgs) Handles BTM_Vokabel_Neu.Click
        FRM_Vokabel_Neu.Show()
    End Sub

    Private Sub BTM_Refresh_Click(sender As Object, e As EventArgs) Handles BTM_Refresh.Click
        Englisch_Auto()
        Deutsch_Auto()
    End Sub

    ''' <summary>
    ''' The components container is disposed only when disposing is True. The base Dispose runs in
    ''' Finally, even if that step throws.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
