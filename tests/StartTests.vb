Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub TheStartMakesTheBoardTheMainFormWithItsTileImages()
        ' The framework class that VB generates is created non-publicly, and calling
        ' OnCreateMainForm sets MainForm the way the program's start does, without running a
        ' message loop.
        Dim application = GetType(Hra.Form1).Assembly.GetType("Hra.My.MyApplication")
        Dim start = Activator.CreateInstance(application, True)
        application.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(start, Nothing)
        ' Using disposes the created board once the asserts are done.
        Using board As Form = application.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(start)
            Assert.IsType(Of Hra.Form1)(board)
            ' Every tile in Panel1 must have a background image.
            For Each tile As Control In board.Controls("Panel1").Controls
                Assert.NotNull(tile.BackgroundImage)
            Next
        End Using
    End Sub
End Class
