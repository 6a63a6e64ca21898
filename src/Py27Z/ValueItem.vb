' Holds three strings set together by the constructor; each property stays writable afterward.
Namespace Py27Z
Public Class ValueItem
    Public Property Id As String
    Public Property Name As String
    Public Property Val As String
    ''' <summary>
    ''' All parameters are strings, so argument order alone decides which property gets each value.
    ''' </summary>
    Public Sub New(ByVal id As String, ByVal name As String, ByVal val As String)
        Me.Id = id
        Me.Name = name
        Me.Val = val
    End Sub
End Class
End Namespace
