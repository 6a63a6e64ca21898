''' <summary>
''' Verifies the ValueItem constructor assigns its three distinct arguments, in order, to Id, Name
''' and Val.
''' </summary>
Public Class ValueItemTests
    <Fact>
    Public Sub NewKeepsEachValueUnderItsOwnProperty()
        Dim item As New ValueItem("7", "Pen", "2.50")
        Assert.Equal("7", item.Id)
        Assert.Equal("Pen", item.Name)
        Assert.Equal("2.50", item.Val)
    End Sub
End Class
