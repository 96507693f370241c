' Shows one modal OK-only box asking for the initial time schedule, with its body and title held
' in module fields.
Namespace Dramevia_Helpers
Module Initialize_Time_Message

    ' Here we define our message and caption strings.
    Private Message_TimeApp_setup As String = "Calculating total Time basis" & vbCrLf & "--------------------------------------" & vbCrLf & ">> Please input your initial time schedule." & vbCrLf & ">> Make sure to do this with precision and accuracy." & vbCrLf & vbCrLf & "The footer above the Main Clock interface, will contain the error messages to handle your input."
    Private Caption_TimeApp_setup As String = "Initializing Main Time"

    ''' <summary>
    ''' MsgBox blocks, so the caller's next statement runs only after the user presses OK.
    ''' </summary>
    Sub TimeApp_setup()

        ' invoke a messagebox.
        MsgBox(Message_TimeApp_setup, vbOKOnly, Caption_TimeApp_setup)

    End Sub

End Module
End Namespace
