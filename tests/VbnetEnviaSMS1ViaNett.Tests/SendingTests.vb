''' <summary>Sending, the status of what was sent, and SMS groups.</summary>
Public Class SendingTests
    Inherits GatewayTest

    ''' <summary>The gateway ids of an "OK id,id" reply.</summary>
    Private Shared Function Ids(reply As String) As String()
        ' A failed send starts with ERROR, so checking for OK first gives a clear failure instead
        ' of a wrong substring.
        Assert.StartsWith("OK ", reply)
        Return reply.Substring(3).Split(","c)
    End Function

    Private Sub AssertSent(id As String, tel As Long, text As String)
        ' With the last argument True the id is the gateway's, and the month string is left empty.
        Dim status = Client.MTStatus1(User, Pass, "", id, True)
        Assert.Equal("True", status.OK)
        Assert.Equal(CStr(tel), status.MSISDN)
        Assert.Equal(text, status.Msg)
    End Sub

    <Fact>
    Public Sub EachSingleSendOperationStoresItsMessage()
        AssertSent(Ids(Client.SendSMS_Simple1(User, Pass, 4790000001, "simple"))(0), 4790000001, "simple")
        ' The second argument is the sender number that MTStatus1 later reports as FromNr.
        AssertSent(Ids(Client.SendSMS_Advanced1(User, Pass, 1, 4712345678, Nothing, 4790000002, "adv1", 0, 0, 0, False))(0), 4790000002, "adv1")
        AssertSent(Ids(Client.SendSMS_Advanced2(User, Pass, 2, 0, "Shop", 4790000003, "adv2", 0, 0, 0, False, "a@example.org"))(0), 4790000003, "adv2")
        AssertSent(Ids(Client.SendSMS_Advanced3(User, Pass, 3, 0, "Shop", 46700000004, "adv3", 0, 0, 0, False, Nothing, "meta"))(0), 46700000004, "adv3")
        ' A send time a day in the past is accepted, and the message is still stored.
        AssertSent(Ids(Client.SendSMS_Advanced4(User, Pass, 4, 0, "Shop", 4512345675, "adv4", 1, 0, 0, False, Nothing, Nothing, Date.Now.AddDays(-1), 5, 6))(0), 4512345675, "adv4")
        AssertSent(Ids(Client.SendSMS_Advanced5(User, Pass, 5, 0, "Shop", 4790000006, "adv5", 1, 0, 0, False, Nothing, Nothing, Date.Now.AddDays(-1), 5, 6, 2))(0), 4790000006, "adv5")
        Dim submitted = Client.SubmitSm1(CompanyId, Pass, "ref-7", "Shop", "4790000007", "submit", 0, 0, 0)
        Assert.True(submitted.Success)
        ' SubmitSm1 answers with Success and Description, so the id is taken as the first run of
        ' digits in Description.
        AssertSent(Text.RegularExpressions.Regex.Match(submitted.Description, "\d+").Value, 4790000007, "submit")
    End Sub

    <Fact>
    Public Sub BulkSendStoresOneMessagePerNumberInOrder()
        Dim tels As Long() = {4790000011, 46700000012}
        ' Ids come back in the order of tels, so the second id belongs to the Swedish number.
        Dim now = Ids(Client.SendSMS_Bulk(User, Pass, 10, 0, "Shop", tels, "bulk", 0, 0, False))
        Dim later = Ids(Client.SendSMS_Bulk2(User, Pass, 11, 0, "Shop", tels, "bulk2", 0, 0, False, Date.Now.AddDays(2), Nothing, Nothing))
        Assert.Equal(2, now.Length)
        AssertSent(now(1), 46700000012, "bulk")
        AssertSent(later(0), 4790000011, "bulk2")
        ' Sent with a time two days ahead, the message stays Pending.
        Assert.Equal("Pending", Client.MTStatus1(User, Pass, "", later(1), True).DeliveryStatus)
    End Sub

    <Fact>
    Public Sub StatusOfASentMessageByCustomerIdAndMonth()
        Dim id = Ids(Client.SendSMS_Advanced1(User, Pass, 77, 4712345678, Nothing, 4790000021, "status", 3, 0, 0, False))(0)
        ' With the last argument False, the lookup is by the customer's id 77 within the given
        ' month; a month with no such message, as at the end, answers "False".
        Dim status = Client.MTStatus1(User, Pass, Date.Now.ToString("yyyy-MM"), "77", False)
        Assert.Equal(id, status.ViaNett_MsgID)
        Assert.Equal("77", status.Customer_MsgID)
        Assert.Equal("4712345678", status.FromNr)
        Assert.Equal("Delivered", status.DeliveryStatus)
        Assert.Equal("Norway", status.CountryName)
        Assert.Equal("242", status.MCC)
        Assert.Equal("3", status.PriceGroup)
        Assert.Equal("False", Client.MTStatus1(User, Pass, "2001-01", "77", False).OK)
    End Sub

    <Fact>
    Public Sub GroupMessageGoesToEveryMember()
        Dim group = Client.SgCreateGroup(User, Pass, "Friends")
        Assert.True(group > 0)
        ' SgAddUser answers the member count after the add and SgDeleteUser the count after the
        ' removal; SgCreateMessage answers how many members it sent to.
        Assert.Equal(1, Client.SgAddUser(User, Pass, group, 4790000031, "Ann"))
        Assert.Equal(2, Client.SgAddUser(User, Pass, group, 4790000032, "Bob"))
        Assert.Equal(3, Client.SgAddUser(User, Pass, group, 4790000033, "Cid"))
        Assert.Equal(2, Client.SgDeleteUser(User, Pass, group, 4790000031))
        Assert.Equal(2, Client.SgCreateMessage(User, Pass, {group}, "news", "Shop", "to the group", 0, Nothing))
        ' Deleting the group answers its id, and the message already sent stays in the member's
        ' log.
        Assert.Equal(group, Client.SgDeleteGroup(User, Pass, group))
        Assert.Equal("to the group", Client.GetSmsTrafficLogForTel1(User, Pass, Date.Today, Date.Today.AddDays(1), 4790000032D).Messages.Single().Msg)
    End Sub
End Class
