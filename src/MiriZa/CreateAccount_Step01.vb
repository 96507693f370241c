Namespace MiriZa
Public Class CreateAccount_Step01

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' user_control reads the first two lines; setusernamedirty rewrites line index 3.
        IO.File.WriteAllLines(Application.StartupPath & "\users.dramevia_os_2", {"username " & TextBox1.Text, "password " & TextBox2.Text, "password " & TextBox2.Text, "username " & TextBox1.Text})
        My.Forms.finishStep02.Show()
        Me.Close()
    End Sub
End Class
End Namespace
