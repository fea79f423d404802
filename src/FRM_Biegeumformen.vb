' Fills two combo boxes from MySQL tables of bend radii and compensation values, then computes
' stretched sheet lengths whenever an input changes. Text box and combo box handlers parse their
' text into shared fields, with 0 standing in for text that will not parse. The fields feed three
' routines: one for a multi-leg length with n bends, one for a single bend up to 90°, and one for
' any other angle. Each handler picks between the last two by the current Wb, so Wb must be parsed
' before the branch gives the right formula. The database queries share one connection, command
' and reader.
Imports System.Math
Imports MySql.Data.MySqlClient
Public Class FRM_Biegeumformen
    ''' <summary>
    ''' Every query opens this one connection and closes it in Finally, so only one reader is ever
    ''' open on it.
    ''' </summary>
    Dim con As New MySqlConnection("server=db-server.example;user id=YOUR_USER_ID;password=YOUR_PASSWORD;database=biege_db")
    Dim SQL As String
    ''' <summary>
    ''' SQL is still Nothing here, and every query method replaces myCmd with a new command before
    ''' it runs.
    ''' </summary>
    Dim myCmd As New MySqlCommand(SQL, con)
    Dim LESEN As MySqlDataReader
    ''' <summary>
    ''' Each field holds the last value parsed from its text box, and the calculation routines read
    ''' these instead of reparsing the text.
    ''' </summary>
    Public L, Sa, Sa2, Sb, Sb2, Sc, Sd, n, v, v3, v4 As Decimal
    Public k As Double
    Public Wb As Decimal

    ''' <summary>
    ''' Unlike the TextChanged handlers, the conversions after the two queries are not wrapped in
    ''' Try, so TXT_a to TXT_d must hold numbers when the form loads.
    ''' </summary>
    Private Sub FRM_Biegeumformen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Biegeradius Blechdicke s
        Try
            con.Open()
            SQL = "SELECT * FROM biege_db.tbl_biegeradius_St"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader

            Do While LESEN.Read
                Dim s As String = LESEN.GetString("s")
                CBO_s.Items.Add(s)
            Loop
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
        'Ausgleichwerte Ausgleichwert v
        Try
            con.Open()
            SQL = "SELECT * FROM biege_db.tbl_ausgleichwert_v"
            myCmd = New MySqlCommand(SQL, con)
            LESEN = myCmd.ExecuteReader

            Do While LESEN.Read
                Dim r As String = LESEN.GetString("r")
                CBO_r.Items.Add(r)
            Loop
            con.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
        'Startwerte aus den Textboxen
        Sa = Convert.ToDecimal(TXT_a.Text)
        Sb = Convert.ToDecimal(TXT_b.Text)
        Sc = Convert.ToDecimal(TXT_c.Text)
        Sd = Convert.ToDecimal(TXT_d.Text)
        ' An empty box or a lone "-" counts as v = 0, and any other text is converted implicitly
        ' to Decimal.
        If TXT_v.Text = "" Or TXT_v.Text = "-" Then
            v = ("0")
        Else
            v = TXT_v.Text
        End If
    End Sub

    ''' <summary>
    ''' The text of CBO_Rm is used as the column name to read, and the row is matched on the
    ''' thickness chosen in CBO_s. If several rows match, the last one wins, and if none match,
    ''' TXT_r keeps its old text.
    ''' </summary>
    Private Sub Auswahl()
        Dim Rm As String = CBO_Rm.Text

        Try
            con.Open()
            SQL = "SELECT * FROM biege_db.tbl_biegeradius_St WHERE s = @s"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@s", CBO_s.Text)
            LESEN = myCmd.ExecuteReader

            Do While LESEN.Read
                Dim r As String = LESEN.GetString(Rm)
                TXT_r.Text = r
            Loop
            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The column is named by CBO_s_v and the row is matched on CBO_r. Writing TXT_v raises
    ''' TXT_n_TextChanged, so the multi-leg length is recomputed as a side effect.
    ''' </summary>
    Private Sub Auswahl_v()
        Dim S As String = CBO_s_v.Text

        Try
            con.Open()
            SQL = "SELECT * FROM biege_db.tbl_ausgleichwert_v WHERE r = @r"
            myCmd = New MySqlCommand(SQL, con)
            myCmd.Parameters.AddWithValue("@r", CBO_r.Text)
            LESEN = myCmd.ExecuteReader

            Do While LESEN.Read
                Dim S_v As String = LESEN.GetString(S)
                TXT_v.Text = S_v
                TXT_v2.Text = S_v
            Loop
            con.Close()

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            con.Close()
        End Try
    End Sub

    Private Sub CBO_s_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_s.SelectedIndexChanged
        If CBO_Rm.Text = "" Then
            TXT_r.Text = ""
        Else
            Auswahl()
        End If
    End Sub

    Private Sub CBO_Rm_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_Rm.SelectedIndexChanged
        If CBO_s.Text IsNot Nothing Then
            Auswahl()
        Else
            TXT_r.Text = ""
        End If
    End Sub
    Private Sub CBO_s_v_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_s_v.SelectedIndexChanged
        Auswahl_v()
        TXT_s_v.Text = CBO_s_v.Text
        ' Angles in the range 0 < Wb ≤ 90 use the v3 formula, and everything else, including 0 and
        ' negative values, uses the v4 formula.
        If Wb > 0 And Wb <= 90 Then Berechnung_Länge2() Else Berechnung_Länge3()
    End Sub

    Private Sub CBO_r_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CBO_r.SelectedIndexChanged
        If CBO_s_v.Text = "" Then
            TXT_v.Text = ""
            TXT_v2.Text = ""
        Else
            Auswahl_v()
        End If
        TXT_r_v.Text = CBO_r.Text
        If Wb > 0 And Wb <= 90 Then Berechnung_Länge2() Else Berechnung_Länge3()
    End Sub

    Private Sub TXT_a_TextChanged(sender As Object, e As EventArgs) Handles TXT_a.TextChanged
        Try
            Sa = Convert.ToDecimal(TXT_a.Text)
        Catch ex As Exception
            Sa = 0
        End Try
        ' Each of the four leg handlers recomputes only the multi-leg length.
        Berechnung_Länge()
    End Sub

    Private Sub TXT_b_TextChanged(sender As Object, e As EventArgs) Handles TXT_b.TextChanged
        Try
            Sb = Convert.ToDecimal(TXT_b.Text)
        Catch ex As Exception
            Sb = 0
        End Try
        Berechnung_Länge()
    End Sub

    Private Sub TXT_c_TextChanged(sender As Object, e As EventArgs) Handles TXT_c.TextChanged
        Try
            Sc = Convert.ToDecimal(TXT_c.Text)
        Catch ex As Exception
            Sc = 0
        End Try
        Berechnung_Länge()
    End Sub

    Private Sub TXT_d_TextChanged(sender As Object, e As EventArgs) Handles TXT_d.TextChanged
        Try
            Sd = Convert.ToDecimal(TXT_d.Text)
        Catch ex As Exception
            Sd = 0
        End Try
        Berechnung_Länge()
    End Sub

    ''' <summary>
    ''' Also wired to TXT_Wb and TXT_v, so changing β or a new table value v recalculates the 90°
    ''' length as well.
    ''' </summary>
    Private Sub TXT_n_TextChanged(sender As Object, e As EventArgs) Handles TXT_n.TextChanged, TXT_Wb.TextChanged, TXT_v.TextChanged
        Try
            n = Convert.ToDecimal(TXT_n.Text)
        Catch ex As Exception
            n = 0
        End Try
        Berechnung_Länge()
    End Sub

    Private Sub TXT_a2_TextChanged(sender As Object, e As EventArgs) Handles TXT_a2.TextChanged
        Try
            Sa2 = Convert.ToDecimal(TXT_a2.Text)

        Catch ex As Exception
            Sa2 = 0
        End Try
        If Wb > 0 And Wb <= 90 Then
            Berechnung_Länge2()
        Else
            Berechnung_Länge3()
        End If
    End Sub

    Private Sub TXT_b2_TextChanged(sender As Object, e As EventArgs) Handles TXT_b2.TextChanged
        Try
            Sb2 = Convert.ToDecimal(TXT_b2.Text)
        Catch ex As Exception
            Sb2 = 0
        End Try
        If Wb > 0 And Wb <= 90 Then
            Berechnung_Länge2()
        Else
            Berechnung_Länge3()
        End If
    End Sub

    Private Sub TXT_Wb_TextChanged(sender As Object, e As EventArgs) Handles TXT_Wb.TextChanged
        If TXT_Wb.Text = "" Then
            ' Setting the text here raises this handler again, so the inner call parses "0" and
            ' calculates, and then the outer call repeats the work.
            TXT_Wb.Text = "0"
        End If

        Try
            Wb = Convert.ToDecimal(TXT_Wb.Text)

        Catch ex As Exception
            Wb = 0
        End Try

        If Wb > 0 And Wb <= 90 Then
            Berechnung_Länge2()
        Else
            Berechnung_Länge3()
        End If
    End Sub

    Private Sub Berechnung_Länge()
        If TXT_v.Text = "" Or TXT_v.Text = "-" Then
            v = ("0")
        Else
            v = TXT_v.Text
        End If

        ' For example, a = 50, b = 30, c = 0, d = 0, n = 2 and v = 3.5 give 80 − 7 = 73.00. The
        ' formatted string is converted back to Decimal.
        L = Format((Sa + Sb + Sc + Sd - n * v), "#,##0.00")
        TXT_GestrL.Text = L
    End Sub
    ''' <summary>
    ''' If either box is empty, its value defaults to 1. For example, r = 2 and s = 2 give r/s = 1,
    ''' log10 = 0 and k = 0.65.
    ''' </summary>
    Private Sub Berechnung_Länge2()
        Dim r_v, s_v As Decimal

        'Korrekturfaktor k
        If TXT_r_v.Text = "" Then
            r_v = "1"
        Else
            r_v = TXT_r_v.Text
        End If
        If TXT_s_v.Text = "" Then
            s_v = "1"
        Else
            s_v = TXT_s_v.Text
        End If
        Dim r_sv = r_v / s_v
        Dim lg_r_sv As Double = Log10(r_sv)
        k = Format((0.65 + 0.5 * lg_r_sv), "#,##0.000")
        TXT_k.Text = k

        'Ausgleichwert v3
        Decimal.TryParse(TXT_Wb.Text, Wb)
        ' v3 = π·(180−β)/180·(r + s·k/2) − 2(r + s). With β = 90, r = 2, s = 2 and k = 0.65, this
        ' is π·0.5·2.65 − 8 = −3.84.
        v3 = Format((PI * Convert.ToDouble((180 - Wb) / 180) * (r_v + s_v * 0.5 * k) - 2 * (r_v + s_v)), "#,##0.00")
        TXT_v3.Text = v3

        ' TXT_v3 shows the signed value, but only its magnitude is subtracted from the legs, so
        ' the example gives L2 = a2 + b2 − 3.84.
        If v3 < 0 Then
            v3 = v3 * -1
        End If

        'Gestreckte Länge L2
        Dim L2 As Decimal = Format((Sa2 + Sb2 - v3), "#,##0.00")
        ' If either leg is zero or empty, the box shows 0,00 instead of the computed L2.
        If TXT_a2.Text = "0" Or TXT_b2.Text = "0" Or TXT_a2.Text = "" Or TXT_b2.Text = "" Then
            TXT_GestrL2.Text = "0,00"
        Else
            TXT_GestrL2.Text = L2
        End If
    End Sub

    Private Sub Berechnung_Länge3()
        Dim r_v, s_v As Decimal

        'Korrekturfaktor k
        If TXT_r_v.Text = "" Then
            r_v = "1"
        Else
            r_v = TXT_r_v.Text
        End If
        If TXT_s_v.Text = "" Then
            s_v = "1"
        Else
            s_v = TXT_s_v.Text
        End If
        ' The k computation here is the same as in Berechnung_Länge2.
        Dim r_sv = r_v / s_v
        Dim lg_r_sv As Double = Log10(r_sv)
        k = Format((0.65 + 0.5 * lg_r_sv), "#,##0.000")
        TXT_k.Text = k


        'Ausgleichwert v4
        Decimal.TryParse(TXT_Wb.Text, Wb)
        ' Half the opening angle feeds the tangent. For example, β = 120 gives 30° and tan =
        ' 0.5774.
        Dim Wb_v As Double = (180 - Wb) / 2
        Dim t = Tan(Wb_v * PI / 180)
        ' The v4 formula is the v3 formula with its last term scaled by the tangent. With β = 120,
        ' r = 2, s = 2 and k = 0.65, it gives π/3·2.65 − 8·0.5774 = 2.775 − 4.619 = −1.84.
        v4 = Format((PI * Convert.ToDouble((180 - Wb) / 180) * (r_v + s_v * 0.5 * k) - 2 * (r_v + s_v) * t), "#,##0.00")
        ' At β=0 the tangent of 90° grows without bound, so no v is displayed and the length
        ' below shows 0,00.
        If Wb = 0 Then
            TXT_v3.Text = ""
        Else
            TXT_v3.Text = v4
        End If

        If v4 < 0 Then
            v4 = v4 * -1

        End If

        'Gestreckte Länge L2
        Dim L2 As Double = Format((Sa2 + Sb2 - v4), "#,##0.00")
        ' Here β = 0 is also caught, along with zero or empty legs.
        If Wb = 0 Or TXT_a2.Text = "0" Or TXT_b2.Text = "0" Or TXT_a2.Text = "" Or TXT_b2.Text = "" Then
            TXT_GestrL2.Text = "0,00"
        Else
            TXT_GestrL2.Text = L2
        End If
    End Sub
End Class
