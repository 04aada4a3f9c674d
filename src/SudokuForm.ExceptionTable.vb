' Keeps the Sudoku exclusion table tab_Uitzonder and helps fill it: entry (d, r, k) holds the
' digit string d when digit d is ruled out for the empty cell r, k of tab_SUDO, and " " otherwise.
' Proc_ini_Uitzondering clears the whole table, and the Proc_uitz* procedures then mark the empty
' cells of a row, column or 3x3 block, each skipping the cells that may still take the digit. The
' Proc_Zoek* and Proc_behoort_bij* procedures only read the grids and report through a ByRef GEV
' flag. Cells travel as two-digit row-then-column numbers or strings such as 47.
' Proc_Zoek2legeplekPerBlok records every block with exactly two empty cells, and the digits
' missing from it, in tab_uitprobeerpaar. The class fields pos, GELIJKAAN, uitzMOG, UP and
' tab_locatie are shared between calls.
Partial Friend Class SudokuForm
    Inherits System.Windows.Forms.Form


#Region "Uitzonderingsprocedures"

#Region "Ini/Write_UitzonderingsTabel - uitzonderingsprocedures"

    ''' <summary>
    ''' Takes three cells that may hold nakTMOG and marks nakTMOG as excluded in every other empty
    ''' cell of their 3x3 block. The block is derived from coord1 alone, so all three cells are
    ''' expected to lie in that same block.
    ''' </summary>
    Private Sub Proc_uitzTrP_Blok(ByRef nakTMOG As String, ByRef coord1 As Integer, ByRef coord2 As Integer, ByRef coord3 As Integer)

        ' Bestemming nakTMOG (gevonden; naakte mogelijkheid) in UITZONDER TABEL
        ' 3 baansCoÜrdinaten (rij-kol) in een blok die MOGELIJK ZIJN voor de NAKTMOG/ MOG = x
        ' Alle andere vakken in het blok die voor deze MOG niet mogelijk zijn, kunnen worden opgevuld met de voornaamste MOG/ TMOG 
        ' Uitzonderingen (van tot) vastleggen
        Dim blokRij1 As Integer
        Dim blokKol1 As Integer
        Dim blokRij2 As Integer
        Dim blokKol2 As Integer
        Dim blokRij3 As Integer
        Dim blokKol3 As Integer
        Dim baanKol1 As Short
        Dim baanKol2 As Short
        Dim baanKol3 As Short
        Dim baanRij1 As Short
        Dim baanRij2 As Short
        Dim baanRij3 As Short


        'coord1 uit elkaar halen
        baanRij1 = CShort(Mid(CStr(coord1), 1, 1))
        baanKol1 = CShort(Mid(CStr(coord1), 2, 1))

        'coord2 uit elkaar halen
        baanRij2 = CShort(Mid(CStr(coord2), 1, 1))
        baanKol2 = CShort(Mid(CStr(coord2), 2, 1))

        'coord3 uit elkaar halen
        baanRij3 = CShort(Mid(CStr(coord3), 1, 1))
        baanKol3 = CShort(Mid(CStr(coord3), 2, 1))


        ' Each row or column is mapped to the three lines of its block by its position inside the
        ' band. For example, row 5 falls in the 2/5/8 group and gives rows 4, 5 and 6, and column
        ' 9 gives columns 7, 8 and 9.
        If (baanRij1 = 1 Or baanRij1 = 4 Or baanRij1 = 7) Then
            blokRij1 = baanRij1
            blokRij2 = baanRij1 + 1
            blokRij3 = baanRij1 + 2
        End If

        If (baanRij1 = 2 Or baanRij1 = 5 Or baanRij1 = 8) Then
            blokRij1 = baanRij1 - 1
            blokRij2 = baanRij1
            blokRij3 = baanRij1 + 1
        End If

        If (baanRij1 = 3 Or baanRij1 = 6 Or baanRij1 = 9) Then
            blokRij1 = baanRij1 - 2
            blokRij2 = baanRij1 - 1
            blokRij3 = baanRij1
        End If

        If (baanKol1 = 1 Or baanKol1 = 4 Or baanKol1 = 7) Then
            blokKol1 = baanKol1
            blokKol2 = baanKol1 + 1
            blokKol3 = baanKol1 + 2
        End If

        If (baanKol1 = 2 Or baanKol1 = 5 Or baanKol1 = 8) Then
            blokKol1 = baanKol1 - 1
            blokKol2 = baanKol1
            blokKol3 = baanKol1 + 1
        End If

        If (baanKol1 = 3 Or baanKol1 = 6 Or baanKol1 = 9) Then
            blokKol1 = baanKol1 - 2
            blokKol2 = baanKol1 - 1
            blokKol3 = baanKol1
        End If


        ' All nine block cells get the same test. A cell is skipped when it equals any of the
        ' three candidate coordinates, and otherwise it is marked only if tab_SUDO shows it is
        ' still empty, so filled cells never get an exclusion entry.
        If Not ((blokRij1 = baanRij1 And blokKol1 = baanKol1) Or (blokRij1 = baanRij2 And blokKol1 = baanKol2) Or (blokRij1 = baanRij3 And blokKol1 = baanKol3)) Then
            If tab_SUDO(blokRij1, blokKol1) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij1, blokKol1) = nakTMOG
        End If


        If Not ((blokRij1 = baanRij1 And blokKol2 = baanKol1) Or (blokRij1 = baanRij2 And blokKol2 = baanKol2) Or (blokRij1 = baanRij3 And blokKol2 = baanKol3)) Then
            If tab_SUDO(blokRij1, blokKol2) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij1, blokKol2) = nakTMOG
        End If

        If Not ((blokRij1 = baanRij1 And blokKol3 = baanKol1) Or (blokRij1 = baanRij2 And blokKol3 = baanKol2) Or (blokRij1 = baanRij3 And blokKol3 = baanKol3)) Then
            If tab_SUDO(blokRij1, blokKol3) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij1, blokKol3) = nakTMOG
        End If

        '' Tweede moet ook niet op coord1 en coord2 vallen

        If Not ((blokRij2 = baanRij1 And blokKol1 = baanKol1) Or (blokRij2 = baanRij2 And blokKol1 = baanKol2) Or (blokRij2 = baanRij3 And blokKol1 = baanKol3)) Then
            If tab_SUDO(blokRij2, blokKol1) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij2, blokKol1) = nakTMOG
        End If


        If Not ((blokRij2 = baanRij1 And blokKol2 = baanKol1) Or (blokRij2 = baanRij2 And blokKol2 = baanKol2) Or (blokRij2 = baanRij3 And blokKol2 = baanKol3)) Then
            If tab_SUDO(blokRij2, blokKol2) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij2, blokKol2) = nakTMOG
        End If

        If Not ((blokRij2 = baanRij1 And blokKol3 = baanKol1) Or (blokRij2 = baanRij2 And blokKol3 = baanKol2) Or (blokRij2 = baanRij3 And blokKol3 = baanKol3)) Then
            If tab_SUDO(blokRij2, blokKol3) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij2, blokKol3) = nakTMOG
        End If

        '' derde

        If Not ((blokRij3 = baanRij1 And blokKol1 = baanKol1) Or (blokRij3 = baanRij2 And blokKol1 = baanKol2) Or (blokRij3 = baanRij3 And blokKol1 = baanKol3)) Then
            If tab_SUDO(blokRij3, blokKol1) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij3, blokKol1) = nakTMOG
        End If


        If Not ((blokRij3 = baanRij1 And blokKol2 = baanKol1) Or (blokRij3 = baanRij2 And blokKol2 = baanKol2) Or (blokRij3 = baanRij3 And blokKol2 = baanKol3)) Then
            If tab_SUDO(blokRij3, blokKol2) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij3, blokKol2) = nakTMOG
        End If

        If Not ((blokRij3 = baanRij1 And blokKol3 = baanKol1) Or (blokRij3 = baanRij2 And blokKol3 = baanKol2) Or (blokRij3 = baanRij3 And blokKol3 = baanKol3)) Then
            If tab_SUDO(blokRij3, blokKol3) = " " Then tab_Uitzonder(CInt(nakTMOG), blokRij3, blokKol3) = nakTMOG
        End If

    End Sub


    ''' <summary>
    ''' Marks nakTMOG as excluded in the empty cells of one row, apart from the three columns taken
    ''' from coord1 to coord3. The row comes from coord1 only, so the first digit of coord2 and
    ''' coord3 is ignored.
    ''' </summary>
    Private Sub Proc_uitzTrP_Rij(ByRef nakTMOG As String, ByRef coord1 As Integer, ByRef coord2 As Integer, ByRef coord3 As Integer)

        ' bestemming nakTMOG (gevonden; naakte mogelijkheid)  in UITZONDER TABEL
        ' Dat helaas met drie coordinaten moet (multipliciteit = 3) voor nu.  

        Dim uitzTRIP_rij As Integer
        Dim uitzTRIP_kol1 As Short
        Dim uitzTRIP_kol2 As Short
        Dim uitzTRIP_kol3 As Short
        Dim i As Integer

        'coord1 uit elkaar halen 
        uitzTRIP_rij = CInt(Mid(CStr(coord1), 1, 1))
        uitzTRIP_kol1 = CShort(Mid(CStr(coord1), 2, 1))

        'coord2 uit elkaar halen
        uitzTRIP_kol2 = CShort(Mid(CStr(coord2), 2, 1))

        'coord3 uit elkaar halen
        uitzTRIP_kol3 = CShort(Mid(CStr(coord3), 2, 1))

        ' bepalen welke andere locaties in de rij open gaten hebben
        ' verbod op plaatsing andere 6 cellen

        For i = 1 To 9
            ' A cell whose column matches one of the three candidates keeps the digit as a
            ' possibility. With candidates 2, 5 and 9, only columns 1, 3, 4, 6, 7 and 8 are
            ' considered, and only those still empty are marked.
            If Not (i = uitzTRIP_kol1 Or i = uitzTRIP_kol2 Or i = uitzTRIP_kol3) Then
                If tab_SUDO(uitzTRIP_rij, i) = " " Then
                    tab_Uitzonder(CInt(nakTMOG), uitzTRIP_rij, i) = nakTMOG ' alleen op basis van MOG; kol en rij zijn bekend in tab_Uitzonder
                End If
            End If
        Next i

    End Sub   ' uitzTrP_Rij

    ''' <summary>
    ''' Counterpart of Proc_uitzTrP_Rij for a column. The column comes from coord1 and the three
    ''' rows that are left unmarked come from the first digit of each coordinate.
    ''' </summary>
    Private Sub Proc_uitzTrP_Kol(ByRef nakTMOG As String, ByRef coord1 As Integer, ByRef coord2 As Integer, ByRef coord3 As Integer)

        ' bestemming nakTMOG (gevonden; naakte mogelijkheid) in UITZONDER TABEL. 
        ' Dat helaas met drie coordinaten moet (multipliciteit = 3) voor nu.  

        Dim uitzTRIP_rij1 As Short
        Dim uitzTRIP_rij2 As Short
        Dim uitzTRIP_rij3 As Short
        Dim uitzTRIP_kol As Integer
        Dim i As Integer


        'coord1 uit elkaar halen 
        uitzTRIP_kol = CInt(Mid(CStr(coord1), 2, 1))
        uitzTRIP_rij1 = CShort(Mid(CStr(coord1), 1, 1))

        'coord2 uit elkaar halen
        uitzTRIP_rij2 = CShort(Mid(CStr(coord2), 1, 1))

        'coord3 uit elkaar halen
        uitzTRIP_rij3 = CShort(Mid(CStr(coord3), 1, 1))

        ' bepalen welke andere locaties in de KOLOM open gaten hebben
        ' verbod op plaatsing andere 6 cellen

        For i = 1 To 9
            ' The rows of the three candidates are skipped, and every other empty cell in the
            ' column gets nakTMOG in tab_Uitzonder.
            If Not (i = uitzTRIP_rij1 Or i = uitzTRIP_rij2 Or i = uitzTRIP_rij3) Then
                If tab_SUDO(i, uitzTRIP_kol) = " " Then
                    tab_Uitzonder(CInt(nakTMOG), i, uitzTRIP_kol) = nakTMOG
                End If
            End If
        Next i


    End Sub   ' uitzTrP_Kol


