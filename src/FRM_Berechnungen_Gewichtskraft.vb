Public Class FRM_Berechnungen_Gewichtskraft

    Public F As Decimal
    Public m As Decimal
    Public g As Decimal = 9.81D

#Region "Events"

    Private Sub FRM_Gewichtskraft_load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Übergebene Werte in den Feldern zuweisen
        F = Convert.ToDecimal(TXT_Kraft.Text)
        m = Convert.ToDecimal(TXT_Masse.Text)
        ' Text is read with the current culture, so the default "9,81" expects a comma as decimal
        ' separator.
        g = Convert.ToDecimal(TXT_Erdbeschleunigung.Text)
    End Sub


    Private Sub TXT_Kraft_TextChanged(sender As Object, e As EventArgs)

        ' Text to Decimal, Berechnung durchführen
        Try
            F = Convert.ToDecimal(TXT_Kraft.Text)
        Catch ex As Exception
            F = 0
        End Try

        ' Neuberechnung durchführen, sobald sich Werte der Felder ändern
        Call Berechnung_Gewichtskraft()

    End Sub

    Private Sub TXT_Masse_TextChanged(sender As Object, e As EventArgs) Handles TXT_Masse.TextChanged

        ' Text to Decimal, Berechnung durchführen
        Try
            ' Unparsable or empty text counts as 0, so the result shows 0 instead of throwing. A
            ' point typed as decimal mark counts like the comma.
            m = Convert.ToDecimal(Replace(TXT_Masse.Text, ".", ","))
        Catch ex As Exception
            m = 0
        End Try

        ' Neuberechnung durchführen, sobald sich Werte der Felder ändern
        Call Berechnung_Gewichtskraft()

    End Sub


    Private Sub TXT_Erdbeschleunigung_TextChanged(sender As Object, e As EventArgs) Handles TXT_Erdbeschleunigung.TextChanged

        ' Text to Decimal, Berechnung durchführen
        Try
            g = Convert.ToDecimal(Replace(TXT_Erdbeschleunigung.Text, ".", ","))
        Catch ex As Exception
            g = 0
        End Try

        ' Neuberechnung durchführen, sobald sich Werte der Felder ändern
        Call Berechnung_Gewichtskraft()

    End Sub

#End Region

    ' Erlaubt Eingabe nur von Zahlen, Punkt und Komma
    Private Sub TXT_Masse_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TXT_Masse.KeyPress
        ' Allows digits, backspace, space, point and comma. Pasted text bypasses this check.
        If (Not (Asc(e.KeyChar) >= Asc("0") AndAlso Asc(e.KeyChar) <= Asc("9") OrElse Asc(e.KeyChar) = Keys.Back _
            OrElse Asc(e.KeyChar) = Keys.Space OrElse Asc(e.KeyChar) = Asc(".") OrElse Asc(e.KeyChar) = Asc(","))) Then e.Handled = True
    End Sub

#Region "Berechnungen"

    Private Sub Berechnung_Gewichtskraft()

        ' Berechnen der Gewichtskraft aus Masse und Erdbeschleunigung
        F = Format(m * g, "#,##0.00")

        ' Übermitteln an zurückzuliefernden Wert
        TXT_Kraft.Text = F

    End Sub

#End Region


End Class
