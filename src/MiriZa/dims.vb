Namespace MiriZa
Public Class dims
    Public ProfileDir As String = "C:\MVBOS\" ' This sets the Profiles Directory.
    Public ShareConf As String = "SharedConfiguration" ' This sets the Shared Configuration Directory.
    Public privConf As String = "UserSpecificConfiguration" ' This sets the User Specific Configuration Directory.
    Public isInstalledFile As String = "\isInstalled.MVBOS"
    ''' <summary>
    ''' Built once at construction as C:\MVBOS\SharedConfiguration\isInstalled.MVBOS; changing the
    ''' fields above later leaves it unchanged.
    ''' </summary>
    Public IsInstFulDir As String = ProfileDir & ShareConf & isInstalledFile
End Class
End Namespace
