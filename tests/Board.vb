<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shared steps of the tests: the program's main window as the program itself uses it (its
''' default instance), and the frames the board stand-in prints while an action runs.
''' </summary>
Module Board

    Function App() As Main
        Dim window As Main = VALRETEC.My.MyProject.Forms.Main
        If Not window.Visible Then window.Show()
        Return window
    End Function

    Function Frames(ByVal action As Action) As List(Of String)
        Dim saved As IO.TextWriter = Console.Out
        Dim capture As New IO.StringWriter
        Console.SetOut(capture)
        Try
            action()
        Finally
            Console.SetOut(saved)
        End Try
        Return capture.ToString().Split({vbCrLf, vbLf}, StringSplitOptions.RemoveEmptyEntries).ToList()
    End Function

    ''' <summary>
    ''' Clicks Design Crossover/EQ and returns the windows it opened.
    ''' </summary>
    Function Design() As List(Of Form)
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        App().Button1.PerformClick()
        Return Application.OpenForms.Cast(Of Form).Except(before).ToList()
    End Function

End Module
