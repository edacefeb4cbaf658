Public Class AccountTests

    <Fact>
    Public Sub AddAccountIsStoredAndNamed()
        TestDb.NewSession()
        Dim accounts As New SolsaDex._accountManager
        Dim id As Integer = accounts.addAccount(1, "Ann", "Smith", 0)
        Dim acctName As String = "", fName As String = "", lName As String = ""
        accounts.GetAcctName(id, acctName, fName, lName)
        Assert.Equal("Smith", lName)
        Assert.Equal("Ann", fName)
        Assert.Equal(id, accounts.chkAccount(1, "SMITH", "ann"))
    End Sub

End Class
