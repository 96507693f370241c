' Shows OK-only message boxes under one shared caption while updating the Launcher form. Each sub
' puts its label and timer changes before or after the modal box, so they show while the box is
' open or only after it closes.
Namespace Dramevia_Helpers
Module Start_Setup_Wizard_Messaging

    ' Shared Words:
    Dim additionals As String = "Dramevia.Console Core 0.1"
    Dim additionals_two As String = "Desktop Reconstructor v. 1.0"

    ' Message Body Request:
    Private message As String = ">> Projects/Programms to initiate:" & vbCrLf & "Boot.vb (Module)" & vbCrLf & "Launcher.vb" & vbCrLf & "Desktop1080.vb" & vbCrLf & "Desktop_0.vb" & vbCrLf & "Debug1.vb"
    ''' <summary>
    ''' Built from additionals and additionals_two, which must stay declared above it because module
    ''' fields initialize in textual order.
    ''' </summary>
    Private message_op As String = ">> OS protected references to " & vbCrLf & ">> " & additionals & vbCrLf & ">> " & additionals_two & "." & vbCrLf & vbCrLf & "$Assertion" & "." & vbCrLf & "η∂" & vbCrLf & "Visual Basic" & "." & vbCrLf & "μc" & vbCrLf & "Object Oriented Communication" & vbCrLf & "vs." & vbCrLf & "$Language compatibilty" & "." & vbCrLf & "~VB;" & vbCrLf & "θ<>:;" & vbCrLf & "♃,♂" & vbCrLf & "Windows Form with no controls."
    Private message_la As String = "Launcher was the only programm or function in this solution that was needed"
    Dim caption As String = "Consciousness Remains"

    Sub Run_Setup_Message()
        MsgBox(message, vbOKOnly, caption)
        ' Since MsgBox blocks, Timer1 gets its 1700 ms interval and starts only after the box is
        ' closed.
        Launcher.Timer1.Interval = 1700
        Launcher.Timer1.Start()
        Launcher.lbl_logos.Select()

    End Sub

    Sub Assess_Core_Messaging()
        Launcher.lbl_setup_new.Select()
        Launcher.lbl_setup_new.Text = "Assessing core"
        MsgBox(message_op, vbOKOnly, caption)

    End Sub

    Sub launcherinfo()
        Launcher.lbl_setup_new.Select()
        Launcher.lbl_setup_new.Text = "Finished"

        ' The label reads "Finished" while this box is open and switches to "Ready to boot!" once
        ' OK is pressed.
        MsgBox(message_la, vbOKOnly, caption)
        Launcher.lbl_setup_new.Text = "Ready to boot!"

    End Sub

End Module
End Namespace
