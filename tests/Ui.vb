<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs the program's forms in the test: closes message boxes as they come and keeps what they showed.
''' </summary>
Module Ui
    ''' <summary>
    ''' Runs act while a timer closes each message box and keeps seen(box), its caption by default,
    ''' then pumps events until done, if given, gives True or ten seconds pass.
    ''' </summary>
    Function Boxes(act As Action, Optional done As Func(Of Boolean) = Nothing, Optional seen As Func(Of Form, String) = Nothing) As List(Of String)
        Dim shown As New List(Of String)
        Dim closer As New Timer With {.Interval = 100}
        AddHandler closer.Tick, Sub()
                                    For Each box In OpenForms().Where(Function(f) f.GetType().Name = "MessageBoxForm")
                                        shown.Add(If(seen Is Nothing, box.Text, seen(box)))
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        act()
        Dim until = Now.AddSeconds(10)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop Until done Is Nothing OrElse done() OrElse Now > until
        closer.Dispose()
        Return shown
    End Function

    ' The message of a box: under Mono a MessageBoxForm keeps it in msgbox_text.
    Function BoxText(box As Form) As String
        Return box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)
    End Function

    Function OpenForms() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).ToList()
    End Function

    Function IsOpen(name As String) As Boolean
        Return OpenForms().Any(Function(f) f.Name = name)
    End Function

    Sub CloseAll()
        For Each f In OpenForms()
            f.Close()
        Next
    End Sub
End Module
