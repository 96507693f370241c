' Reads a user record from users.dramevia_os_2 in the startup folder and derives string hashes
' from it. On first use, module fields initialize in declaration order: the flag, then the
' username and password, then their hashes and comparisons. setusernamedirty writes the username
' hash back into the file. Calls to dirty_revolution store their setdirty argument in the flag
' that setdirty() reports.
Imports System.IO

Namespace Dramevia_Users
Module user_control
    Public function_setdirty_valrective As Boolean = True
    Public function_getdirty_valrective As Boolean
    ''' <summary>
    ''' This reads function_setdirty_valrective, which is already True because it is initialized
    ''' above.
    ''' </summary>
    Public user_dirty As Boolean = setdirty
    Public permit_getdirty As Boolean = getdirtypermissions
    Public current_user As String = getusername
    Public current_user_pass As String = getpass
    Public dirty_hash = dirty_revolution(current_user, setdirty)
    Public dirty_hash_2 = dirty_revolution_2(current_user_pass, setdirty)
    Public hash_dirty_usr As Boolean = getdirtytrue
    Public hash_dirty_pass As Boolean = getdirtytrue
    ''' <summary>
    ''' A Boolean widens to Integer here, so True gives -1 and False gives 0.
    ''' </summary>
    Public usr_password As Integer = getpassdirtyinsight

    Function dirty_revolution(ByVal usr As String, ByVal setdirty As Boolean)
        ' A Nothing usr hashes to 0.
        Dim currentHash As Integer = If(usr Is Nothing, 0, usr.GetHashCode())
        ' Every call overwrites the flag that setdirty() returns, so the latest call decides later
        ' results.
        function_setdirty_valrective = setdirty
        If setdirty = True Then
            Return currentHash
        ElseIf setdirty = False Then
            Return False
        End If
        Return Nothing
    End Function

    Function setusernamedirty(ByVal setdirty As Boolean, ByVal current_user As String)
        ' The file is read even when setdirty is False. It needs at least four lines, or
        ' RemoveAt(3) throws.
        Dim usersvuln As List(Of String) = IO.File.ReadAllLines(Application.StartupPath & "\users.dramevia_os_2").ToList
        If setdirty = False Then
            Return setdirty
        End If
        If setdirty = True Then
            usersvuln.RemoveAt(3)
            usersvuln.Insert(3, "username " & dirty_revolution(current_user, setdirty))
            ' False opens the file for overwrite, so the whole list is written back with each line
            ' ending in Environment.NewLine. For example, a username hash of 42 makes line four
            ' "username 42".
            Dim file = My.Computer.FileSystem.OpenTextFileWriter(Application.StartupPath & "\users.dramevia_os_2", False)
            For i = 0 To usersvuln.Count - 1
                file.Write(usersvuln(i) & Environment.NewLine)
            Next
            file.Flush()
            file.Close()
            Return setdirty
        End If
        Return Nothing

    End Function

    Function setpassworddirty(ByVal dirty As Boolean, ByVal current_user_pass As String)
        ' Both branches return False; only the message depends on hash_dirty_usr.
        If hash_dirty_usr = False Then
            MsgBox("Still dirty")
            Return False
        Else
            Return False
        End If

    End Function

    ''' <summary>
    ''' Both branches end in Nothing; the False branch shows a box and then falls through to the
    ''' function's default return.
    ''' </summary>
    Function get_vuln_usr_list()
        If hash_dirty_usr = False Then
            MsgBox("UserName Vulnerable! Not adviced!")
        Else
            'Disable user token exposure.
            Return Nothing

        End If

    End Function

    Function get_vuln_pass_list()
        If hash_dirty_usr = False Then
            MsgBox("Pass Words Vulnerable! Not adviced!")

        Else
            'Disable pass tokens exposure.
            Return Nothing

        End If

    End Function

    Function dirty_revolution_2(ByVal pass As String, ByVal setdirty As Boolean)
        Dim currentHash_2 As Integer = If(pass Is Nothing, 0, pass.GetHashCode())
        If setdirty = True Then
            Return currentHash_2
        ElseIf setdirty = False Then
            Return False
        End If
        Return Nothing
    End Function

    Function getdirtypermissions() As Boolean
        Return function_getdirty_valrective
    End Function

    Function setdirty() As Boolean
        Return function_setdirty_valrective
    End Function

    Function getdirtytrue() As Boolean
        ' This is True only when the stored username text equals the text of its own hash.
        Return String.Equals(getusername, dirty_revolution(current_user, setdirty).ToString)
    End Function

    Function getpassdirtyinsight() As Integer
        Return String.Equals(getpass, dirty_revolution_2(current_user_pass, setdirty).ToString)
    End Function

    Function getusername()
        Dim usersvuln As List(Of String) = IO.File.ReadAllLines(Application.StartupPath & "\users.dramevia_os_2").ToList
        Dim usernames(usersvuln.Count) As String
        Try
            Dim lines As String() = IO.File.ReadAllLines(Application.StartupPath & "\users.dramevia_os_2")
            ' The loop returns on its first pass, so only line one counts: "username bob" gives
            ' "bob". An empty file gives Nothing, and a line with no space throws, which the Catch
            ' turns into Nothing.
            For Each line As String In lines
                usernames = line.Split(" ")
                Return usernames(1)
            Next
        Catch ex As Exception
            Return Nothing
        End Try

        Return Nothing
    End Function

    Function getpass()
        Dim password As String
        Try
            Dim lines As String() = IO.File.ReadAllLines(Application.StartupPath & "\users.dramevia_os_2")
            For Each line As String In lines.Skip(1)
                password = line.Split(" ")(1)
                ' Takes the second word of the second line. For "password abcdefg" this is
                ' "abcdefg". A file of one line gives Nothing.
                Return password
            Next

        Catch ex As Exception
            Return Nothing
        End Try
        Return Nothing
    End Function

End Module
End Namespace
