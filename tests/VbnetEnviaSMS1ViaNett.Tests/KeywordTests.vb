''' <summary>Keywords, their services, and the traffic that reaches them.</summary>
Public Class KeywordTests
    Inherits GatewayTest

    <Fact>
    Public Sub KeywordIsCreatedListedUpdatedAndDeleted()
        Assert.Contains(242, Client.GetAvailableKeywordCountries1(User, Pass).Countries.Select(Function(c) c.MCC))
        ' CheckKeyword2 gives one entry per access number of the country; Norway has two, so after
        ' PIZZA is created on the first, the next check sees it taken there and still free on the
        ' second.
        Dim free = Client.CheckKeyword2(User, Pass, 242, "PIZZA").Keywords
        Assert.All(free, Sub(k) Assert.True(k.IsAvailable))
        Dim number = free(0).AccessNumber
        Assert.True(Client.CreateKeyword2(User, Pass, 242, number, "PIZZA", Nothing, Nothing).OK)
        Dim taken = Client.CheckKeyword2(User, Pass, 242, "PIZZA").Keywords
        Assert.Equal({False, True}, taken.Select(Function(k) k.IsAvailable))
        Assert.True(Client.UpdateKeyword2(User, Pass, 242, number, "PIZZA", 7, 1).OK)
        Dim listed = Client.ListKeywords1(User, Pass).Country.Single()
        Assert.Equal("Norway", listed.CountryName)
        Assert.Equal({"PIZZA"}, listed.Keywords.Select(Function(k) k.Keyword))
        Assert.True(Client.DeleteKeyword2(User, Pass, 242, number, "PIZZA").OK)
        ' Once its only keyword is gone, Norway drops out of the list entirely instead of staying
        ' with no keywords.
        Assert.Empty(Client.ListKeywords1(User, Pass).Country)
    End Sub

    <Fact>
    Public Sub KeywordServicesAreStoredAndReadBack()
        Dim number = AccessNumber()
        Client.CreateKeyword2(User, Pass, 242, number, "INFO", Nothing, Nothing)
        Assert.True(Client.SetupSms2EmailOnKeyword1(User, Pass, 242, number, "INFO", True, New Sms2EmailConfig With {.SenderMailAddress = "sms@example.org", .RecipientMailAddresses = {"a@example.org"}}).OK)
        ' HttpForward is set with its enabled flag False, yet its values are kept: ForwardType 2
        ' reads back below.
        Client.SetupHttpForwardOnKeyword1(User, Pass, 242, number, "INFO", False, New HttpForwardConfig With {.Url = "http://127.0.0.1/fwd", .ForwardType = 2})
        Client.SetupSmsReplyOnKeyword1(User, Pass, 242, number, "INFO", True, New SmsReplyConfig With {.ResponseMessage = "Thanks", .PriceGroup = 3})
        Client.SetupSmsConfirmKeyword1(User, Pass, 242, number, "INFO", True, New SmsConfirmConfig With {.ExpectedReply = "YES"})
        Client.SetupWebtoolsMoSyntaxForwardOnKeyword1(User, Pass, 242, number, "INFO", True, New WebtoolsMoSyntaxForwardConfig With {.Url = "http://127.0.0.1/mo"})
        ' The first flag turns Sms2Email off and the fourth turns NumberLookup on; each Nothing
        ' keeps what the Setup calls above left.
        Assert.True(Client.SetupEnabledOrDisabledServicesOnKeyword1(User, Pass, 242, number, "INFO", False, Nothing, Nothing, True, Nothing, Nothing).OK)
        Dim config = Client.GetKeywordAdvancedReplyConfig1(User, Pass, 242, number, "INFO")
        Assert.Equal({False, False, True, True, True, True}, {config.Sms2EmailEnabled, config.HttpForwardEnabled, config.SmsReplyEnabled, config.NumberLookupEnabled, config.SmsConfirmEnabled, config.WebtoolsMoSyntaxForwardEnabled})
        Assert.Equal({"a@example.org"}, config.Sms2EmailValues.RecipientMailAddresses)
        Assert.Equal(2, config.HttpForwardValues.ForwardType)
        Assert.Equal(3, config.SmsReplyValues.PriceGroup)
        Assert.Equal("YES", config.SmsConfirmValues.ExpectedReply)
        Assert.Equal("http://127.0.0.1/mo", config.WebtoolsMoSyntaxForwardValues.Url)
    End Sub

    <Fact>
    Public Sub TrafficLogsAndStatisticsCountWhatWasSentAndReceived()
        Dim number = AccessNumber()
        Client.CreateKeyword2(User, Pass, 242, number, "PIZZA", Nothing, Nothing)
        ' ReceiveSms picks the keyword by the first word, ignoring case, so "pizza small" counts
        ' for PIZZA and "OTHER" matches no keyword.
        Gateway.ReceiveSms(4790000005, number, "PIZZA large", Date.Now)
        Gateway.ReceiveSms(4790000006, number, "pizza small", Date.Now)
        Gateway.ReceiveSms(4790000005, number, "PIZZA again", Date.Now)
        Gateway.ReceiveSms(4790000005, number, "OTHER", Date.Now)
        Client.SendSMS_Simple1(User, Pass, 4790000005, "Your pizza")
        Dim first = Date.Today, last = Date.Today.AddDays(1)
        Dim log = Client.GetIncomingSmsTrafficLogForKeyword1(User, Pass, first, last, 242, number, "PIZZA").Messages
        ' The log keeps receive order: three PIZZA messages from two numbers, which the statistics
        ' count as 3 and 2.
        Assert.Equal({4790000005D, 4790000006D, 4790000005D}, log.Select(Function(m) m.Tel))
        Dim traffic = Client.GetKeywordTraffic1(User, Pass, first, last)
        Dim stats = traffic.Accounts.Single().Keywords.Single()
        Assert.Equal({3, 2}, {stats.NumIncomingSms, stats.NumDistinctTel})
        Assert.Equal(Date.Today, traffic.FirstDate.Value)
        Dim overview = Client.GetGeneralStatisticsDashboardOverview1(User, Pass, first, last)
        Assert.Equal(3, overview.Keywords.Single().NumIncomingSms)
        ' The one SMS sent above is the single bulk entry, and it is already delivered.
        Assert.Equal({1, 1}, {overview.Bulk.Single().NumMsgs, overview.Bulk.Single().NumDelivered})
        Dim tel = Client.GetSmsTrafficLogForTel1(User, Pass, first, last, 4790000005D).Messages
        ' The log for 4790000005 lists its two PIZZA messages as MO and the reply as MT, in time
        ' order; "OTHER", which has no keyword, is left out.
        Assert.Equal({"PIZZA large", "PIZZA again", "Your pizza"}, tel.Select(Function(m) m.Msg))
        Assert.Equal({"MO", "MO", "MT"}, tel.Select(Function(m) m.MsgType))
    End Sub
End Class
