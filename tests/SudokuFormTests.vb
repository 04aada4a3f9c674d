<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives SudokuForm as a person would: cell texts, check boxes and button clicks, then reads the
''' cells (CellA to CellI are columns 1 to 9, the index is the row), Kompleet (Oplos) and Opmerk.
''' Grids are written row by row as 81 characters, "." for an empty cell.
''' </summary>
Public Class SudokuFormTests
    Implements IDisposable

    ' MONO_IOMAP=all (set by the README's test command) finds the form's C:\tmp path here, below the
    ' working folder.
    Private Const TestFile As String = "C:/tmp/SudokuTestCase.txt"
    Private Const Puzzle As String = "53..7....6..195....98....6.8...6...34..8.3..17...2...6.6....28....419..5....8..79"
    Private Const Solution As String = "534678912672195348198342567859761423426853791713924856961537284287419635345286179"
    ' The solution with three cells open, so Kompleet shows the other six digits from the start.
    Private Const NearlyFull As String = "53.67891267219534819834256785976142342685379171392485696153728428741963534528.17."
    Private Const Stalling As String = "4839216579673458212518764935481329767295641381367982453726.95.4.142537.9.954.73.2"
    Private Const Gambled As String = "483921657967345821251876493548132976729564138136798245372619584814253769695487312"
    Private Const AskForInvoer As String = " Druk op: Invoer.  Voer daarna de Sudoku getallen in. "
    Private Const Unfinished As String = "Jammer, waarschijnlijk is de invoer niet kompleet"

    Private ReadOnly forms As New List(Of SudokuForm)

    Public Sub New()
        Dispose()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In forms
            f.Close()
        Next
        If IO.File.Exists(TestFile) Then IO.File.Delete(TestFile)
    End Sub

    Private Function Opened() As SudokuForm
        Dim f As New SudokuForm
        forms.Add(f)
        f.Show()
        Return f
    End Function

    Private Function Loaded(givens As String) As SudokuForm
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(TestFile))
        IO.File.WriteAllLines(TestFile, Enumerable.Range(0, 9).Select(Function(r) givens.Substring(9 * r, 9).Replace("."c, " "c)))
        Return Opened()
    End Function

    Private Function Typed(givens As String) As SudokuForm
        Dim f = Opened()
        TypeInto(f, givens)
        Return f
    End Function

    Private Shared Sub TypeInto(f As SudokuForm, givens As String)
        f.InvoerCommand.PerformClick()
        For i = 0 To 80
            If givens(i) <> "."c Then Cell(f, i).Text = givens(i)
        Next
        f.BevInvoerCommand.PerformClick()
    End Sub

    ' Cell i of the grid, counted row by row from 0.
    Private Shared Function Cell(f As SudokuForm, i As Integer) As TextBox
        Return {f.CellA, f.CellB, f.CellC, f.CellD, f.CellE, f.CellF, f.CellG, f.CellH, f.CellI}(i Mod 9)(CShort(i \ 9 + 1))
    End Function

    Private Shared Function Grid(f As SudokuForm) As String
        Return String.Concat(Enumerable.Range(0, 81).Select(Function(i) Cell(f, i).Text.Trim().PadLeft(1, "."c)))
    End Function

    Private Shared Function Kompleet(f As SudokuForm) As String
        Return String.Concat(Enumerable.Range(1, 9).Select(Function(i) f.Oplos(CShort(i)).Text))
    End Function

    <Fact>
    Public Sub Start_without_test_file_shows_an_empty_grid_and_asks_for_Invoer()
        Dim f = Opened()
        Assert.Equal("Sudoku Blad", f.Text)
        Assert.Equal(New String("."c, 81), Grid(f))
        Assert.False(f.StartCommand.Enabled)
        Assert.Equal(AskForInvoer, f.Opmerk.Text)
    End Sub

    <Fact>
    Public Sub Start_with_test_file_shows_its_givens_and_the_digits_given_nine_times()
        Dim f = Loaded(NearlyFull)
        Assert.Equal(NearlyFull, Grid(f))
        Assert.Equal("123 5 78 ", Kompleet(f))
        Assert.True(f.StartCommand.Enabled)
    End Sub

    <Fact>
    Public Sub Invoer_clears_the_grid_for_typing()
        Dim f = Loaded(NearlyFull)
        f.InvoerCommand.PerformClick()
        Assert.True(Enumerable.Range(0, 81).All(Function(i) Cell(f, i).Text = " "))
        Assert.Equal(New String(" "c, 9), Kompleet(f))
        Assert.False(f.StartCommand.Visible)
        Assert.False(f.HerstartCommand.Visible)
        Assert.False(f.InvoerCommand.Enabled)
        Assert.True(f.BevInvoerCommand.Enabled)
        Assert.Equal(" Vul nu de velden in en sluit af met: Bevestig ", f.Opmerk.Text)
    End Sub

    <Fact>
    Public Sub Bevestig_takes_the_typed_givens_and_leaves_single_spaces_empty()
        Dim f = Typed(NearlyFull)
        Assert.Equal("123 5 78 ", Kompleet(f))
        Assert.True(f.StartCommand.Visible And f.StartCommand.Enabled And f.HerstartCommand.Visible)
        Assert.False(f.BevInvoerCommand.Enabled)
        Assert.Equal(" Om te beginnen druk op: Start ", f.Opmerk.Text)
        f.StartCommand.PerformClick()
        Assert.Equal(Solution, Grid(f))
    End Sub

    ' A typed grid starts afresh: the exception table and the guess flag of the solve before it
    ' are not carried over.
    <Fact>
    Public Sub Bevestig_starts_afresh_after_an_earlier_solve()
        Dim f = Typed("..9.6.5.8.6..917......5.......4.6.21.8...3....2..15..65....7.83..7...19.4.8.39..7")
        f.StartCommand.PerformClick()
        Assert.Equal(Unfinished, f.Opmerk.Text)
        TypeInto(f, "...4..1...1..38..4...5..3...7.39...83.2....798.....53.437....6.9.6.2..41.....4...")
        f.StartCommand.PerformClick()
        Dim solved = "783469125215738694649512387574396218362185479891247536437951862956823741128674953"
        Assert.All(Grid(f).Zip(solved, Function(placed, digit) placed = "."c OrElse placed = digit), AddressOf Assert.True)
        f.Check_uitproberen.Checked = True
        TypeInto(f, Stalling)
        f.StartCommand.PerformClick()
        Assert.Equal(" Sudoku succesvol ingevuld! (na een gok) ", f.Opmerk.Text)
        f.Check_uitproberen.Checked = False
        TypeInto(f, ".14...356..3..5948.5..631.......2..43.5.18.9.192.47.6.4.7.31..59....64.15..7842..")
        f.StartCommand.PerformClick()
        Assert.Equal(" Sudoku succesvol ingevuld! ", f.Opmerk.Text)
    End Sub

    <Fact>
    Public Sub Start_solves_a_grid_that_its_techniques_finish()
        Dim f = Loaded(Puzzle)
        f.StartCommand.PerformClick()
        Assert.Equal(Solution, Grid(f))
        Assert.Equal("123456789", Kompleet(f))
        Assert.Equal(" Sudoku succesvol ingevuld! ", f.Opmerk.Text)
        Assert.Equal(Drawing.Color.FromArgb(128, 128, 128).ToArgb(), f.CellA(1).ForeColor.ToArgb())
        Assert.False(f.StartCommand.Enabled)
        Assert.True(f.HerstartCommand.Enabled)
    End Sub

    ' Too few givens stall the passes; a contradiction typed by mistake reaches the dead end of the
    ' block lines, which outside a guess must end the solve instead of repeating itself. With every
    ' 1, 2 and 3 open, the naked pair finds 351 equal pairs and the naked triple 27 triples.
    <Theory>
    <InlineData("53..7....6..195.............................................................8..79")>
    <InlineData("1...........1...........234......................................................")>
    <InlineData("5.46789..67..95.48.98.4.56785976.4..4.685.79.7..9.485696.5.7.84.874.96.5.45.86.79")>
    Public Sub Start_gives_up_on_a_grid_it_cannot_finish(givens As String)
        Dim f = Typed(givens)
        ' With the module notes on, every round of the dead end changes the note.
        f.Check_module.Checked = True
        Dim deadEnds = 0
        AddHandler f.Opmerk.TextChanged, Sub()
                                             If f.Opmerk.Text = " Fout hersteld na mislukte gok " Then deadEnds += 1
                                             If deadEnds > 100 Then Throw New TimeoutException("the solve does not end")
                                         End Sub
        f.StartCommand.PerformClick()
        Assert.Equal(Unfinished, f.Opmerk.Text)
        Assert.Contains(".", Grid(f))
    End Sub

    ' The second grid, with two solutions, only ever raises uitz_gedaan by 10 a pass, so the guess
    ' comes in the pass after it reaches 100.
    <Theory>
    <InlineData(Stalling, Gambled)>
    <InlineData(".2418.753371245986.8537.241542617839719538462863924517456793128298461375137852694", "924186753371245986685379241542617839719538462863924517456793128298461375137852694")>
    Public Sub Uitproberen_guesses_in_a_block_with_two_empty_cells_when_the_passes_stall(givens As String, gambled As String)
        Dim f = Loaded(givens)
        f.StartCommand.PerformClick()
        Assert.Equal(Unfinished, f.Opmerk.Text)
        Assert.Equal(givens, Grid(f))
        f.HerstartCommand.PerformClick()
        f.Check_uitproberen.Checked = True
        f.StartCommand.PerformClick()
        Assert.Equal(" Sudoku succesvol ingevuld! (na een gok) ", f.Opmerk.Text)
        Assert.Equal(gambled, Grid(f))
    End Sub

    <Fact>
    Public Sub Tussenstap_shows_each_placed_digit_in_red_with_a_message_box()
        Dim f = Loaded(NearlyFull)
        f.Check_tussenstap.Checked = True
        Dim boxes As New List(Of String)
        Using closer As New Timer With {.Interval = 50}
            AddHandler closer.Tick, Sub()
                                        For Each box In Application.OpenForms.Cast(Of Form)().Where(Function(o) Not TypeOf o Is SudokuForm).ToList()
                                            boxes.Add(String.Concat(Enumerable.Range(0, 81).Where(Function(i) Cell(f, i).ForeColor.ToArgb() = Drawing.Color.Red.ToArgb()).Select(Function(i) $"{i \ 9 + 1}{i Mod 9 + 1}")))
                                            box.Close()
                                        Next
                                    End Sub
            closer.Start()
            f.StartCommand.PerformClick()
        End Using
        Assert.Equal({"13", "96", "99"}, boxes.OrderBy(Function(b) b))
        Assert.Equal(Solution, Grid(f))
    End Sub

    <Fact>
    Public Sub Module_option_shows_the_technique_at_work()
        Dim f = Loaded(Puzzle)
        f.Check_module.Checked = True
        Dim notes As New HashSet(Of String)
        AddHandler f.Opmerk.TextChanged, Sub() notes.Add(f.Opmerk.Text)
        f.StartCommand.PerformClick()
        Assert.Superset(New HashSet(Of String) From {" Module BLOKLIJNEN Horizontaal ", " Module BLOKLIJNEN Verticaal ", " Module LIJNEN Horizontaal ", " Module LIJNEN Verticaal ", " Module BLOKKEN ", " Module CEL "}, notes)
    End Sub

    <Fact>
    Public Sub Herstart_loads_the_test_file_again()
        Dim f = Loaded(Puzzle)
        f.StartCommand.PerformClick()
        f.HerstartCommand.PerformClick()
        Assert.Equal(Puzzle, Grid(f))
        Assert.Equal(New String(" "c, 9), Kompleet(f))
        Assert.True(f.StartCommand.Enabled)
        Assert.False(f.HerstartCommand.Enabled)
        Assert.Equal(" Begin opnieuw met: Start ", f.Opmerk.Text)
        Assert.Equal(Drawing.ColorTranslator.FromOle(&H80000008), f.CellA(1).ForeColor)
    End Sub

    ' Each grid stays unfinished when its technique is left out: the exception table of the lines
    ' (a digit confined to one block of a line), that of the blocks (a digit confined to one line of
    ' a block), the naked pair, the naked triple and the triple of three pairs.
    <Theory>
    <InlineData(".....2.9..3.1..8....9.786.5..4..7.62...3..5......6....8.5........6.9..........1.8", "458632791637159824129478635584917362962384517371265489815723946746891253293546178")>
    <InlineData("..7.9.3...8...1.2.5.9...4..3....5..2...6.4.....691.........953.........17.53..28.", "127498356684531927539267418341785692958624173276913845862179534493852761715346289")>
    <InlineData(".....5.....9.3...48.4.2.1.6......9..2...7.....7.5...4.96....45....2.....4.1..3.68", "632145897719638524854729136146382975295471683378596241963817452587264319421953768")>
    <InlineData("..4...75337......69.....2..5...1...9.1.5.........2........931.82..4....5..78...9.", "624189753371245986985376241542617839719538462863924517456793128298461375137852694")>
    <InlineData("74...92.3....7..56.9.6.24.7..2...6....45....8....47...8..9.3...........5..9.6....", "746859213283471956195632487572318649314596728968247531857923164621784395439165872")>
    Public Sub Start_finishes_grids_that_need_the_exception_table_or_the_naked_techniques(givens As String, solved As String)
        Dim f = Loaded(givens)
        f.StartCommand.PerformClick()
        Assert.Equal(solved, Grid(f))
    End Sub
End Class
