' Windows form for looking up friction coefficients by material pairing, adding new pairings to a
' MySQL table, and computing a friction force from μ and a normal force. On load and after each
' save, the combo box is filled with every pairing name from the table. Picking a pairing copies
' its nine coefficients into read-only text boxes. New and Cancel switch between viewing and data
' entry, and Save inserts the entered row. All database work shares the one connection field,
' which each method opens and closes again.
Imports System
Imports System.Data
Imports MySql.Data.MySqlClient

Public Class FRM_Berechnungen_Reibung

    ''' <summary>
    ''' Shared by every database method, so only one operation can use it at a time; each opens it
    ''' on entry and closes it on exit.
    ''' </summary>
    Dim con As New MySqlConnection("server=mysql.example;user id=YOUR_USER_ID;password=YOUR_PASSWORD;database=db_konstruktion")
    Dim SQL As String
    ''' <summary>
    ''' Built while SQL is still Nothing; each database method replaces this command with a new one
    ''' before executing anything.
    ''' </summary>
    Dim myCmd As New MySqlCommand(SQL, con)
    Dim da As New MySqlDataAdapter(myCmd)
    ''' <summary>
    ''' Holds whichever reader was opened last; the methods reuse this field instead of declaring
    ''' their own reader.
    ''' </summary>
    Dim LESEN As MySqlDataReader

    Private Sub FRM_Berechnungen_Reibung_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Data flow on load: read every row and add its pairing name to the combo box in table
            ' order.
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_reibung"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader()

            Do While LESEN.Read()
                Dim Werkstoffe As String = LESEN.GetString("Werkstoffe")
                CBO_Werkstoffpaarung.Items.Add(Werkstoffe)
            Loop

            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            ' Runs even when opening or reading fails, so the shared connection is closed before
            ' the next database method tries to open it.
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Refills the combo box after a save so the new pairing appears; clearing first keeps the
    ''' existing names from being added a second time.
    ''' </summary>
    Private Sub NeuLaden()
        CBO_Werkstoffpaarung.Items.Clear()
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_reibung"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader()

            Do While LESEN.Read()
                Dim Werkstoffe As String = LESEN.GetString("Werkstoffe")
                CBO_Werkstoffpaarung.Items.Add(Werkstoffe)
            Loop

            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)

        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Puts the form into entry mode for a new pairing: coefficient fields become editable, and the
    ''' combo box and the μ and Fn inputs are locked.
    ''' </summary>
    Private Sub Aktivieren()
        MaskeLeeren()
        CBO_Werkstoffpaarung.Text = ""
        BTM_Cancel.Visible = True
        BTM_Save.Visible = True
        BTM_Neu.Enabled = False
        CBO_Werkstoffpaarung.Enabled = False
        TXT_Werkstoffpaarung.Visible = True
        TXT_H_trocken.ReadOnly = False
        TXT_H_Fett.ReadOnly = False
        TXT_H_geschmiert.ReadOnly = False
        TXT_H_Wasser.ReadOnly = False
        TXT_G_trocken.ReadOnly = False
        TXT_G_Fett.ReadOnly = False
        TXT_G_geschmiert.ReadOnly = False
        TXT_G_Wasser.ReadOnly = False
        TXT_Roll.ReadOnly = False
        TXT_Mü.ReadOnly = True
        TXT_Fn.ReadOnly = True
    End Sub

    ''' <summary>
    ''' Reverses Aktivieren exactly, returning to view mode where only the μ and Fn inputs accept
    ''' typing.
    ''' </summary>
    Private Sub Deaktivieren()
        BTM_Cancel.Visible = False
        BTM_Save.Visible = False
        BTM_Neu.Enabled = True
        CBO_Werkstoffpaarung.Enabled = True
        TXT_Werkstoffpaarung.Visible = False
        TXT_H_trocken.ReadOnly = True
        TXT_H_Fett.ReadOnly = True
        TXT_H_geschmiert.ReadOnly = True
        TXT_H_Wasser.ReadOnly = True
        TXT_G_trocken.ReadOnly = True
        TXT_G_Fett.ReadOnly = True
        TXT_G_geschmiert.ReadOnly = True
        TXT_G_Wasser.ReadOnly = True
        TXT_Roll.ReadOnly = True
        TXT_Mü.ReadOnly = False
        TXT_Fn.ReadOnly = False
    End Sub

    ''' <summary>
    ''' Clears the pairing name and the nine coefficient boxes only; μ, Fn and the computed force
    ''' keep their values.
    ''' </summary>
    Private Sub MaskeLeeren()
        TXT_Werkstoffpaarung.Text = ""
        TXT_H_trocken.Text = ""
        TXT_H_Fett.Text = ""
        TXT_H_geschmiert.Text = ""
        TXT_H_Wasser.Text = ""
        TXT_G_trocken.Text = ""
        TXT_G_Fett.Text = ""
        TXT_G_geschmiert.Text = ""
        TXT_G_Wasser.Text = ""
        TXT_Roll.Text = ""
    End Sub

    Private Sub CBO_Werkstoffpaarung_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Werkstoffpaarung.SelectedIndexChanged
        ' Clearing first means a pairing with no matching row leaves every coefficient box empty.
        MaskeLeeren()
        Try
            con.Open()
            SQL = "SELECT * FROM db_konstruktion.tbl_reibung WHERE Werkstoffe = @Werkstoffe"
            myCmd = New MySqlCommand(SQL, con)
            ' The selected name is sent as a parameter, so quotes or other special characters in a
            ' pairing name don't change the SQL.
            myCmd.Parameters.AddWithValue("@Werkstoffe", CBO_Werkstoffpaarung.Text)
            LESEN = myCmd.ExecuteReader()
            ' If several rows share the name, each pass overwrites the boxes, and the last row
            ' read is what stays visible.
            Do While LESEN.Read()
                Dim H_trocken As String = LESEN.GetString("Haftreibung_trocken")
                Dim H_Fett As String = LESEN.GetString("Haftreibung_wenig_Fett")
                Dim H_geschmiert As String = LESEN.GetString("Haftreibung_geschmiert")
                Dim H_Wasser As String = LESEN.GetString("Haftreibung_Wasser")
                Dim G_trocken As String = LESEN.GetString("Gleitreibung_trocken")
                Dim G_Fett As String = LESEN.GetString("Gleitreibung_wenig_Fett")
                Dim G_geschmiert As String = LESEN.GetString("Gleitreibung_geschmiert")
                Dim G_Wasser As String = LESEN.GetString("Gleitreibung_Wasser")
                Dim Roll As String = LESEN.GetString("Rollreibung")
                TXT_H_trocken.Text = H_trocken
                TXT_H_Fett.Text = H_Fett
                TXT_H_geschmiert.Text = H_geschmiert
                TXT_H_Wasser.Text = H_Wasser
                TXT_G_trocken.Text = G_trocken
                TXT_G_Fett.Text = G_Fett
                TXT_G_geschmiert.Text = G_geschmiert
                TXT_G_Wasser.Text = G_Wasser
                TXT_Roll.Text = Roll
            Loop
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Computes Fr = μ × Fn only when both inputs are non-empty and numeric; in every other case
    ''' the result box is blanked.
    ''' </summary>
    Private Sub Berechnung_FR()
        If TXT_Mü.Text = "" Or TXT_Fn.Text = "" Then
            TXT_Fr.Text = ""
        ElseIf Not IsNumeric(TXT_Mü.Text) Or Not IsNumeric(TXT_Fn.Text) Then
            TXT_Fr.Text = ""
        Else
            Dim Mü As Decimal = TXT_Mü.Text
            Dim Fn As Decimal = TXT_Fn.Text
            ' Formatting to two decimals and converting back to Decimal rounds the product. For
            ' example, μ 0,333 and Fn 10 give 3,33 under a comma-decimal culture.
            Dim Ergebnis As Decimal = Format(Mü * Fn, "#,##0.00")
            TXT_Fr.Text = Ergebnis
        End If
    End Sub

    ''' <summary>
    ''' Each change to μ or Fn recomputes the force right away, so the result follows typing without
    ''' any button.
    ''' </summary>
    Private Sub TXT_Mü_TextChanged(sender As Object, e As EventArgs) Handles TXT_Mü.TextChanged
        If TXT_Fn.Text = "" Then
            TXT_Fr.Text = ""
        Else
            Berechnung_FR()
        End If
    End Sub

    Private Sub TXT_Fn_TextChanged(sender As Object, e As EventArgs) Handles TXT_Fn.TextChanged
        If TXT_Mü.Text = "" Then
            TXT_Fr.Text = ""
        Else
            Berechnung_FR()
        End If
    End Sub

    Private Sub BTM_Neu_Click(sender As Object, e As EventArgs) Handles BTM_Neu.Click
        Aktivieren()
    End Sub

    Private Sub BTM_Cancel_Click(sender As Object, e As EventArgs) Handles BTM_Cancel.Click
        Deaktivieren()
        ' Returns focus to the pairing list after leaving entry mode.
        CBO_Werkstoffpaarung.Select()
    End Sub

    Private Sub BTM_Save_Click(sender As Object, e As EventArgs) Handles BTM_Save.Click
        ' Decimal commas are turned into dots before saving, so 0,15 is stored as 0.15 whatever
        ' separator the user typed.
        TXT_H_trocken.Text = Replace(TXT_H_trocken.Text, ",", ".")
        TXT_H_Fett.Text = Replace(TXT_H_Fett.Text, ",", ".")
        TXT_H_geschmiert.Text = Replace(TXT_H_geschmiert.Text, ",", ".")
        TXT_H_Wasser.Text = Replace(TXT_H_Wasser.Text, ",", ".")
        TXT_G_trocken.Text = Replace(TXT_G_trocken.Text, ",", ".")
        TXT_G_Fett.Text = Replace(TXT_G_Fett.Text, ",", ".")
        TXT_G_geschmiert.Text = Replace(TXT_G_geschmiert.Text, ",", ".")
        TXT_G_Wasser.Text = Replace(TXT_G_Wasser.Text, ",", ".")
        TXT_Roll.Text = Replace(TXT_Roll.Text, ",", ".")

        Try
            con.Open()
            SQL = "INSERT INTO db_konstruktion.tbl_reibung SET
                    Werkstoffe=@Werkstoffe,
                    Haftreibung_trocken=@H_trocken,
                    Haftreibung_wenig_Fett=@H_Fett,
                    Haftreibung_geschmiert =@H_geschmiert,
                    Haftreibung_Wasser =@H_Wasser,
                    Gleitreibung_trocken=@G_trocken,
                    Gleitreibung_wenig_Fett=@G_Fett,
                    Gleitreibung_geschmiert =@G_geschmiert,
                    Gleitreibung_Wasser =@G_Wasser,
                    Rollreibung =@Roll"
            myCmd = New MySqlCommand(SQL, con)
            ' The name comes from the separate entry box, not the combo box, which Aktivieren
            ' blanked and locked.
            myCmd.Parameters.AddWithValue("@Werkstoffe", TXT_Werkstoffpaarung.Text)
            myCmd.Parameters.AddWithValue("@H_trocken", TXT_H_trocken.Text)
            myCmd.Parameters.AddWithValue("@H_Fett", TXT_H_Fett.Text)
            myCmd.Parameters.AddWithValue("@H_geschmiert", TXT_H_geschmiert.Text)
            myCmd.Parameters.AddWithValue("@H_Wasser", TXT_H_Wasser.Text)
            myCmd.Parameters.AddWithValue("@G_trocken", TXT_G_trocken.Text)
            myCmd.Parameters.AddWithValue("@G_Fett", TXT_G_Fett.Text)
            myCmd.Parameters.AddWithValue("@G_geschmiert", TXT_G_geschmiert.Text)
            myCmd.Parameters.AddWithValue("@G_Wasser", TXT_G_Wasser.Text)
            myCmd.Parameters.AddWithValue("@Roll", TXT_Roll.Text)
            ' ExecuteReader here only runs the INSERT; no rows are read back.
            LESEN = myCmd.ExecuteReader()
            con.Close()
        Catch ex As MySqlException
            MessageBox.Show(ex.Message)
            ' On a database error the message is shown and the success steps below are skipped;
            ' the Finally block still closes the connection.
            Exit Sub
        Finally
            con.Close()
        End Try

        ' Reached only after a successful insert: confirm, clear the entry fields, return to view
        ' mode, then reload the list so it includes the new pairing.
        MessageBox.Show("Werkstoffpaarung wurde angelegt!")
        MaskeLeeren()
        Deaktivieren()
        NeuLaden()
    End Sub

End Class