#End Region

#Region "Proc_behoort_bij -(welke Rij(uitz), Kol(uitz), Blok -  schuift verder op)"
    ''' <summary>
    ''' Sets GEV to True only when row ZR equals rij. ZK and kol are accepted so that all three
    ''' behoort_bij procedures share one signature, but they are not read here.
    ''' </summary>
    Private Sub Proc_behoort_bijRij(ByRef ZR As Integer, ByRef ZK As Integer, ByRef rij As Integer, ByRef kol As Integer, ByRef GEV As Boolean)

        ' rij = soortelijke rij
        ' kol voor de volledigheid

        GEV = False

        If ZR = rij Then GEV = True
    End Sub

    ''' <summary>
    ''' Column form of the membership test: GEV is True only when ZK equals kol, and both rows are
    ''' ignored.
    ''' </summary>
    Private Sub Proc_behoort_bijKol(ByRef ZR As Integer, ByRef ZK As Integer, ByRef rij As Integer, ByRef kol As Integer, ByRef GEV As Boolean)


        GEV = False

        If ZK = kol Then GEV = True

    End Sub


    ''' <summary>
    ''' Works out the three rows and three columns of the block that contains rij, kol, and then
    ''' tests ZR, ZK against them.
    ''' </summary>
    Private Sub Proc_behoort_bijBlok(ByRef ZR As Integer, ByRef ZK As Integer, ByRef rij As Integer, ByRef kol As Integer, ByRef GEV As Boolean)
        ' Deze zoek methode bepaalt of een bepaalde coÜrdinaat tot het blok van rij en kolom behoort

        GEV = False ' geen locatie gevonden

        Dim kol1 As Integer
        Dim kol2 As Integer
        Dim kol3 As Integer
        Dim rij1 As Integer
        Dim rij2 As Integer
        Dim rij3 As Integer

        ' bepalen in welk blok het baanNummer van de locatie op basis van kolom en rij

        If (rij = 1 Or rij = 4 Or rij = 7) Then
            rij1 = rij
            rij2 = rij + 1
            rij3 = rij + 2
        End If

        If (rij = 2 Or rij = 5 Or rij = 8) Then
            rij1 = rij - 1
            rij2 = rij
            rij3 = rij + 1
        End If

        If (rij = 3 Or rij = 6 Or rij = 9) Then
            rij1 = rij - 2
            rij2 = rij - 1
            rij3 = rij
        End If

        If (kol = 1 Or kol = 4 Or kol = 7) Then
            kol1 = kol
            kol2 = kol + 1
            kol3 = kol + 2
        End If

        If (kol = 2 Or kol = 5 Or kol = 8) Then
            kol1 = kol - 1
            kol2 = kol
            kol3 = kol + 1
        End If

        If (kol = 3 Or kol = 6 Or kol = 9) Then
            kol1 = kol - 2
            kol2 = kol - 1
            kol3 = kol
        End If

        ' Conditionial statement 'and' = hetzelfde blok

        If ((ZR = rij1 Or ZR = rij2 Or ZR = rij3) And (ZK = kol1 Or ZK = kol2 Or ZK = kol3)) Then
            GEV = True ' kolrij-locatie behoort tot blok
        End If

    End Sub


