<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers
    ''' <summary>
    ''' Reads a private field by reflection; the result is Object, so callers use it late-bound.
    ''' </summary>
    Function Field(window As Form1, name As String) As Object
        Return GetType(Form1).GetField(name, BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(window)
    End Function

    ''' <summary>
    ''' PerformClick runs the handler synchronously, so a dialog it opens must close before this
    ''' returns.
    ''' </summary>
    Sub Click(window As Form1, name As String)
        CType(window.Controls(name), Button).PerformClick()
    End Sub
End Module

''' <summary>
''' One click on start, run to its end; a timer closes the message box it ends in, as a user would.
''' </summary>
Public Class FinishedRun
    Public ReadOnly Window As New Form1
    Public ReadOnly Captions As New List(Of String)

    Public Sub New()
        Window.Show()
        ' This Windows Forms timer ticks on this thread only while a message loop runs inside the
        ' click below, such as a modal dialog's.
        Dim closer As New Timer With {.Interval = 1000}
        AddHandler closer.Tick, Sub()
                                    For Each open As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If open IsNot Window Then
                                            Captions.Add(open.Text)
                                            open.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        Click(Window, "Button2")
        closer.Stop()
    End Sub
End Class

Public Class LoadTest
    ''' <summary>
    ''' A fresh form, shown but never run.
    ''' </summary>
    <Fact>
    Public Sub ShowStartsDisabled()
        Using window As New Form1
            window.Show()
            Assert.False(window.Controls("Button1").Enabled)
            Assert.True(window.Controls("Button2").Enabled)
        End Using
    End Sub
End Class

''' <summary>
''' xUnit builds one FinishedRun for this class, so all facts share one finished form and one run.
''' </summary>
Public Class JobTests
    Implements IClassFixture(Of FinishedRun)

    Private ReadOnly Window As Form1
    Private ReadOnly Captions As List(Of String)

    Public Sub New(run As FinishedRun)
        Window = run.Window
        Captions = run.Captions
    End Sub

    <Fact>
    Public Sub StartEvolvesAllFiftyGridsToRank27()
        Assert.Equal({"Finish"}, Captions)
        Dim ranks(49) As Integer
        ' Rescores the final fifty grids with Rank; 27 means nine rows, nine columns and nine
        ' boxes all count.
        Window.Rank(Field(Window, "M1"), ranks, 50)
        Assert.All(ranks, Sub(rank) Assert.Equal(27, rank))
        Assert.True(CInt(Window.Controls("TextBox84").Text) >= 1)
        Assert.Equal(CStr(Field(Window, "GenNO")), Window.Controls("TextBox84").Text)
        ' A finished run swaps the buttons from their state at load.
        Assert.True(Window.Controls("Button1").Enabled)
        Assert.False(Window.Controls("Button2").Enabled)
    End Sub

    <Fact>
    Public Sub ShowPutsTheChosenGridAndItsRankInTheBoxes()
        Dim grids = Field(Window, "M1")
        Window.Controls("TextBox82").Text = "37"
        Click(Window, "Button1")
        ' Box n+1 holds row n \ 9, column n Mod 9: cell 10 is row 1, column 1, in TextBox11.
        For cell = 0 To 80
            Assert.Equal(CStr(grids(37, cell \ 9, cell Mod 9)), Window.Controls("TextBox" & cell + 1).Text)
        Next
        Assert.Equal("27", Window.Controls("TextBox83").Text)
    End Sub

    <Fact>
    Public Sub ShowThrowsForATextThatIsNoGridNumber()
        ' Grids run 0 to 49, so 50 falls outside the array; text that is no number fails the
        ' Integer conversion.
        Window.Controls("TextBox82").Text = "50"
        Assert.Throws(Of IndexOutOfRangeException)(Sub() Click(Window, "Button1"))
        Window.Controls("TextBox82").Text = "five"
        Assert.Throws(Of InvalidCastException)(Sub() Click(Window, "Button1"))
    End Sub
End Class
