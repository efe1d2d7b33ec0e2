' Turns two seasons of a hockey player's typed statistics into a row of numeric ratings shown in
' labels and joined into txtCote. Button2_Click does all the work in one pass. It parses the text
' boxes, picks a mode from RdNR, RdReg or neither, weights current-season counts by
' CurrentSeasonWeight and divides them by the weighted game count minTotal, then writes each
' rating label. fArrondiePoids and fRoundUp serve it for the weight and defence bonuses. The mode
' buttons' CheckedChanged handlers recolour the form and call SwitchAHL or SwitchNHL,
' Button3_Click resets every input, and Button1_Click_1 saves a screen capture of the form as a
' bitmap.
Imports System.Math
Public Class Form3
    ''' <summary>
    ''' Weight at which the weight bonus is zero; Button3_Click also puts it back into txtPoids.
    ''' </summary>
    Private Const BaseWeight As Integer = 200

    ''' <summary>
    ''' Divides by 5 and truncates toward zero, so 23 gives 4.6 then 4, and -7 gives -1.4 then -1;
    ''' Button2_Click passes weight minus BaseWeight, so only full steps of 5 count.
    ''' </summary>
    Public Function fArrondiePoids(ByVal num As Single) As Integer
        num = num / 5
        Return Fix(num)
    End Function

    ''' <summary>
    ''' A value with any fraction goes up to the next integer, so 4.2 gives 5 and −3.5 gives −3. A
    ''' whole value is returned unchanged.
    ''' </summary>
    Public Function fRoundUp(ByVal num As Single) As Integer
        If (num - Fix(num)) > 0 Then
            Return Fix(num) + 1
        Else
            Return Fix(num)
        End If
    End Function

    ''' <summary>
    ''' A fraction above .5 goes up (3.7 gives 4); otherwise num itself is converted to Integer,
    ''' which rounds half to even, so 2.5 gives 2, 3.5 gives 4 and 3.2 gives 3.
    ''' </summary>
    Public Function fRound(ByVal num As Decimal) As Integer
        If CDbl(num - Fix(num)) > 0.5 Then
            Return Fix(num) + 1
        Else
            Return num
        End If
    End Function


    'Button main menu
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Hides this form and brings Form2 back into view.
        Me.Visible = False
        Form2.Visible = True
    End Sub

    'Calculer Cote
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Several of these locals are reused for different stages. d holds goals, then the goal
        ' score, then the defence differential; m and p hold assists and points; h holds PIM; i
        ' holds ice time and then endurance; u and ND are reused in the defence step.
        Dim d, m, g, p, h, i, j, CRD, DRD, u, n, w, f, ND, pkPart As Decimal
        Dim CurrentSeasonWeight As Decimal
        Dim c, shootoutBonus As Decimal
        Dim checking, teamPKSeconds, experience, dfBonus As Integer
        Dim PhysSC, PhysPA, PhysPH, PhysDF, PhysST, PhysFG As Integer
        Dim FacteurRegularite, p1 As Decimal
        Dim sPosition As String
        ' Every current-season count (txtX) is multiplied by this before the previous season
        ' (txtX2) is added, and current games get the same factor in minTotal, so per-game rates
        ' stay consistent.
        CurrentSeasonWeight = 1.354167
        'icetime
        txtMin.Text = nudMin.Value * CInt(txtParties.Text) + (nudSec.Value * CInt(txtParties.Text) * 100 / 60 / 100)
        ' Total minutes are minutes per game times games plus seconds times games over 60, because
        ' the *100 and /100 cancel; 18:30 over 10 games gives 180 + 5 = 185.
        txtMin2.Text = (nudMin2.Value * CInt(txtParties2.Text)) + (nudSec2.Value * CInt(txtParties2.Text) * 100 / 60 / 100)
        'penalty kill min
        txtMinSH.Text = (nudMinPK.Value * 60) + nudSecPK.Value
        Dim minTotal As Integer

        ' For example, 40 current and 82 previous games give 40*1.354167+82 = 136.17, stored as
        ' 136 because minTotal is an Integer; every per-game rate below divides by it.
        minTotal = CInt(txtParties.Text) * CurrentSeasonWeight + CInt(txtParties2.Text)
        ' AHL counts are read unweighted from the current season alone, so its games are too.
        If RdAHL.Checked Then minTotal = CInt(txtParties.Text)
        ' This early exit guards every later division by minTotal.
        If minTotal = 0 Then
            MsgBox("Coté un joueur sur 0 parties?....tssss")
            Exit Sub
        End If
        'Facteur Regularite
        If RdNR.Checked Then
            ' A non-regular player with at least 75 weighted games and games in both seasons is
            ' refused, and nothing is rated.
            If minTotal >= 75 And CInt(txtParties.Text) <> 0 And CInt(txtParties2.Text) <> 0 Then
                MsgBox("Ayant 75 parties, et au moins une dans chaque saison, le joueur peu être recoté Régulier")
                Exit Sub
            End If
            PhysSC = 55 : PhysPA = 55 : PhysPH = 55 : PhysDF = 55
            ' The factor scales every scoring gain. Above 70 games it is 0.85; from 20 to 70 it is
            ' 0.85 - (70 - games)/200, so 50 games give 0.75 and 20 give 0.6. Below 20 only the
            ' message shows and the run carries on with the factor at 0, so scoring labels keep
            ' only their base of 55.
            Select Case minTotal
                Case Is > 70 'facteurregularite
                    FacteurRegularite = 0.85
                Case Is < 20
                    MsgBox("Un joueur non-régulié doit avoir joué au moins 20 parties sur 2 ans pour avoir des cotes")
                Case Else 'facteurregularite
                    FacteurRegularite = 70 - (minTotal)
                    FacteurRegularite = FacteurRegularite / 2
                    FacteurRegularite = FacteurRegularite * 0.01
                    FacteurRegularite = 0.85 - FacteurRegularite
            End Select
        ElseIf RdReg.Checked Then
            ' A regular player needs at least one game in each season before the full factor of 1
            ' applies.
            If CInt(txtParties.Text) = 0 Or CInt(txtParties2.Text) = 0 Then
                MsgBox("Un joueur doit avoir jouer au moins une partie dans chaque saison pour etre consideré regulier")
                Exit Sub
            End If

            PhysSC = 55 : PhysPA = 55 : PhysPH = 55 : PhysDF = 55
            'facteurregularite
            FacteurRegularite = 1
        Else
            ' Reached when neither RdNR nor RdReg is checked, which includes RdAHL mode: lower
            ' bases of 45 and a factor of 0.6.
            PhysSC = 45 : PhysPA = 45 : PhysPH = 45 : PhysDF = 45
            FacteurRegularite = 0.6
        End If

        ' Only current-season counts, unweighted, to match the minTotal chosen for this mode.
        If RdAHL.Checked Then
            'buts
            d = CInt(txtButs.Text)
            'passes
            m = CInt(txtPasses.Text)
            'points
            p = d + m
            'pim
            h = CInt(txtPIM.Text)
        Else
            ' For example, 20 current goals and 15 previous give 20*1.354167+15 = 42.08 weighted
            ' goals.
            d = (CInt(txtButs.Text) * CurrentSeasonWeight) + CInt(txtButs2.Text)
            m = (CInt(txtPasses.Text) * CurrentSeasonWeight) + CInt(txtPasses2.Text)
            p = d + m
            h = (CInt(txtPIM.Text) * CurrentSeasonWeight) + CInt(txtPIM2.Text)
        End If

        ' The faceoff percentage text converts to Decimal here and is used only in the faceoff
        ' step.
        g = txtFO.Text
        'hits
        checking = (CInt(txtHits.Text) * CurrentSeasonWeight) + CInt(txtHits2.Text)
        'icetime par partie
        i = (CInt(txtMin.Text) * CurrentSeasonWeight) + CInt(txtMin2.Text)
        ' Average minutes per weighted game; txtMin holds the total computed above, and CInt
        ' rounds it first.
        i = i / (minTotal)
        ' Starting strength and fighting values; the weight, height, fight and strength terms are
        ' added later.
        PhysST = 62
        PhysFG = 25

        ' RadioButton1 and RadioButton3 both rate as forwards ("a") and RadioButton2 as defence
        ' ("d"); the two forward buttons differ only in the default faceoff rating.
        If RadioButton1.Checked = True Or RadioButton3.Checked = True Then
            sPosition = "a"
        ElseIf RadioButton2.Checked = True Then
            sPosition = "d"
        Else
            MsgBox("Veuillez choisir une position")
            Exit Sub
        End If
        ' A team text not listed leaves CRD at 0. CRD is added in the non-AHL defence step and is
        ' overwritten in RdAHL mode.
        Select Case cbTeam.Text
            Case "ANA"
                CRD = 25 / 100
            Case "BOS"
                CRD = -0.75
            Case "BUF"
                CRD = 25 / 100
            Case "CGY"
                CRD = 5 / 10
            Case "CAR"
                CRD = 5 / 10
            Case "CHI"
                CRD = -(25 / 100)
            Case "COL"
                CRD = 25 / 100
            Case "CBJ"
                CRD = 75 / 100
            Case "DAL"
                CRD = 0
            Case "DET"
                CRD = -5 / 10
            Case "EDM"
                CRD = 5 / 10
            Case "FLA"
                CRD = 5 / 10
            Case "LAK"
                CRD = 0 / 100
            Case "MIN"
                CRD = 75 / 100
            Case "MTL"
                CRD = 25 / 100
            Case "NSH"
                CRD = 0
            Case "NJD"
                CRD = 25 / 100
            Case "NYI"
                CRD = 75 / 100
            Case "NYR"
                CRD = -5 / 10
            Case "OTT"
                CRD = 0
            Case "PHI"
                CRD = -25 / 100
            Case "PHX"
                CRD = -25 / 100
            Case "PIT"
                CRD = -25 / 100
            Case "SJS"
                CRD = 0
            Case "STL"
                CRD = -1
            Case "TBL"
                CRD = 5 / 10
            Case "TOR"
                CRD = 5 / 10
            Case "VAN"
                CRD = -5 / 10
            Case "WSH"
                CRD = 0
            Case "WPG"
                CRD = 25 / 100
        End Select

        ' DRD feeds the +/- step, and teamPKSeconds is the base for the PK percentage.
        Select Case cbTeam2.Text
            ' A team text not listed leaves teamPKSeconds at 0, which the defence step treats as
            ' no team chosen when PK time is nonzero.
            Case "ANA"
                DRD = -5 / 10
                teamPKSeconds = 335
            Case "BOS"
                DRD = -5 / 10
                teamPKSeconds = 351
            Case "BUF"
                DRD = 25 / 100
                teamPKSeconds = 350
            Case "CGY"
                DRD = 75 / 100
                teamPKSeconds = 308
            Case "CAR"
                DRD = 5 / 10
                teamPKSeconds = 309
            Case "CHI"
                DRD = -125 / 100
                teamPKSeconds = 299
            Case "COL"
                DRD = 5 / 10
                teamPKSeconds = 379
            Case "CBJ"
                DRD = 0 / 100
                teamPKSeconds = 303
            Case "DAL"
                DRD = 25 / 100
                teamPKSeconds = 360
            Case "DET"
                DRD = 0 / 100
                teamPKSeconds = 330
            Case "EDM"
                DRD = 5 / 10
                teamPKSeconds = 369
            Case "FLA"
                DRD = 1
                teamPKSeconds = 320
            Case "LAK"
                DRD = -25 / 100
                teamPKSeconds = 324
            Case "MIN"
                DRD = 25 / 100
                teamPKSeconds = 285
            Case "MTL"
                DRD = -25 / 100
                teamPKSeconds = 339
            Case "NSH"
                DRD = 5 / 10
                teamPKSeconds = 285
            Case "NJD"
                DRD = 5 / 10
                teamPKSeconds = 333
            Case "NYI"
                DRD = 25 / 100
                teamPKSeconds = 284
            Case "NYR"
                DRD = -5 / 10
                teamPKSeconds = 299
            Case "OTT"
                DRD = 0
                teamPKSeconds = 354
            Case "PHI"
                DRD = 5 / 10
                teamPKSeconds = 378
            Case "PHX"
                DRD = 0 / 100
                teamPKSeconds = 336
            Case "PIT"
                DRD = -1
                teamPKSeconds = 331
            Case "SJS"
                DRD = 25 / 100
                teamPKSeconds = 294
            Case "STL"
                DRD = 0
                teamPKSeconds = 319
            Case "TBL"
                DRD = 25 / 100
                teamPKSeconds = 318
            Case "TOR"
                DRD = 0
                teamPKSeconds = 335
            Case "VAN"
                DRD = 0
                teamPKSeconds = 350
            Case "WSH"
                DRD = 0
                teamPKSeconds = 331
            Case "WPG"
                DRD = 25 / 100
                teamPKSeconds = 274
        End Select
        'Read Durabilité
        If RdReg.Checked Then
            ' Regular durability is 99 from 147 games, minus 0.55 per missing game, with a floor
            ' of 25; 120 games give 99 - 14.85 = 84.15, so 84.
            If minTotal >= 147 Then
                LabelDU.Text = 99
            Else
                LabelDU.Text = CInt(99 - (147 - (minTotal)) * 0.55)
            End If
            If LabelDU.Text < 25 Then
                LabelDU.Text = 25
            End If
        ElseIf RdNR.Checked Then
            ' Non-regular durability is 89 from 75 games, minus 0.42 per missing game, with a
            ' floor of 65; 50 games give 78.5, which CInt rounds to 78.
            If minTotal >= 75 Then
                LabelDU.Text = 89
            Else
                LabelDU.Text = CInt(89 - (75 - (minTotal)) * 0.42)
            End If
            If LabelDU.Text < 65 Then
                LabelDU.Text = 65
            End If
        Else
            ' The other mode reaches 99 at 76 games and loses 0.75 per missing game, with a floor
            ' of 25.
            If minTotal >= 76 Then
                LabelDU.Text = 99
            Else
                LabelDU.Text = CInt(99 - (76 - (minTotal)) * 0.75)
            End If
            If LabelDU.Text < 25 Then
                LabelDU.Text = 25
            End If
        End If
        'Lea d'enduran
        If RdAHL.Checked Then
            LabelEN.Text = 88
        Else
            ' Full 95 endurance at 22 minutes a game for forwards or 26 for defence, with 3 points
            ' off per missing minute; a forward at 18 minutes gets 83, and the floor is 50. This
            ' overwrites i, so the ice time is gone after this point.
            If sPosition = "a" Then
                If (i) >= 22 Then ' 22>
                    i = 95
                Else
                    i = 95 - (22 - i) * 3
                End If
            Else
                If i >= 26 Then
                    i = 95
                Else
                    i = 95 - (26 - i) * 3
                End If
            End If
            If i < 50 Then
                i = 50
            End If
            LabelEN.Text = CInt(i)
        End If

        If RdAHL.Checked Then
            ' RdAHL mode rates checking from PIM per game instead of hits, and this branch has no
            ' 99 cap.
            checking = 40 + (h / minTotal) * 18
        Else
            ' Hits per weighted game times 15 on top of 50; 2 hits a game give 80. checking is an
            ' Integer, so the result is rounded.
            checking = 50 + (checking / minTotal) * 15
            If checking > 99 Then
                checking = 99
            End If
        End If

        LabelCK.Text = checking

        experience = 25
        ' Career regular-season games count 1 per 20 and playoff games 1 per 10; 400 and 50 give
        ' 25 + 20 + 5 = 50.
        experience = experience + CInt(txtPartiesC.Text / 20 + txtPartiesP.Text / 10)
        If experience > 99 Then
            experience = 99
        End If

        LabelEX.Text = experience
        ' Leadership is 12 + experience/1.75, plus 15 for captain or 8 for assistant; experience
        ' 50 gives 41, or 56 as captain, capped at 99.
        If rdbCapitaine.Checked Then
            LabelLD.Text = CInt(12 + experience / 1.75 + 15)
        ElseIf rdbAssistant.Checked Then
            LabelLD.Text = CInt(12 + experience / 1.75 + 8)
        Else
            LabelLD.Text = CInt(12 + experience / 1.75)
        End If
        If CInt(LabelLD.Text) > 99 Then
            LabelLD.Text = 99
        End If
        ' Calcul buts rapporté à 82 parties
        d = (d / minTotal) * 82

        ' Diminishing returns: each goal of the 82-game pace adds f, then f shrinks by c and stops
        ' at 0. Ten goals give 10*0.9 - 0.0075*45 = 8.66 for a forward and 20 - 0.06*45 = 17.3 for
        ' a defenceman.
        w = 0
        If sPosition = "a" Then
            f = 0.9
            c = 0.0075
        Else
            f = 2
            c = 0.06
        End If
        ' The Decimal pace converts to the Integer loop bound by rounding, and a pace below 0.5
        ' runs no iterations.
        For CntA As Integer = d To 1 Step -1
            w = w + f
            f = f - c
            If f < 0 Then
                f = 0
            End If
        Next


        d = w
        ' Caps the goal gain at 32 for defence and 44 for forwards before the factor applies.
        If sPosition = "d" Then
            If d > 32 Then d = 32
        Else
            If d > 44 Then d = 44
        End If

        ' For example, a regular forward with the 8.66 above gets 55 + 8.66 = 63.66, so 64.
        LabelSC.Text = CInt(PhysSC + FacteurRegularite * d)

        'Passes
        m = (m / minTotal) * 82

        ' Same decreasing-step scheme for assists: 0.8 less 0.00695 per assist for forwards, 1.05
        ' less 0.0115 for defence; both are capped at 44.
        n = 0
        If sPosition = "a" Then
            ND = 0.8
            c = 0.00695
        Else
            ND = 1.05
            c = 0.0115
        End If
        For CntA As Integer = m To 1 Step -1
            n = n + ND
            ND = ND - c
            If ND < 0 Then
                ND = 0
            End If
        Next

        m = n
        If m > 44 Then m = 44

        LabelPA.Text = CInt(PhysPA + (FacteurRegularite * m))

        'points
        p = (p / minTotal) * 82

        ' Points use a smaller step: 0.54 less 0.0032 for forwards, so a 50-point pace gives 27 -
        ' 3.92 = 23.08; defence starts at 0.7 less 0.0046.
        u = 0
        If sPosition = "a" Then
            p1 = 0.54
            c = 0.0032
        Else
            p1 = 0.7
            c = 0.0046
        End If
        For CntA As Integer = p To 1 Step -1
            u = u + p1
            p1 = p1 - c
            If p1 < 0 Then
                p1 = 0
            End If
        Next

        p = u

        If p > 44 Then p = 44

        LabelPH.Text = CInt(PhysPH + FacteurRegularite * p)

        If RdAHL.Checked Then
            ' RdAHL mode gives a fixed shootout rating of 30.
            LabelPS.Text = 30
        Else
            'shootout
            Dim shootoutAttempts, shootoutGoals As Integer
            Dim halfAttempts As Decimal
            shootoutAttempts = CInt(txtSOA.Text) + CInt(txtSOA2.Text)
            shootoutGoals = CInt(txtSOG.Text) + CInt(txtSOG2.Text)
            halfAttempts = (shootoutAttempts / 2)
            If shootoutAttempts <> 0 Then
                shootoutBonus = ((shootoutGoals / shootoutAttempts * 100) / 2)

            Else
                shootoutBonus = 0
            End If

            ' Under 4 attempts the rating is 35; otherwise it is 35 + attempts/2 + half the
            ' success percentage + goals, so 10 attempts with 4 goals give 35 + 5 + 20 + 4 = 64.
            If shootoutAttempts < 4 Then
                LabelPS.Text = 35
            Else
                LabelPS.Text = CInt(35 + halfAttempts + shootoutBonus + shootoutGoals)
            End If
        End If

        'fights
        If RdAHL.Checked Then
            ' Each fight takes 5 off the penalty total before the rate is taken, so fights don't
            ' lower discipline. The rate is then PIM per game times 30 here or 22 below; 40
            ' weighted PIM over 80 games gives 99 - 11 = 88.
            h = h - (CInt(txtFights.Text) * 5)
            LabelDI.Text = CInt(99 - ((h / minTotal) * 30))
        Else
            h = h - (CInt(txtFights.Text) * (5 * CurrentSeasonWeight)) - (CInt(txtFights2.Text) * 5)
            LabelDI.Text = CInt(99 - ((h / minTotal) * 22))
        End If

        ' The label text compares as a number, and the floor of 25 applies in both modes.
        If LabelDI.Text < 25 Then LabelDI.Text = 25

        ' Faceoff
        If CInt(txtNbFO.Text) >= 100 Then
            If g >= 50 Then
                g = g - 50
                g = (g) / 0.5
                g = Fix(g) + 60
            Else
                g = 50 - g
                g = (g) / 0.5
                g = Fix(g)
                g = 60 - g
            End If
            If g < 40 Then
                g = 40
            End If
            LabelFO.Text = g
        Else
            ' Too few faceoffs fall back to a default chosen by the position button.
            If RadioButton1.Checked Then
                LabelFO.Text = 40
            ElseIf RadioButton3.Checked Then
                LabelFO.Text = 30
            Else
                LabelFO.Text = 20
            End If
        End If


        Dim weightBonus, heightBonus As Integer
        ' For example, 215 gives (15/5)*3 = 9, and 197 gives -0.6, truncated to 0.
        weightBonus = CInt(txtPoids.Text) - BaseWeight
        weightBonus = fArrondiePoids(weightBonus) * 3


        ' Heights are matched as text, so "5.10" and "5.11" are distinct items. Any text not
        ' listed leaves heightBonus at 0. Each step is 3 points from 6.0.
        Select Case txtTaille.Text
            Case "5.5"
                heightBonus = -21
            Case "5.6"
                heightBonus = -18
            Case "5.7"
                heightBonus = -15
            Case "5.8"
                heightBonus = -12
            Case "5.9"
                heightBonus = -9
            Case "5.10"
                heightBonus = -6
            Case "5.11"
                heightBonus = -3
            Case "6.0"
                heightBonus = 0
            Case "6.1"
                heightBonus = 3
            Case "6.2"
                heightBonus = 6
            Case "6.3"
                heightBonus = 9
            Case "6.4"
                heightBonus = 12
            Case "6.5"
                heightBonus = 15
            Case "6.6"
                heightBonus = 18
            Case "6.7"
                heightBonus = 21
            Case "6.8"
                heightBonus = 24
            Case "6.9"
                heightBonus = 27
        End Select
        ' Strength has a cap of 99 but no floor, so a light, short player can go below the base of
        ' 62.
        PhysST = PhysST + weightBonus + heightBonus
        'print
        If PhysST > 99 Then PhysST = 99
        LabelST.Text = PhysST

        'fg depends on fights and strength
        If RdAHL.Checked Then
            ' RdAHL mode adds 2 per fight. Otherwise weighted fights per weighted game are scaled
            ' by 1.4*147, so 10 weighted fights over 147 games add 14, rounded into the Integer.
            PhysFG = PhysFG + (CInt(txtFights.Text) * 2)
        Else
            PhysFG = PhysFG + ((CInt(txtFights.Text) * CurrentSeasonWeight) + CInt(txtFights2.Text)) * 1.4 / (minTotal) * 147
        End If
        ' Strength also feeds fighting: a strength of 80 adds 20.
        PhysFG = PhysFG + CDec(CDec(PhysST / 10) * 2.5)

        If PhysFG > 99 Then PhysFG = 99
        labelfg.Text = PhysFG


        'cote defence
        If RdAHL.Checked Then
            ' RdAHL defence puts +/- on an 80-game pace and subtracts a team adjustment, j for
            ' forwards or CRD for defence. The result is clamped to ±20 and rated 48 + 0.4*d, plus
            ' 3 for defence; a forward at +10 with j = -7 gets 17, then 54.8, so 55.
            d = (CInt(txtDiff.Text) / minTotal) * 80
            Select Case cbTeamAHL.Text
                Case "Abbotsford"
                    j = -7
                    CRD = -9
                Case "Adirondack"
                    j = -11
                    CRD = -15
                Case "Albany"
                    j = 1
                    CRD = 1
                Case "Binghamton"
                    j = 8
                    CRD = 10
                Case "Bridgeport"
                    j = -4
                    CRD = -5
                Case "Charlotte"
                    j = -1
                    CRD = -1
                Case "Chicago"
                    j = 2
                    CRD = 2
                Case "Connecticut"
                    j = 1
                    CRD = 1
                Case "Grand Rapids"
                    j = 6
                    CRD = 8
                Case "Hamilton"
                    j = -11
                    CRD = -14
                Case "Hershey"
                    j = 0
                    CRD = 0
                Case "Houston"
                    j = 2
                    CRD = 2
                Case "St. John's"
                    j = -10
                    CRD = -13
                Case "Lake Erie"
                    j = -2
                    CRD = -2
                Case "Manchester"
                    j = 4
                    CRD = 6
                Case "Milwaukee"
                    j = 2
                    CRD = 2
                Case "Norfolk"
                    j = -4
                    CRD = -6
                Case "Oklahoma"
                    j = 3
                    CRD = 4
                Case "Peoria"
                    j = -4
                    CRD = -5
                Case "Portland"
                    j = 2
                    CRD = 3
                Case "Providence"
                    j = 6
                    CRD = 8
                Case "Rochester"
                    j = -1
                    CRD = -1
                Case "Rockford"
                    j = 3
                    CRD = 4
                Case "San Antonio"
                    j = -8
                    CRD = -10
                Case "Springfield"
                    j = 8
                    CRD = 10
                Case "Syracuse"
                    j = 9
                    CRD = 11
                Case "Texas"
                    j = 5
                    CRD = 7
                Case "Toronto"
                    j = 8
                    CRD = 10
                Case "Wilke Barre S."
                    j = 0
                    CRD = 0
                Case "Worcester"
                    j = -7
                    CRD = -9
                ' Stops before LabelDF and txtCote are written, though the labels above already
                ' hold new values.
                Case Else
                    MsgBox("Vous devez choisir une équipe AHL")
                    Exit Sub
            End Select
            If sPosition = "a" Then
                d = d - j
                If d > 20 Then
                    d = 20
                ElseIf d < -20 Then
                    d = -20
                End If
                LabelDF.Text = CInt(48 + (d * 0.4))
            Else
                d = d - CRD
                If d > 20 Then
                    d = 20
                ElseIf d < -20 Then
                    d = -20
                End If
                LabelDF.Text = CInt(48 + (d * 0.4) + 3)
            End If
        Else
            ' Share of the team's PK time, weighted 0.41 for forwards and 0.33 for defence; 150
            ' seconds against 300 give 50, so 20.5 for a forward. With no PK time, pkPart keeps
            ' its default of 0.
            If CInt(txtMinSH.Text) = 0 Then
                f = 0
            ElseIf teamPKSeconds = 0 Then
                MsgBox("Vous devez choisir une équipe")
                Exit Sub
            Else
                f = (CInt(txtMinSH.Text) / teamPKSeconds * 100)
                If sPosition = "a" Then
                    pkPart = (f * 0.41)
                Else
                    pkPart = (f * 0.33)
                End If
            End If
            ' Weighted short-handed points count half.
            ND = ((CInt(txtSHP.Text) * CurrentSeasonWeight) + CInt(txtSHP2.Text)) / 2
            'diff
            d = (CInt(txtDiff.Text) * CurrentSeasonWeight) + CInt(txtDiff2.Text)
            ' Weighted +/- counts a tenth, plus the cbTeam value and the cbTeam2 value scaled by
            ' 65/82.
            d = d / 10
            d = d + CRD + ((DRD * 65) / 82)

            'blocked shots
            u = (CInt(txtBS.Text) * CurrentSeasonWeight) + CInt(txtBS2.Text)
            ' Blocked shots per weighted game, times 3.5.
            u = (u / (minTotal)) * 3.5

            ' The sum is rounded up, so 20.5 + 2.3 + 3.5 + 1 = 27.3 gives 28, and regular bases
            ' give a DF of 83; under 20 weighted games the bonus is fixed at 5.
            dfBonus = fRoundUp(pkPart + d + u + ND)
            If minTotal < 20 Then
                dfBonus = 5
            End If
            LabelDF.Text = PhysDF + dfBonus

        End If
        ' FInallement on comoile ce calvaire...
        txtCote.Text = LabelCK.Text & " " & labelfg.Text & " " & LabelDI.Text & " " & LabelST.Text & " " & LabelEN.Text & " " & LabelDU.Text & " " & LabelPH.Text & " " & LabelFO.Text & " " & LabelPA.Text & " " & LabelSC.Text & " " & LabelDF.Text & " " & LabelPS.Text & " " & LabelEX.Text & " " & LabelLD.Text

        ' With rdSCOn checked, every finished calculation also triggers the screen capture and
        ' save dialog.
        If rdSCOn.Checked = True Then Button1_Click_1(sender, e)

    End Sub

    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "6.0" is the height whose bonus is 0.
        txtTaille.SelectedItem = "6.0"

        ' The welcome window stands in front of this main form at start.
        Form2.Show(Me)
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Zeroes every label and count box, puts BaseWeight back into txtPoids, empties both team
        ' boxes and selects rdbAucun. All fourteen labels are 0 here, so txtCote becomes fourteen
        ' zeros.
        RadioButton1.Checked = False
        RadioButton2.Checked = False
        RadioButton3.Checked = False
        labelfg.Text = 0
        LabelPA.Text = 0
        LabelSC.Text = 0
        LabelDU.Text = 0
        LabelPH.Text = 0
        LabelEX.Text = 0
        LabelFO.Text = 0
        LabelST.Text = 0
        LabelDI.Text = 0
        LabelCK.Text = 0
        LabelDF.Text = 0
        LabelLD.Text = 0
        LabelPS.Text = 0
        LabelEN.Text = 0
        nudMin.Value = 0
        nudSec.Value = 0
        nudMin2.Value = 0
        nudSec2.Value = 0
        nudMinPK.Value = 0
        nudSecPK.Value = 0
        txtParties.Text = 0
        txtParties2.Text = 0
        txtPIM2.Text = 0
        txtPIM.Text = 0
        txtPasses2.Text = 0
        txtPasses.Text = 0
        txtButs2.Text = 0
        txtButs.Text = 0
        txtPartiesP.Text = 0
        txtPoids.Text = BaseWeight
        txtFO.Text = 0
        txtHits2.Text = 0
        txtHits.Text = 0
        txtPartiesC.Text = 0
        txtNbFO.Text = 0
        txtFights.Text = 0
        txtFights2.Text = 0
        txtBS.Text = 0
        txtBS2.Text = 0
        txtDiff.Text = 0
        txtDiff2.Text = 0
        txtSHP.Text = 0
        txtSHP2.Text = 0
        txtMinSH.Text = 0
        txtTaille.SelectedItem = "6.0"
        txtMin.Text = 0
        txtMin2.Text = 0
        txtSOG.Text = 0
        txtSOG2.Text = 0
        txtSOA.Text = 0
        txtSOA2.Text = 0
        cbTeam2.Text = ""
        cbTeam.Text = ""
        rdbAucun.Checked = True

        txtCote.Text = LabelCK.Text & " " & LabelDI.Text & " " & LabelST.Text & " " & LabelDU.Text & " " & LabelEN.Text & " " & LabelPH.Text & " " & LabelFO.Text & " " & LabelPA.Text & " " & LabelSC.Text & " " & LabelDF.Text & " " & LabelPS.Text & " " & LabelEX.Text & " " & LabelLD.Text & " " & labelfg.Text
    End Sub

    Private Sub RdNR_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdNR.CheckedChanged
        ' A change of mode raises CheckedChanged on both the button being cleared and the one
        ' being checked. Each handler tests the current state, so the colour and title follow
        ' whichever button ends up checked. This one switches to the NHL inputs only when RdNR is
        ' checked.
        If RdNR.Checked Then
            BackColor = Color.WhiteSmoke
            Me.Text = "Non-Régulier"
            SwitchNHL()
        ElseIf RdAHL.Checked Then
            BackColor = Color.LightSteelBlue
            Me.Text = "AHL"
        Else
            BackColor = Color.Gainsboro
            Me.Text = "Régulier"
        End If
    End Sub

    ''' <summary>
    ''' Calls SwitchNHL only when neither RdNR nor RdAHL is checked.
    ''' </summary>
    Private Sub RdReg_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdReg.CheckedChanged
        If RdNR.Checked Then
            BackColor = Color.WhiteSmoke
            Me.Text = "Non-Régulier"
        ElseIf RdAHL.Checked Then
            BackColor = Color.LightSteelBlue
            Me.Text = "AHL"
        Else
            BackColor = Color.Gainsboro
            Me.Text = "Régulier"
            SwitchNHL()
        End If

    End Sub

    ''' <summary>
    ''' Calls SwitchAHL only when RdAHL ends up checked.
    ''' </summary>
    Private Sub RdAHL_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdAHL.CheckedChanged
        If RdNR.Checked Then
            BackColor = Color.WhiteSmoke
            Me.Text = "Non-Régulier"
        ElseIf RdAHL.Checked Then
            BackColor = Color.LightSteelBlue
            Me.Text = "AHL"
            SwitchAHL()
        Else
            BackColor = Color.Gainsboro
            Me.Text = "Régulier"
        End If
    End Sub
    Private Sub lnkCapitainAssistant_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnkCapitainAssistant.LinkClicked
        System.Diagnostics.Process.Start("http://en.wikipedia.org/wiki/List_of_current_NHL_captains_and_alternate_captains")
    End Sub

    Private Sub GroupBox2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GroupBox2.Enter

    End Sub

    ''' <summary>
    ''' Disables current-season boxes and hides previous-season boxes that RdAHL mode does not rely
    ''' on, and shows the AHL team list. Disabled boxes keep their text, and Button2_Click still
    ''' converts several of them, such as txtHits and txtMin, so they must still hold numbers.
    ''' </summary>
    Private Sub SwitchAHL()
        txtHits.Enabled = False
        txtHits2.Visible = False
        txtMin.Enabled = False
        nudMin.Enabled = False
        nudSec.Enabled = False
        nudMin2.Visible = False
        nudSec2.Visible = False
        nudMinPK.Enabled = False
        nudSecPK.Enabled = False
        txtFO.Enabled = False
        txtNbFO.Enabled = False
        txtBS.Enabled = False
        txtBS2.Visible = False
        txtSHP.Enabled = False
        txtSHP2.Visible = False
        txtMinSH.Enabled = False
        txtParties2.Visible = False
        txtButs2.Visible = False
        txtPasses2.Visible = False
        txtPIM2.Visible = False
        txtDiff2.Visible = False
        rdbCapitaine.Enabled = False
        rdbAssistant.Enabled = False
        txtSOA.Enabled = False
        txtSOG.Enabled = False
        txtSOA2.Visible = False
        txtSOG2.Visible = False
        txtFights2.Visible = False
        cbTeam.Enabled = False
        cbTeam2.Enabled = False
        Label10.Text = "NHL carrière saison"
        Label11.Text = "NHL carrière séries"
        Label1.Text = "                       "
        cbTeamAHL.Visible = True
    End Sub

    ''' <summary>
    ''' Restores every control that SwitchAHL changed and hides the AHL team list.
    ''' </summary>
    Private Sub SwitchNHL()
        txtHits.Enabled = True
        txtHits2.Visible = True
        txtMin.Enabled = True
        nudMin.Enabled = True
        nudSec.Enabled = True
        nudMin2.Visible = True
        nudSec2.Visible = True
        nudMinPK.Enabled = True
        nudSecPK.Enabled = True
        txtFO.Enabled = True
        txtNbFO.Enabled = True
        txtBS.Enabled = True
        txtBS2.Visible = True
        txtSHP.Enabled = True
        txtSHP2.Visible = True
        txtMinSH.Enabled = True
        txtParties2.Visible = True
        txtButs2.Visible = True
        txtPasses2.Visible = True
        txtPIM2.Visible = True
        txtDiff2.Visible = True
        rdbCapitaine.Enabled = True
        rdbAssistant.Enabled = True
        txtSOA.Enabled = True
        txtSOG.Enabled = True
        txtSOA2.Visible = True
        txtSOG2.Visible = True
        txtFights2.Visible = True
        cbTeam.Enabled = True
        cbTeam2.Enabled = True
        Label10.Text = "En carrière saison"
        Label11.Text = "En carrière séries"
        Label1.Text = "Saison Passée"
        cbTeamAHL.Visible = False
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim bounds As Rectangle
        Dim screenshot As System.Drawing.Bitmap
        Dim graph As Graphics
        ' CopyFromScreen copies whatever is on screen inside the form's bounds, so any window
        ' overlapping the form is captured too.
        bounds = Me.Bounds

        screenshot = New System.Drawing.Bitmap(bounds.Width, bounds.Height, Imaging.PixelFormat.Format32bppArgb)
        graph = Graphics.FromImage(screenshot)
        graph.CopyFromScreen(bounds.X, bounds.Y, 0, 0, bounds.Size, CopyPixelOperation.SourceCopy)

        graph.Dispose()
        ' Disposes the previous capture before replacing it, so each click keeps only one bitmap
        ' in PictureBox1.
        If PictureBox1.Image IsNot Nothing Then PictureBox1.Image.Dispose()
        PictureBox1.Image = screenshot

        Dim savefo As New Windows.Forms.SaveFileDialog

        ' Any error from the dialog or the save is caught here and its message shown.
        Try
            With savefo
                .Title = "Save File"
                .FileName = "*.bmp"
                .Filter = "Bitmap |*.bmp"


                ' Writes a file only when the user confirms with OK; cancelling leaves the capture
                ' in PictureBox1 only.
                If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                    PictureBox1.Image.Save(.FileName, Imaging.ImageFormat.Bmp)
                End If
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        savefo.Dispose()
    End Sub
    ''' <summary>
    ''' Spins an empty loop of delayPeriod/200 + 1 iterations for a non-negative value, so the time
    ''' it takes depends on machine speed.
    ''' </summary>
    Private Sub delay(ByVal delayPeriod As Long)
        Dim t As Long
        For t = 0 To delayPeriod Step 200
        Next t
    End Sub

End Class
