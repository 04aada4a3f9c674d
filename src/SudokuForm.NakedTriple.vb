' Finds cells with exactly three candidate digits and, for each one, gathers partner cells whose
' candidates are either a two-digit subset of those three or the same three digits. A partner
' counts only if Proc_behoort_bijBlok, _bijRij or _bijKol, checked in that order, reports it
' related to the triple's cell, and it is tagged B, R or K accordingly. A triple with at least two
' partners is stored as a row of CTab, with its digits, its position and up to five tagged
' partners. Each stored triple is then processed in two rounds: where exactly two partners carry
' the same tag, each of the three digits is handed to Proc_uitzTrP_Blok, _Rij or _Kol with the
' three positions. Between the rounds, B-tagged partners that the row or column test accepts are
' retagged R or K, so the second round can act on that line as well.
Partial Class SudokuForm
    Inherits System.Windows.Forms.Form

    ' procedure Proc_NakedTriple  20110907 20110911
    Private Sub Proc_NakedTriple()
        ' These hold the three two-digit subsets of the current triple: digits 1+2, 1+3 and 2+3,
        ' plus the full triple string.
        Dim oudeBlok As String
        Dim oudeRij As String
        Dim oudeKol As String
        Dim oudeTriple As String

        Dim p As String
        Dim positie As String
        Dim triplePositie As String
        Dim inhoud As String
        Dim inhoudB As String
        Dim inhoudR As String = ""
        Dim inhoudK As String
        Dim inhoudT As String

        Dim startRij, startKol As String

        ' bep lists every three-candidate cell: column 1 holds its candidate string, column 2 its
        ' position as row digit then column digit, e.g. "35" for row 3, column 5.
        Dim bep(81, 3) As Object
        ' b_adm collects the partners of the triple being examined (candidates, position, tag
        ' B/R/K); in the final rounds its column 1 is reused to hold each stored triple's
        ' position.
        Dim b_adm(81, 3) As Object
        ' Rows 0 to 81, one per recorded triple. Columns 2 and 3 hold the positions of the two
        ' partners in that group.
        Dim uitzTrB(81, 3) As Object
        Dim uitzTrR(81, 3) As Object
        Dim uitzTrK(81, 3) As Object
        ' One row per stored triple: column 1 its digits, column 2 its position, columns 3 to 17
        ' five partner slots of three entries each (candidates, position, tag).
        Dim CTab(81, 17) As Object
        Dim kand_a(9) As Object
        ' Holds the three digits of the stored triple being processed, at indices 1 to 3.
        Dim kand_adm(9) As Object

        Dim tabKand As String
        Dim tabPos As String
        Dim tabSoort As String

        Dim iNaked As Integer
        Dim Rijt As Integer
        Dim rij As Integer
        Dim kol As Integer
        Dim i As Integer
        Dim ibep_pos As Integer
        Dim iTab, iTab2 As Integer
        Dim jTab As Integer
        Dim aantalPartners As Integer
        Dim jbep_pos As Integer
        Dim rijB, kolB As Integer
        Dim iKol As Integer
        Dim rijR, kolR As Integer
        Dim rijK, kolK As Integer
        Dim iTrip As Integer
        Dim rijTr, kolTr As Integer
        Dim nTriple As Integer
        Dim rijF, kolF As Integer
        Dim iKand As Integer
        Dim iRonde As Integer
        Dim nBlok, nRij, nKol As Integer
        Dim iCol As Integer
        Dim jTrip As Integer
        Dim jCol As Integer

        If Check_module.CheckState = CheckState.Checked Then Opmerk.Text = " Module Naked Triple "
        ' iNaked is always the next free row of bep, so after the scan it is one more than the
        ' number of triples found.
        iNaked = 1
        p = " "
        For Rijt = 1 To 81
            Call Proc_bep_pos(Rijt, rij, kol)
            p = tab_naked_adm(rij, kol)
            ' Only cells whose candidate string is exactly three characters long count, e.g.
            ' "147".
            If Len(p) = 3 Then
                bep(iNaked, 1) = p
                bep(iNaked, 2) = rij & kol
                iNaked = iNaked + 1
            End If
        Next
        nTriple = 1
        ' bep rows 1 to iNaked - 1 are filled; with no triples the loop body never runs and
        ' nTriple stays 1.
        For i = 1 To iNaked - 1
            inhoud = bep(i, 1)
            ibep_pos = 1
            Do While Mid$(inhoud, ibep_pos, 1) <> ""
                kand_a(ibep_pos) = Mid$(inhoud, ibep_pos, 1) '   lengte = 1
                ibep_pos = ibep_pos + 1
            Loop
            ' For "147" this gives oudeBlok "14", oudeRij "17" and oudeKol "47".
            oudeBlok = Mid$(inhoud, 1, 1) & Mid$(inhoud, 2, 1)
            oudeRij = Mid$(inhoud, 1, 1) & Mid$(inhoud, 3, 1)
            oudeKol = Mid$(inhoud, 2, 1) & Mid$(inhoud, 3, 1)
            oudeTriple = inhoud
            triplePositie = bep(i, 2)
            ' The position is split one character each way, so it relies on one-digit row and
            ' column numbers.
            startRij = Mid$(triplePositie, 1, 1)
            startKol = Mid$(triplePositie, 2, 1)
            ' Clearing to " " means unused partner slots later copied into CTab read as " ", which
            ' the tag test in the rounds skips.
            For iTab = 1 To 81
                For iTab2 = 1 To 3
                    b_adm(iTab, iTab2) = " "
                Next
            Next
            jTab = 1
            ' aantalPartners always equals jTab - 1.
            aantalPartners = 0
            ' blokken
            For jbep_pos = 1 To 81
                ' First scan: two-candidate cells equal to the first pair. Because the block test
                ' runs first, a cell sharing both block and row is tagged B; the retagging after
                ' round 1 can move such a tag to R or K.
                Call Proc_bep_pos(jbep_pos, rijB, kolB)
                inhoudB = tab_naked_adm(rijB, kolB)
                If Len(inhoudB) = 2 Then
                    If inhoudB = oudeBlok Then
                        positie = rijB & kolB
                        Call Proc_behoort_bijBlok(rijB, kolB, startRij, startKol, GEV)
                        If GEV Then
                            b_adm(jTab, 1) = inhoudB
                            b_adm(jTab, 2) = positie
                            b_adm(jTab, 3) = "B"
                            jTab = jTab + 1
                            aantalPartners = aantalPartners + 1
                        Else
                            Call Proc_behoort_bijRij(rijB, kolB, startRij, startKol, GEV)
                            If GEV Then
                                b_adm(jTab, 1) = inhoudB
                                b_adm(jTab, 2) = positie
                                b_adm(jTab, 3) = "R"
                                jTab = jTab + 1
                                aantalPartners = aantalPartners + 1
                            Else
                                Call Proc_behoort_bijKol(rijB, kolB, startRij, startKol, GEV)
                                If GEV Then
                                    b_adm(jTab, 1) = inhoudB
                                    b_adm(jTab, 2) = positie
                                    b_adm(jTab, 3) = "K"
                                    jTab = jTab + 1
                                    aantalPartners = aantalPartners + 1
                                End If
                            End If
                        End If ' blok oude
                    End If
                End If
            Next
            ' rijen
            For iKol = 1 To 81
                ' Second scan, same tagging, for cells equal to the second pair.
                Call Proc_bep_pos(iKol, rijR, kolR)
                inhoudR = tab_naked_adm(rijR, kolR)
                If Len(inhoudR) = 2 Then
                    If inhoudR = oudeRij Then
                        positie = rijR & kolR
                        Call Proc_behoort_bijBlok(rijR, kolR, startRij, startKol, GEV)
                        If GEV Then
                            b_adm(jTab, 1) = inhoudR
                            b_adm(jTab, 2) = positie
                            b_adm(jTab, 3) = "B"
                            jTab = jTab + 1
                            aantalPartners = aantalPartners + 1
                        Else
                            Call Proc_behoort_bijRij(rijR, kolR, startRij, startKol, GEV)
                            If GEV Then
                                b_adm(jTab, 1) = inhoudR
                                b_adm(jTab, 2) = positie
                                b_adm(jTab, 3) = "R"
                                jTab = jTab + 1
                                aantalPartners = aantalPartners + 1
                            Else
                                Call Proc_behoort_bijKol(rijR, kolR, startRij, startKol, GEV)
                                If GEV Then
                                    b_adm(jTab, 1) = inhoudR
                                    b_adm(jTab, 2) = positie
                                    b_adm(jTab, 3) = "K"
                                    jTab = jTab + 1
                                    aantalPartners = aantalPartners + 1
                                End If
                            End If
                        End If ' rij oude
                    End If
                End If
            Next

            ' kolommen
            For R = 1 To 81
                ' Third scan, same tagging, for cells equal to the third pair.
                Call Proc_bep_pos(R, rijK, kolK)
                inhoudK = tab_naked_adm(rijK, kolK)
                If Len(inhoudK) = 2 Then
                    If inhoudK = oudeKol Then
                        positie = rijK & kolK
                        Call Proc_behoort_bijBlok(rijK, kolK, startRij, startKol, GEV)
                        If GEV Then
                            b_adm(jTab, 1) = inhoudK
                            b_adm(jTab, 2) = positie
                            b_adm(jTab, 3) = "B"
                            jTab = jTab + 1
                            aantalPartners = aantalPartners + 1
                        Else
                            Call Proc_behoort_bijRij(rijK, kolK, startRij, startKol, GEV)
                            If GEV Then
                                b_adm(jTab, 1) = inhoudK
                                b_adm(jTab, 2) = positie
                                b_adm(jTab, 3) = "R"
                                jTab = jTab + 1
                                aantalPartners = aantalPartners + 1
                            Else
                                Call Proc_behoort_bijKol(rijK, kolK, startRij, startKol, GEV)
                                If GEV Then
                                    b_adm(jTab, 1) = inhoudK
                                    b_adm(jTab, 2) = positie
                                    b_adm(jTab, 3) = "K"
                                    jTab = jTab + 1
                                    aantalPartners = aantalPartners + 1
                                End If
                            End If
                        End If ' kol oude
                    End If
                End If
            Next

            ' gelijke triples
            For iTrip = 1 To 81
                ' A three-candidate cell never matches the two-digit scans, so the triple's own
                ' cell needs excluding only here, by comparing positions.
                Call Proc_bep_pos(iTrip, rijTr, kolTr)
                inhoudT = tab_naked_adm(rijTr, kolTr)
                positie = rijTr & kolTr
                If Len(inhoudT) = 3 Then
                    If inhoudT = oudeTriple And positie <> triplePositie Then
                        Call Proc_behoort_bijBlok(rijTr, kolTr, startRij, startKol, GEV)
                        If GEV Then
                            b_adm(jTab, 1) = inhoudT
                            b_adm(jTab, 2) = positie
                            b_adm(jTab, 3) = "B"
                            jTab = jTab + 1
                            aantalPartners = aantalPartners + 1
                        Else
                            Call Proc_behoort_bijRij(rijTr, kolTr, startRij, startKol, GEV)
                            If GEV Then
                                b_adm(jTab, 1) = inhoudT
                                b_adm(jTab, 2) = positie
                                b_adm(jTab, 3) = "R"
                                jTab = jTab + 1
                                aantalPartners = aantalPartners + 1
                            Else
                                Call Proc_behoort_bijKol(rijTr, kolTr, startRij, startKol, GEV)
                                If GEV Then
                                    b_adm(jTab, 1) = inhoudT
                                    b_adm(jTab, 2) = positie
                                    b_adm(jTab, 3) = "K"
                                    jTab = jTab + 1
                                    aantalPartners = aantalPartners + 1
                                End If
                            End If
                        End If
                    End If
                End If
            Next

            ' Two partners are enough to store the triple even if their tags differ; the per-tag
            ' count in the rounds decides whether anything is passed on.
            If aantalPartners >= 2 Then ' uitzonderingen kandidaat en afhankelijk blok of rij of kol
                CTab(nTriple, 1) = inhoud
                CTab(nTriple, 2) = triplePositie
                rijF = 1
                kolF = 1
                ' Flattens the first five b_adm rows: iKand 1 to 3 copy b_adm(1,1..3) into columns
                ' 3 to 5, iKand 4 copies b_adm(2,1) into column 6, iKand 15 copies b_adm(5,3) into
                ' column 17. Partners beyond the fifth are dropped.
                For iKand = 1 To 15
                    CTab(nTriple, iKand + 2) = b_adm(rijF, kolF)
                    kolF = kolF + 1
                    If kolF = 4 Then
                        kolF = 1
                        rijF = rijF + 1
                    End If
                Next
                nTriple = nTriple + 1
            End If
        Next ' i

        ' Round 1 uses the tags as recorded; round 2 runs after B tags have been rechecked against
        ' the triple's row and column.
        For iRonde = 1 To 2
            For iTrip = 1 To nTriple - 1
                inhoud = CTab(iTrip, 1)
                ibep_pos = 1
                ' The triple's position goes into b_adm so it can be passed to the uitzTrP
                ' procedures below.
                b_adm(iTrip, 1) = CTab(iTrip, 2)
                Do While Mid$(inhoud, ibep_pos, 1) <> ""
                    kand_adm(ibep_pos) = Mid$(inhoud, ibep_pos, 1)
                    ibep_pos = ibep_pos + 1
                Loop
                nBlok = 0
                nRij = 0
                nKol = 0
                ' iCol takes 3, 6, 9, 12 and 15, one per partner slot, so at 15 the tag is read
                ' from column 17.
                For iCol = 3 To 15 Step 3
                    tabKand = CTab(iTrip, iCol)
                    tabPos = CTab(iTrip, iCol + 1)
                    tabSoort = CTab(iTrip, iCol + 2)
                    If tabSoort <> " " Then
                        If tabSoort = "B" Then
                            nBlok = nBlok + 1
                            ' The first partner of a tag goes into column 2 and the second into
                            ' column 3; a third would overwrite column 2, but then the count is 3
                            ' and the group is skipped. When the count is exactly 2, both columns
                            ' are rewritten in this pass, so values left from round 1 are never
                            ' used.
                            If nBlok = 2 Then uitzTrB(iTrip, 3) = tabPos Else uitzTrB(iTrip, 2) = tabPos
                        End If
                        If tabSoort = "R" Then
                            nRij = nRij + 1
                            If nRij = 2 Then uitzTrR(iTrip, 3) = tabPos Else uitzTrR(iTrip, 2) = tabPos
                        End If
                        If tabSoort = "K" Then
                            nKol = nKol + 1
                            If nKol = 2 Then uitzTrK(iTrip, 3) = tabPos Else uitzTrK(iTrip, 2) = tabPos
                        End If
                    End If
                Next
                ' Acts only when exactly two partners share a tag; e.g. with two B partners each
                ' of the three digits is passed with the triple's position and both partner
                ' positions. The loop to 3 relies on the triple having exactly three digits.
                If nBlok = 2 Then
                    ibep_pos = 1
                    Do While ibep_pos <= 3
                        Call Proc_uitzTrP_Blok(kand_adm(ibep_pos), b_adm(iTrip, 1), uitzTrB(iTrip, 2), uitzTrB(iTrip, 3))
                        ibep_pos = ibep_pos + 1
                    Loop
                End If
                If nRij = 2 Then
                    ibep_pos = 1
                    Do While ibep_pos <= 3
                        Call Proc_uitzTrP_Rij(kand_adm(ibep_pos), b_adm(iTrip, 1), uitzTrR(iTrip, 2), uitzTrR(iTrip, 3))
                        ibep_pos = ibep_pos + 1
                    Loop
                End If
                If nKol = 2 Then
                    ibep_pos = 1
                    Do While ibep_pos <= 3
                        Call Proc_uitzTrP_Kol(kand_adm(ibep_pos), b_adm(iTrip, 1), uitzTrK(iTrip, 2), uitzTrK(iTrip, 3))
                        ibep_pos = ibep_pos + 1
                    Loop
                End If
            Next
            ' Retagging happens only between the two rounds.
            If iRonde = 1 Then
                For jTrip = 1 To nTriple - 1
                    ' jCol takes 5, 8, 11 and 14, the tags of partner slots 1 to 4; the fifth
                    ' slot's tag in column 17 is not visited and keeps its tag.
                    For jCol = 5 To 14 Step 3
                        If CTab(jTrip, jCol) = "B" Then
                            ' The partner's position string is split into row and column digits
                            ' and tested against the triple's position from column 2. The row test
                            ' runs before the column test, and a partner that passes neither keeps
                            ' its B tag.
                            rijK = CInt(Mid$(CTab(jTrip, jCol - 1), 1, 1))
                            kolK = CInt(Mid$(CTab(jTrip, jCol - 1), 2, 1))
                            startRij = Mid$(CTab(jTrip, 2), 1, 1)
                            startKol = Mid$(CTab(jTrip, 2), 2, 1)
                            Call Proc_behoort_bijRij(rijK, kolK, startRij, startKol, GEV)
                            If GEV Then
                                CTab(jTrip, jCol) = "R"
                            Else
                                Call Proc_behoort_bijKol(rijK, kolK, startRij, startKol, GEV)
                                If GEV Then CTab(jTrip, jCol) = "K"
                            End If
                        End If
                    Next
                Next
            End If
        Next

    End Sub

End Class
