Namespace Dramevia_Setups

Module Common
    Public Dramevia_Body As String = "Main"
    Public pathToExeFile As String = "C:\DrameviaOS\"
    ''' <summary>
    ''' Computed once from pathToExeFile when the module initializes, so later changes to
    ''' pathToExeFile do not update it.
    ''' </summary>
    Public testPath As String = pathToExeFile & "core.bin"
    ''' <summary>
    ''' Keeps its trailing backslash so a file name can be appended directly.
    ''' </summary>
    Public MyMusic As String = "mymusic\"
    ''' <summary>
    ''' This gives "C:\DrameviaOS\mymusic\".
    ''' </summary>
    Public current_path As String = pathToExeFile & MyMusic
    Public mp3 As String = "ga.mp3"
End Module

End Namespace
