''' <summary>
''' Fills Gewerbsteuer, Meßbetrag, Gewerbeertrag and the usable carryforward ByRef. A pass deducts
''' the prior pass's tax and the carryforward (past early years, once both top one million, one
''' million plus the lesser of 60% of income above it and loss above it), floors to hundreds, and
''' deducts 24500 for form 2. Tax is Hebesatz percent of Meßbetrag, which is 3.5% in later years, or
''' earlier 5% for forms 1 and 3 or 1–5% bands for form 2, with method 1 keeping 5/6. Older years
''' with both flags 0 repeat up to ten passes, stopping once tax equals that two passes back.
''' Carryforward ends capped at original income.
''' </summary>
Module Gewsteuer1
   'Gewerbesteuer berechnen
   Sub Gewsteuer _
    (ByVal Veranljahr As Integer, ByVal EURO As Integer, ByVal Einko As String, _
    ByVal HSatz As String, ByVal Gesellschaftsform As Integer, _
    ByRef Gewerbsteuer As Double, ByRef Gewverlustvortrag As Double, _
    ByRef Meßbetrag As Double, ByRef Gewerbeertrag As Double, _
    ByVal Berechnungsmethode As Integer, ByVal EÜR As Integer, ByRef Nutzbarerverlustvortrag As Double)
       '0=Einguterschütz, 1 = Zurvereinfachung
       'Sachen eintragen und Ergebnisse ausgeben
       'Nutzbarerverlustvortrag ausrechnen für Verlustverrechnung
       'Verlust Meßbetrag Gewerbsteuer vor Abzug Gewerbsteuer, Meßbetrag
       'Nach Abzug, Meßbetrag, Steuer
       Dim i As Integer
       Dim MeßbetragJeDurchlauf(10)
       Dim Hebesatz, EinkommenVorAbzug, einkWert
       Dim GewerbsteuerJeDurchlauf(10), GewerbeertragJeDurchlauf(10)
       EinkommenVorAbzug = Val(Einko)
       Gewerbsteuer = 0
       Hebesatz = Val(Str$(HSatz))
       If Berechnungsmethode = 0 And EÜR = 0 And Veranljahr < 2008 Then
           i = 10
       Else : i = 1
       End If
       Gewverlustvortrag = Val(Str$(Gewverlustvortrag))
       For j = 1 To i
           einkWert = Val(Einko) - Gewerbsteuer
           If Veranljahr < 2004 Then
               Nutzbarerverlustvortrag = Gewverlustvortrag
           ElseIf Gewverlustvortrag < 1000000 Or einkWert < 1000000 Then
               Nutzbarerverlustvortrag = Gewverlustvortrag
           Else
               Dim EinkommenÜberMillion, NutzbarÜberMillion, VerlustÜberMillion
               EinkommenÜberMillion = einkWert - 1000000
               NutzbarÜberMillion = 0.6 * EinkommenÜberMillion
               VerlustÜberMillion = Gewverlustvortrag - 1000000
               If NutzbarÜberMillion < VerlustÜberMillion Then
                   Nutzbarerverlustvortrag = 1000000 + NutzbarÜberMillion
               Else : Nutzbarerverlustvortrag = 1000000 + VerlustÜberMillion
               End If
           End If
           einkWert = einkWert - Nutzbarerverlustvortrag
           einkWert = 100 * (Int(einkWert / 100))
           If Veranljahr < 2008 Then
               If Gesellschaftsform = 1 Or Gesellschaftsform = 3 Then
                   Meßbetrag = 0.05 * einkWert
                   If Meßbetrag < 0 Then Meßbetrag = 0
               ElseIf Gesellschaftsform = 2 Then
                   einkWert = einkWert - 24500
                   If einkWert >= 48000 Then
                       Meßbetrag = 1200 + ((einkWert - 48000) * 0.05)
                   ElseIf einkWert < 48000 And einkWert >= 36000 Then
                       Meßbetrag = 720 + ((einkWert - 36000) * 0.04)
                   ElseIf einkWert < 36000 And einkWert >= 24000 Then
                       Meßbetrag = 360 + ((einkWert - 24000) * 0.03)
                   ElseIf einkWert < 24000 And einkWert >= 12000 Then
                       Meßbetrag = 120 + ((einkWert - 12000) * 0.02)
                   ElseIf einkWert < 12000 And einkWert >= 0 Then
                       Meßbetrag = einkWert * 0.01
                   ElseIf einkWert < 0 Then
                       Meßbetrag = 0
                   End If
               End If
           ElseIf Veranljahr >= 2008 Then

               If Gesellschaftsform = 2 Then 'Einzelunternehmer
                   einkWert = einkWert - 24500
               End If

               Meßbetrag = einkWert * 0.035

               If Meßbetrag < 0 Then Meßbetrag = 0
               Gewerbsteuer = (Meßbetrag * Hebesatz) / 100
               If Gewerbsteuer < 0 Then Gewerbsteuer = 0
               runden(Gewerbsteuer, 0)
               Gewerbeertrag = einkWert
               GoTo ende
           End If
           Gewerbsteuer = (Meßbetrag * Hebesatz) / 100

           If Berechnungsmethode = 1 Then
               'ab 1996 gibt es eine Anrechnung
               If Veranljahr >= 1996 Then
                   'Anrechungshebesatz ist eigentlich interessant
                   ' wenn Hebesatz im Laden > 200dann 20hefach Gewerbesteuermeßbetrag, wenn das Darüber ist 130 % Einkommensteuer anrechnen
                   Gewerbsteuer = Gewerbsteuer * 5 / 6
               Else
                   Gewerbsteuer = Gewerbsteuer * 5 / 6
               End If
           End If
           runden(Gewerbsteuer, 0)
           If Gewerbsteuer < 0 Then Gewerbsteuer = 0
           GewerbsteuerJeDurchlauf(j) = Gewerbsteuer
           MeßbetragJeDurchlauf(j) = Meßbetrag
           Gewerbeertrag = einkWert
           GewerbeertragJeDurchlauf(j) = einkWert
           If j >= 3 Then
               If Math.Abs(Gewerbsteuer) = Math.Abs(GewerbsteuerJeDurchlauf(j - 2)) Then
                   Gewerbsteuer = GewerbsteuerJeDurchlauf(j - 1)
                   Meßbetrag = MeßbetragJeDurchlauf(j - 1)
                   Gewerbeertrag = GewerbeertragJeDurchlauf(j - 1)
                   GoTo ende
               End If
           End If
       Next j
ende:
       If Nutzbarerverlustvortrag > 0 Then
           If Nutzbarerverlustvortrag > Val(Str$(EinkommenVorAbzug)) Then Nutzbarerverlustvortrag = Val(Str$(EinkommenVorAbzug))
           If Val(Str$(EinkommenVorAbzug)) < 0 Then Nutzbarerverlustvortrag = 0
       End If
    End Sub
End Module
