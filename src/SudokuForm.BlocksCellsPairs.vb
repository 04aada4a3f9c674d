Partial Friend Class SudokuForm
	Inherits System.Windows.Forms.Form
	
	'definieer algemenen variabelen

	
	
	'blokken: (SUBRUTINE - Proc_Blokken)
	'geen cijfers in hoofdtabellen aangepast (CONTROL-BLOKKEN) >> de ingevoerde MODULE-TEKSTEN worden weergegeven
	Private Sub Proc_Blokken(ByRef rij As Integer, ByRef kol As Integer)
		Dim i As Integer
		Dim j As Integer
		Dim lus As Integer
		Dim x As Integer
		Dim teller_legeplek As Integer
		Dim teller_locaties As Integer
		Dim cijfer As Integer 'cijfer op een ingevulde plek
		Dim locatie_geident As Integer 'geidentificeerde locaties
		Dim locatie_geident_vorig As Integer
		Dim uitz_rij As Integer 'bewaar rij en kolom
		Dim uitz_kol As Integer 'bewaar rij en kolom
		Dim uitz_stap As Integer
		Dim uitz_verschil As Integer
		Dim uitz_blok As Integer
		Dim uitz_y As Integer
		
		'geef de volgende opdrachten indien het een controle-BLOKKEN betreft of niet
		If Me.Check_module.CheckState = CheckState.Checked Then
			Me.Opmerk.Text = " Module BLOKKEN "
		End If

		' Scans the 3x3 block with top-left (rij, kol) and places any missing digit that fits only
		' one empty spot. A " " in tab_SUDO marks an empty cell.
		cijfer = 0
		GEENLEGEPLEK = False
		GEVELEMENT = True
		Do While GEVELEMENT = True
			GEVELEMENT = False
			'initialiseer tabel_locaties tgv scan
			For i = 1 To 9
				tab_locatie(i) = 0
				tab_legeplek(i, 1) = 0
				tab_legeplek(i, 2) = 0
			Next i

			'initialiseer
			teller_legeplek = 0
			teller_locaties = 0
			uitz_rij = rij
			uitz_kol = kol
			'scan de blok op lege plekken en scan ook de tab_SUDO op aanwezige elementen
			For lus = 1 To 9
				teller_locaties = teller_locaties + 1 'volgend element
				' teller_locaties 1 to 9 maps row by row to offsets (i, j) from the top-left cell
				' (rij, kol). For example, 4 gives (1, 0) and 9 gives (2, 2).
				If teller_locaties = 1 Then
					i = 0
					j = 0
				End If
				If teller_locaties = 2 Then
					i = 0
					j = 1
				End If
				If teller_locaties = 3 Then
					i = 0
					j = 2
				End If
				If teller_locaties = 4 Then
					i = 1
					j = 0
				End If
				If teller_locaties = 5 Then
					i = 1
					j = 1
				End If
				If teller_locaties = 6 Then
					i = 1
					j = 2
				End If
				If teller_locaties = 7 Then
					i = 2
					j = 0
				End If
				If teller_locaties = 8 Then
					i = 2
					j = 1
				End If
				If teller_locaties = 9 Then
					i = 2
					j = 2
				End If
				
				If tab_SUDO(uitz_rij + i, uitz_kol + j) = " " Then 'lege plek
					teller_legeplek = teller_legeplek + 1
					tab_legeplek(teller_legeplek, 1) = teller_locaties
				Else 'cijferelement => plaats de locatie in de tab_locatie
					cijfer = CInt(tab_SUDO(uitz_rij + i, uitz_kol + j))
					tab_locatie(cijfer) = teller_locaties
				End If
			Next lus
			
			' A full block sets GEENLEGEPLEK, which skips the digit loop. GEVELEMENT stays False
			' and the sub returns.
			If teller_legeplek = 0 Then
				GEENLEGEPLEK = True
			End If
			
			R = 1
			Do While Not (R > 9 Or GEENLEGEPLEK)
				If tab_locatie(R) = 0 Then 'er is een ontbrekend cijfer gevonden
					MOG = CStr(R)
					uitz_stap = 1
					For lus = 1 To 9
						tab_legeplek(lus, 2) = 0
					Next lus
					EOT = False
					GEV = False
					'Lege Locaties zijn bekend: tab_legeplek
					Do While Not (uitz_stap > 9 Or EOT)
						locatie = tab_legeplek(uitz_stap, 1)
						
						If locatie <> 0 Then
							HORIZON = False 'Verticaal testen 
							If locatie = 1 Then
								i = 0
								j = 0
							End If
							If locatie = 2 Then
								i = 0
								j = 1
							End If
							If locatie = 3 Then
								i = 0
								j = 2
							End If
							If locatie = 4 Then
								i = 1
								j = 0
							End If
							If locatie = 5 Then
								i = 1
								j = 1
							End If
							If locatie = 6 Then
								i = 1
								j = 2
							End If
							If locatie = 7 Then
								i = 2
								j = 0
							End If
							If locatie = 8 Then
								i = 2
								j = 1
							End If
							If locatie = 9 Then
								i = 2
								j = 2
							End If
							baan = uitz_rij + i
							Proc_ZoekBaan(MOG, HORIZON, baan, GEV, x)
							If GEV = True Then
								'als het bestaat in de verticale kolom dan volgende
								tab_legeplek(uitz_stap, 2) = 1
							Else 'waarde bestaat niet in verticale kolom >> zoek horizontaal
								baan = uitz_kol + j
								HORIZON = True
								Proc_ZoekBaan(MOG, HORIZON, baan, GEV, x)
								If GEV = True Then
									tab_legeplek(uitz_stap, 2) = 1
								Else
									'waarde bestaat niet in verticale noch horizontale baan? > ga in UITZ-module indien TRUE
									If CONTROL_UITZ = True Then
										Proc_ZoekUitzLocatie(MOG, (uitz_rij + i), (uitz_kol + j), GEV)
										If GEV = True Then
											tab_legeplek(uitz_stap, 2) = 1
										End If
									End If
								End If
							End If
						Else
							EOT = True
						End If
						uitz_stap = uitz_stap + 1
					Loop
					'Tel alle GEV =1 locaties en bewaar de index van de overige locaties
					uitz_blok = 0
					For uitz_y = 1 To teller_legeplek
						If (tab_legeplek(uitz_y, 2) = 1) Then
							uitz_blok = uitz_blok + 1
						Else
							' Keeps the two latest spots that were not ruled out. When one spot
							' remains, locatie_geident is that spot; when two remain, these are
							' the pair used below.
							locatie_geident_vorig = locatie_geident
							locatie_geident = tab_legeplek(uitz_y, 1)
						End If
					Next uitz_y
					
					' If only one of the teller_legeplek empty spots is not ruled out, the digit
					' must go there. Example: 4 empty spots with 3 marked 1 places MOG.
					If (uitz_blok = teller_legeplek - 1) Then 'slechts 1 locatie over => locatie gevonden ===> BLOK
						If locatie_geident = 1 Then
							i = 0
							j = 0
						End If
						If locatie_geident = 2 Then
							i = 0
							j = 1
						End If
						If locatie_geident = 3 Then
							i = 0
							j = 2
						End If
						If locatie_geident = 4 Then
							i = 1
							j = 0
						End If
						If locatie_geident = 5 Then
							i = 1
							j = 1
						End If
						If locatie_geident = 6 Then
							i = 1
							j = 2
						End If
						If locatie_geident = 7 Then
							i = 2
							j = 0
						End If
						If locatie_geident = 8 Then
							i = 2
							j = 1
						End If
						If locatie_geident = 9 Then
							i = 2
							j = 2
						End If
						
						If CONTROL_UITZ = True Then
							Opmerk.Text = " Module BLOKKEN mbv uitz tabel "
						End If
						'plaats MOG in tab_SUDO alsook in het hoofdscherm
						tab_SUDO(uitz_rij + i, uitz_kol + j) = MOG
						Proc_tab_oplos_aanvullen(MOG)
						Proc_OplosrijVullen(MOG)
						Proc_SchermVullen((uitz_rij + i), (uitz_kol + j))
						GEVELEMENT = True
						' Set to 9 so the increment below ends the digit loop. GEVELEMENT then
						' rescans the block, because the new digit changes which spots and digits
						' are left.
						R = 9 'moet vanaf hier niet meer controleren
						'reset uitz_geval
						If CONTROL_UITZ = True Then
							uitz_gedaan = 0
							Proc_ini_Uitzondering()
							' With the exception table in use, only one digit is placed per call.
							' The table is cleared and the outer loop ends.
							GEVELEMENT = False
							CONTROL_UITZ = False
						End If
					Else
						If CONTROL_UITZ = True Then
							'nakijken of er 2 locaties overblijven voor 1 MOG
							uitz_blok = teller_legeplek - uitz_blok
							If uitz_blok = 2 Then
								' Positions are numbered row by row inside the block (1-3 top, 4-6
								' middle, 7-9 bottom). The two remaining spots come in scan order,
								' so their gap gives the shape: +1 is adjacent in a row, +2 is the
								' two ends of a row, +3 is adjacent in a column, +6 is the two
								' ends of a column.
								If locatie_geident = locatie_geident_vorig + 1 Then
									' Positions 3-4 and 6-7 also differ by one, but they lie in
									' different block rows, so they are left out here.
									If Not (locatie_geident_vorig = 3 Or locatie_geident_vorig = 6) Then
										'splits VERTICAAL
										If (locatie_geident = 2 Or locatie_geident = 3) Then
											' uitzrij is the shared row offset and uitz_verschil
											' is the column offset of the later spot. Spots 5 and
											' 6 give uitzrij 1 and uitz_verschil 2.
											uitzrij = 0
											uitz_verschil = 1
											If locatie_geident = 3 Then 'nog een kolom verder
												uitz_verschil = uitz_verschil + 1
											End If
										End If
										If (locatie_geident = 5 Or locatie_geident = 6) Then
											uitzrij = 1
											uitz_verschil = 1
											If locatie_geident = 6 Then 'nog een kolom verder
												uitz_verschil = uitz_verschil + 1
											End If
										End If
										If (locatie_geident = 8 Or locatie_geident = 9) Then
											uitzrij = 2
											uitz_verschil = 1
											If locatie_geident = 9 Then 'nog een kolom verder
												uitz_verschil = uitz_verschil + 1
											End If
										End If
										HORIZON = False
										GESPLETEN = False
										Proc_UitzonderBaan(MOG, HORIZON, (uitz_rij + uitzrij), (uitz_kol + uitz_verschil), GESPLETEN)
										uitz_gedaan = uitz_gedaan + 1
										uitzMOG = MOG
									End If
								Else
									If locatie_geident = locatie_geident_vorig + 2 Then
										' Only starts 1, 4 and 7 stay inside one row with a gap of
										' two. GESPLETEN is True here because a cell lies between
										' the two spots.
										If Not (locatie_geident_vorig = 2 Or locatie_geident_vorig = 3 Or locatie_geident_vorig = 5 Or locatie_geident_vorig = 6) Then
											If locatie_geident = 3 Then
												uitzrij = 0
												uitz_verschil = 2
											End If
											If locatie_geident = 6 Then
												uitzrij = 1
												uitz_verschil = 2
											End If
											If locatie_geident = 9 Then
												uitzrij = 2
												uitz_verschil = 2
											End If
											HORIZON = False
											GESPLETEN = True
											Proc_UitzonderBaan(MOG, HORIZON, (uitz_rij + uitzrij), (uitz_kol + uitz_verschil), GESPLETEN)
											uitz_gedaan = uitz_gedaan + 1
											uitzMOG = MOG
										End If
									Else
										If locatie_geident = locatie_geident_vorig + 3 Then
											'splits HORIZONTAAL
											If (locatie_geident = 4 Or locatie_geident = 7) Then
												uitzkol = 0
												uitz_verschil = 1
												If locatie_geident = 7 Then 'nog een rij verder
													uitz_verschil = uitz_verschil + 1
												End If
											End If
											If (locatie_geident = 5 Or locatie_geident = 8) Then
												uitzkol = 1
												uitz_verschil = 1
												If locatie_geident = 8 Then 'nog een rij verder
													uitz_verschil = uitz_verschil + 1
												End If
											End If
											If (locatie_geident = 6 Or locatie_geident = 9) Then
												uitzkol = 2
												uitz_verschil = 1
												If locatie_geident = 9 Then 'nog een rij verder
													uitz_verschil = uitz_verschil + 1
												End If
											End If
											HORIZON = True
											GESPLETEN = False
											' Unlike the row case, this call passes the column
											' first and the row second.
											Proc_UitzonderBaan(MOG, HORIZON, (uitz_kol + uitzkol), (uitz_rij + uitz_verschil), GESPLETEN)
											uitz_gedaan = uitz_gedaan + 1
											uitzMOG = MOG
										Else
											If locatie_geident = locatie_geident_vorig + 6 Then
												'splits HORIZONTAAL
												If (locatie_geident = 7) Then
													uitzkol = 0
													uitz_verschil = 2
												End If
												If (locatie_geident = 8) Then
													uitzkol = 1
													uitz_verschil = 2
												End If
												If (locatie_geident = 9) Then
													uitzkol = 2
													uitz_verschil = 2
												End If
												HORIZON = True
												GESPLETEN = True
												Proc_UitzonderBaan(MOG, HORIZON, (uitz_kol + uitzkol), (uitz_rij + uitz_verschil), GESPLETEN)
												uitz_gedaan = uitz_gedaan + 1
												uitzMOG = MOG
											End If
										End If
									End If
								End If
							End If
						End If
					End If
				End If
				R = R + 1
			Loop
		Loop 'Gevelement
	End Sub
	
	'*SUBRUTINES - Plaats alle elementen in CEL   ----------------------------------
	Private Sub Proc_Cel(ByRef rij As Integer, ByRef kol As Integer)
		Dim STAP As Integer
		Dim MOG_temp As String
		Dim uitz_tel As Integer
		MOG_temp = ""
		Dim x As Integer
		
		'geef opdrachten indien het een controle-BLOKKEN betreft of niet
		If Me.Check_module.CheckState = CheckState.Checked Then
			Me.Opmerk.Text = " Module CEL "
		End If
		
		' Tries all nine digits for this empty cell. A digit counts as ruled out when a row,
		' column or block search, or the exception table under CONTROL_UITZ, returns GEV True.
		If tab_SUDO(rij, kol) = " " Then
			STAP = 1
			uitz_tel = 0
			GEV = False
			Do While STAP <= 9
				MOG = CStr(STAP)
				baan = rij
				HORIZON = False
				Proc_ZoekBaan(MOG, HORIZON, baan, GEV, x)
				If GEV = True Then
					uitz_tel = uitz_tel + 1
				Else
					baan = kol
					HORIZON = True
					Proc_ZoekBaan(MOG, HORIZON, baan, GEV, x)
					If GEV = True Then
						uitz_tel = uitz_tel + 1
					Else
						locatie = CStr(kol)
						HORIZON = True
						Proc_ZoekBlok(MOG, HORIZON, rij, locatie, GEV)
						If GEV = True Then
							uitz_tel = uitz_tel + 1
						Else
							'twijfel nog eventueel uitzondering_module
							If CONTROL_UITZ = True Then
								Proc_ZoekUitzLocatie(MOG, rij, kol, GEV)
								If GEV = True Then
									uitz_tel = uitz_tel + 1
								Else
									MOG_temp = MOG
								End If
							Else
								MOG_temp = MOG
							End If
						End If
					End If
				End If
				STAP = STAP + 1
			Loop 'zoekt alle waarden af om na te kijken welk cijfer ontbreekt
			' 8 van de 9 uitgesloten => enige overblijvende waarde gevonden
			If uitz_tel = 8 Then
				'geef de MOG in het hoofdscherm alsook in de tabel SUDO
				MOG = MOG_temp
				If CONTROL_UITZ = True Then
					Me.Opmerk.Text = " Module CEL mbv uitzondering tabel "
				End If
				If CONTROL_NAKED = True Then
					If ctrl_NKD = 2 Then
						Me.Opmerk.Text = " Module CEL --> Naked Pair "
					End If
					If ctrl_NKD = 3 Then
						Me.Opmerk.Text = " Module CEL --> Naked Triple "
					End If
					If ctrl_NKD = 4 Then
						Me.Opmerk.Text = " Module CEL --> Naked Triple *3pairs* "
					End If
				End If
				tab_SUDO(rij, kol) = MOG
				Proc_tab_oplos_aanvullen(MOG)
				Proc_OplosrijVullen(MOG)
				Proc_SchermVullen(rij, kol)
				' After a placement the exception state and both control flags are reset, so later
				' searches start again from the plain board.
				uitz_gedaan = 0
				Proc_ini_Uitzondering()
				CONTROL_UITZ = False
				CONTROL_NAKED = False
			End If
		End If 'EINDE SUBRUTINE CEL
	End Sub
	
	
	'*******************FUNCTIE: PAIR UITPROBEER
	'zoek eerst de paren per blok en vul tab_uitprobeerpaar ; probeer daarna de eerste optie uit
	Private Sub Proc_Uitproberen()
		
		Dim STAP As Integer
		Dim uitz_y As Integer
		Dim uitz_xy As Integer
		'geef opdrachten indien het een controle-BLOKKEN betreft of niet
		If Me.Check_module.CheckState = CheckState.Checked Then
			Me.Opmerk.Text = " Module Uitproberen "
		End If

		PROBEERUIT = False
		PROBEERUIT_ONTHOUDEN = False
		'kopieer tabel naar andere tab
		For K = 1 To 9
			For R = 1 To 9
				' The board is copied before the trial digit is written, so tab_kopie_SUDO keeps
				' the state without the guess.
				tab_kopie_SUDO(R, K) = tab_SUDO(R, K)
			Next R
		Next K
		
		' rij and kol here are the class fields and are overwritten. The loops visit the top-left
		' cells (1,1), (1,4), (1,7), (4,1) and so on up to (7,7).
		rij = 1
		' UP is reset here and then used as the number of filled rows in tab_uitprobeerpaar.
		UP = 0
		For uitz_y = 1 To 3 '1e lus
			kol = 1
			For uitz_xy = 1 To 3
				Proc_Zoek2legeplekPerBlok(rij, kol)
				kol = kol + 3
			Next uitz_xy
			rij = rij + 3
		Next uitz_y
		
		For STAP = 1 To UP
			
			up1 = tab_uitprobeerpaar(STAP, 1)
			up2 = tab_uitprobeerpaar(STAP, 2)
			uitprobeeroptie1 = tab_uitprobeerpaar(STAP, 3)
			uitprobeeroptie2 = tab_uitprobeerpaar(STAP, 4)
			'bereken de rij-kolom
			posUPR = CShort(Mid$(up1, 1, 1))
			posUPK = CShort(Mid$(up1, 2, 1))

			PROBEERUIT = True
			PROBEERUIT_ONTHOUDEN = True 'globale variabele: indien eens true; dan nog true.
			PROBEERUIT_OOIT = True
			
		Next STAP
		
		' After the loop the fields hold the last entry, and only its first option is placed. With
		' UP = 0, PROBEERUIT stays False and the board is unchanged.
		If PROBEERUIT = True Then
			tab_SUDO(posUPR, posUPK) = uitprobeeroptie1
			Proc_tab_oplos_aanvullen(uitprobeeroptie1)
			Proc_OplosrijVullen(uitprobeeroptie1)

			'Plaats het in SUDOKU op het scherm
			Proc_SchermVullen(posUPR, posUPK)
			uitz_gedaan = 0
			Proc_ini_Uitzondering()
			CONTROL_UITZ = False
			CONTROL_NAKED = False
		End If
	End Sub
	
	'*******************FUNCTIE: INVENTARIS NAKED
	Private Sub Proc_Invent_Naked(ByRef rij As Integer, ByRef kol As Integer)
		Dim STAP As Integer
		Dim uitz_admin As String
		Dim x As Integer
		Dim uitz_MOG As String
		Dim uitz_tel As Integer
		Dim uitz_tel_voorwaarde2 As Integer
		' Records this empty cell's remaining candidates as one string in tab_naked_adm, for
		' example "37" for digits 3 and 7. Only cells with 2, 3 or 4 candidates are recorded.
		If tab_SUDO(rij, kol) = " " Then 'Zoek welke MOGen op deze plek mogelijk zijn
			STAP = 1
			uitz_tel_voorwaarde2 = 0
			uitz_tel = 0
			GEV = False
			Do While STAP <= 9
				MOG = CStr(STAP)
				baan = rij
				HORIZON = False
				Proc_ZoekBaan(MOG, HORIZON, baan, GEV, x)
				If GEV = True Then
					uitz_tel = uitz_tel + 1
				Else
					baan = kol
					HORIZON = True
					Proc_ZoekBaan(MOG, HORIZON, baan, GEV, x)
					If GEV = True Then
						uitz_tel = uitz_tel + 1
					Else
						locatie = CStr(kol)
						HORIZON = True
						Proc_ZoekBlok(MOG, HORIZON, rij, locatie, GEV)
						If GEV = True Then
							uitz_tel = uitz_tel + 1
						Else
							'twijfel nog eventueel uitzondering_module
							If CONTROL_NAKED = True Then
								Proc_ZoekUitzLocatie(MOG, rij, kol, GEV)
								If GEV = True Then
									uitz_tel = uitz_tel + 1
									tab_nakedMOG(STAP) = MOG
								Else
									uitz_tel_voorwaarde2 = uitz_tel_voorwaarde2 + 1
									' Candidates are stored from index 1 in ascending order, so
									' equal candidate sets give equal strings, which
									' Proc_NakedPair compares.
									tab_nakedMOG(uitz_tel_voorwaarde2) = MOG
								End If
							Else
								uitz_MOG = MOG
							End If
						End If
					End If
				End If
				STAP = STAP + 1
			Loop
			
			' 7 ruled out leaves two candidates, 6 leaves three and 5 leaves four.
			If uitz_tel = 7 Then
				uitz_admin = tab_nakedMOG(1) + tab_nakedMOG(2)
				tab_naked_adm(rij, kol) = uitz_admin
			End If
			
			If uitz_tel = 6 Then
				uitz_admin = tab_nakedMOG(1) + tab_nakedMOG(2) + tab_nakedMOG(3)
				tab_naked_adm(rij, kol) = uitz_admin
			End If
			
			
			If uitz_tel = 5 Then
				uitz_admin = tab_nakedMOG(1) + tab_nakedMOG(2) + tab_nakedMOG(3) + tab_nakedMOG(4)
				tab_naked_adm(rij, kol) = uitz_admin
			End If
			
		End If
	End Sub
	
	'*******************SUBRUTINE UITZONDERING: NAKED PAIR
	' = plaats waarbij bepaalde cijfers maar op 2 plaatsen mogen/kunnen staan
	Private Sub Proc_NakedPair()
		Dim uitz_rij As Integer
		Dim uitz_kol As Integer
		Dim uitz_rij_volg As Integer
		Dim uitz_kol_volg As Integer
		Dim uitz_rij1 As Integer
		Dim uitz_kol1 As Integer
		Dim uitz_rij2 As Integer
		Dim uitz_kol2 As Integer
		Dim nPaar As Integer
		Dim uitz_MOG As Integer
		Dim uitz_pos1 As Integer
		Dim uitz_pos2 As Integer
		Dim uitz_control_MOG As Integer
		Dim tab_naked_pair(3240, 3) As Integer
		Dim uitz_MOG_STRING(9) As String
		Dim uitz_rij1_string As String
		Dim uitz_rij2_string As String
		Dim uitz_x As Integer, uitz_xx As Integer
		'geef opdrachten indien het een controle-BLOKKEN betreft of niet
		If Me.Check_module.CheckState = CheckState.Checked Then
			Me.Opmerk.Text = " Module Naked Pair "
		End If
		nPaar = 1 '1e naked pair bepalen
		uitz_rij1_string = " "
		uitz_rij2_string = " "
		' Compares every cell with every later cell, so each matching pair is recorded once and
		' there are at most 81*80/2 comparisons.
		For uitz_x = 1 To 81
			Proc_bep_pos(uitz_x, uitz_rij, uitz_kol)
			uitz_rij1_string = tab_naked_adm(uitz_rij, uitz_kol)
			If Not (uitz_rij1_string = "") Then 'het mag niet leeg zijn!
				uitz_xx = uitz_x + 1
				Do While uitz_xx <= 81
					Proc_bep_pos(uitz_xx, uitz_rij_volg, uitz_kol_volg)
					uitz_rij2_string = tab_naked_adm(uitz_rij_volg, uitz_kol_volg)
					If Not (uitz_rij2_string = "") Then
						If uitz_rij1_string = uitz_rij2_string Then
							'geeft cijfers en SUDO-positie van beide posities door
							tab_naked_pair(nPaar, 1) = uitz_rij1_string
							tab_naked_pair(nPaar, 2) = uitz_rij & uitz_kol
							tab_naked_pair(nPaar, 3) = uitz_rij_volg & uitz_kol_volg
							nPaar = nPaar + 1
						End If
					End If
					uitz_xx = uitz_xx + 1
				Loop
			End If
		Next uitz_x

		For uitz_x = 1 To nPaar - 1
			uitz_MOG = tab_naked_pair(uitz_x, 1)
			uitz_control_MOG = 1
			' Splits the number back into digits. uitz_control_MOG ends one past the digit count,
			' so 3 means exactly two candidates.
			Do While Not (Mid$(CStr(uitz_MOG), uitz_control_MOG, 1) = "")
				uitz_MOG_STRING(uitz_control_MOG) = Mid$(CStr(uitz_MOG), uitz_control_MOG, 1)
				uitz_control_MOG = uitz_control_MOG + 1
			Loop
			uitz_pos1 = tab_naked_pair(uitz_x, 2)
			uitz_rij1 = CInt(Mid$(CStr(uitz_pos1), 1, 1))
			uitz_kol1 = CInt(Mid$(CStr(uitz_pos1), 2, 1))
			uitz_pos2 = tab_naked_pair(uitz_x, 3)
			uitz_rij2 = CInt(Mid$(CStr(uitz_pos2), 1, 1))
			uitz_kol2 = CInt(Mid$(CStr(uitz_pos2), 2, 1))
			'volgende voorwaarden gelden alleen wanneer er 2 MOG's zijn
			If uitz_control_MOG = 3 Then
				' A pair in the same row passes that row and both columns; a pair in the same
				' column passes that column and both rows. Pairs that share only a block are not
				' handled.
				If uitz_rij1 = uitz_rij2 Then 'zelfde rij
					uitz_control_MOG = 1
					Do While Not (uitz_MOG_STRING(uitz_control_MOG) = "" Or uitz_control_MOG > 2)
						HORIZON = False
						Proc_UitzNakedBaan(uitz_MOG_STRING(uitz_control_MOG), HORIZON, uitz_rij1, uitz_kol1, uitz_kol2)
						uitz_control_MOG = uitz_control_MOG + 1
					Loop
				End If
				If uitz_kol1 = uitz_kol2 Then 'zelfde kolom
					uitz_control_MOG = 1
					Do While Not (uitz_MOG_STRING(uitz_control_MOG) = "" Or uitz_control_MOG > 2)
						HORIZON = True
						Proc_UitzNakedBaan(uitz_MOG_STRING(uitz_control_MOG), HORIZON, uitz_kol1, uitz_rij1, uitz_rij2)
						uitz_control_MOG = uitz_control_MOG + 1
					Loop
				End If
			End If 'enkel indien naked pair aanwezig
		Next uitz_x
	End Sub
End Class
