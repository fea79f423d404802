Imports MySql.Data.MySqlClient
Public Class FRM_Motoren
    ''' <summary>
    ''' The single connection that every method here opens and closes again; each one must leave it
    ''' closed, because opening an already open MySqlConnection throws.
    ''' </summary>
    Dim con As New MySqlConnection("server=mysql.host.example;user id=<db-user>;password=<db-password>;database=motor_db")
    Dim SQL As String
    ''' <summary>
    ''' Built while SQL is still Nothing, so every query method assigns a fresh command to myCmd
    ''' before running it.
    ''' </summary>
    Dim myCmd As New MySqlCommand(SQL, con)
    Dim da As New MySqlDataAdapter(myCmd)
    ''' <summary>
    ''' A reader shared through the field by several methods; it is only usable while con stays
    ''' open.
    ''' </summary>
    Dim LESEN As MySqlDataReader
    ''' <summary>
    ''' Refills the term dropdown from the Begriff column of every table row, clearing it first so
    ''' that repeated reloads do not stack duplicates.
    ''' </summary>
    Private Sub NeuLaden()
        CBO_Begriffe_Motor.Items.Clear()
        Try
            con.Open()
            SQL = "SELECT * FROM motor_db.tbl_begriffe_motor"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader()
            While LESEN.Read()
                Dim Begriff As String = LESEN.GetString("Begriff")
                CBO_Begriffe_Motor.Items.Add(Begriff)
            End While
            ' Close also runs in Finally, and closing an already closed connection does nothing,
            ' so the second call is harmless.
            con.Close()
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub FRM_Motoren_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The dropdown is filled before the autocomplete list, and each step opens and closes the
        ' shared connection in turn.
        NeuLaden()
        Begriff_Auto()
    End Sub
    Private Sub MaskeLeeren()
        TXT_ID_Begriff.Text = ""
        TXT_Motoren_Begriffe.Text = ""
        TXT_Begriff.Text = ""
    End Sub

    ''' <summary>
    ''' Switches to new-entry mode: the dropdown is locked and the free-text term box is shown, so a
    ''' new term is typed rather than picked.
    ''' </summary>
    Private Sub Aktivieren()
        MaskeLeeren()
        CBO_Begriffe_Motor.Enabled = False
        TXT_Begriff.Visible = True
        TXT_Motoren_Begriffe.ReadOnly = False
        BTM_Save.Visible = True
        BTM_Cancel.Visible = True
    End Sub

    ''' <summary>
    ''' Open is called outside the Try, so a connection failure leaves this method uncaught, while
    ''' Finally closes the connection once it is open. The custom source is never cleared, and in
    ''' the shown code only the load handler calls this.
    ''' </summary>
    Public Sub Begriff_Auto()
        Me.con.Open()
        Try
            Using cmd As MySqlCommand = New MySqlCommand("SELECT DISTINCT(Begriff) FROM tbl_begriffe_motor", con)

                Using reader As MySqlDataReader = cmd.ExecuteReader()

                    While (reader.Read())

                        With Me.TXT_Begriff
                            .AutoCompleteMode = AutoCompleteMode.Suggest
                            ' DISTINCT makes each term appear once in the suggestions even if
                            ' several rows share it.
                            .AutoCompleteCustomSource.Add(reader(0))
                            .AutoCompleteSource = AutoCompleteSource.CustomSource
                        End With
                    End While

                    reader.Close()
                End Using
            End Using
        Finally
            Me.con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns to browse mode and reloads the dropdown, so a term inserted just before shows up in
    ''' the list.
    ''' </summary>
    Private Sub Deaktivieren()
        CBO_Begriffe_Motor.Enabled = True
        TXT_Begriff.Visible = False
        TXT_Motoren_Begriffe.ReadOnly = True
        BTM_Save.Visible = False
        BTM_Cancel.Visible = False
        BTM_SaveChange.Visible = False
        BTM_anlegen.Enabled = True
        BTM_Change.Enabled = True
        NeuLaden()
    End Sub

    Private Sub CBO_Begriffe_Motor_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Begriffe_Motor.SelectedIndexChanged
        ' The fields are cleared first, so a term with no matching row leaves them empty. If
        ' several rows share the term, the last row read wins.
        MaskeLeeren()
        Try
            con.Open()
            SQL = "SELECT * FROM motor_db.tbl_begriffe_motor WHERE Begriff = @Begriff"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Begriff", CBO_Begriffe_Motor.Text)
            LESEN = myCmd.ExecuteReader()
            While LESEN.Read()
                Dim ID As String = LESEN.GetString("ID_Begriffe")
                Dim Beschreibung As String = LESEN.GetString("Beschreibung")
                TXT_ID_Begriff.Text = ID
                TXT_Motoren_Begriffe.Text = Beschreibung
            End While
            con.Close()
        Catch myerror As Exception
            MessageBox.Show(myerror.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub BTM_anlegen_Click(sender As Object, e As EventArgs) Handles BTM_anlegen.Click
        BTM_anlegen.Enabled = False
        BTM_Change.Enabled = False
        Aktivieren()
        ' Mauszeiger automatisch ins Textfeld Begriff setzten
        TXT_Begriff.Select()
    End Sub

    ''' <summary>
    ''' Uses MySQL's INSERT ... SET form; the statement runs when ExecuteReader executes it, even
    ''' though it returns no rows.
    ''' </summary>
    Private Sub BTM_Save_Click(sender As Object, e As EventArgs) Handles BTM_Save.Click
        Try
            con.Open()
            SQL = "INSERT INTO motor_db.tbl_begriffe_motor SET
                    Begriff=@Begriff,
                    Beschreibung=@Beschreibung"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@Begriff", TXT_Begriff.Text)
            myCmd.Parameters.AddWithValue("@Beschreibung", TXT_Motoren_Begriffe.Text)
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch myerror As MySqlException
            MessageBox.Show(myerror.Message)
            ' On a database error the method returns early, so entry mode stays active and the
            ' typed values are kept for another try.
            Exit Sub
        Finally
            con.Close()
        End Try
        MessageBox.Show("Daten wurden angelegt!")
        MaskeLeeren()
        Deaktivieren()
    End Sub

    Private Sub BTM_Cancel_Click(sender As Object, e As EventArgs) Handles BTM_Cancel.Click
        MaskeLeeren()
        Deaktivieren()
        CBO_Begriffe_Motor.Select()
    End Sub

    ''' <summary>
    ''' Only the description becomes editable. The dropdown stays enabled and the term box hidden,
    ''' so the term still comes from the current selection.
    ''' </summary>
    Private Sub BTM_Change_Click(sender As Object, e As EventArgs) Handles BTM_Change.Click
        TXT_Motoren_Begriffe.ReadOnly = False
        BTM_SaveChange.Visible = True
        BTM_Cancel.Visible = True
        BTM_anlegen.Enabled = False
        BTM_Change.Enabled = False
    End Sub

    Private Sub BTM_SaveChange_Click(sender As Object, e As EventArgs) Handles BTM_SaveChange.Click
        Try
            con.Open()
            SQL = "UPDATE motor_db.tbl_begriffe_motor SET
                    Begriff=@Begriff,
                    Beschreibung=@Beschreibung
                    WHERE ID_Begriffe = @ID"
            myCmd = New MySqlCommand(SQL, con)
            ' The term is written back from the dropdown text that selected the row, so in effect
            ' only Beschreibung changes for the row whose ID the selection handler put into
            ' TXT_ID_Begriff.
            myCmd.Parameters.AddWithValue("@Begriff", CBO_Begriffe_Motor.Text)
            myCmd.Parameters.AddWithValue("@Beschreibung", TXT_Motoren_Begriffe.Text)
            myCmd.Parameters.AddWithValue("@ID", TXT_ID_Begriff.Text)
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch myerror As MySqlException
            MessageBox.Show(myerror.Message)
            Exit Sub
        Finally
            con.Close()
        End Try
        MessageBox.Show("Daten wurden angelegt!")
        MaskeLeeren()
        Deaktivieren()
    End Sub

    Private Sub BTM_Motor_Berechnung_Click(sender As Object, e As EventArgs) Handles BTM_Motor_Berechnung.Click
        ' Shows the calculation form through its default instance.
        FRM_Berechnungen_Motor.Show()
    End Sub
End Class
