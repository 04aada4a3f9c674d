' Drives a Windows Forms Sudoku solver through four handlers that share form-level tables and
' flags. Loading and restarting fill tab_SUDO from a test-case file when one exists, copy it into
' the CellA–CellI control arrays, and prepare helper state. A puzzle can also be typed in by hand:
' InvoerCommand blanks everything, then BevInvoerCommand reads the cells back into tab_SUDO. Every
' path that loads a grid passes each given digit to Proc_tab_oplos_aanvullen, then calls
' Proc_OplosrijVullen for each row and Proc_ini_Uitzondering, which prepares the tables that
' StartCommand's solving passes work on.
Imports VB = Microsoft.VisualBasic
Imports Microsoft.VisualBasic.Compatibility
Partial Friend Class SudokuForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Also called directly by HerstartCommand_Click, so it resets every flag and table it relies
    ''' on rather than assume a fresh form.
    ''' </summary>
    Private Sub SudokuForm_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load


        ' Cleared so the success message at the end of StartCommand_Click mentions a guess only
        ' when one was made after this load.
        PROBEERUIT_OOIT = False
        Dim P As Integer
        ' Zeroes tab_SUDO_NR entries 1 to 9; InvoerCommand_Click does the same before manual
        ' entry.
        For P = 1 To 9
            tab_SUDO_NR(P) = 0
        Next
        FileAanwezig = False

        ' Kijken of er een test bestand aanwezig is
        ' zoja dan dit als startwaarden gebruiken
        MySudokuFile = Dir("C:\tmp\SudokuTestCase.txt")
        If MySudokuFile = "SudokuTestCase.txt" Then
            FileOpen(10, "C:\tmp\SudokuTestCase.txt", OpenMode.Input)
            FileAanwezig = True
        Else
            MySudokuFile = Dir("G:\VS_projecten\Sudoku\SudokuTestCase.txt")
            If MySudokuFile = "SudokuTestCase.txt" Then
                FileOpen(10, "G:\VS_projecten\Sudoku\SudokuTestCase.txt", OpenMode.Input)
                FileAanwezig = True
            Else
                FileAanwezig = False
                ' With no file there is no grid to solve, so Start stays off until a puzzle is
                ' confirmed through BevInvoerCommand_Click, which enables it again.
                StartCommand.Enabled = False
                Opmerk.Text = " Druk op: Invoer.  Voer daarna de Sudoku getallen in. "
            End If
        End If


        If FileAanwezig = True Then
            R = 1
            ' Each text line is one grid row: character K of line R goes to tab_SUDO(R, K), a
            ' space marks an empty cell and any other character is passed on as a given. For
            ' example a line starting "5 3" stores "5", " ", "3" in columns 1 to 3 and passes 5
            ' and 3.
            Do While Not EOF(10)
                nextline = LineInput(10)
                For K = 1 To 9
                    MOG = Mid(nextline, K, 1)
                    tab_SUDO(R, K) = MOG
                    If MOG <> " " Then
                        Call Proc_tab_oplos_aanvullen(MOG)
                    End If
                Next K
                R = R + 1
            Loop
            ' File number 10 is opened in one of the two branches above and closed here once every
            ' line has been read.
            FileClose(10)
        End If

        Dim rij As Integer


        ' Oplos entries are blanked before Proc_OplosrijVullen refills them row by row below.
        For rij = 1 To 9
            Oplos(rij).Text = " "
        Next rij

        ' The form keeps one control array per column, CellA for column 1 through CellI for column
        ' 9, each indexed by row, so K picks the array and R the element.
        For K = 1 To 9
            For R = 1 To 9
                If K = 1 Then CellA(R).Text = tab_SUDO(R, K)
                If K = 2 Then CellB(R).Text = tab_SUDO(R, K)
                If K = 3 Then CellC(R).Text = tab_SUDO(R, K)
                If K = 4 Then CellD(R).Text = tab_SUDO(R, K)
                If K = 5 Then CellE(R).Text = tab_SUDO(R, K)
                If K = 6 Then CellF(R).Text = tab_SUDO(R, K)
                If K = 7 Then CellG(R).Text = tab_SUDO(R, K)
                If K = 8 Then CellH(R).Text = tab_SUDO(R, K)
                If K = 9 Then CellI(R).Text = tab_SUDO(R, K)
            Next R
        Next K

        ' Same finishing steps as BevInvoerCommand_Click after manual entry, so both ways of
        ' loading leave the helper tables in the same shape before Start.
        For rij = 1 To 9
            Call Proc_OplosrijVullen(rij)
        Next rij
        Call Proc_ini_Uitzondering()
    End Sub


    ''' <summary>
    ''' Repeats whole solving passes over the shared tables; each pass tries every technique once,
    ''' and the flags read at its end decide whether to continue, escalate or stop.
    ''' </summary>
    Private Sub StartCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StartCommand.Click

        Dim lijn As Integer
        Dim blk As Integer
        Dim blkKol As Integer
        Dim blk1 As Integer
        Dim blk2 As Integer
        Dim rijXY, kolXY, ix, jx, kx As Integer
        Dim getalNr As Integer
        ' Start is turned off for the rest of the run; Herstart becomes the way back to a fresh
        ' grid.
        StartCommand.Enabled = False
        HerstartCommand.Enabled = True
        Dim R As Integer
        R = 1
        ' Grays all 81 cell texts; HerstartCommand_Click and InvoerCommand_Click set them back to
        ' a shared OLE color value.
        Do
            CellA(R).ForeColor = Drawing.Color.Gray
            CellB(R).ForeColor = Drawing.Color.Gray
            CellC(R).ForeColor = Drawing.Color.Gray
            CellD(R).ForeColor = Drawing.Color.Gray
            CellE(R).ForeColor = Drawing.Color.Gray
            CellF(R).ForeColor = Drawing.Color.Gray
            CellG(R).ForeColor = Drawing.Color.Gray
            CellH(R).ForeColor = Drawing.Color.Gray
            CellI(R).ForeColor = Drawing.Color.Gray
            R = R + 1
        Loop Until R = 10
        KOMPLEET = False
        NWGETAL = True
        CONTROL_UITZ = False
        CONTROL_NAKED = False
        ' Stall counter for the whole run: this handler raises it only by 10 per pass that places
        ' nothing and never lowers it, so after six such passes it is 60.
        uitz_gedaan = 0

        ' The loop ends when the grid is complete, or below when a pass placed no new number and
        ' uitz_gedaan is above 99, so the pass that raises it to 100 is still followed by one more.
        Do Until KOMPLEET = True

            ' Cleared at the start of every pass; the checks after the steps read it to tell
            ' whether this pass placed a number.
            NWGETAL = False
            MOG = 0
            HORIZON = True
            ' MOG counts along with getalNr, so the block-line scan runs once for each digit 1 to
            ' 9.
            For getalNr = 1 To 9
                MOG = MOG + 1
                GEVBLOKL = True
                ' The scan for one digit repeats while Proc_Bloklijnen reports GEVBLOKL True, and
                ' both inner loops stop early on that flag, so a hit restarts the horizontal bands
                ' before the vertical ones are tried.
                Do 'Until GEVBLOKL=False
                    GEVBLOKL = False
                    ' start loop voor getallen
                    ' 1. Horizontale bloklijnen
                    '   Rij
                    blk = 3
                    rij = 1
                    HORIZON = True
                    ' rij takes 1, 4 and 7, the top rows of the three horizontal bands of blocks.
                    Do Until blk < 1 Or GEVBLOKL = True
                        Call Proc_Bloklijnen(GEVBLOKL, MOG, rij, kol, HORIZON)
                        rij = rij + 3
                        blk = blk - 1
                    Loop
                    ' 2. Verticale bloklijnen
                    '   Kolom
                    blkKol = 3
                    kol = 1
                    HORIZON = False
                    ' kol takes 1, 4 and 7, the left columns of the three vertical bands.
                    Do Until blkKol < 1 Or GEVBLOKL = True
                        Call Proc_Bloklijnen(GEVBLOKL, MOG, rij, kol, HORIZON)
                        kol = kol + 3
                        blkKol = blkKol - 1
                    Loop
                Loop Until GEVBLOKL = False
            Next getalNr

            ' Doorlopen van blokken om te vervolmaken
            For lijn = 1 To 9
                ' Each row is passed to Proc_Lijnen with HORIZON True, then each column with
                ' HORIZON False below, so HORIZON is set before every call.
                HORIZON = True
                rij = lijn
                Call Proc_Lijnen(HORIZON, rij, kol)
            Next lijn

            For H = 1 To 9
                HORIZON = False
                kol = H
                Call Proc_Lijnen(HORIZON, rij, kol)
            Next H

            ' Passes the top-left cell of each 3 by 3 block to Proc_Blokken: (1,1), (1,4), (1,7),
            ' (4,1) and so on up to (7,7).
            rij = 1
            For blk1 = 1 To 3
                kol = 1
                For blk2 = 1 To 3
                    Call Proc_Blokken(rij, kol)
                    kol = kol + 3
                Next blk2
                rij = rij + 3
            Next blk1

            ' Proc_Cel is called for all 81 cells, row by row.
            rij = 1
            For rijXY = 1 To 9
                kol = 1
                For kolXY = 1 To 9
                    Call Proc_Cel(rij, kol)
                    kol = kol + 1
                Next kolXY
                rij = rij + 1
            Next rijXY


            ' With uitz_gedaan rising in steps of 10 from 0, this first holds on the pass after
            ' the sixth stall (60) and then on every later pass.
            If uitz_gedaan > 50 Then
                CONTROL_NAKED = True
            End If
            If CONTROL_NAKED = True Then

                ' tab_naked_adm is cleared to empty strings for all 9 by 9 cells before
                ' Proc_Invent_Naked refills it cell by cell, so the pair and triple steps see only
                ' this pass's inventory.
                For ix = 1 To 9
                    For jx = 1 To 9
                        tab_naked_adm(ix, jx) = ""
                    Next jx
                Next ix
                rij = 1
                For O = 1 To 9
                    kol = 1
                    For kx = 1 To 9
                        Call Proc_Invent_Naked(rij, kol)
                        kol = kol + 1
                    Next kx
                    rij = rij + 1
                Next O

                ' The three techniques are tried in order, each followed by a full Proc_Cel sweep
                ' with ctrl_NKD set to 2, 3 or 4; a later one runs only while NWGETAL is still
                ' False, so once a number is placed the rest wait for the next pass.
                Call Proc_NakedPair()
                ctrl_NKD = 2
                rij = 1
                For rijXY = 1 To 9
                    kol = 1
                    For kolXY = 1 To 9
                        Call Proc_Cel(rij, kol)
                        kol = kol + 1
                    Next kolXY
                    rij = rij + 1
                Next rijXY
                If NWGETAL = False Then
                    Call Proc_NakedTriple()
                    ctrl_NKD = 3
                    rij = 1
                    For rijXY = 1 To 9
                        kol = 1
                        For kolXY = 1 To 9
                            Call Proc_Cel(rij, kol)
                            kol = kol + 1
                        Next kolXY
                        rij = rij + 1
                    Next rijXY
                End If
                If NWGETAL = False Then
                    Call Proc_TripleVan3Paren()
                    ctrl_NKD = 4
                    rij = 1
                    For rijXY = 1 To 9
                        kol = 1
                        For kolXY = 1 To 9
                            Call Proc_Cel(rij, kol)
                            kol = kol + 1
                        Next kolXY
                        rij = rij + 1
                    Next rijXY
                End If
            End If

            ' In steps of 10, uitz_gedaan first exceeds 90 at 100, so a guess is tried only on the
            ' final pass the stall exit allows, and only when the check box is ticked.
            If Check_uitproberen.CheckState = CheckState.Checked And uitz_gedaan > 90 Then Call Proc_Uitproberen()
            If KOMPLEET = True Then
                If PROBEERUIT_OOIT = True Then
                    Opmerk.Text = " Sudoku succesvol ingevuld! (na een gok) "
                Else
                    Opmerk.Text = " Sudoku succesvol ingevuld! "
                End If
            Else
                ' Progress clears CONTROL_UITZ and CONTROL_NAKED but leaves uitz_gedaan unchanged.
                If NWGETAL = True Then
                    If CONTROL_UITZ = True Then
                        CONTROL_UITZ = False
                        CONTROL_NAKED = False
                    End If
                Else
                    If uitz_gedaan > 99 Then
                        Opmerk.Text = "Jammer niet genoeg kennis om de reeks op te lossen"
                        Exit Do
                    Else
                        CONTROL_UITZ = True
                        uitz_gedaan = uitz_gedaan + 10
                    End If
                End If
            End If
        Loop
        ' Also reached after the stall exit, so this message replaces the one set just before Exit
        ' Do.
        If KOMPLEET = False Then
            Opmerk.Text = "Jammer, waarschijnlijk is de invoer niet kompleet"
        End If
    End Sub


    ''' <summary>
    ''' Restores the cell colors and button states, then rebuilds the grid by rerunning the load
    ''' handler.
    ''' </summary>
    Private Sub HerstartCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HerstartCommand.Click
        Dim KRL As Integer
        For KRL = 1 To 9
            ' The same OLE color value that InvoerCommand_Click sets on every cell.
            CellA(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellB(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellC(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellD(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellE(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellF(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellG(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellH(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellI(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
        Next KRL

        StartCommand.Enabled = True
        HerstartCommand.Enabled = False
        Opmerk.Text = " Begin opnieuw met: Start "

        ' The grid comes back from the test-case file; when neither file exists, the load handler
        ' disables Start again and shows its entry prompt, overriding the enabling above.
        SudokuForm_Load(Me, New System.EventArgs())

    End Sub

    ''' <summary>
    ''' Clears the grid and its tables so a puzzle can be typed; BevInvoerCommand_Click must follow
    ''' to read the cells back, and Start stays hidden until then.
    ''' </summary>
    Private Sub InvoerCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles InvoerCommand.Click

        Dim tab_SUDO_NR_ix As Integer


        ' dit is de kleur van de opgelegde getallen
        Dim KRL As Integer
        For KRL = 1 To 9
            CellA(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellB(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellC(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellD(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellE(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellF(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellG(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellH(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
            CellI(KRL).ForeColor = Drawing.ColorTranslator.FromOle(&H80000008)
        Next KRL

        ' initialiseren eerste resultaat sudoku
        StartCommand.Visible = False
        HerstartCommand.Visible = False

        For tab_SUDO_NR_ix = 1 To 9
            tab_SUDO_NR(tab_SUDO_NR_ix) = 0
        Next

        ' Every cell is set to a single space, the marker BevInvoerCommand_Click treats as empty;
        ' because the arrays are indexed by K here, each pass of R blanks all 81 cell controls.
        For R = 1 To 9
            For K = 1 To 9
                tab_SUDO(R, K) = " "
                CellA(K).Text = tab_SUDO(R, K)
                CellB(K).Text = tab_SUDO(R, K)
                CellC(K).Text = tab_SUDO(R, K)
                CellD(K).Text = tab_SUDO(R, K)
                CellE(K).Text = tab_SUDO(R, K)
                CellF(K).Text = tab_SUDO(R, K)
                CellG(K).Text = tab_SUDO(R, K)
                CellH(K).Text = tab_SUDO(R, K)
                CellI(K).Text = tab_SUDO(R, K)
            Next K
        Next R

        For O = 1 To 9
            Oplos(O).Text = " "
        Next O

        Opmerk.Text = " Vul nu de velden in en sluit af met: Bevestig "

        ' Invoer and Bevestig alternate: each enables the other and disables itself.
        InvoerCommand.Enabled = False
        BevInvoerCommand.Enabled = True


    End Sub


    ''' <summary>
    ''' Reads the typed grid back into tab_SUDO, prepares it the same way as a loaded test file,
    ''' then shows Start.
    ''' </summary>
    Private Sub BevInvoerCommand_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BevInvoerCommand.Click

        InvoerCommand.Enabled = True
        StartCommand.Enabled = True
        ' Reset here too, since a typed puzzle does not go through the load handler that normally
        ' clears it.
        PROBEERUIT_OOIT = False

        ' For each cell, text other than a single space is trimmed, stored in tab_SUDO and passed
        ' to Proc_tab_oplos_aanvullen as a given; a single space is stored unchanged as the empty
        ' marker, matching what the load handler stores for spaces in the file.
        For R = 1 To 9
            For K = 1 To 9
                If K = 1 Then
                    If CellA(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellA(R).Text)
                        MOG = Trim(CellA(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellA(R).Text
                    End If
                End If
                If K = 2 Then
                    If CellB(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellB(R).Text)
                        MOG = Trim(CellB(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellB(R).Text
                    End If
                End If
                If K = 3 Then
                    If CellC(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellC(R).Text)
                        MOG = Trim(CellC(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellC(R).Text
                    End If
                End If
                If K = 4 Then
                    If CellD(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellD(R).Text)
                        MOG = Trim(CellD(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellD(R).Text
                    End If
                End If
                If K = 5 Then
                    If CellE(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellE(R).Text)
                        MOG = Trim(CellE(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellE(R).Text
                    End If
                End If
                If K = 6 Then
                    If CellF(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellF(R).Text)
                        MOG = Trim(CellF(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellF(R).Text
                    End If
                End If
                If K = 7 Then
                    If CellG(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellG(R).Text)
                        MOG = Trim(CellG(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellG(R).Text
                    End If
                End If
                If K = 8 Then
                    If CellH(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellH(R).Text)
                        MOG = Trim(CellH(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellH(R).Text
                    End If
                End If
                If K = 9 Then
                    If CellI(R).Text <> " " Then
                        tab_SUDO(R, K) = Trim(CellI(R).Text)
                        MOG = Trim(CellI(R).Text)
                        Call Proc_tab_oplos_aanvullen(MOG)
                    Else
                        tab_SUDO(R, K) = CellI(R).Text
                    End If
                End If
            Next
        Next

        Dim rij As Integer

        ' Same finishing steps as the load handler, so Start sees the tables in the same shape
        ' whichever way the grid arrived.
        For rij = 1 To 9
            Call Proc_OplosrijVullen(rij)
        Next
        Call Proc_ini_Uitzondering()

        ' initialiseren eerste resultaat sudoku
        StartCommand.Visible = True
        HerstartCommand.Visible = True
        BevInvoerCommand.Enabled = False
        Opmerk.Text = " Om te beginnen druk op: Start "
    End Sub


End Class
