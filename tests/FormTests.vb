''' <summary>
''' Drives the setup forms in order, from the Launcher's boot messages through the install wizard
''' and account creation to the last login step, checking which forms are open and which message
''' boxes appear. Each test starts from a users file holding Account and ends with every open form
''' closed, so no form carries over into the next test.
''' </summary>
Public Class FormTests
    Implements IDisposable

    Sub New()
        UsersFile.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.CloseAll()
    End Sub

    <Fact>
    Sub Launcher_shows_the_setup_messages_in_turn_then_boots_into_the_InstallWizard()
        Dim launcher = My.MyProject.Forms.Launcher
        ' The label is read at the moment the closer timer finds each box, so each entry pairs a
        ' box's caption with the setup text shown beside it.
        Dim shown = Ui.Boxes(AddressOf launcher.Show, Function() Ui.IsOpen("InstallWizard"), Function(box) box.Text & ": " & launcher.lbl_setup_new.Text)
        Assert.Equal({"Consciousness Remains: ", "Consciousness Remains: Assessing core", "Consciousness Remains: Finished"}, shown)
        Assert.Equal("Ready to boot!", launcher.lbl_setup_new.Text)
        Assert.True(Ui.IsOpen("InstallWizard"))
    End Sub

    <Fact>
    Sub InstallWizard_resolution_button_opens_CreateAccount_Step01()
        Dim wizard = My.MyProject.Forms.InstallWizard
        wizard.Show()
        wizard.Button1.PerformClick()
        Assert.True(Ui.IsOpen("CreateAccount_Step01"))
        Assert.False(Ui.IsOpen("InstallWizard"))
    End Sub

    <Fact>
    Sub CreateAccount_Step01_writes_the_users_file_and_opens_finishStep02()
        ' Deleted first because the constructor already wrote Account, so the later equality
        ' proves that the click itself wrote the file.
        IO.File.Delete(UsersFile.Path)
        Dim create = My.MyProject.Forms.CreateAccount_Step01
        create.Show()
        create.TextBox1.Text = "alicewonder"
        create.TextBox2.Text = "secretpw"
        create.Button1.PerformClick()
        Assert.Equal(UsersFile.Account, IO.File.ReadAllLines(UsersFile.Path))
        Assert.Equal("alicewonder", user_control.getusername())
        Assert.True(Ui.IsOpen("finishStep02"))
        Assert.False(Ui.IsOpen("CreateAccount_Step01"))
    End Sub

    <Fact>
    Sub FinishStep02_logs_in_with_the_time_box_or_closes()
        Dim finish = My.MyProject.Forms.finishStep02
        finish.Show()
        Assert.Equal({"Initializing Main Time"}, Ui.Boxes(AddressOf finish.Button1.PerformClick))
        Assert.False(Ui.IsOpen("finishStep02"))
        ' Closing the shown form disposed it, so the default instance now gives a fresh form for
        ' trying Button2.
        finish = My.MyProject.Forms.finishStep02
        finish.Show()
        Assert.Empty(Ui.Boxes(AddressOf finish.Button2.PerformClick))
        Assert.False(Ui.IsOpen("finishStep02"))
    End Sub
End Class
