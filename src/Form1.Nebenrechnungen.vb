' Each of the three routines first calls leeren(), then reads the form's input controls and writes
' derived totals back into output controls, so the form's controls act as the shared state.
' hinzurechnungA weights seven inputs by year-dependent factors, applies a capped allowance and
' fills HinzuI and HinzuII. Kürzen weights K1, sets K5E by year and sums the K*E fields into
' Kürzung. zerlegung sums the AL amounts of at least 1000, turns each into a percentage share and
' forms the share-weighted average of the HS rates.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "Hinzurechnung Teil A"
    Private Sub hinzurechnungA()
        leeren()
        ' Val yields 0 for non-numeric text, so an empty or unreadable Combo1 falls into the older
        ' Else branch.
        If Val(Combo1.Text) >= 2008 Then
            H1E.Value = H1.Value
            H2E.Value = H2.Value
            H3E.Value = H3.Value
            H4E.Value = H4.Value
            H5E.Value = 0.2 * H5.Value
            If Val(Combo1.Text) >= 2010 Then
                H6E.Value = 0.5 * H6.Value
            Else
                H6E.Value = 0.65 * H6.Value
            End If
            H7E.Value = 0.25 * H7.Value
            SummeH1.Value = H1E.Value + H2E.Value + H3E.Value + H4E.Value + H5E.Value + H6E.Value + H7E.Value

            ' The allowance is the sum itself, capped at 100000. Example: a sum of 150000 gives
            ' 100000, so Zwi1 is 50000 and HinzuI is 12500. Any sum up to 100000 leaves Zwi1 and
            ' HinzuI at 0.
            If SummeH1.Value >= 100000 Then
                Zinsfreibetrag.Value = 100000
            Else
                Zinsfreibetrag.Value = SummeH1.Value
            End If

            Zwi1.Value = SummeH1.Value - Zinsfreibetrag.Value
            HinzuI.Value = 0.25 * Zwi1.Value
        Else
            ' In this branch there is no allowance, and only H1, H3, H4 and H5 contribute.
            H1E.Value = 0.5 * H1.Value
            H2E.Value = 0
            H3E.Value = H3.Value
            H4E.Value = H4.Value
            H5E.Value = 0.5 * H5.Value
            H6E.Value = 0
            H7E.Value = 0
            SummeH1.Value = H1E.Value + H2E.Value + H3E.Value + H4E.Value + H5E.Value + H6E.Value + H7E.Value
            HinzuI.Value = SummeH1.Value
        End If
        ' This runs for both year branches and adds H8E and H9E as they already stand.
        HinzuII.Value = H8E.Value + H9E.Value + sonstigeHinzu.Value
    End Sub
#End Region
#Region "KürzungsI"
    Private Sub Kürzen()
        leeren()

        ' Example: a K1 of 100000 gives a K1E of 1680.
        K1E.Value = 0.0168 * K1.Value
        If Val(Combo1.Text) >= 2008 Then
            K5E.Value = 0
        Else
            K5E.Value = K5.Value
        End If
        Kürzung.Value = K1E.Value + K2E.Value + K3E.Value + K4E.Value + K5E.Value + K7E.Value + K8E.Value

    End Sub
#End Region
#Region "Zerlegung"
    Private Sub zerlegung()
        leeren()
        Dim Hebsatzges As Double = 0
        AL6.Value = 0
        Proz6.Value = 0
        Hebsatzzerlegung.Value = 0

        ALrunden(AL1.Value)
        ALrunden(AL2.Value)
        ALrunden(AL3.Value)
        ALrunden(AL4.Value)
        ALrunden(AL5.Value)


        ' Amounts below 1000 are left out of the total and get no share.
        If AL1.Value >= 1000 Then
            AL6.Value = AL6.Value + AL1.Value
        End If
        If AL2.Value >= 1000 Then
            AL6.Value = AL6.Value + AL2.Value
        End If
        If AL3.Value >= 1000 Then
            AL6.Value = AL6.Value + AL3.Value
        End If
        If AL4.Value >= 1000 Then
            AL6.Value = AL6.Value + AL4.Value
        End If
        If AL5.Value >= 1000 Then
            AL6.Value = AL6.Value + AL5.Value
        End If

        VZ6.Value = VZ1.Value + VZ2.Value + VZ3.Value + VZ4.Value + VZ5.Value
        ' This guard keeps the division from running with a zero total, so Proz6 and
        ' Hebsatzzerlegung then stay at 0.
        If AL6.Value > 0 Then
            If AL1.Value >= 1000 Then
                Proz1.Value = (100 * AL1.Value) / AL6.Value
            End If
            If AL2.Value >= 1000 Then
                Proz2.Value = (100 * AL2.Value) / AL6.Value
            End If
            If AL3.Value >= 1000 Then
                Proz3.Value = (100 * AL3.Value) / AL6.Value
            End If
            If AL4.Value >= 1000 Then
                Proz4.Value = (100 * AL4.Value) / AL6.Value
            End If
            If AL5.Value >= 1000 Then
                Proz5.Value = (100 * AL5.Value) / AL6.Value
            End If
            Proz6.Value = 100

            Hebsatzges = 0

            ' Example: AL1 3000 and AL2 1000 give shares of 75 and 25, so HS rates of 400 and 300
            ' yield 300 + 75 = 375.
            Hebsatzges += (HS1.Value * Me.Proz1.Value) / 100
            Hebsatzges += (HS2.Value * Me.Proz2.Value) / 100
            Hebsatzges += (HS3.Value * Me.Proz3.Value) / 100
            Hebsatzges += (HS4.Value * Me.Proz4.Value) / 100
            Hebsatzges += (HS5.Value * Me.Proz5.Value) / 100

            Hebsatzzerlegung.Value = Hebsatzges
        End If

    End Sub
#End Region

End Class
