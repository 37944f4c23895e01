''' <summary>
''' Runs a genetic algorithm that evolves a population of 50 9×9 integer grids until every grid
''' scores 27: one point for each row, column and 3×3 box whose nine values are all distinct.
''' Button2 seeds M1 with rows of distinct draws and scores it with Rank. In each generation it
''' fills M2 with 10000 children: selectinst picks parents weighted by score, and produce applies
''' crossover and mutation. It scores the children, then nextgen rebuilds M1 from ten distinct
''' elites (only when old scores differ) plus the best distinct children. Button1 then shows any
''' chosen grid and its score. Every loop counter and flag is a shared class field, so a method
''' called inside a loop must not reuse that loop's counter.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' M1 holds the 50-grid population, M2 the 10000 children of one generation and M3 the ten
    ''' elites carried between them. The first index picks the grid, the other two its row and
    ''' column.
    ''' </summary>
    Dim M1(49, 8, 8), M2(9999, 8, 8), M3(9, 8, 8) As Integer
    ''' <summary>
    ''' Scores for M1 and M2, index for index. nextgen overwrites picked entries with -1, so they
    ''' are valid only until the next Rank call.
    ''' </summary>
    Dim M1rank(49), M2rank(9999) As Integer
    ''' <summary>
    ''' Scratch counters and working values shared by every method below; none are local, so their
    ''' values carry over between calls.
    ''' </summary>
    Dim GenNO, GenerationArrayPointer, GenerationArrayPointer2, ZZ, RR, II, LL, MM, NN, TempA, Num1, Num2, Max As Integer
    Dim TempNum, CalcNum, TempCol, TempRow, BB, WW, Big, Loc, PP, UU, ttt, SS, TempDecision, TempValue, XX As Integer
    Dim FlagA, FlagB, FlagC, FlagD, FlagE, FlagF, FlagG As Boolean
    ''' <summary>
    ''' Rebuilds M1 from its old scores and the qqq scored children in M2 until WW slots are filled.
    ''' It reads the M1rank field directly, not a parameter, so M1 must be scored before this call,
    ''' and M2rank must match M2. The arrays change in place; the returned value is not used.
    ''' </summary>
    Function nextgen(ByRef M2(,,) As Integer, ByRef M2rank() As Integer, ByVal qqq As Integer, ByRef M1(,,) As Integer, ByVal WW As Integer)
        GenerationArrayPointer = 0
        FlagE = False
        ' Checks whether all 50 old scores are equal; only then is elitism skipped and every slot
        ' filled from children.
        XX = M1rank(0)
        For RR = 0 To 49
            If (XX <> M1rank(RR)) Then
                FlagE = True
            End If
        Next RR
        If (FlagE) Then
            While GenerationArrayPointer < 10
                Big = -1
                Loc = -1
                For RR = 0 To 49
                    ' With <= the last index among equal maxima wins the pass.
                    If (Big <= M1rank(RR)) Then
                        Big = M1rank(RR)
                        Loc = RR
                    End If
                Next RR
                ' Marking the score -1 keeps this grid out of later passes, so each pass takes the
                ' next best.
                M1rank(Loc) = -1
                FlagC = False
                ' Only the M3 slots already filled in this call are compared.
                For ttt = 0 To GenerationArrayPointer - 1
                    ' A grid identical to one already in M3 is dropped, so M3 ends with ten
                    ' distinct grids.
                    comp(M3, ttt, M1, Loc, FlagD)
                    If FlagD Then FlagC = True
                Next ttt
                If FlagC = False Then
                    For PP = 0 To 8
                        For UU = 0 To 8
                            M3(GenerationArrayPointer, PP, UU) = M1(Loc, PP, UU)
                        Next UU
                    Next PP
                    GenerationArrayPointer = GenerationArrayPointer + 1
                End If
            End While
            ' Elites go into slots 0–9 and the other 40 are cleared. GenerationArrayPointer is now
            ' 10, so the child loop below fills slots 10 to WW-1; without elitism it starts at 0
            ' and fills all WW.
            For SS = 0 To 9
                For II = 0 To 8
                    For RR = 0 To 8
                        M1(SS, II, RR) = M3(SS, II, RR)
                    Next RR
                Next II
            Next SS
            For SS = 10 To 49
                For II = 0 To 8
                    For RR = 0 To 8
                        M1(SS, II, RR) = 0
                    Next RR
                Next II
            Next SS
        End If
        While GenerationArrayPointer < WW
            Big = -1
            Loc = -1
            FlagC = True
            For RR = 0 To qqq - 1
                ' Strict < makes the first index among equal maxima win, unlike the elite loop.
                If Big < M2rank(RR) Then
                    Big = M2rank(RR)
                    Loc = RR
                End If
            Next RR
            M2rank(Loc) = -1
            FlagC = False
            For ttt = 0 To GenerationArrayPointer - 1
                ' A child equal to any grid already placed in M1 slots 0 to
                ' GenerationArrayPointer-1 is skipped without taking a slot.
                comp(M1, ttt, M2, Loc, FlagD)
                If FlagD Then FlagC = True
            Next ttt
            If FlagC = False Then
                For PP = 0 To 8
                    For UU = 0 To 8
                        M1(GenerationArrayPointer, PP, UU) = M2(Loc, PP, UU)
                        ' The copied child is cleared in M2 as it moves into M1.
                        M2(Loc, PP, UU) = 0
                    Next UU
                Next PP
                GenerationArrayPointer = GenerationArrayPointer + 1
            End If
        End While
        Return M1
    End Function
    ''' <summary>
    ''' Sets matched to False if any cell differs between grid ttt of M1 and grid Loc of M2.
    ''' </summary>
    Function comp(ByVal M1(,,) As Integer, ByVal ttt As Integer, ByVal M2(,,) As Integer, ByVal Loc As Integer, ByRef matched As Boolean)
        ' matched stays True only when all 81 cells agree. The scan does not stop at the first
        ' mismatch, and it uses the shared RR and II fields as counters.
        matched = True
        For RR = 0 To 8
            For II = 0 To 8
                If M1(ttt, RR, II) <> M2(Loc, RR, II) Then
                    matched = False
                End If
            Next II
        Next RR
        Return matched
    End Function
    ''' <summary>
    ''' Writes two children into M2 slots GenerationArrayPointer2 and GenerationArrayPointer2+1 by
    ''' one-point crossover of grids parent1 and parent2 at a random cell in row-major order, then
    ''' may mutate each. Example: TempRow 4 and TempCol 3 give the first child rows 0–3 and row 4
    ''' columns 0–2 from parent1, and row 4 columns 3–8 plus rows 5–8 from parent2. The second child
    ''' is the mirror.
    ''' </summary>
    Function produce(ByRef M1(,,) As Integer, ByRef M2(,,) As Integer, ByVal parent1 As Integer, ByVal parent2 As Integer, ByVal GenerationArrayPointer2 As Integer)
        TempRow = TrueRandom.Rand(9)
        TempCol = TrueRandom.Rand(9)
        For II = 0 To TempRow - 1
            For RR = 0 To 8
                M2(GenerationArrayPointer2, II, RR) = M1(parent1, II, RR)
                M2(GenerationArrayPointer2 + 1, II, RR) = M1(parent2, II, RR)
            Next RR
        Next II
        ' Column TempCol is written here and again by the next loop, so the later loop decides it
        ' and the cut falls just before TempCol.
        For RR = 0 To TempCol
            M2(GenerationArrayPointer2, TempRow, RR) = M1(parent1, TempRow, RR)
            M2(GenerationArrayPointer2 + 1, TempRow, RR) = M1(parent2, TempRow, RR)
        Next RR
        For RR = TempCol To 8
            M2(GenerationArrayPointer2, TempRow, RR) = M1(parent2, TempRow, RR)
            M2(GenerationArrayPointer2 + 1, TempRow, RR) = M1(parent1, TempRow, RR)
        Next RR
        For II = TempRow + 1 To 8
            For RR = 0 To 8
                M2(GenerationArrayPointer2, II, RR) = M1(parent2, II, RR)
                M2(GenerationArrayPointer2 + 1, II, RR) = M1(parent1, II, RR)
            Next RR
        Next II
        ' Each child independently may have one cell replaced by a fresh draw. This can break a
        ' row, column or box that was distinct.
        TempDecision = TrueRandom.Rand(2)
        If (TempDecision = 1) Then
            TempRow = TrueRandom.Rand(9)
            TempCol = TrueRandom.Rand(9)
            TempValue = TrueRandom.Rand(10)
            M2(GenerationArrayPointer2, TempRow, TempCol) = TempValue
        End If
        TempDecision = TrueRandom.Rand(2)
        If (TempDecision = 1) Then
            TempRow = TrueRandom.Rand(9)
            TempCol = TrueRandom.Rand(9)
            TempValue = TrueRandom.Rand(10)
            M2(GenerationArrayPointer2 + 1, TempRow, TempCol) = TempValue
        End If
        Return M2
    End Function
    ''' <summary>
    ''' Scores the first BB grids of M1 into M1rank: one point per row, per column and per 3×3 box
    ''' with no repeated value, so a score runs from 0 to 27. The function's own name serves as the
    ''' running total, reset per grid. Example: a grid whose nine rows are distinct but whose
    ''' columns and boxes each hold a repeat scores 9.
    ''' </summary>
    Function Rank(ByRef M1(,,) As Integer, ByRef M1rank() As Integer, ByVal BB As Integer)
        For ZZ = 0 To BB - 1
            Rank = 0
            For RR = 0 To 8
                FlagA = True
                For II = 0 To 8
                    For LL = 0 To 8
                        ' Every ordered pair of cells in the row is compared, skipping a cell
                        ' against itself; one equal pair fails the row.
                        If (M1(ZZ, RR, II) = M1(ZZ, RR, LL) And II <> LL) Then
                            FlagA = False
                        End If
                    Next
                Next
                If FlagA Then
                    Rank = Rank + 1
                End If
            Next
            For RR = 0 To 8
                FlagA = True
                For II = 0 To 8
                    For LL = 0 To 8
                        If (M1(ZZ, II, RR) = M1(ZZ, LL, RR) And II <> LL) Then
                            FlagA = False
                        End If
                    Next
                Next
                If FlagA Then
                    Rank = Rank + 1
                End If
            Next
            FlagA = True                             'square 3*3
            ' Each of the nine box blocks compares every cell with every other cell of that 3×3
            ' block. FlagA must be True entering each block, which the Else branches and explicit
            ' resets ensure.
            For RR = 0 To 2
                For II = 0 To 2
                    For MM = 0 To 2
                        For NN = 0 To 2
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If
            For RR = 0 To 2
                For II = 3 To 5
                    For MM = 0 To 2
                        For NN = 3 To 5
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If
            For RR = 0 To 2
                For II = 6 To 8
                    For MM = 0 To 2
                        For NN = 6 To 8
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If
            FlagA = True
            For RR = 3 To 5
                For II = 0 To 2
                    For MM = 3 To 5
                        For NN = 0 To 2
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If

            FlagA = True
            For RR = 3 To 5
                For II = 3 To 5
                    For MM = 3 To 5
                        For NN = 3 To 5
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If

            FlagA = True
            For RR = 3 To 5
                For II = 6 To 8
                    For MM = 3 To 5
                        For NN = 6 To 8
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If

            FlagA = True
            For RR = 6 To 8
                For II = 0 To 2
                    For MM = 6 To 8
                        For NN = 0 To 2
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If

            FlagA = True
            For RR = 6 To 8
                For II = 3 To 5
                    For MM = 6 To 8
                        For NN = 3 To 5
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If

            FlagA = True
            For RR = 6 To 8
                For II = 6 To 8
                    For MM = 6 To 8
                        For NN = 6 To 8
                            If ((M1(ZZ, RR, II) = M1(ZZ, MM, NN)) And ((MM <> RR) Or (NN <> II))) Then
                                FlagA = False
                            End If
                        Next NN
                    Next MM
                Next II
            Next RR
            If FlagA Then
                Rank = Rank + 1
            Else
                FlagA = True
            End If
            ' The score is stored per grid, so M1rank lines up with the grid indices selectinst
            ' and nextgen use.
            M1rank(ZZ) = Rank
        Next ZZ
        Return M1rank
    End Function
    ''' <summary>
    ''' Roulette-wheel selection: it sums the 50 scores, draws a target, then walks the running sum
    ''' until it reaches the target, so a grid's chance grows with its score. With a target of at
    ''' least 1, a zero-score grid is never picked. Example: scores 3, 0, 5 and a target of 4 give
    ''' sums 3, 3, 8, so index 2 is picked. The index is both stored in picked and returned.
    ''' </summary>
    Function selectinst(ByVal M1rank() As Integer, ByRef picked As Integer)
        Max = 0
        For II = 0 To 49
            Max = Max + M1rank(II)
        Next II
        TempNum = TrueRandom.Rand(Max) + 1
        picked = -1
        CalcNum = 0
        II = -1
        ' II and picked start at -1 and step together, so picked always equals II when the loop
        ' stops.
        While TempNum > CalcNum
            II = II + 1
            picked = picked + 1
            CalcNum = CalcNum + M1rank(II)
        End While
        Return picked
    End Function
    ''' <summary>
    ''' Shows the grid whose number is typed in TextBox82 (it must convert to 0–49). Row r, column c
    ''' goes to TextBox number 9r+c+1, and the grid's score goes to TextBox83.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        LL = TextBox82.Text
        TextBox1.Text = M1(LL, 0, 0)
        TextBox2.Text = M1(LL, 0, 1)
        TextBox3.Text = M1(LL, 0, 2)
        TextBox4.Text = M1(LL, 0, 3)
        TextBox5.Text = M1(LL, 0, 4)
        TextBox6.Text = M1(LL, 0, 5)
        TextBox7.Text = M1(LL, 0, 6)
        TextBox8.Text = M1(LL, 0, 7)
        TextBox9.Text = M1(LL, 0, 8)

        TextBox10.Text = M1(LL, 1, 0)
        TextBox11.Text = M1(LL, 1, 1)
        TextBox12.Text = M1(LL, 1, 2)
        TextBox13.Text = M1(LL, 1, 3)
        TextBox14.Text = M1(LL, 1, 4)
        TextBox15.Text = M1(LL, 1, 5)
        TextBox16.Text = M1(LL, 1, 6)
        TextBox17.Text = M1(LL, 1, 7)
        TextBox18.Text = M1(LL, 1, 8)

        TextBox19.Text = M1(LL, 2, 0)
        TextBox20.Text = M1(LL, 2, 1)
        TextBox21.Text = M1(LL, 2, 2)
        TextBox22.Text = M1(LL, 2, 3)
        TextBox23.Text = M1(LL, 2, 4)
        TextBox24.Text = M1(LL, 2, 5)
        TextBox25.Text = M1(LL, 2, 6)
        TextBox26.Text = M1(LL, 2, 7)
        TextBox27.Text = M1(LL, 2, 8)

        TextBox28.Text = M1(LL, 3, 0)
        TextBox29.Text = M1(LL, 3, 1)
        TextBox30.Text = M1(LL, 3, 2)
        TextBox31.Text = M1(LL, 3, 3)
        TextBox32.Text = M1(LL, 3, 4)
        TextBox33.Text = M1(LL, 3, 5)
        TextBox34.Text = M1(LL, 3, 6)
        TextBox35.Text = M1(LL, 3, 7)
        TextBox36.Text = M1(LL, 3, 8)

        TextBox37.Text = M1(LL, 4, 0)
        TextBox38.Text = M1(LL, 4, 1)
        TextBox39.Text = M1(LL, 4, 2)
        TextBox40.Text = M1(LL, 4, 3)
        TextBox41.Text = M1(LL, 4, 4)
        TextBox42.Text = M1(LL, 4, 5)
        TextBox43.Text = M1(LL, 4, 6)
        TextBox44.Text = M1(LL, 4, 7)
        TextBox45.Text = M1(LL, 4, 8)

        TextBox46.Text = M1(LL, 5, 0)
        TextBox47.Text = M1(LL, 5, 1)
        TextBox48.Text = M1(LL, 5, 2)
        TextBox49.Text = M1(LL, 5, 3)
        TextBox50.Text = M1(LL, 5, 4)
        TextBox51.Text = M1(LL, 5, 5)
        TextBox52.Text = M1(LL, 5, 6)
        TextBox53.Text = M1(LL, 5, 7)
        TextBox54.Text = M1(LL, 5, 8)

        TextBox55.Text = M1(LL, 6, 0)
        TextBox56.Text = M1(LL, 6, 1)
        TextBox57.Text = M1(LL, 6, 2)
        TextBox58.Text = M1(LL, 6, 3)
        TextBox59.Text = M1(LL, 6, 4)
        TextBox60.Text = M1(LL, 6, 5)
        TextBox61.Text = M1(LL, 6, 6)
        TextBox62.Text = M1(LL, 6, 7)
        TextBox63.Text = M1(LL, 6, 8)

        TextBox64.Text = M1(LL, 7, 0)
        TextBox65.Text = M1(LL, 7, 1)
        TextBox66.Text = M1(LL, 7, 2)
        TextBox67.Text = M1(LL, 7, 3)
        TextBox68.Text = M1(LL, 7, 4)
        TextBox69.Text = M1(LL, 7, 5)
        TextBox70.Text = M1(LL, 7, 6)
        TextBox71.Text = M1(LL, 7, 7)
        TextBox72.Text = M1(LL, 7, 8)

        TextBox73.Text = M1(LL, 8, 0)
        TextBox74.Text = M1(LL, 8, 1)
        TextBox75.Text = M1(LL, 8, 2)
        TextBox76.Text = M1(LL, 8, 3)
        TextBox77.Text = M1(LL, 8, 4)
        TextBox78.Text = M1(LL, 8, 5)
        TextBox79.Text = M1(LL, 8, 6)
        TextBox80.Text = M1(LL, 8, 7)
        TextBox81.Text = M1(LL, 8, 8)


        TextBox83.Text = M1rank(LL)

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Seeds each row of every grid by redrawing until the value is not already in that row.
        For ZZ = 0 To 49
            For RR = 0 To 8
                For II = 0 To 8
                    FlagB = True
                    While FlagB
                        TempA = TrueRandom.Rand(10)
                        FlagA = True
                        For LL = 0 To 8
                            ' Cells not yet filled are compared too. On the first run M1 is all
                            ' zeros, so a draw of 0 is always rejected.
                            If M1(ZZ, RR, LL) = TempA Then
                                FlagA = False
                            End If
                        Next LL
                        If FlagA Then
                            M1(ZZ, RR, II) = TempA
                            FlagB = False
                        End If
                    End While
                Next II
            Next RR
        Next ZZ

        ' Scores the seed population so selectinst has weights for the first generation.
        Rank(M1, M1rank, 50)

        FlagF = True
        GenNO = 0
        While FlagF
            GenerationArrayPointer2 = 0
            ' Children are made in pairs at slots 0, 2, …, 9998, so all 10000 M2 slots are
            ' overwritten each generation.
            While GenerationArrayPointer2 < 9999
                selectinst(M1rank, Num1)
                selectinst(M1rank, Num2)
                ' Redraws the second parent until its index differs from the first.
                While (Num2 = Num1)
                    Num2 = selectinst(M1rank, Num2)
                End While
                produce(M1, M2, Num1, Num2, GenerationArrayPointer2)
                GenerationArrayPointer2 = GenerationArrayPointer2 + 2
            End While

            ' Order matters here. nextgen needs the fresh M2rank and the M1rank from the previous
            ' Rank call, and M1 is rescored only after it has been rebuilt.
            Rank(M2, M2rank, 10000)
            GenNO = GenNO + 1
            nextgen(M2, M2rank, 10000, M1, 50)
            Rank(M1, M1rank, 50)
            FlagG = False
            ' The run ends once all 50 grids score the full 27.
            For II = 0 To 49
                If M1rank(II) <> 27 Then
                    FlagG = True
                End If
            Next II
            If FlagG = False Then
                FlagF = False
            End If
        End While

        ' Viewing opens only once evolution ends, and Button2 is turned off so the run is not
        ' started again over a finished population.
        Button1.Enabled = True
        Button2.Enabled = False
        TextBox84.Text = GenNO
        MsgBox("The Work is Done", MsgBoxStyle.OkOnly, "Finish")

    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Button1 stays off until Button2 has produced a population to show.
        Button1.Enabled = False
    End Sub


End Class
