Namespace MiriZa
Public Class Launcher

    ' Frames of the boot animation shown so far.
    Private frame As Integer

    Private Sub Launcher_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Run_Setup_Message()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopped first, so that no box opens over another.
        Timer1.Stop()
        Assess_Core_Messaging()
        launcherinfo()
        Won(New Body)
    End Sub

    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        frame += 1
        lbl_logos.Text = "Dramevia" & New String("."c, frame)
        If frame = 3 Then
            Timer2.Stop()
            My.Forms.InstallWizard.Show()
        End If
    End Sub
End Class
End Namespace
