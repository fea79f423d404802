' Fills a material combo box from the MySQL table tbl_werkstoffe, shows the density of the chosen
' material, and computes a rectangle area from two side lengths. Each side box's TextChanged
' handler parses its text into a shared Decimal field and then calls Berechnung_Fläche, so the
' result updates on every keystroke. One connection field is opened and closed around each query.
Imports MySql.Data.MySqlClient

Public Class FRM_Berechnungen_Flächen
    Dim con As New MySqlConnection("server=mysql.werkstoffe.example;user id=DB_USER_PLACEHOLDER;password=DB_PASSWORD_PLACEHOLDER;database=werkstoffdb")
    Dim SQL As String
    ''' <summary>
    ''' Built while SQL is still Nothing; each query assigns SQL and replaces this command before
    ''' executing it.
    ''' </summary>
    Dim myCmd As MySqlCommand = New MySqlCommand(SQL, con)
    Dim LESEN As MySqlDataReader

    Public A As Decimal                 ' Fläche
    Public Sa As Decimal                ' Kantenlänge a 
    Public Sb As Decimal                ' Kantenlänge b
    Public h As Decimal                 ' Höhe

    ''' <summary>
    ''' Every row's Werkstoff value becomes a combo item; the Finally close also runs when the query
    ''' throws, so the shared connection is closed before the density lookup opens it again.
    ''' </summary>
    Private Sub FRM_Flächen_load() Handles MyBase.Load
        Try
            con.Open()
            SQL = "SELECT * FROM werkstoffdb.tbl_werkstoffe" ' DB-Werte Einlesen 
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                Dim zeile As String
                zeile = LESEN.GetString("Werkstoff")
                CBO_WerkstoffDB.Items.Add(zeile)
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try

        CBO_WerkstoffDB.Select()                'Um den verdeckten Cursor in der CB Werkstoff wegzubekommen
        ' These conversions sit outside the Try, so the boxes' initial text must parse as numbers
        ' here.
        Sa = Convert.ToDecimal(TB_SeiteA.Text)
        Sb = Convert.ToDecimal(TB_SeiteB.Text)
        h = Convert.ToDecimal(TB_Höhe.Text)
        BT_Formel_A.Text = "A = a · b"

    End Sub

    Private Sub TB_SeiteA_TextChanged(sender As Object, e As EventArgs) Handles TB_SeiteA.TextChanged
        Try
            Sa = Convert.ToDecimal(Replace(TB_SeiteA.Text, ".", ","))
        Catch ex As Exception
            ' Empty or unparseable text counts as 0, so the area shows 0 instead of raising an
            ' error. The point, the only decimal mark the keys let through, counts as comma.
            Sa = 0
        End Try
        ' Variablen zuweisen
        Berechnung_Fläche()
    End Sub

    Private Sub TB_SeiteB_TextChanged(sender As Object, e As EventArgs) Handles TB_SeiteB.TextChanged
        Try
            Sb = Convert.ToDecimal(Replace(TB_SeiteB.Text, ".", ","))
        Catch ex As Exception
            Sb = 0
        End Try
        ' Variablen zuweisen
        Berechnung_Fläche()
    End Sub

    Private Sub TB_Höhe_TextChanged(sender As Object, e As EventArgs) Handles TB_Höhe.TextChanged
        Try
            ' Unlike the side boxes, the point is not replaced here and no key filter applies; h
            ' does not enter the area.
            h = Convert.ToDecimal(TB_Höhe.Text)
        Catch ex As Exception
            h = 0
        End Try
        ' Variablen zuweisen
        Berechnung_Fläche()
    End Sub

    Private Sub TB_SeiteA_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TB_SeiteB.KeyPress, TB_SeiteA.KeyPress
        Dim zulassen As Boolean
        ' Keys.Back and Keys.Space share their codes with the backspace and space characters, so
        ' they compare directly with Asc; any other key is swallowed through Handled.
        Select Case Asc(e.KeyChar)
            Case Keys.Back, Keys.Space, Asc("0") To Asc("9")
                zulassen = True
            Case Else
                zulassen = Asc(e.KeyChar) = Asc(".")
        End Select
        If Not zulassen Then
            e.Handled = True
        End If
    End Sub

    Private Sub Berechnung_Fläche()
        ' Format rounds the product to two decimals and the string is converted back into A; e.g.
        ' a = 2,5 and b = 4 give A = 10.
        A = Format((Sa * Sb), "#,##0.00")
        BT_Ergebnis.Text = A & " mm²"
    End Sub
    Private Sub BTM_DichteNeu_Click(sender As Object, e As EventArgs) Handles BTM_DichteNeu.Click
        FRM_NeuDichte.Show()
    End Sub

    Private Sub CBO_WerkstoffDB_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_WerkstoffDB.SelectedIndexChanged
        Try
            con.Open()
            SQL = "SELECT * FROM werkstoffdb.tbl_werkstoffe WHERE Werkstoff=@Werkstoff"   ' DB-Werte Einlesen 
            myCmd = New MySqlCommand(SQL, con)
            ' If several rows match, the last row's Dichte stays in the box; with none, the box
            ' keeps its previous value.
            myCmd.Parameters.AddWithValue("@Werkstoff", CBO_WerkstoffDB.Text)
            LESEN = myCmd.ExecuteReader
            While LESEN.Read
                TXT_DichteDB.Text = LESEN.GetString("Dichte")
            End While
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub
End Class
