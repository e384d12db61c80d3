''' <summary>
''' Requests pop.aspx with id 34 from a local server and expects the merge text for origin 34.
''' </summary>
Public Class PopTest

    <Xunit.Fact>
    Public Sub BindsTheMergeControlToTheBranchInTheQuery()
        Dim html = New Net.Http.HttpClient().GetStringAsync("http://127.0.0.1/samm/pop.aspx?id=34").Result
        Xunit.Assert.Contains("Origen 34, eliminar origen", html)
    End Sub

End Class
