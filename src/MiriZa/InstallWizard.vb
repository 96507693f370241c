' Clicking Button1 opens the CreateAccount_Step01 form and then closes this wizard window.
Namespace MiriZa
Public Class InstallWizard

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.CreateAccount_Step01.Show()
        Me.Close()
    End Sub
End Class
End Namespace
