Public Class StartTests
    <Fact>
    Sub Smoke()
        Dim f = KyoteiVote6.My.MyProject.Forms.MainTop
        Assert.NotNull(f)
    End Sub
End Class
