Public Class Placeholder
    <Fact> Public Sub Runs()
        Assert.True(True)
    End Sub
End Class
