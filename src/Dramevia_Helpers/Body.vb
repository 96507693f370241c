Namespace Dramevia_Helpers
''' <summary>
''' What Boot.Won takes; it holds nothing.
''' </summary>
Public Class Body
End Class
End Namespace
