''' <summary>
''' Computes three motor quantities while the user types: three-phase input power and efficiency,
''' torque from power and speed, and moment of inertia from mass and radius. Each input box's
''' TextChanged handler calls the matching calculation routine. That routine checks again that all
''' its inputs are filled, converts the texts to numbers and writes the results into the output
''' boxes. It empties those boxes when an input is blank or is no number. Every result is formatted
''' to two or three decimal places and converted back, so later steps and the displayed text use the
''' rounded value.
''' </summary>
Public Class FRM_Berechnungen_Motor

    '------------------------------------------- Globale Variablen -------------------------------------------
    Public P2 As Decimal
    Public M As Decimal
    Public n As Decimal
    Public w As Decimal
    Public J As Decimal
    Public mMasse As Decimal
    Public r As Decimal
    Public U As Decimal
    Public I As Decimal

    '------------------------------------------- Form Load -------------------------------------------
    Private Sub FRM_Berechnungen_Motor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Places the cursor in the first efficiency input when the form opens.
        Me.TXT_P2_Wirkungsgrad.Select()

    End Sub

    '-------------------------------------------Wirkungsgrad TextChanged-------------------------------------------
    Private Sub TXT_P2_Wirkungsgrad_TextChanged(sender As Object, e As EventArgs) Handles TXT_P2_Wirkungsgrad.TextChanged
        ' Only the other three boxes are tested here. Berechnung_P1 tests all four again and
        ' empties the efficiency and percent boxes if one is blank.
        If Me.TXT_U_Wirkungsgrad.Text = "" Or Me.TXT_I_Wirkungsgrad.Text = "" Or Me.TXT_Phi_Wirkungsgrad.Text = "" Then
            Me.TXT_P1.Text = ""
        Else
            Berechnung_P1()
        End If
    End Sub
    '-------------------------------------------Wirkungsgrad TextChanged-------------------------------------------
    Private Sub TXT_U_Wirkungsgrad_TextChanged(sender As Object, e As EventArgs) Handles TXT_U_Wirkungsgrad.TextChanged
        If Me.TXT_P2_Wirkungsgrad.Text = "" Or Me.TXT_I_Wirkungsgrad.Text = "" Or Me.TXT_Phi_Wirkungsgrad.Text = "" Then
            Me.TXT_P1.Text = ""
        Else
            Berechnung_P1()
        End If
    End Sub
    '-------------------------------------------Wirkungsgrad TextChanged-------------------------------------------
    Private Sub TXT_I_Wirkungsgrad_TextChanged(sender As Object, e As EventArgs) Handles TXT_I_Wirkungsgrad.TextChanged
        If Me.TXT_P2_Wirkungsgrad.Text = "" Or Me.TXT_U_Wirkungsgrad.Text = "" Or Me.TXT_Phi_Wirkungsgrad.Text = "" Then
            Me.TXT_P1.Text = ""
        Else
            Berechnung_P1()
        End If
    End Sub
    '-------------------------------------------Wirkungsgrad TextChanged-------------------------------------------
    Private Sub TXT_Phi_Wirkungsgrad_TextChanged(sender As Object, e As EventArgs) Handles TXT_Phi_Wirkungsgrad.TextChanged
        If Me.TXT_P2_Wirkungsgrad.Text = "" Or Me.TXT_U_Wirkungsgrad.Text = "" Or Me.TXT_I_Wirkungsgrad.Text = "" Then
            Me.TXT_P1.Text = ""
        Else
            Berechnung_P1()
        End If
    End Sub
    '-------------------------------------------Drehmoment TextChanged-------------------------------------------
    Private Sub TXT_P2_Drehmoment_TextChanged(sender As Object, e As EventArgs) Handles TXT_P2_Drehmoment.TextChanged
        ' Berechnung_M tests both boxes again, so a blank power box also leaves the torque empty.
        If Me.TXT_n_Drehmoment.Text = "" Then
            Me.TXT_M_Drehmoment.Text = ""
        Else
            Berechnung_M()
        End If
    End Sub
    '-------------------------------------------Drehmoment TextChanged-------------------------------------------
    Private Sub TXT_n_Drehmoment_TextChanged(sender As Object, e As EventArgs) Handles TXT_n_Drehmoment.TextChanged
        If Me.TXT_P2_Drehmoment.Text = "" Then Me.TXT_M_Drehmoment.Text = ""
        ' Berechnung_M still runs after the clearing. It finds the blank box and empties the
        ' torque itself.
        Call Berechnung_M()
    End Sub
    '-------------------------------------------Trägheitsmoment TextChanged-------------------------------------------
    Private Sub TXT_m_Trägheitsmoment_TextChanged(sender As Object, e As EventArgs) Handles TXT_m_Trägheitsmoment.TextChanged
        ' The same pattern as the torque: Berechnung_J repeats the emptiness test for both boxes.
        If Me.TXT_r_Trägheitsmoment.Text = "" Then Me.TXT_J_Trägheitsmoment.Text = ""
        Call Berechnung_J()
    End Sub
    '-------------------------------------------Trägheitsmoment TextChanged-------------------------------------------
    Private Sub TXT_r_Trägheitsmoment_TextChanged(sender As Object, e As EventArgs) Handles TXT_r_Trägheitsmoment.TextChanged
        If Me.TXT_m_Trägheitsmoment.Text = "" Then Me.TXT_J_Trägheitsmoment.Text = ""
        Call Berechnung_J()
    End Sub

    '------------------------------------------- Berechnung P1 -------------------------------------------
    Private Sub Berechnung_P1()

        If Me.TXT_P2_Wirkungsgrad.Text = "" Or Me.TXT_U_Wirkungsgrad.Text = "" Or Me.TXT_I_Wirkungsgrad.Text = "" Or Me.TXT_Phi_Wirkungsgrad.Text = "" Then
            Me.TXT_n_Wirkungsgrad.Text = ""
            Me.TXT_Prozent.Text = ""
        Else
            Dim P2 As Double
            Dim phi As Decimal
            Dim P1 As Double
            Dim n As Double

            ' Each text must convert to a number in the current culture; a text that does not,
            ' such as a lone minus sign, leaves the results empty.
            Try
                P2 = Me.TXT_P2_Wirkungsgrad.Text
                U = Me.TXT_U_Wirkungsgrad.Text
                I = Me.TXT_I_Wirkungsgrad.Text
                phi = Me.TXT_Phi_Wirkungsgrad.Text
                ' This is three-phase power, √3·U·I·cos φ, scaled by 0.001. Example: U 400, I 10
                ' and phi 0.85 give 5888.97 × 0.001, shown as 5.89.
                P1 = Format(Math.Sqrt(3) * U * I * phi * 0.001, "#,##0.00")
                ' The efficiency divides by P1 after it has been rounded. Example: P2 5 over 5.89
                ' gives 0.8489, rounded to 0.85.
                n = Format(P2 / P1, "#,##0.00")
                Me.TXT_P1.Text = P1

                Me.TXT_n_Wirkungsgrad.Text = n
                ' The percentage is the rounded efficiency times 100, so 0.85 becomes 85.
                Me.TXT_Prozent.Text = n * 100
            Catch ex As Exception
                Me.TXT_P1.Text = ""
                Me.TXT_n_Wirkungsgrad.Text = ""
                Me.TXT_Prozent.Text = ""
            End Try
        End If
    End Sub
    '------------------------------------------- Berechnung M -------------------------------------------
    Private Sub Berechnung_M()

        If Me.TXT_n_Drehmoment.Text = "" Or Me.TXT_P2_Drehmoment.Text = "" Then
            Me.TXT_M_Drehmoment.Text = ""
        Else
            Try
                P2 = Me.TXT_P2_Drehmoment.Text
                n = Me.TXT_n_Drehmoment.Text
                w = 2 * Math.PI * n
                ' w is 2π·n with n in min-1, not rad/s, hence the factor 60. P2 in W gives M in
                ' Nm. Example: 1500 W at 1450 min-1 gives 9.88 Nm. A speed of 0 makes w zero, and
                ' like a text that is no number it leaves M empty.
                M = Format(P2 * 60 / w, "#,##0.00")
                Me.TXT_M_Drehmoment.Text = M
            Catch ex As Exception
                Me.TXT_M_Drehmoment.Text = ""
            End Try
        End If
    End Sub
    '------------------------------------------- Berechnung J -------------------------------------------
    Private Sub Berechnung_J()
        If Me.TXT_m_Trägheitsmoment.Text = "" Or Me.TXT_r_Trägheitsmoment.Text = "" Then
            Me.TXT_J_Trägheitsmoment.Text = ""
        Else
            Try
                mMasse = Me.TXT_m_Trägheitsmoment.Text
                r = Me.TXT_r_Trägheitsmoment.Text
                ' This is J = ½·m·r², rounded to three places. Example: m 10 and r 0.2 give 0.5 ×
                ' 10 × 0.04 = 0.2. Very small products such as m 1 and r 0.01 round to 0.
                J = Format(0.5 * mMasse * (r ^ 2), "#,##0.000")
                Me.TXT_J_Trägheitsmoment.Text = J
            Catch ex As Exception
                Me.TXT_J_Trägheitsmoment.Text = ""
            End Try
        End If
    End Sub


End Class
