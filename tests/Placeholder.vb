Public Class Placeholder
    <Fact> Public Sub Runs()
        Assert.Equal("1", System.Configuration.ConfigurationManager.AppSettings("EmployeeId"))
    End Sub
End Class
