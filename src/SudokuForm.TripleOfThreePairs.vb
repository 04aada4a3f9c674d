' Searches the candidate table for three cells whose two-digit candidate lists together use
' exactly three digits, as in 12, 13 and 23. When all three cells lie in one row or one column, it
' passes each of those digits to a removal routine for that row or column. Three nested loops walk
' the cells by index, each starting after the previous one, so every set of three cells is tried
' once. The first two pairs fix the shared digit and the remaining pair, which the third cell must
' hold exactly.
Option Explicit On
Partial Friend Class SudokuForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads tab_naked_adm, calls Proc_bep_pos to locate cells and hands each match to the row or
    ''' column removal routines; it returns nothing.
    ''' </summary>
    Private Sub Proc_TripleVan3Paren()
        'drie paren die samen 3 mogelijkheden vormen: pair-pair-pair bv: 12 13 23
        Dim Trip1, Trip2, Trip3, trip_ijx1, tab_knx2, tab_knx3, nTriple As Integer
        Dim col0, Rij0, col1, Rij1, col2, Rij2 As Integer
        Dim sw0, sw1, sw2, sw3, sw4, sw5, sw6, sw_1, sw_2, sw_paar As String
        ' Slot 1 holds the digit shared by the first two pairs, slots 2 and 3 the other two digits
        ' in ascending order; slot 0 is not used.
        Dim Trip0_alg(3) As Object
        Dim pp As Integer
        If Check_module.CheckState = CheckState.Checked Then Opmerk.Text = " Module Naked Triple *3pairs* "
        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ' pair1,pair2,pair3 zijn samen een triple in een rij of kolom
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        nTriple = 1
        sw0 = " " : sw1 = " "
        ' Cells are numbered 1 to 81; Proc_bep_pos turns each number into the row and column used
        ' to read tab_naked_adm.
        For trip_ijx1 = 1 To 81 'run cases
            Call Proc_bep_pos(trip_ijx1, Rij0, col0)
            sw0 = tab_naked_adm(Rij0, col0)
            ' Mid on a shorter string yields an empty string, so these reads do no harm before the
            ' length check.
            sw2 = Mid(sw0, 1, 1) : sw3 = Mid(sw0, 2, 1) 'pair1
            If sw0 <> "" And Len(sw0) = 2 Then 'pair1 is pair
                For tab_knx2 = trip_ijx1 + 1 To 81
                    Call Proc_bep_pos(tab_knx2, Rij1, col1)
                    sw1 = tab_naked_adm(Rij1, col1)
                    sw4 = Mid(sw1, 1, 1) : sw5 = Mid(sw1, 2, 1)
                    If sw1 <> "" And Len(sw1) = 2 Then 'pair2 is pair
                        ' Example: pair1 12 and pair2 13 share 1, so sw_1 = 2, sw_2 = 3 and
                        ' sw_paar becomes 23; the two cells need not share a row or column yet.
                        If sw2 = sw4 Or sw2 = sw5 Or (sw3 = sw4 Or sw3 = sw5) Then
                            If sw4 = sw2 Then
                                ' Both statements after Then run together, as do both after Else,
                                ' putting the two unshared digits in ascending order.
                                If sw3 > sw5 Then sw_1 = sw5 : sw_2 = sw3 Else sw_1 = sw3 : sw_2 = sw5
                                ' Row and column digits are joined, so row 4, column 7 gives 47;
                                ' this works because both lie in 1 to 9.
                                Trip1 = CInt(Rij0 & col0) 'pair1 coord.
                                Trip2 = CInt(Rij1 & col1) 'pair2 coord.
                                Trip0_alg(1) = sw4 : Trip0_alg(2) = sw_1 : Trip0_alg(3) = sw_2
                            ElseIf sw4 = sw3 Then
                                If sw2 > sw5 Then sw_1 = sw5 : sw_2 = sw2 Else sw_1 = sw2 : sw_2 = sw5
                                Trip1 = CInt(Rij0 & col0) 'pair1 coord.
                                Trip2 = CInt(Rij1 & col1) 'pair2 coord.
                                Trip0_alg(1) = sw4 : Trip0_alg(2) = sw_1 : Trip0_alg(3) = sw_2
                            Else
                                ' Here pair2's second digit is the shared one, matching either
                                ' pair1's first or second digit.
                                If sw5 = sw2 Then
                                    If sw3 > sw4 Then sw_1 = sw4 : sw_2 = sw3 Else sw_1 = sw3 : sw_2 = sw4
                                Else
                                    If sw2 > sw4 Then sw_1 = sw4 : sw_2 = sw2 Else sw_1 = sw2 : sw_2 = sw4
                                End If
                                Trip1 = CInt(Rij0 & col0) 'pair1 coord.
                                Trip2 = CInt(Rij1 & col1) 'pair2 coord.
                                Trip0_alg(1) = sw5 : Trip0_alg(2) = sw_1 : Trip0_alg(3) = sw_2
                            End If
                            sw_paar = sw_1 + sw_2
                            For tab_knx3 = tab_knx2 + 1 To 81
                                Call Proc_bep_pos(tab_knx3, Rij2, col2)
                                sw6 = tab_naked_adm(Rij2, col2)
                                If sw6 <> "" And Len(sw6) = 2 Then 'pair3 is pair
                                    ' The whole string is compared, so a third cell whose
                                    ' candidates are stored as 32 instead of 23 would not match.
                                    If sw6 = sw_paar Then  'pair3 is het overblijvende pair
                                        nTriple = nTriple + 1
                                        Trip3 = CInt(Rij2 & col2) 'pair3 coord.
                                        ' All 81 cells are scanned, so matches spread over
                                        ' different rows and columns are counted in nTriple but
                                        ' remove nothing.
                                        If Rij0 = Rij1 And Rij0 = Rij2 Then 'in rij
                                            For pp = 1 To 3
                                                Call Proc_uitzTrP_Rij(Trip0_alg(pp), Trip1, Trip2, Trip3)
                                            Next pp
                                        End If
                                        ' A triple whose cells share only a box, not a row or
                                        ' column, reaches neither removal call.
                                        If col0 = col1 And col0 = col2 Then  'in kolom
                                            For pp = 1 To 3
                                                Call Proc_uitzTrP_Kol(Trip0_alg(pp), Trip1, Trip2, Trip3)
                                            Next pp
                                        End If
                                    End If
                                End If
                            Next tab_knx3
                        End If
                    End If
                Next tab_knx2
            End If
        Next trip_ijx1
    End Sub

End Class
