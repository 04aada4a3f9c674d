' Two line-based deduction routines of the solver form place digits on the shared 9x9 grid
' tab_SUDO, which is indexed as (row, column) and holds " " for a blank cell. Proc_Bloklijnen
' looks at a band of three rows, or a stack of three columns, in which a digit already sits in two
' lines. It finds the block that the third line still lacks, narrows that block's blanks with
' Proc_ZoekBaan and places the digit there. At a dead end it either rolls a trial guess back to
' tab_kopie_SUDO and places the guess's second option, or sets uitz_gedaan to 100. Proc_Lijnen
' takes one row or column and rules out blanks for each missing digit via Proc_ZoekBlok,
' Proc_ZoekBaan and, in exclusion mode, Proc_ZoekUitzLocatie; it places a digit when only one
' blank is left for it. All state passes through class fields, HORIZON picks rows or columns, and
' every placement is followed by Proc_tab_oplos_aanvullen, Proc_OplosrijVullen and
' Proc_SchermVullen.
Imports Microsoft.VisualBasic.Compatibility.VB6

Partial Friend Class SudokuForm
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------------------------------------------------------
    '-------------------------------------------------------------------------------------------------------------

    Private Sub Proc_Bloklijnen(ByRef GEVBLOKL As Boolean,
                                ByRef MOG As String,
                                ByRef rij As Integer,
                                ByRef kol As Integer,
                                ByRef HORIZON As Boolean)
        ' With HORIZON set, the three rows starting at rij are scanned; otherwise the three
        ' columns starting at kol are scanned. GEVBLOKL is only ever set to True here, so the
        ' caller must clear it beforehand. MOG can come back changed to the second guess option,
        ' and the scanned coordinate is set back to its entry value before a normal return.
        Dim sk1, sk2, kol_0, kol_E, rij_0, rij_E, lus_1i, lus_1k, lus_1x As Integer
        Dim j, m, n As Integer

        ' sla over als de waarde al 9 keer geplaatst is
        If Not (tab_SUDO_NR(MOG) = 9) Then
            If Check_module.CheckState = CheckState.Checked Then  ' toon de onderzochte module
                If HORIZON = True Then
                    Opmerk.Text = " Module BLOKLIJNEN Horizontaal "
                Else
                    Opmerk.Text = " Module BLOKLIJNEN Verticaal "
                End If
            End If
            ' pos is the position along the current line, aglb counts the lines that already hold
            ' MOG, and teller counts the lines visited. These are class fields, so any earlier
            ' value is overwritten here.
            pos = 1
            aglb = 0
            teller = 1
            If HORIZON = True Then
                lus_1i = 1
                rij_0 = rij
                rij_E = rij
            Else
                lus_1k = 1
                kol_0 = kol
                kol_E = kol
            End If
            ' gtp(i) receives the position of MOG in the i-th line of the band and stays 0 when
            ' MOG is absent. tab_AGVM is cleared because the single-blank test below reads
            ' tab_AGVM(1) even when nothing was found.
            For j = 1 To 3
                gtp(j) = 0
                tab_AGVM(j) = 0
            Next

            '-------------------------------------------------------------------------------------------------------------
            ' zoek in de drie lijnen van de blokrij/blokkolom waar MOG al staat
            While pos <= 9 And aglb <= 2 And teller <= 3
                ' A hit records its position and jumps straight to the next line; reaching
                ' position 9 without a hit moves on and leaves that gtp at 0. Example: in rows 4
                ' to 6, MOG at column 2 of row 4 and column 8 of row 6 gives gtp = 2, 0, 8 and
                ' aglb = 2.
                If HORIZON = True Then
                    If tab_SUDO(rij_0, pos) = MOG Then
                        gtp(lus_1i) = pos
                        aglb = aglb + 1
                        teller = teller + 1
                        rij_0 = rij_0 + 1                               ' volgende lijn
                        lus_1i = lus_1i + 1
                        pos = 1
                    Else
                        pos = pos + 1
                        If pos > 9 Then     ' einde lijn bereikt
                            teller = teller + 1
                            rij_0 = rij_0 + 1
                            lus_1i = lus_1i + 1
                            pos = 1
                        End If
                    End If
                Else
                    If tab_SUDO(pos, kol_0) = MOG Then
                        gtp(lus_1k) = pos
                        aglb = aglb + 1
                        teller = teller + 1
                        kol_0 = kol_0 + 1
                        lus_1k = lus_1k + 1
                        pos = 1
                    Else
                        pos = pos + 1
                        If pos > 9 Then     ' einde lijn bereikt
                            teller = teller + 1
                            kol_0 = kol_0 + 1
                            lus_1k = lus_1k + 1
                            pos = 1
                        End If
                    End If
                End If
            End While

            '==============================================================================================================================
            ' twee bloklijnen gevonden: de derde lijn wordt binnen het overgebleven blok onderzocht
            If aglb = 2 Then
                ' The Do loops advance rij (or kol) and the index to the line whose gtp is 0, and
                ' teller caps the advance at two steps. sk1 and sk2 are then the indexes of the
                ' two lines that hold MOG. With gtp = 2, 0, 8, rij moves one row, lus_1i = 2, sk1
                ' = 1 and sk2 = 3.
                lus_1i = 1
                teller = 0
                lus_1k = 1
                If HORIZON = True Then
                    Do Until gtp(lus_1i) = 0 Or teller >= 2
                        rij = rij + 1
                        teller = teller + 1
                        lus_1i = lus_1i + 1
                    Loop
                    If lus_1i = 1 Then
                        sk1 = lus_1i + 1
                        sk2 = lus_1i + 2
                    End If
                    If lus_1i = 2 Then
                        sk1 = lus_1i - 1
                        sk2 = lus_1i + 1
                    End If
                    If lus_1i = 3 Then
                        sk1 = lus_1i - 2
                        sk2 = lus_1i - 1
                    End If
                Else
                    Do Until gtp(lus_1k) = 0 Or teller >= 2
                        kol = kol + 1
                        teller = teller + 1
                        lus_1k = lus_1k + 1
                    Loop
                    If lus_1k = 1 Then
                        sk1 = lus_1k + 1
                        sk2 = lus_1k + 2
                    End If
                    If lus_1k = 2 Then
                        sk1 = lus_1k - 1
                        sk2 = lus_1k + 1
                    End If
                    If lus_1k = 3 Then
                        sk1 = lus_1k - 2
                        sk2 = lus_1k - 1
                    End If
                End If
                ' bepaal het vrije blok (tzcl)
                If gtp(sk1) > 3 Then
                    If gtp(sk1) < 7 Then
                        If gtp(sk2) > 3 Then
                            tzcl = 1
                        Else
                            tzcl = 7
                        End If
                    Else
                        If gtp(sk2) > 3 Then
                            tzcl = 1
                        Else
                            tzcl = 4
                        End If
                    End If
                Else
                    If gtp(sk2) < 7 Then
                        tzcl = 7
                    Else
                        tzcl = 4
                    End If
                End If
                ' Only the three cells of the third line inside block tzcl are examined. tab_AGVM
                ' stores the offsets 1 to 3 of the blanks in order, and agvm counts them.
                pos = 1
                agvm = 0
                ' zoek de lege plekken in het vrije blok
                While pos <= 3
                    If HORIZON = True Then
                        If tab_SUDO(rij, tzcl + (pos - 1)) = " " Then
                            agvm = agvm + 1
                            tab_AGVM(agvm) = pos
                        End If
                    Else
                        If tab_SUDO(tzcl + (pos - 1), kol) = " " Then
                            agvm = agvm + 1
                            tab_AGVM(agvm) = pos
                        End If
                    End If
                    pos = pos + 1
                End While
                For m = 1 To 3          ' tab_TZL leegmaken
                    For n = 1 To 2
                        tab_TZL(m, n) = 0
                    Next
                Next
                ' tab_TZL(n,1) lists the candidate positions for MOG and herhaal is their count.
                ' With two blanks, the stored offsets decide the pair: offsets (2,3), (1,3) or
                ' (1,2).
                If agvm = 3 Then
                    herhaal = 3
                    tab_TZL(1, 1) = tzcl
                    tab_TZL(2, 1) = tzcl + 1
                    tab_TZL(3, 1) = tzcl + 2
                Else
                    If agvm = 2 Then                  ' 2 lege plekken gevonden
                        If tab_AGVM(1) = 2 Then
                            herhaal = 2
                            tab_TZL(1, 1) = tzcl + 1
                            tab_TZL(2, 1) = tzcl + 2
                        Else
                            If tab_AGVM(2) = 3 Then
                                herhaal = 2
                                tab_TZL(1, 1) = tzcl
                                tab_TZL(2, 1) = tzcl + 2
                            Else
                                herhaal = 2
                                tab_TZL(1, 1) = tzcl
                                tab_TZL(2, 1) = tzcl + 1
                            End If
                        End If
                    Else            ' slechts 1 lege plek
                        ' A single blank gives its position directly in lus_1x with herhaal 0, and
                        ' GEVMOG forces the placement branch below. When agvm is 0, tab_AGVM(1) is
                        ' still 0 from the reset, so this path is taken too. That case then
                        ' reaches the dead-end branch, because agvm is not 1 and herhaal is 0.
                        If tab_AGVM(1) = 3 Then
                            herhaal = 0
                            lus_1x = tzcl + 2
                            GEVMOG = True
                        Else
                            If tab_AGVM(1) = 2 Then
                                herhaal = 0
                                lus_1x = tzcl + 1
                                GEVMOG = True
                            Else
                                herhaal = 0
                                lus_1x = tzcl
                                GEVMOG = True
                            End If
                        End If
                    End If
                End If

                '****************************************************************************************************
                agfalse = 0
                ' For each candidate, Proc_ZoekBaan examines the crossing line through it. A False
                ' GEV is counted in agfalse, and the value it leaves in lus_1x is stored in
                ' tab_TZL(H,2). H, baan and GEV are class fields.
                For H = 1 To herhaal
                    baan = tab_TZL(H, 1)
                    Proc_ZoekBaan(MOG, HORIZON, baan, GEV, lus_1x)
                    tab_TZL(H, 2) = lus_1x
                    If GEV = False Then agfalse = agfalse + 1
                Next
                '==================================================================================================================================
                If agfalse = 1 Or GEVMOG = True Then
                    GEV = False
                    While herhaal >= 1 And GEV = False
                        If tab_TZL(herhaal, 2) = 0 Then
                            GEV = True
                        Else
                            herhaal = herhaal - 1
                        End If
                    End While
                    ' With one blank, lus_1x is the cell's position along the line: its column
                    ' when horizontal, its row when vertical. The other coordinate was already
                    ' moved to the third line by the Do loop.
                    If agvm = 1 Then
                        If HORIZON = True Then
                            kol = lus_1x
                        Else
                            rij = lus_1x
                        End If
                        ' herstel_MOG keeps the last digit handled so it can be restored after a
                        ' guess rollback.
                        tab_SUDO(rij, kol) = MOG
                        Proc_tab_oplos_aanvullen(MOG)
                        herstel_MOG = MOG
                    Else
                        If herhaal <> 0 Then
                            If HORIZON = True Then
                                kol = tab_TZL(herhaal, 1)
                            Else
                                rij = tab_TZL(herhaal, 1)
                            End If
                            tab_SUDO(rij, kol) = MOG
                            Proc_tab_oplos_aanvullen(MOG)
                            herstel_MOG = MOG
                        Else
                            ' Inside a trial guess, this dead end rebuilds the grid from
                            ' tab_kopie_SUDO and places the other option of the guess. Outside a
                            ' guess, uitz_gedaan is set to 100 and the call ends without placing,
                            ' so the dead end does not count as progress and the solve can end.
                            If PROBEERUIT = True Then
                                ' mislukte gok: herstel de bewaarde tabel
                                herstel_MOG = MOG
                                ' The tallies are zeroed first so that Proc_tab_oplos_aanvullen,
                                ' run for each non-blank copied cell, leaves tab_SUDO_NR matching
                                ' the restored grid.
                                For j = 1 To 9
                                    tab_SUDO_NR(j) = 0
                                Next
                                K = 1
                                While K <= 9
                                    R = 1
                                    While R <= 9
                                        tab_SUDO(R, K) = tab_kopie_SUDO(R, K)
                                        If tab_kopie_SUDO(R, K) <> " " Then
                                            Proc_tab_oplos_aanvullen(tab_kopie_SUDO(R, K))
                                        End If
                                        R = R + 1
                                    End While
                                    K = K + 1
                                End While
                                ' The display is rebuilt: the Oplos boxes are cleared, and the
                                ' grid is written into one control array per column, CellA for
                                ' column 1 through CellI for column 9, each indexed by row R.
                                For j = 1 To 9
                                    Oplos(j).Text = " "
                                Next
                                K = 1
                                While K <= 9
                                    R = 1
                                    While R <= 9
                                        If K = 1 Then CellA(R).Text = tab_SUDO(R, K)
                                        If K = 2 Then CellB(R).Text = tab_SUDO(R, K)
                                        If K = 3 Then CellC(R).Text = tab_SUDO(R, K)
                                        If K = 4 Then CellD(R).Text = tab_SUDO(R, K)
                                        If K = 5 Then CellE(R).Text = tab_SUDO(R, K)
                                        If K = 6 Then CellF(R).Text = tab_SUDO(R, K)
                                        If K = 7 Then CellG(R).Text = tab_SUDO(R, K)
                                        If K = 8 Then CellH(R).Text = tab_SUDO(R, K)
                                        If K = 9 Then CellI(R).Text = tab_SUDO(R, K)
                                        R = R + 1
                                    End While
                                    K = K + 1
                                End While
                                For j = 1 To 9
                                    Proc_OplosrijVullen(j)
                                Next
                                ' tweede uitprobeeroptie invullen
                                posUPR = CShort(Mid(up1, 1, 1))
                                posUPK = CShort(Mid(up1, 2, 1))
                                ' The second option is placed, and MOG, rij and kol are pointed at
                                ' it for the refresh below. The exclusion state is reset and
                                ' PROBEERUIT is cleared, so a later dead end takes the Else
                                ' branch.
                                tab_SUDO(posUPR, posUPK) = uitprobeeroptie2
                                Proc_tab_oplos_aanvullen(uitprobeeroptie2)
                                MOG = uitprobeeroptie2
                                rij = posUPR
                                kol = posUPK
                                uitz_gedaan = 0
                                Proc_ini_Uitzondering()
                                CONTROL_UITZ = False
                                CONTROL_NAKED = False
                                PROBEERUIT = False
                            Else
                                uitz_gedaan = 100
                                ' The coordinates are put back here because Exit Sub skips the
                                ' restore at the end of the procedure.
                                rij = rij_E
                                kol = kol_E
                                GEVMOG = False
                                Exit Sub
                            End If
                            Opmerk.Text = " Fout hersteld na mislukte gok "
                            ' After a rollback with PROBEERUIT_ONTHOUDEN set, MOG reverts to the
                            ' digit that hit the dead end, saved in herstel_MOG before the grid
                            ' was restored. The refresh and the caller then see that digit instead
                            ' of the guessed option.
                            If PROBEERUIT_ONTHOUDEN = True Then
                                MOG = herstel_MOG
                                PROBEERUIT_ONTHOUDEN = False
                            End If
                        End If
                    End If
                    ' GEVBLOKL signals the caller that something was placed. GEVMOG is cleared so
                    ' the next call does not inherit the single-blank flag.
                    Proc_OplosrijVullen(MOG)
                    Proc_SchermVullen(rij, kol)
                    GEVBLOKL = True
                    GEVMOG = False
                Else
                End If    'agfalse = 1
            Else
            End If 'aglb = 2
            ' The search moved the scanned coordinate to the third line and placement may have
            ' changed both coordinates, so they are returned to their entry values.
            rij = rij_E
            kol = kol_E
        End If
    End Sub                      'Proc_Bloklijnen()

    ''' <summary>
    ''' Works on row rij when HORIZON is True and on column kol otherwise; neither coordinate is
    ''' changed. The outer loop repeats the whole scan after each placement because a placed digit
    ''' changes the list of blanks. In exclusion mode the routine stops after one placement.
    ''' </summary>
    Private Sub Proc_Lijnen(ByRef HORIZON As Boolean,
                            ByRef rij As Integer,
                            ByRef kol As Integer)
        Dim j, poslbl, lbltmp, lblcnt, lblnbr, vvlpos, i As Integer
        Dim locplek, locplek_vorig, locplek_vvorig, rest As Integer
        Dim lusvar_1j As Integer

        If Check_module.CheckState = CheckState.Checked Then  ' toon de onderzochte module
            If HORIZON = True Then
                Opmerk.Text = " Module LIJNEN Horizontaal "
            Else
                Opmerk.Text = " Module LIJNEN Verticaal "
            End If
        End If
        ' GEENLEGEPLEK marks a full line; once it is set, the digit loop is skipped, GEVELEMENT
        ' stays False and the routine returns.
        poslbl = 0
        GEENLEGEPLEK = False
        GEVELEMENT = True
        While GEVELEMENT = True
            GEVELEMENT = False
            ' Both tables are rebuilt on each pass; a 0 in tab_locatie means that digit is missing
            ' from the line.
            lblcnt = 1
            While lblcnt <= 9
                tab_locatie(lblcnt) = 0       ' array legen
                tab_legeplek(lblcnt, 1) = 0
                tab_legeplek(lblcnt, 2) = 0
                lblcnt = lblcnt + 1
            End While
            lblnbr = 0
            ' tab_legeplek(n,1) lists the blank positions in order and lblnbr counts them, while
            ' tab_locatie(d) gets the position of digit d. Example: blanks at 2 and 7 give entries
            ' 2 and 7 and lblnbr = 2. Non-blank cells go through CInt, so they must hold a digit.
            If HORIZON = True Then
                i = 1
                While i <= 9
                    If tab_SUDO(rij, i) = " " Then
                        lblnbr = lblnbr + 1
                        tab_legeplek(lblnbr, 1) = i
                    Else
                        poslbl = CInt(tab_SUDO(rij, i))
                        tab_locatie(poslbl) = i
                    End If
                    i = i + 1
                End While
            Else
                i = 1
                While i <= 9
                    If tab_SUDO(i, kol) = " " Then
                        lblnbr = lblnbr + 1
                        tab_legeplek(lblnbr, 1) = i
                    Else
                        poslbl = CInt(tab_SUDO(i, kol))
                        tab_locatie(poslbl) = i
                    End If
                    i = i + 1
                End While
            End If
            If lblnbr = 0 Then
                GEENLEGEPLEK = True
            End If
            ' R is a class field and runs over the digits 1 to 9.
            R = 1
            While R <= 9 And GEENLEGEPLEK = False
                If tab_locatie(R) = 0 Then        ' waarde R ontbreekt nog op deze lijn
                    MOG = R
                    ' Column 2 is reset for each digit. EOT stops the scan at the first 0 in
                    ' column 1, which marks the end of the blank list.
                    lbltmp = 1
                    For j = 1 To 9
                        tab_legeplek(j, 2) = 0
                    Next
                    EOT = False
                    GEV = False
                    While lbltmp <= 9 And EOT = False
                        locatie = tab_legeplek(lbltmp, 1)
                        If locatie <> 0 Then
                            ' The checks run in order, and the first one that sets GEV marks the
                            ' cell with 1, which counts it as ruled out for MOG.
                            ' Proc_ZoekUitzLocatie is consulted only in exclusion mode. The cell
                            ' is passed as (rij, locatie) when horizontal and as (locatie, kol)
                            ' when vertical.
                            If HORIZON = True Then
                                Proc_ZoekBlok(MOG, HORIZON, rij, _
                                              locatie, GEV)
                            Else
                                Proc_ZoekBlok(MOG, HORIZON, locatie, _
                                              kol, GEV)
                            End If
                            If GEV = True Then
                                tab_legeplek(lbltmp, 2) = 1
                            Else
                                Proc_ZoekBaan(MOG, HORIZON, locatie, GEV, lusvar_1j)
                                If GEV = True Then
                                    tab_legeplek(lbltmp, 2) = 1
                                Else
                                    If CONTROL_UITZ = True Then
                                        If HORIZON = True Then
                                            Proc_ZoekUitzLocatie(MOG, rij, locatie, GEV)
                                        Else
                                            Proc_ZoekUitzLocatie(MOG, locatie, kol, GEV)
                                        End If
                                        If GEV = True Then
                                            tab_legeplek(lbltmp, 2) = 1
                                        End If
                                    End If
                                End If
                            End If
                        Else
                            EOT = True
                        End If
                        lbltmp = lbltmp + 1
                    End While
                    ' tel de uitgesloten plekken en onthoud de laatste vrije plekken
                    vvlpos = 0
                    ' vvlpos counts the ruled-out blanks. Each open blank shifts the chain, so
                    ' locplek ends as the last open position and locplek_vorig and locplek_vvorig
                    ' as the two before it. These are not reset between digits, so only as many of
                    ' them as the current digit left open belong to it. Example: open blanks at 4
                    ' and 6 give locplek 6 and locplek_vorig 4.
                    For j = 1 To lblnbr
                        If tab_legeplek(j, 2) = 1 Then
                            vvlpos = vvlpos + 1
                        Else
                            locplek_vvorig = locplek_vorig
                            locplek_vorig = locplek
                            locplek = tab_legeplek(j, 1)
                        End If
                    Next
                    ' Exactly one open blank means MOG goes there. This also holds when lblnbr is
                    ' 1 and nothing was ruled out.
                    If vvlpos = lblnbr - 1 Then                ' slechts 1 plek over
                        If HORIZON = True Then
                            ' The messages show which help led to the placement; ctrl_NKD selects
                            ' the naked-subset text.
                            If CONTROL_UITZ = True Then Opmerk.Text = " Module LIJNEN Horizontaal mbv uitz tabel "
                            If CONTROL_UITZ And CONTROL_NAKED Then
                                If ctrl_NKD = 2 Then Opmerk.Text = " Module LIJNEN Horizontaal Naked Pair "
                                If ctrl_NKD = 3 Then Opmerk.Text = " Module LIJNEN Horizontaal Naked Triple "
                                If ctrl_NKD = 4 Then Opmerk.Text = " Module LIJNEN Horizontaal Naked Triple 3pairs "
                            End If
                            tab_SUDO(rij, locplek) = MOG
                            Proc_tab_oplos_aanvullen(MOG)
                            Proc_OplosrijVullen(MOG)
                            Proc_SchermVullen(rij, locplek)
                        Else
                            If CONTROL_UITZ = True Then Opmerk.Text = " Module LIJNEN Verticaal mbv uitz tabel "
                            If CONTROL_UITZ And CONTROL_NAKED Then
                                If ctrl_NKD = 2 Then Opmerk.Text = " Module LIJNEN Verticaal Naked Pair "
                                If ctrl_NKD = 3 Then Opmerk.Text = " Module LIJNEN Verticaal Naked Triple "
                                If ctrl_NKD = 4 Then Opmerk.Text = " Module LIJNEN Verticaal Naked Triple 3pairs "
                            End If
                            tab_SUDO(locplek, kol) = MOG
                            Proc_tab_oplos_aanvullen(MOG)
                            Proc_OplosrijVullen(MOG)
                            Proc_SchermVullen(locplek, kol)
                        End If
                        ' Setting R to 9 ends the digit loop after the increment, and GEVELEMENT
                        ' restarts the scan. In exclusion mode the exclusion state is reset and
                        ' GEVELEMENT is cleared, so the routine returns after this single
                        ' placement.
                        GEVELEMENT = True
                        R = 9
                        If CONTROL_UITZ = True Then
                            uitz_gedaan = 0
                            Proc_ini_Uitzondering()
                            GEVELEMENT = False
                            CONTROL_UITZ = False
                            CONTROL_NAKED = False
                        End If
                    Else
                        ' In exclusion mode, when the 2 or 3 open positions all lie in one block's
                        ' segment of the line, Proc_UitzonderBlok is called with the line and the
                        ' last open position. uitz_gedaan counts these calls and uitzMOG keeps the
                        ' digit.
                        If CONTROL_UITZ = True Then
                            rest = lblnbr - vvlpos
                            If rest = 2 Then
                                ' An adjacent pair is in one block unless the first position is 3
                                ' or 6, which end a block. Example: 5 and 6 qualify; 6 and 7 do
                                ' not.
                                If locplek_vorig = locplek - 1 Then
                                    If Not (locplek_vorig = 3 Or locplek_vorig = 6) Then
                                        If HORIZON = True Then
                                            Proc_UitzonderBlok(MOG, HORIZON, rij, locplek)
                                        Else
                                            Proc_UitzonderBlok(MOG, HORIZON, locplek, kol)
                                        End If
                                        uitz_gedaan = uitz_gedaan + 1
                                        uitzMOG = MOG
                                    End If
                                End If
                                ' A pair two apart shares a block only when the first position
                                ' starts a block. Example: 4 and 6 qualify; 5 and 7 do not.
                                If locplek_vorig = locplek - 2 Then
                                    If locplek_vorig = 1 Or locplek_vorig = 4 Or locplek_vorig = 7 Then
                                        If HORIZON = True Then
                                            Proc_UitzonderBlok(MOG, HORIZON, rij, locplek)
                                        Else
                                            Proc_UitzonderBlok(MOG, HORIZON, locplek, kol)
                                        End If
                                        uitz_gedaan = uitz_gedaan + 1
                                        uitzMOG = MOG
                                    End If
                                End If
                            End If
                            If rest = 3 Then
                                ' Three consecutive positions starting at 1, 4 or 7, such as 7, 8
                                ' and 9, fill exactly one block's segment.
                                If locplek_vorig = locplek - 1 And locplek_vvorig = locplek_vorig - 1 Then
                                    If locplek_vvorig = 1 Or locplek_vvorig = 4 Or locplek_vvorig = 7 Then
                                        If HORIZON = True Then
                                            Proc_UitzonderBlok(MOG, HORIZON, rij, locplek)
                                        Else
                                            Proc_UitzonderBlok(MOG, HORIZON, locplek, kol)
                                        End If
                                        uitz_gedaan = uitz_gedaan + 1
                                        uitzMOG = MOG
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
                R = R + 1
            End While
        End While
    End Sub

End Class
