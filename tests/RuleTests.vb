''' <summary>
''' Checks Form1's rule methods directly on hand-built grid arrays indexed by grid, row and column,
''' using a form that is never shown. xUnit makes a new instance per fact, so each fact has its own
''' form. Random picks are checked against expected shares within wide ranges, one mutated cell is
''' tolerated, and nextgen is partly fed through the form's private fields.
''' </summary>
Public Class RuleTests
    Private ReadOnly Window As New Form1

    <Fact>
    Public Sub RankCountsRowsColumnsAndBoxes()
        Dim grids(4, 8, 8), ranks(4) As Integer
        For row = 0 To 8
            For column = 0 To 8
                ' A shifted pattern valid in every row, column and box; row 1 starts at 4 and
                ' wraps after 9.
                grids(0, row, column) = (row * 3 + row \ 3 + column) Mod 9 + 1
                ' Grids 1, 2 and 3 hold distinct values only within rows, only within columns and
                ' only within boxes, so each scores 9; values 0 to 8 count.
                grids(1, row, column) = column
                grids(2, row, column) = row
                grids(3, row, column) = (row Mod 3) * 3 + column Mod 3
                grids(4, row, column) = grids(0, row, column)
            Next
        Next
        ' Two boxes get a repeat; the values it pushes out of their rows and columns become 0.
        grids(4, 0, 0) = 5 : grids(4, 0, 4) = 0 : grids(4, 4, 0) = 0
        grids(4, 8, 8) = 1 : grids(4, 8, 1) = 0 : grids(4, 3, 8) = 0
        Window.Rank(grids, ranks, 5)
        Assert.Equal({27, 9, 9, 9, 25}, ranks)
    End Sub

    <Fact>
    Public Sub SelectinstPicksInProportionToRankAndNeverAZeroRankedGrid()
        Dim ranks(49), counts(49), picked As Integer
        ' Nonzero ranks total 10, so grid 2 should get half the draws and grid 0 three tenths; all
        ' others have rank 0.
        ranks(0) = 3 : ranks(2) = 5 : ranks(3) = 2
        For draw = 1 To 1000
            Dim index = CInt(Window.selectinst(ranks, picked))
            Assert.Equal(index, picked)
            counts(index) += 1
        Next
        Assert.Equal(1000, counts(0) + counts(2) + counts(3))
        Assert.InRange(counts(2), 400, 600)
        Assert.InRange(counts(0), 200, 400)
        ' With all fifty at 27 the wheel has 1350 places; the middle ten grids hold a fifth of them.
        Dim middle = 0
        For grid = 0 To 49
            ranks(grid) = 27
        Next
        For draw = 1 To 2000
            If Window.selectinst(ranks, picked) \ 10 = 2 Then middle += 1
        Next
        Assert.InRange(middle, 300, 500)
    End Sub

    <Fact>
    Public Sub ProduceCrossesTwoParentsAtOneCut()
        Dim parents(1, 8, 8), children(5, 8, 8) As Integer
        For cell = 0 To 80
            parents(0, cell \ 9, cell Mod 9) = 1
            parents(1, cell \ 9, cell Mod 9) = 2
        Next
        For trial = 1 To 50
            ' Parents 0 and 1 fill child slots 4 and 5, the two the checks read.
            Window.produce(parents, children, 0, 1, 4)
            ' Read row by row, each child takes one parent before the cut and the other after it;
            ' a mutation may change one more cell.
            Dim fits = False
            For cut = 0 To 80
                Dim misses1 = 0, misses2 = 0
                For cell = 0 To 80
                    If children(4, cell \ 9, cell Mod 9) <> If(cell < cut, 1, 2) Then misses1 += 1
                    If children(5, cell \ 9, cell Mod 9) <> If(cell < cut, 2, 1) Then misses2 += 1
                Next
                If misses1 <= 1 AndAlso misses2 <= 1 Then fits = True
            Next
            Assert.True(fits)
        Next
        ' Slots 0 to 3 stay zero; cell 100 maps to grid 1, row 2, column 1.
        For cell = 0 To 4 * 81 - 1
            Assert.Equal(0, children(cell \ 81, cell \ 9 Mod 9, cell Mod 9))
        Next
    End Sub

    <Fact>
    Public Sub CompMatchesOnlyGridsEqualInEveryCell()
        Dim first(0, 8, 8), second(0, 8, 8) As Integer
        Dim matched As Boolean
        Window.comp(first, 0, second, 0, matched)
        Assert.True(matched)
        second(0, 5, 0) = 3
        Window.comp(first, 0, second, 0, matched)
        Assert.False(matched)
    End Sub

    <Fact>
    Public Sub NextgenKeepsTheTenBestDistinctGridsThenTheBestNewChildren()
        Dim grids(49, 8, 8), children(9999, 8, 8), childRanks(9999) As Integer
        ' Ranks equal to grid numbers make grid 49 best; nextgen takes them from the form's M1rank
        ' field.
        Dim ranks As Integer() = Field(Window, "M1rank")
        Dim kept As Integer(,,) = Field(Window, "M3")
        For grid = 0 To 49
            ranks(grid) = grid
            For cell = 0 To 80
                grids(grid, cell \ 9, cell Mod 9) = grid
                ' The previous generation kept the ten best.
                If grid >= 40 Then kept(49 - grid, cell \ 9, cell Mod 9) = grid
            Next
        Next
        ' Children differ only in cell (0,0), which names them; only child 0 has a nonzero rank.
        For child = 0 To 9999
            children(child, 0, 0) = 1000 + child
        Next
        ' The best child repeats the best grid, so it is not taken.
        For cell = 0 To 80
            children(0, cell \ 9, cell Mod 9) = 49
        Next
        childRanks(0) = 1
        Window.nextgen(children, childRanks, 10000, grids, 50)
        For slot = 0 To 9
            Assert.Equal(49 - slot, grids(slot, 4, 4))
        Next
        For slot = 10 To 49
            ' Slot 10 holds 1001, child 1, so with equal ranks children are taken in index order.
            Assert.Equal(1000 + slot - 9, grids(slot, 0, 0))
        Next
    End Sub
End Class
