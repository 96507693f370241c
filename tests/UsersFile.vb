''' <summary>
''' The users file that user_control reads. user_control fills its fields from it when first used, so each
''' test class calls Start in its constructor, and the fields always come from Account.
''' </summary>
Module UsersFile
    Public ReadOnly Path As String = Application.StartupPath & "\users.dramevia_os_2"
    Public ReadOnly Account As String() = {"username alicewonder", "password secretpw", "password secretpw", "username alicewonder"}

    Sub Write(ParamArray lines As String())
        IO.File.WriteAllLines(Path, lines)
    End Sub

    Sub Start()
        Write(Account)
        Fill()
    End Sub

    ' Kept apart and not inlined: Mono fills a module's fields when it compiles a method that reads them.
    <Runtime.CompilerServices.MethodImpl(Runtime.CompilerServices.MethodImplOptions.NoInlining)>
    Private Sub Fill()
        Dim user = user_control.current_user
    End Sub
End Module
