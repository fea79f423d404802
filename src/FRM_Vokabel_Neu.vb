Imports MySql.Data.MySqlClient
''' <summary>
''' Adds a word pair to tbl_vokabeln; the main menu's refresh button then loads it into the
''' suggestions.
''' </summary>
Public Class FRM_Vokabel_Neu
    ''' <summary>
    ''' The connection is a field of the form, opened and closed again on each save click.
    ''' </summary>
    Dim con As New MySqlConnection("server=mysql.hosting.example;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")
    Dim SQL As String
    Dim myCmd As MySqlCommand
    Dim LESEN As MySqlDataReader

    ''' <summary>
    ''' Both boxes must be filled before anything is sent. The pair is inserted with parameters, so
    ''' quotes in the text are stored as data. A MySqlException shows its message and keeps both
    ''' entries for correction. On success the form reports it, empties both boxes and puts the
    ''' cursor back in the English box for the next pair.
    ''' </summary>
    Private Sub BTM_Save_Click(sender As Object, e As EventArgs) Handles BTM_Save.Click
        If TXT_Englisch.Text = "" Or TXT_Deutsch.Text = "" Then
            MessageBox.Show("Englisch oder Deutsch fehlt!")
            Exit Sub
        End If

        Try
            con.Open()
            SQL = "INSERT INTO db_konstruktion.tbl_vokabeln SET
                    Englisch=@Englisch,
                    Deutsch=@Deutsch"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Englisch", TXT_Englisch.Text)
            myCmd.Parameters.AddWithValue("@Deutsch", TXT_Deutsch.Text)
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            ' Leaving here skips the success message, and the Finally block still closes the
            ' connection.
            Exit Sub
        Finally
            con.Close()
        End Try

        MessageBox.Show("Daten wurden angelegt!")
        TXT_Englisch.Text = ""
        TXT_Deutsch.Text = ""
        TXT_Englisch.Select()
    End Sub
End Class
