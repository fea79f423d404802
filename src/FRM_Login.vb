Imports MySql.Data.MySqlClient
''' <summary>
''' Start-up form. A user may go on to the main menu only with a row in tbl_00 that matches name,
''' password and the main menu's application name.
''' </summary>
Public Class FRM_Login
    Dim con As New MySqlConnection("server=mysql.hosting.example;user id=DB_USER;password=DB_PASSWORD;database=db_konstruktion")
    Dim SQL As String
    Dim myCmd As MySqlCommand
    Dim LESEN As MySqlDataReader

    Private Sub BTM_Login_Click(sender As Object, e As EventArgs) Handles BTM_Login.Click
        If TXT_User.Text = "" Or TXT_PW.Text = "" Then
            MessageBox.Show("Anwendername oder Passwort fehlt!")
            Exit Sub
        End If

        Dim Gefunden As Boolean = False
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_00 WHERE User = @User AND PW = @PW AND App = @App"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@User", TXT_User.Text)
            myCmd.Parameters.AddWithValue("@PW", TXT_PW.Text)
            myCmd.Parameters.AddWithValue("@App", FRM_Hauptmenü.TXT_App.Text)
            LESEN = myCmd.ExecuteReader()
            Gefunden = LESEN.Read()
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        If Gefunden Then
            ' The main menu's FormClosed handler ends the program, so this hidden form goes with it.
            Me.Hide()
            FRM_Hauptmenü.Show()
        Else
            MessageBox.Show("Zugriff verweigert!")
        End If
    End Sub

    Private Sub TXT_PW_KeyDown(sender As Object, e As KeyEventArgs) Handles TXT_PW.KeyDown
        If e.KeyCode = Keys.Enter Then
            BTM_Login.PerformClick()
        End If
    End Sub
End Class
