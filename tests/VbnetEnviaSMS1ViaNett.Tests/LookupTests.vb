''' <summary>Number look-ups, payments, prefixes, campaigns and route status.</summary>
Public Class LookupTests
    Inherits GatewayTest

    <Fact>
    Public Sub HlrLookupsPlaceEachNumber()
        Dim one = Client.SubmitHLR1(User, Pass, "4790000001")
        ' 4790000001 begins with 47, so the Norway row gives MCC 242 and MNC 1, and the location
        ' is the same country.
        Assert.Equal({242, 1, 242}, {one.MCC, one.MNC, one.LocationMCC})
        Assert.Equal(240, Client.SubmitHLR2(User, Pass, "46700000001").MCC)
        ' Results come back in request order; 4512345678 starts with 45 (Denmark, 238), while
        ' 12345 is too short to place and is reported as not existing.
        Dim batch = Client.SubmitHLRs1(User, Pass, {"4512345678", "12345"})
        Assert.Equal({"4512345678", "12345"}, batch.Select(Function(r) r.PhoneNumber))
        Assert.Equal(238, batch(0).MCC)
        Assert.True(batch(1).NotExistingUser)
        Assert.Equal({242, 240}, Client.SubmitHLRs2(User, Pass, {"4790000002", "46700000002"}).Select(Function(r) r.MCC))
    End Sub

    <Fact>
    Public Sub AreaQueryNamesTheCountry()
        Dim area = Client.SubmitAreaQuery1(CompanyId, Pass, "4790000001", 10)
        Assert.True(area.Success)
        Assert.Equal("4790000001", area.Phonenumber)
        Assert.Equal("Norway", area.Description)
        Assert.StartsWith("47", area.MSCGlobalTitle)
    End Sub

    <Fact>
    Public Sub PaymentIsUnpaidUntilTheCodeIsRegistered()
        ' Payments are keyed by campaign and code together, so CODE5 registered for campaign 5 is
        ' still unpaid for campaign 6.
        Assert.False(Client.CheckMPayment(5, "CODE5").OK)
        Gateway.RegisterPayment(5, "CODE5")
        Assert.True(Client.CheckMPayment(5, "CODE5").OK)
        Assert.False(Client.CheckMPayment(6, "CODE5").OK)
    End Sub

    <Fact>
    Public Sub PrefixIsCreatedTakenAndDeleted()
        Assert.StartsWith("OK", Client.checkPrefix(User, Pass, 2027, 1, "PIZZA"))
        Assert.StartsWith("OK", Client.createPrefix(User, Pass, 2027, 1, 0, 0, "PIZZA"))
        ' The prefix check ignores case; with 3 instead of 1, the same word is still free.
        Assert.StartsWith("ERROR", Client.checkPrefix(User, Pass, 2027, 1, "pizza"))
        Assert.StartsWith("OK", Client.checkPrefix(User, Pass, 2027, 3, "PIZZA"))
        Assert.StartsWith("OK", Client.deletePrefix(User, Pass, 2027, 1, "PIZZA"))
        ' A second delete fails because the prefix is already gone.
        Assert.StartsWith("ERROR", Client.deletePrefix(User, Pass, 2027, 1, "PIZZA"))
    End Sub

    <Fact>
    Public Sub CampaignCanBeBoundOnceCreated()
        Dim created = Client.createCampaign(User, Pass, "Spring")
        Assert.Matches("^OK \d+$", created)
        Dim campaign = CInt(created.Substring(3))
        Assert.Equal("OK", Client.bindCampaignToConnection(User, Pass, 1, campaign))
        ' campaign + 1 was never created, so binding to it fails.
        Assert.StartsWith("ERROR", Client.bindCampaignToConnection(User, Pass, 1, campaign + 1))
    End Sub

    <Fact>
    Public Sub RouteStatusReportsTheLastMessageOfEachOperator()
        Client.SendSMS_Simple1(User, Pass, 4790000001, "route")
        ' 0, 0 asks for every route, in the country table's order; only Norway has been sent to,
        ' so Sweden has no LastSent.
        Dim all = Client.CheckRouteStatus(0, 0)
        Assert.Equal({242, 240, 238}, all.Select(Function(r) r.MCC))
        Assert.NotNull(all(0).LastDelivered)
        Assert.Null(all(1).LastSent)
        Dim sweden = Client.CheckRouteStatus(all(1).TeleOp, 240).Single()
        Assert.Equal("Sweden", sweden.Country)
        ' Both filters must match: Sweden's TeleOp with Norway's MCC gives nothing.
        Assert.Empty(Client.CheckRouteStatus(all(1).TeleOp, 242))
    End Sub
End Class
