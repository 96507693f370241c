''' <summary>
''' Checks how user_control reads the users file, hashes names and passwords with GetHashCode,
''' rewrites the last account line and shows vulnerability boxes. Each test starts from Account, and
''' several rewrite the file midway, so the asserts show that the readers look at the file on each
''' call rather than only at first use. The hash_dirty_usr flag is shared state and is set back to
''' False after every test.
''' </summary>
Public Class UserControlTests
    Implements IDisposable

    Sub New()
        UsersFile.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The last test sets this flag, and it would otherwise keep the boxes from showing in
        ' later tests.
        user_control.hash_dirty_usr = False
    End Sub

    <Fact>
    Sub Fields_are_filled_from_the_users_file()
        Assert.Equal("alicewonder", user_control.getusername())
        Assert.Equal("secretpw", user_control.getpass())
        Assert.Equal("alicewonder", user_control.current_user)
        Assert.Equal("secretpw", user_control.current_user_pass)
        Assert.Equal("alicewonder".GetHashCode(), user_control.dirty_hash)
        Assert.Equal("secretpw".GetHashCode(), user_control.dirty_hash_2)
        Assert.False(user_control.hash_dirty_usr)
        Assert.False(user_control.hash_dirty_pass)
        Assert.Equal(0, user_control.usr_password)
    End Sub

    <Fact>
    Sub Reading_gives_Nothing_for_an_empty_file_or_a_short_first_line_and_hashing_it_does_not_throw()
        UsersFile.Write()
        Assert.Null(user_control.getusername())
        Assert.Null(user_control.getpass())
        ' Hashing the Nothing read from an empty file gives 0 instead of throwing.
        Assert.Equal(0, user_control.dirty_revolution(user_control.getusername(), True))
        Assert.Equal(0, user_control.dirty_revolution_2(user_control.getpass(), True))
        Assert.False(user_control.getdirtytrue())
        Assert.Equal(0, user_control.getpassdirtyinsight())
        ' A first line with no space yields Nothing, while the next write shows that the word
        ' before the space is not checked.
        UsersFile.Write("alicewonder", "password secretpw")
        Assert.Null(user_control.getusername())
        Assert.Equal("secretpw", user_control.getpass())
        UsersFile.Write("key abcd")
        Assert.Equal("abcd", user_control.getusername())
        Assert.Null(user_control.getpass())
    End Sub

    <Fact>
    Sub Hashes_follow_the_flag_and_setdirty_gives_the_last_one()
        Assert.Equal("abc".GetHashCode(), user_control.dirty_revolution("abc", True))
        Assert.True(user_control.setdirty())
        Assert.False(user_control.getdirtytrue())
        Assert.Equal(0, user_control.getpassdirtyinsight())
        ' Once both lines hold hashes of the names, getdirtytrue turns True and
        ' getpassdirtyinsight gives -1.
        UsersFile.Write("username " & "alicewonder".GetHashCode(), "password " & "secretpw".GetHashCode())
        Assert.True(user_control.getdirtytrue())
        Assert.Equal(-1, user_control.getpassdirtyinsight())
        ' With the flag False the method returns the Boolean False rather than a hash, and
        ' setdirty then reports that last flag.
        Assert.Equal(False, user_control.dirty_revolution("abc", False))
        Assert.False(user_control.setdirty())
        Assert.Equal("abc".GetHashCode(), user_control.dirty_revolution_2("abc", True))
        Assert.Equal(False, user_control.dirty_revolution_2("abc", False))
        Assert.False(user_control.getdirtypermissions())
    End Sub

    <Fact>
    Sub Setusernamedirty_hashes_line_three_only_when_asked()
        Assert.Equal(False, user_control.setusernamedirty(False, "alicewonder"))
        Assert.Equal(UsersFile.Account, IO.File.ReadAllLines(UsersFile.Path))
        Assert.Equal(True, user_control.setusernamedirty(True, "alicewonder"))
        ' Only line index 3 changes, to the hashed name; the first three lines stay as written.
        Assert.Equal(UsersFile.Account.Take(3).Append("username " & "alicewonder".GetHashCode()), IO.File.ReadAllLines(UsersFile.Path))
        UsersFile.Write("username alicewonder", "password secretpw", "password secretpw")
        ' With three lines there is no index 3, so the call throws instead of adding a line.
        Assert.Throws(Of ArgumentOutOfRangeException)(Sub() user_control.setusernamedirty(True, "alicewonder"))
    End Sub

    <Fact>
    Sub Vulnerability_boxes_show_only_while_the_user_hash_is_not_dirty()
        Dim warn = Sub()
                       user_control.get_vuln_usr_list()
                       user_control.get_vuln_pass_list()
                       Assert.Equal(False, user_control.setpassworddirty(True, "secretpw"))
                   End Sub
        ' BoxText reads each box's message rather than its caption.
        Assert.Equal({"UserName Vulnerable! Not adviced!", "Pass Words Vulnerable! Not adviced!", "Still dirty"}, Ui.Boxes(warn, seen:=AddressOf BoxText))
        user_control.hash_dirty_usr = True
        Assert.Empty(Ui.Boxes(warn))
    End Sub
End Class
