Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a new working folder holding the saved bests, and the events that a
''' user or a timer raises where a control has no PerformClick.
''' </summary>
Friend Module Aide

    ''' <summary>
    ''' Writes niveau1.txt ... niveau6.txt (the given bests, then "0") in a new temporary folder,
    ''' makes it the working folder and shows Form_ballonimo as the program does.
    ''' </summary>
    Friend Function Ouvrir(ParamArray bests() As String) As Form_ballonimo
        Dim dossier As String = IO.Path.Combine(IO.Path.GetTempPath(), "ballonimo-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(dossier)
        For i As Integer = 1 To 6
            IO.File.WriteAllText(IO.Path.Combine(dossier, "niveau" & i & ".txt"), If(i <= bests.Length, bests(i - 1), "0"))
        Next
        Environment.CurrentDirectory = dossier
        Dim f As New Form_ballonimo()
        f.Show()
        Return f
    End Function

    Friend Sub Lever(cible As Object, evenement As String, args As EventArgs)
        cible.GetType().GetMethod("On" & evenement, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cible, New Object() {args})
    End Sub

    ''' <summary>
    ''' Raises the timer's Tick as that many elapsed intervals would: only while it is enabled.
    ''' </summary>
    Friend Sub Tic(t As Timer, Optional fois As Integer = 1)
        For i As Integer = 1 To fois
            If t.Enabled Then
                Lever(t, "Tick", EventArgs.Empty)
            End If
        Next
    End Sub
End Module