#End Region

#Region "Proc_Zoek (welke Blok, Rij, Kol bevat mogelijkheid) - schuift nu verder op voor Proc_Uitzonder"

    ''' <summary>
    ''' Reports in GEV whether MOG is already placed in the six block cells that lie outside the
    ''' given row (HORIZON True) or outside the given column (HORIZON False). The geometry matches
    ''' the cells that Proc_UitzonderBlok writes.
    ''' </summary>
    Private Sub Proc_ZoekBlok(ByRef MOG As String, ByRef HORIZON As Boolean, ByRef rij As Integer, ByRef kol As Integer, ByRef GEV As Boolean)
        ' Bepaalt of MOG zich in het blok bevindt, buiten de eigen rij (HORIZON) of buiten de eigen kol
        ' Noodzakelijke informatie is rij of kol en MOG
        ' informatie-inwinnende methode op het object SUDO-tabel

        Dim kol1 As Integer
        Dim kol2 As Integer
        Dim kol3 As Integer
        Dim rij1 As Integer
        Dim rij2 As Integer
        Dim rij3 As Integer


        If (HORIZON = True) Then ' ---- ZoekBlok = per rij  -----

            GEV = False ' voorkeursinstelling

            ' bepalen in welk blok het baanNummer van de locatie op basis van kolom en rij

            If (rij = 1 Or rij = 4 Or rij = 7) Then
                ' In row mode, rij1 and rij2 are the two other rows of the band, not the block's
                ' first rows. For example, rij 5 gives rows 4 and 6, and rij 7 gives rows 8 and 9.
                rij1 = rij + 1
                rij2 = rij + 2
            End If

            If (rij = 2 Or rij = 5 Or rij = 8) Then
                rij1 = rij - 1
                rij2 = rij + 1
            End If

            If (rij = 3 Or rij = 6 Or rij = 9) Then
                rij1 = rij - 2
                rij2 = rij - 1
            End If

            If (kol = 1 Or kol = 4 Or kol = 7) Then
                kol1 = kol
                kol2 = kol + 1
                kol3 = kol + 2
            End If

            If (kol = 2 Or kol = 5 Or kol = 8) Then
                kol1 = kol - 1
                kol2 = kol
                kol3 = kol + 1
            End If

            If (kol = 3 Or kol = 6 Or kol = 9) Then
                kol1 = kol - 2
                kol2 = kol - 1
                kol3 = kol
            End If

            ' The six tests are independent with no early exit. Any match sets GEV and no later
            ' test can clear it, so the result is an OR over the six cells.
            If (tab_SUDO(rij1, kol1) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij1, kol2) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij1, kol3) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij2, kol1) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij2, kol2) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij2, kol3) = MOG) Then
                GEV = True
            End If

        Else                  '   ---- VERTI = per kolom -  dus rijen om kolom te scannen op blok ------

            GEV = False ''  voorkeursinstelling 

            ' In column mode, kol2 and kol3 are the two other columns of the block and kol1 stays
            ' unused. For example, kol 1 gives columns 2 and 3, and kol 5 gives columns 4 and 6.
            If (kol = 1 Or kol = 4 Or kol = 7) Then
                kol2 = kol + 1
                kol3 = kol + 2
            End If

            If (kol = 2 Or kol = 5 Or kol = 8) Then
                kol2 = kol - 1
                kol3 = kol + 1
            End If

            If (kol = 3 Or kol = 6 Or kol = 9) Then
                kol2 = kol - 2
                kol3 = kol - 1
            End If

            If (rij = 1 Or rij = 4 Or rij = 7) Then
                rij1 = rij
                rij2 = rij + 1
                rij3 = rij + 2
            End If

            If (rij = 2 Or rij = 5 Or rij = 8) Then
                rij3 = rij + 1
                rij2 = rij
                rij1 = rij - 1
            End If

            If (rij = 3 Or rij = 6 Or rij = 9) Then
                rij1 = rij - 2
                rij2 = rij - 1
                rij3 = rij
            End If

            ' Scans the three rows of the block in both of the other columns, again ORing the
            ' matches into GEV.
            If (tab_SUDO(rij1, kol2) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij2, kol2) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij3, kol2) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij1, kol3) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij2, kol3) = MOG) Then
                GEV = True
            End If

            If (tab_SUDO(rij3, kol3) = MOG) Then
                GEV = True
            End If

        End If


    End Sub   ' ZoekBlok

#End Region

#Region "Proc_Uitzonder  - verantwoordelijk voor uitzonderingstabel in blok per rij (of kolom)"
    ''' <summary>
    ''' Writes MOG into tab_Uitzonder for the empty cells among the six block cells outside the
    ''' given row (HORIZON True) or column (HORIZON False). These are the same six cells that
    ''' Proc_ZoekBlok inspects.
    ''' </summary>
    Private Sub Proc_UitzonderBlok(ByRef MOG As String, ByRef HORIZON As Boolean, ByRef rij As Integer, ByRef kol As Integer)

        ' Markeert de lege cellen van het blok buiten de eigen rij (HORIZON) of kolom
        ' schrijft tabel_uitzonder(MOG; rij; kol) = MOG 

        Dim blokCOL1 As Integer
        Dim blokCOL2 As Integer
        Dim blokCOL3 As Integer
        Dim blokRij1 As Integer
        Dim blokRij2 As Integer
        Dim blokRij3 As Integer


        ' Row mode uses the two other rows of the band and the full three columns of the block.
        ' For example, rij 2 and kol 4 give rows 1 and 3 with columns 4 to 6.
        If (HORIZON = True) Then '---- schrijfBlok = per rij   -------

            If (rij = 1 Or rij = 4 Or rij = 7) Then
                blokRij1 = rij + 1
                blokRij2 = rij + 2
            End If

            If (rij = 2 Or rij = 5 Or rij = 8) Then
                blokRij1 = rij - 1
                blokRij2 = rij + 1
            End If

            If (rij = 3 Or rij = 6 Or rij = 9) Then
                blokRij1 = rij - 2
                blokRij2 = rij - 1
            End If

            If (kol = 1 Or kol = 4 Or kol = 7) Then
                blokCOL1 = kol
                blokCOL2 = kol + 1
                blokCOL3 = kol + 2
            End If

            If (kol = 2 Or kol = 5 Or kol = 8) Then
                blokCOL1 = kol - 1
                blokCOL2 = kol
                blokCOL3 = kol + 1
            End If

            If (kol = 3 Or kol = 6 Or kol = 9) Then
                blokCOL1 = kol - 2
                blokCOL2 = kol - 1
                blokCOL3 = kol
            End If

            ' Only cells still empty in tab_SUDO are marked. A placed digit is never overwritten
            ' in the exclusion table.
            If (tab_SUDO(blokRij1, blokCOL1) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij1, blokCOL1) = MOG
            End If

            If (tab_SUDO(blokRij1, blokCOL2) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij1, blokCOL2) = MOG
            End If

            If (tab_SUDO(blokRij1, blokCOL3) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij1, blokCOL3) = MOG
            End If

            If (tab_SUDO(blokRij2, blokCOL1) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij2, blokCOL1) = MOG
            End If

            If (tab_SUDO(blokRij2, blokCOL2) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij2, blokCOL2) = MOG
            End If

            If (tab_SUDO(blokRij2, blokCOL3) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij2, blokCOL3) = MOG
            End If


        Else              ' schrijfVerb = per kolom

            ' Column mode uses the two other columns and the block's three rows. For example, kol
            ' 9 gives columns 7 and 8, and rij 4 gives rows 4 to 6.
            If (kol = 1 Or kol = 4 Or kol = 7) Then
                blokCOL2 = kol + 1
                blokCOL3 = kol + 2
            End If

            If (kol = 2 Or kol = 5 Or kol = 8) Then
                blokCOL2 = kol - 1
                blokCOL3 = kol + 1
            End If

            If (kol = 3 Or kol = 6 Or kol = 9) Then
                blokCOL2 = kol - 2
                blokCOL3 = kol - 1
            End If

            If (rij = 1 Or rij = 4 Or rij = 7) Then
                blokRij1 = rij
                blokRij2 = rij + 1
                blokRij3 = rij + 2
            End If

            If (rij = 2 Or rij = 5 Or rij = 8) Then
                blokRij1 = rij - 1
                blokRij2 = rij
                blokRij3 = rij + 1
            End If

            If (rij = 3 Or rij = 6 Or rij = 9) Then
                blokRij1 = rij - 2
                blokRij2 = rij - 1
                blokRij3 = rij
            End If

            If (tab_SUDO(blokRij1, blokCOL2) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij1, blokCOL2) = MOG
            End If

            If (tab_SUDO(blokRij2, blokCOL2) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij2, blokCOL2) = MOG
            End If

            If (tab_SUDO(blokRij3, blokCOL2) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij3, blokCOL2) = MOG
            End If

            If (tab_SUDO(blokRij1, blokCOL3) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij1, blokCOL3) = MOG
            End If

            If (tab_SUDO(blokRij2, blokCOL3) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij2, blokCOL3) = MOG
            End If

            If (tab_SUDO(blokRij3, blokCOL3) = " ") Then
                tab_Uitzonder(CInt(MOG), blokRij3, blokCOL3) = MOG
            End If

        End If

    End Sub

