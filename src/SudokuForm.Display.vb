' Updates the sudoku display as digits are placed. tab_SUDO_NR holds a per-digit placement count.
' Once a digit's count reaches nine, that digit is written into the Oplos row. Proc_SchermVullen
' copies a filled value from tab_SUDO into its grid control, raises NWGETAL, and sets KOMPLEET
' when all nine counts read nine. KOMPLEET only sees the counts as they stand when that check
' runs.
Partial Friend Class SudokuForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Counts one more placement of the digit in MOG. For example, "4" adds one to tab_SUDO_NR(4).
	''' An empty MOG changes nothing; any other MOG must convert to an index of tab_SUDO_NR.
	''' </summary>
	Private Sub Proc_tab_oplos_aanvullen(ByRef MOG As String)
		If Not MOG = "" Then
			tab_SUDO_NR(CInt(MOG)) = tab_SUDO_NR(CInt(MOG)) + 1
		End If
	End Sub

	Private Sub Proc_OplosrijVullen(ByRef MOG As String)

		' MOG is compared as a number against each case. Digit d is shown in Oplos.Item(d) only
		' when its count is exactly 9, so a seventh 3 leaves Oplos.Item(3) unchanged. Values
		' outside 1 to 9 match no case.
		Select Case MOG
			Case 1
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(1).Text = "1"
				End If
			Case 2
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(2).Text = "2"
				End If
			Case 3
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(3).Text = "3"
				End If
			Case 4
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(4).Text = "4"
				End If
			Case 5
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(5).Text = "5"
				End If
			Case 6
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(6).Text = "6"
				End If
			Case 7
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(7).Text = "7"
				End If
			Case 8
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(8).Text = "8"
				End If
			Case 9
				If tab_SUDO_NR(CInt(MOG)) = 9 Then
					Oplos.Item(9).Text = "9"
				End If
		End Select

	End Sub

	Private Sub Proc_SchermVullen(ByRef rij As Integer, ByRef kol As Integer)

		' kol picks the control array, from 1 for CellA through 9 for CellI, and rij picks the
		' control within it. A kol outside 1 to 9 updates no cell.
		If kol = 1 Then
			Me.CellA.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellA.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 2 Then
			Me.CellB.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellB.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 3 Then
			Me.CellC.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellC.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 4 Then
			Me.CellD.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellD.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 5 Then
			Me.CellE.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellE.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 6 Then
			Me.CellF.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellF.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 7 Then
			Me.CellG.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellG.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 8 Then
			Me.CellH.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellH.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		If kol = 9 Then
			Me.CellI.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellI.Item(rij).ForeColor = System.Drawing.Color.Red
		End If
		' The MsgBox is modal, so the red value stays on screen while it is open. Without the
		' check box, the colour is reset later in this same call, with no message handling in
		' between.
		If Me.Check_tussenstap.CheckState = System.Windows.Forms.CheckState.Checked Then
			MsgBox("Getal in rij: " & Str(rij) & "  en kolom: " & Str(kol) & "  is gevuld.    ", MsgBoxStyle.Information, "Gevonden SUDOKU getal !")
		End If
		' Writes the value again and swaps red for the colour from the OLE value. Only the pause
		' above leaves the red highlight visible.
		If kol = 1 Then
			Me.CellA.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellA.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 2 Then
			Me.CellB.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellB.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 3 Then
			Me.CellC.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellC.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 4 Then
			Me.CellD.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellD.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 5 Then
			Me.CellE.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellE.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 6 Then
			Me.CellF.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellF.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 7 Then
			Me.CellG.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellG.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 8 Then
			Me.CellH.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellH.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		If kol = 9 Then
			Me.CellI.Item(rij).Text = CStr(tab_SUDO(rij, kol))
			Me.CellI.Item(rij).ForeColor = System.Drawing.ColorTranslator.FromOle(&H80000008)
		End If
		' Set on every call, even when kol matched no column.
		NWGETAL = True
		' KOMPLEET is only ever set here, never cleared.
		If tab_SUDO_NR(1) = 9 And tab_SUDO_NR(2) = 9 And tab_SUDO_NR(3) = 9 And tab_SUDO_NR(4) = 9 And tab_SUDO_NR(5) = 9 And tab_SUDO_NR(6) = 9 And tab_SUDO_NR(7) = 9 And tab_SUDO_NR(8) = 9 And tab_SUDO_NR(9) = 9 Then
			KOMPLEET = True
		End If
	End Sub
End Class
