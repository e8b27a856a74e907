''' <summary>Sub-accounts and the account's URLs.</summary>
Public Class AccountTests
    Inherits GatewayTest

    <Fact>
    Public Sub SubAccountIsCreatedSetUpAndReported()
        ' The sub-account gets its own user name and password, which it uses on its own below; its
        ' CompanyId is what the later calls take.
        Dim created = Client.CreateSubAccount1(User, Pass, "Branch", "branch", "branch-pw", "branch@example.org", False)
        Assert.True(created.OK)
        Dim subId = created.CompanyId
        Assert.True(Client.UpdateSubAccountSettings1(User, Pass, subId, "Branch North", Nothing, False, Nothing, True, Nothing).OK)
        ' With the last argument False the balance is set to 100; with True the -5 is added to it,
        ' so the next reply shows 95.
        Assert.Equal(100, Client.UpdateSubAccountBalance1(User, Pass, subId, 100, False).CurrentBalance)
        Assert.Equal(95, Client.UpdateSubAccountBalance1(User, Pass, subId, -5, True).CurrentBalance)
        ' 46700000001 begins with 46, Sweden's dial code in the gateway's country table, which is
        ' why the consumption below shows MCC 240 with one transaction.
        Assert.StartsWith("OK", Client.SendSMS_Simple1("branch", "branch-pw", 46700000001, "from the branch"))
        Dim used = Client.GetSubAccountConsumption1(User, Pass, Date.Today, Nothing)
        Dim account = used.Accounts.Single()
        Assert.Equal({subId, CompanyId}, {account.CompanyId, account.MotherCompanyId})
        Assert.Equal("Branch North", account.CompanyName)
        Assert.Equal({240, 1}, {account.Products.Single().MCC, account.Products.Single().NumTransactions})
        Assert.NotNull(used.FirstDate)
        ' Counting from tomorrow, the sub-account is still listed but has no products.
        Assert.Empty(Client.GetSubAccountConsumption1(User, Pass, Date.Today.AddDays(1), Nothing).Accounts.Single().Products)
    End Sub

    <Fact>
    Public Sub AccountUrlsAreStored()
        Assert.True(Client.UpdateHttpMoUrl1(User, Pass, "http://127.0.0.1/mo").OK)
        Assert.True(Client.UpdateDefaultHttpDrUrl1(User, Pass, "http://127.0.0.1/dr").OK)
    End Sub
End Class
