Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

Public Class BoardTests
    Implements IDisposable

    Private ReadOnly board As New Hra.Form1

    Public Sub New()
        board.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
        board.Dispose()
    End Sub

    Private Function Find(name As String) As Control
        Return board.Controls.Find(name, True).Single()
    End Function

    <Fact>
    Public Sub NoTileLiesUnderButton1()
        Dim grid = Find("Panel1")
        For Each tile As Control In grid.Controls
            Dim onForm As New Rectangle(grid.Left + tile.Left, grid.Top + tile.Top, tile.Width, tile.Height)
            Assert.False(onForm.IntersectsWith(Find("Button1").Bounds), tile.Name)
        Next
    End Sub
End Class
