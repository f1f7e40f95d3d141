<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>The program's start: Sub Main shows the main screen.</summary>
Public Class StartTests

    <Fact>
    Public Sub MainShowsTheMainScreen()
        Dim shown As Form = Nothing
        Dim check As New Timer With {.Interval = 500}
        ' Fires once inside Main's message loop: it records any visible frmMain, then closes it,
        ' or exits the application, so that Main returns.
        AddHandler check.Tick, Sub()
                                   check.Stop()
                                   For Each f As Form In Application.OpenForms
                                       If TypeOf f Is frmMain AndAlso f.Visible Then shown = f
                                   Next
                                   If shown IsNot Nothing Then shown.Close() Else Application.Exit()
                               End Sub
        check.Start()
        ' This call blocks until the Tick handler ends the loop; shown stays Nothing if no main
        ' screen appeared.
        frmMain.Main()
        Assert.NotNull(shown)
    End Sub

End Class