#End Region

#Region "Proc_ZoekUitzLocatie -  Checkprocedure als voorwaarde Proc_UitzonderBaan; welke coÜrd. bevat mogelijkheid"
    ''' <summary>
    ''' Sets GEV when cell baan1, baan2 already carries an exclusion for MOG, so that callers can
    ''' see whether the cell was marked before.
    ''' </summary>
    Private Sub Proc_ZoekUitzLocatie(ByRef MOG As String, ByRef baan1 As Integer, ByRef baan2 As Integer, ByRef GEV As Boolean)


        GEV = False
        If (tab_Uitzonder(CInt(MOG), baan1, baan2) = MOG) Then
            GEV = True
        End If

    End Sub

#End Region

#Region "Proc_ZoekBaan en Proc_UitzonderBaan - voor verwijderen opvulling uitzonderingen "

    ''' <summary>
    ''' Searches one line of tab_SUDO for MOG. With HORIZON True the line is column baan scanned
    ''' over its rows, and otherwise it is row baan scanned over its columns. On a hit, gevpos gets
    ''' the position and GEV becomes True.
    ''' </summary>
    Private Sub Proc_ZoekBaan(ByRef MOG As String, ByRef HORIZON As Boolean, ByRef baan As Integer, ByRef GEV As Boolean, ByRef gevpos As Integer)

        ' verantwoordelijk voor eventuele baan-mogelijkheden in het sudoku-bord
        ' informatie-inwinnende methode op het object SUDO-tabel

        GELIJKAAN = False
        gevpos = 0
        pos = 1
        GEV = False ' geen mogelijkheid gevonden tot plaatsing
        ' The loop ends at the first hit. For example, MOG "4" in rows 3 and 8 of the column gives
        ' gevpos 3, and when there is no hit GEV stays False and gevpos stays 0.
        Do While (pos <= 9 And GEV = False)
            If HORIZON = True Then
                If tab_SUDO(pos, baan) = MOG Then
                    GELIJKAAN = True ' manier om te kijken of gelijk aan in baan staat
                End If
            Else
                If tab_SUDO(baan, pos) = MOG Then
                    GELIJKAAN = True
                End If
            End If
            If GELIJKAAN = True Then
                GEV = GELIJKAAN
                gevpos = pos
            End If
            pos = pos + 1
        Loop


    End Sub


    ''' <summary>
    ''' Marks MOG as excluded in every empty cell of a line except the two positions uitzBpos1 and
    ''' uitzBpos2. HORIZON True treats baan as a column, with pos as the row.
    ''' </summary>
    Private Sub Proc_UitzNakedBaan(ByRef MOG As String, ByRef HORIZON As Boolean, ByRef baan As Integer, ByRef uitzBpos1 As Integer, ByRef uitzBpos2 As Integer)
        ' markeert MOG als uitzondering in alle lege cellen van de baan, behalve op de twee posities uitzBpos1 en uitzBpos2
        ' informatie-inwinnende methode op het object SUDO-tabel

        pos = 1

        Do While pos <= 9
            ' For a skipped position, the only effect is that the class field uitzMOG is set to
            ' MOG. No exclusion is written there.
            If (pos = uitzBpos1 Or pos = uitzBpos2) Then
                uitzMOG = MOG
            Else
                If HORIZON = True Then
                    If tab_SUDO(pos, baan) = " " Then
                        tab_Uitzonder(CInt(MOG), pos, baan) = MOG ' horizon = waarde baan = kolom; pos = rij
                    End If
                Else
                    If tab_SUDO(baan, pos) = " " Then
                        tab_Uitzonder(CInt(MOG), baan, pos) = MOG
                    End If
                End If
            End If
            pos = pos + 1 ' postitie in UITZONDERTABEL (rij of kolom)
        Loop

    End Sub

    ''' <summary>
    ''' Same marking as Proc_UitzNakedBaan, except that the second spared position is derived from
    ''' uitzBpos instead of being passed in.
    ''' </summary>
    Private Sub Proc_UitzonderBaan(ByRef MOG As String, ByRef HORIZON As Boolean, ByRef baan As Integer, ByRef uitzBpos As Integer, ByRef GESPLETEN As Integer)
        ' vult uitzonderingstabel aan voor MOG in alle lege cellen van de baan,
        ' behalve op uitzBpos en een tweede positie (afhankelijk van GESPLETEN)

        pos = 1
        Do While pos <= 9

            ' A nonzero GESPLETEN spares uitzBpos - 2, and zero spares uitzBpos - 1. For example,
            ' uitzBpos 6 leaves rows 6 and 4 or rows 6 and 5 unmarked, while uitzBpos 1 gives 0 or
            ' -1, which matches no position, so only one cell is spared.
            If GESPLETEN <> 0 Then
                ' tweede uitgezonderde positie is uitzBpos - 2

                If (pos = uitzBpos Or pos = uitzBpos - 2) Then
                    uitzMOG = MOG
                Else
                    If HORIZON = True Then
                        If tab_SUDO(pos, baan) = " " Then
                            tab_Uitzonder(CInt(MOG), pos, baan) = MOG
                        End If
                    Else
                        If tab_SUDO(baan, pos) = " " Then
                            tab_Uitzonder(CInt(MOG), baan, pos) = MOG
                        End If
                    End If
                End If
            Else
                ' tweede uitgezonderde positie is uitzBpos - 1

                If (pos = uitzBpos Or pos = uitzBpos - 1) Then
                    uitzMOG = MOG
                Else
                    If HORIZON = True Then
                        If tab_SUDO(pos, baan) = " " Then
                            tab_Uitzonder(CInt(MOG), pos, baan) = MOG
                        End If
                    Else
                        If tab_SUDO(baan, pos) = " " Then
                            tab_Uitzonder(CInt(MOG), baan, pos) = MOG
                        End If
                    End If
                End If

            End If
            pos = pos + 1 ' postitie in UITZONDERTABEL (rij of kolom)
        Loop


    End Sub


#End Region

#End Region

#Region "Ini/WriteTabellen - uitzonderingstabellen"

    ''' <summary>
    ''' Resets all 9 x 9 x 9 entries of tab_Uitzonder to " ". Every cell then counts as unmarked for
    ''' every digit before new exclusions are added.
    ''' </summary>
    Private Sub Proc_ini_Uitzondering()

        Dim i As Integer

        For i = 1 To 9
            ' R and K are not declared in this procedure, so they are class-level variables that
            ' the loops reuse.
            For R = 1 To 9
                For K = 1 To 9
                    tab_Uitzonder(i, R, K) = " "
                Next K
            Next R
        Next i

    End Sub

#End Region

#Region "Proc_kol_rij_pos - identificatieproc voor SUDO tabel"

    ''' <summary>
    ''' Converts a cell number counted row by row from 1 to 81 into rijC and kolC, where baan is the
    ''' number's position within its row.
    ''' </summary>
    Private Sub Proc_bep_pos(ByRef num As Integer, ByRef rijC As Integer, ByRef kolC As Integer)

        ' identificatieroep voor baan (1 t/m 9) van genoemde 
        ' coÜardinaten rijC = 1 t/m 9 en kolC 1 t/m 9

        Dim baan As Integer

        ' A binary split on the multiples of nine picks the row and subtracts the cells of the
        ' earlier rows. For example, num 40 is not below 37 but is below 46, so it gives row 5 and
        ' baan 4; inputs above 81 fall through to row 9.
        If (num < 37) Then
            If (num < 19) Then
                If (num < 10) Then
                    rijC = 1
                    baan = num
                Else
                    rijC = 2
                    baan = num - 9
                End If
            Else
                If (num < 28) Then
                    rijC = 3
                    baan = num - 18
                Else
                    rijC = 4
                    baan = num - 27
                End If
            End If
        Else
            If (num < 55) Then
                If (num < 46) Then
                    rijC = 5
                    baan = num - 36
                Else
                    rijC = 6
                    baan = num - 45
                End If
            Else
                If (num < 64) Then
                    rijC = 7
                    baan = num - 54
                Else
                    If (num < 73) Then
                        rijC = 8
                        baan = num - 63
                    Else
                        rijC = 9
                        baan = num - 72
                    End If
                End If
            End If
        End If

        ' The second cascade simply sets kolC equal to baan for the values 1 to 9, so num 40 ends
        ' in column 4.
        If (baan < 5) Then
            If (baan < 3) Then
                If (baan = 1) Then
                    kolC = 1
                Else
                    kolC = 2
                End If
            Else
                If (baan = 3) Then
                    kolC = 3
                Else
                    kolC = 4
                End If
            End If
        Else
            If (baan < 7) Then
                If (baan = 5) Then
                    kolC = 5
                Else
                    kolC = 6
                End If
            Else
                If (baan > 7) Then
                    If (baan = 8) Then
                        kolC = 8
                    Else
                        kolC = 9
                    End If
                Else
                    kolC = 7
                End If
            End If
        End If


    End Sub

#End Region

#Region "Proc_Zoek2legeplekPerBlok -  vastleggen legekolrijCoÜrdinaat per mogelijkheid tot plaatsing in tab_uitprobeerpaar"

    ''' <summary>
    ''' Scans the 3x3 block whose top-left cell is rij, kol. When exactly two cells are empty, it
    ''' appends those cells and the two digits missing from the block as a new row of
    ''' tab_uitprobeerpaar.
    ''' </summary>
    Private Sub Proc_Zoek2legeplekPerBlok(ByRef rij As Integer, ByRef kol As Integer)

        ' Bepaalt locaties van lege plekken per blok (3x3) te zoeken naar mogelijkheden
        ' Bestemming RIJKOL 1 EN 2 WAAR LOCATIES lege plekken hebben (maximaal 2 legeplekken)
        Dim mogelijk As Integer    ' celteller 1 t/m 9 binnen het blok
        Dim i As Integer
        Dim LOC As Integer   ' Locatieteller
        Dim teller As Integer
        Dim rijBegin As Integer
        Dim kolBegin As Integer
        Dim supr As Integer
        Dim supkol As Integer
        Dim rijLoc2 As String
        Dim kolLoc2 As String
        Dim mogelijk1 As Integer
        Dim mogelijk2 As Integer
        Dim UIT1 As String = ""
        Dim UIT2 As String = ""
        Dim kand1 As String = ""  ' ontbrekende mogelijkheden in het blok
        Dim kand2 As String = ""


        ' bepalen van de twee lege mogelijkheden
        mogelijk2 = 0
        LOC = 1
        ' tab_locatie is a shared field indexed by digit. It is cleared first so that entries left
        ' from an earlier block cannot count as placed digits.
        Do While LOC <= 9
            tab_locatie(LOC) = 0
            LOC = LOC + 1
        Loop
        ' doel: alleen de twee open keuzes in een blok combineren
        mogelijk1 = 0
        mogelijk = 0
        rijBegin = rij
        kolBegin = kol
        For teller = 1 To 9
            mogelijk = mogelijk + 1


            ' mogelijk 1 to 9 walks the block row by row. supr is (mogelijk - 1) \ 3 and supkol is
            ' (mogelijk - 1) Mod 3, so cell 6 is one row down and two columns right.
            Select Case mogelijk
                Case 1
                    supr = 0
                    supkol = 0
                Case 2
                    supr = 0
                    supkol = 1
                Case 3
                    supr = 0
                    supkol = 2
                Case 4
                    supr = 1
                    supkol = 0
                Case 5
                    supr = 1
                    supkol = 1
                Case 6
                    supr = 1
                    supkol = 2
                Case 7
                    supr = 2
                    supkol = 0
                Case 8
                    supr = 2
                    supkol = 1
                Case 9
                    supr = 2
                    supkol = 2
            End Select

            ' An empty cell is counted, and its coordinates are joined as text in row-then-column
            ' form. For example, row 4 and column 9 give "49".
            If tab_SUDO(rijBegin + supr, kolBegin + supkol) = " " Then
                mogelijk1 = mogelijk1 + 1
                rijLoc2 = CStr(rijBegin + supr)
                kolLoc2 = CStr(kolBegin + supkol)

                ' UIT2 gets the previous empty cell before UIT1 takes the current one. After the
                ' scan, UIT2 is the earlier of the last two empty cells in scan order and UIT1 the
                ' later.
                UIT2 = UIT1
                UIT1 = rijLoc2 + kolLoc2

            Else
                ' A filled cell is recorded under its digit, holding the cell index, which
                ' requires filled cells to contain "1" to "9". Digits that keep 0 are the ones
                ' missing from the block.
                mogelijk2 = CInt(tab_SUDO(rijBegin + supr, kolBegin + supkol))
                tab_locatie(mogelijk2) = mogelijk
            End If

        Next teller


        ' Blocks with any number of empty cells other than two add nothing to tab_uitprobeerpaar.
        If mogelijk1 = 2 Then
            ' UP is a shared counter that this procedure never resets, so each qualifying block
            ' goes into the next row of tab_uitprobeerpaar.
            UP = UP + 1

            ' identificatie voor welke MOgelijkheden (1 t/m 9) op lege plekken de mogelijkheid bezetten
            For i = 1 To 9
                If tab_locatie(i) = 0 Then
                    kand1 = kand2
                    kand2 = CStr(i)
                End If
            Next i

            ' Columns 1 and 2 hold the two empty cells in scan order, and columns 3 and 4 hold the
            ' smaller and the larger missing digit.
            tab_uitprobeerpaar(UP, 1) = UIT2
            tab_uitprobeerpaar(UP, 2) = UIT1
            tab_uitprobeerpaar(UP, 3) = kand1
            tab_uitprobeerpaar(UP, 4) = kand2

        End If
    End Sub


#End Region

End Class
