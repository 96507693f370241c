Namespace Dramevia_Helpers
Module Boot
    ''' <summary>
    ''' Body is not used. The default Launcher instance runs the animation.
    ''' </summary>
    Sub Won(Body As Body)

        ' Showing animation in my Timer2.
        Launcher.Timer2.Start()

    End Sub

End Module
End Namespace
