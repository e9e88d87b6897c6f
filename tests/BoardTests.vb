Imports System.Drawing
Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Each test runs on a fresh instance of this class, so the constructor shows the board before the
''' test and Dispose closes every open form afterwards, which keeps one test's scores and hidden
''' tiles from reaching the next.
''' </summary>
Public Class BoardTests
    Implements IDisposable

    ''' <summary>Form1's default instance: the board that the start shows and that Form2 reaches.</summary>
    Private ReadOnly board As Hra.Form1 = DefaultBoard()

    ''' <summary>
    ''' The board is shown so that Visible checks, and Button1 hiding it, act on a live form.
    ''' </summary>
    Public Sub New()
        board.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' ToList copies the open forms first, because closing a form removes it from OpenForms
        ' while the loop runs.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        board.Dispose()
    End Sub

    Private Shared Function DefaultBoard() As Hra.Form1
        ' My.Forms is a non-public shared property named Forms on Hra.My.MyProject, and its Form1
        ' property gives the same default instance that Form2 reaches by writing Form1.
        Dim forms = GetType(Hra.Form1).Assembly.GetType("Hra.My.MyProject").GetProperty("Forms", BindingFlags.Static Or BindingFlags.NonPublic).GetValue(Nothing)
        Return forms.GetType().GetProperty("Form1").GetValue(forms)
    End Function

    Private Function Find(name As String) As Control
        ' The search includes nested controls, and Single fails the test if the name is missing or
        ' appears twice.
        Return board.Controls.Find(name, True).Single()
    End Function

    Private Shared Sub Click(target As Control)
        ' OnClick is protected, so it is called through reflection to raise Click as a user click
        ' would.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>The scores of Label1, Label3, Label4 and Label5, in that order.</summary>
    Private Function Scores() As Integer()
        ' CInt throws if a label's text is not a whole number, which fails the test.
        Return {"Label1", "Label3", "Label4", "Label5"}.Select(Function(name) CInt(Find(name).Text)).ToArray()
    End Function

    <Fact>
    Public Sub ATileOpensItsQuestionAndHides()
        Click(Find("PictureBox7"))
        Assert.True(Find("Panel2").Visible)
        Assert.False(Find("PictureBox7").Visible)
    End Sub

    <Fact>
    Public Sub ATeamPictureAddsTheRowPointsShowsTheScoreAndClosesThePanel()
        ' The asserts expect Label1 to read 3 after this tile and picture, and 5 after the next
        ' pair.
        Click(Find("PictureBox4"))
        Click(Find("PictureBox37"))
        Assert.Equal("3", Find("Label1").Text)
        Assert.False(Find("Panel7").Visible)
        Click(Find("PictureBox3"))
        Click(Find("PictureBox33"))
        Assert.Equal("5", Find("Label1").Text)
    End Sub

    <Fact>
    Public Sub ATeamSideRevealsItsScore()
        ' Each pair holds a side picture and the score label it reveals, and each label must start
        ' hidden.
        For Each side In {({"PictureBox62", "Label1"}), ({"PictureBox63", "Label4"}), ({"PictureBox64", "Label3"}), ({"PictureBox65", "Label5"})}
            Assert.False(Find(side(1)).Visible)
            Click(Find(side(0)))
            Assert.True(Find(side(1)).Visible)
        Next
    End Sub

    <Fact>
    Public Sub Button1HidesTheBoardAndShowsForm2AndClosingForm2ClosesTheBoard()
        Click(Find("Button1"))
        Assert.False(board.Visible)
        Dim form2 = Application.OpenForms.OfType(Of Hra.Form2)().Single()
        Assert.True(form2.Visible)
        form2.Close()
        Assert.True(board.IsDisposed)
    End Sub

    <Fact>
    Public Sub NoTileLiesUnderButton1()
        Dim grid = Find("Panel1")
        For Each tile As Control In grid.Controls
            ' Tile bounds are relative to Panel1, so the panel's position is added before
            ' comparing them with Button1's bounds on the form.
            Dim onForm As New Rectangle(grid.Left + tile.Left, grid.Top + tile.Top, tile.Width, tile.Height)
            Assert.False(onForm.IntersectsWith(Find("Button1").Bounds), tile.Name)
        Next
    End Sub

    ''' <summary>
    ''' Every tile opens a panel of its own, and on it each team's picture gives that team the tile's
    ''' row value: top row 1, middle 2, bottom 3; top-left blueScore (Label1), top-right yellowScore
    ''' (Label3), bottom-right greenScore (Label4), bottom-left redScore (Label5).
    ''' </summary>
    <Fact>
    Public Sub EachTileGivesEachTeamItsRowValue()
        Dim grid = Find("Panel1")
        ' Rows are the distinct tile tops sorted ascending, so with tops such as 10, 120 and 230 a
        ' tile at 120 has index 1 and row value 2.
        Dim rows = grid.Controls.Cast(Of Control)().Select(Function(tile) tile.Top).Distinct().OrderBy(Function(top) top).ToList()
        Dim opened As New List(Of Panel)
        For Each tile In grid.Controls.Cast(Of Control)().ToList()
            Click(tile)
            ' After a tile click, exactly one panel other than the grid may be visible.
            Dim question = board.Controls.OfType(Of Panel)().Single(Function(panel) panel IsNot grid AndAlso panel.Visible)
            Assert.DoesNotContain(question, opened)
            opened.Add(question)
            Dim pictures = question.Controls.OfType(Of PictureBox)().ToList()
            Dim left = pictures.Min(Function(picture) picture.Left)
            Dim top = pictures.Min(Function(picture) picture.Top)
            For Each team In pictures
                Dim expected = Scores()
                ' Corner to index: top-left 0, top-right 1, bottom-right 2, bottom-left 3. For
                ' example, the bottom-right picture on a middle-row tile adds 2 to expected(2).
                expected(If(team.Top = top, If(team.Left = left, 0, 1), If(team.Left = left, 3, 2))) += rows.IndexOf(tile.Top) + 1
                ' The panel is shown again before each team click, because every team click closes
                ' it.
                question.Visible = True
                Click(team)
                Assert.Equal(expected, Scores())
                Assert.False(question.Visible)
            Next
        Next
    End Sub
End Class
