Public Class UpdateTests
    <Fact>
    Sub GetResponseGivesTheServedBody()
        Served.Put("body.txt", "1.2.3")
        Assert.Equal("1.2.3", GetResponse("http://files.example/body.txt"))
    End Sub

    <Fact>
    Sub GetResponseGives404WhenTheRequestFails()
        Served.Put("body.txt", "1.2.3")
        Assert.Equal("404", GetResponse("http://files.example/missing.txt"))
    End Sub

    <Fact>
    Sub GetResponseGivesNothingForAPageNotFoundBody()
        Served.Put("gone.html", "<h1>Page Not Found</h1>")
        Assert.Null(GetResponse("http://files.example/gone.html"))
    End Sub

    ''' <summary>
    ''' A prompt would block the check, so it must return.
    ''' </summary>
    <Theory>
    <InlineData(Nothing)>
    <InlineData("not a version")>
    Sub CheckUpdateDoesNotPromptWithoutANewerVersion(ByVal Latest As String)
        Served.Latest(If(Latest, Application.ProductVersion))
        Assert.True(Task.Run(Sub() CheckUpdate()).Wait(10000))
    End Sub
End Class
