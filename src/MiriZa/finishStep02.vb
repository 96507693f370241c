' Button1 calls TimeApp_setup and then closes the form, while Button2 closes it without calling
' setup.
Namespace MiriZa
Public Class finishStep02

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TimeApp_setup()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
End Namespace
