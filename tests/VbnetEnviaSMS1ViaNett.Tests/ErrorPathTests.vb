''' <summary>The rules and error paths that the jobs rest on.</summary>
Public Class ErrorPathTests
    Inherits GatewayTest

    <Fact>
    Public Sub WrongPasswordIsReportedInEachReplyForm()
        ' Each reply form shows a failed login its own way: a string starting ERROR, a negative
        ' number from the Sg operations, OK or Success false with a code and description, or the
        ' string "False" from MTStatus1.
        Assert.StartsWith("ERROR", Client.SendSMS_Simple1(User, "wrong", 4790000001, "x"))
        Assert.StartsWith("ERROR", Client.SendSMS_Advanced4(User, "wrong", 1, 0, "Shop", 4790000001, "x", 0, 0, 0, False, Nothing, Nothing, Nothing, Nothing, Nothing))
        Assert.True(Client.SgCreateGroup(User, "wrong", "g") < 0)
        Assert.True(Client.SgCreateMessage(User, "wrong", {1}, "d", "Shop", "x", 0, Nothing) < 0)
        Dim general = Client.ListKeywords1(User, "wrong")
        Assert.False(general.OK)
        Assert.NotEqual(0, general.ErrorCode)
        Assert.NotEmpty(general.ErrorDescription)
        Assert.False(Client.CreateKeyword2(User, "wrong", 242, "2027", "X", Nothing, Nothing).OK)
        Assert.False(Client.SubmitSm1(CompanyId, "wrong", "r", "Shop", "4790000001", "x", 0, 0, 0).Success)
        ' The password is right, but company 501 has no account, so the login by company id fails.
        Assert.False(Client.SubmitAreaQuery1(CompanyId + 1, Pass, "4790000001", 10).Success)
        Assert.NotEmpty(Client.SubmitHLR1(User, "wrong", "4790000001").ErrorDescription)
        Assert.Equal("False", Client.MTStatus1(User, "wrong", "", "1", True).OK)
    End Sub

    <Fact>
    Public Sub EmptyTextOrUnknownRecipientIsRefusedWhole()
        Assert.StartsWith("ERROR", Client.SendSMS_Simple1(User, Pass, 4790000001, ""))
        Assert.False(Client.SubmitSm1(CompanyId, Pass, "r", "Shop", "4790000001", "", 0, 0, 0).Success)
        ' 12345 has five digits, below the ten a number needs, and the whole bulk is refused: the
        ' valid 4790000041 gets no log entry either.
        Assert.StartsWith("ERROR", Client.SendSMS_Bulk(User, Pass, 1, 0, "Shop", {4790000041, 12345}, "x", 0, 0, False))
        Assert.Empty(Client.GetSmsTrafficLogForTel1(User, Pass, Date.Today, Date.Today.AddDays(1), 4790000041D).Messages)
    End Sub

    <Fact>
    Public Sub UnknownMessageKeywordOrGroupIsReported()
        ' No message has id 999999, and the error description names the id that was asked for.
        Dim status = Client.MTStatus1(User, Pass, "", "999999", True)
        Assert.Equal("False", status.OK)
        Assert.Contains("999999", status.ErrorDescription)
        Assert.False(Client.DeleteKeyword2(User, Pass, 242, "2027", "NOSUCH").OK)
        Assert.False(Client.GetKeywordAdvancedReplyConfig1(User, Pass, 242, "2027", "NOSUCH").OK)
        Assert.True(Client.SgAddUser(User, Pass, 999999, 4790000001, "Ann") < 0)
        Assert.True(Client.SgCreateMessage(User, Pass, {999999}, "d", "Shop", "x", 0, Nothing) < 0)
        Dim group = Client.SgCreateGroup(User, Pass, "g")
        ' The group exists, but 4790000001 was never added to it; 12345 on the next line is too
        ' short to be a number.
        Assert.True(Client.SgDeleteUser(User, Pass, group, 4790000001) < 0)
        Assert.True(Client.SgAddUser(User, Pass, group, 12345, "Bad") < 0)
    End Sub

    <Fact>
    Public Sub KeywordTakenOnceCannotBeCreatedAgain()
        Assert.True(Client.CreateKeyword2(User, Pass, 242, "2027", "PIZZA", Nothing, Nothing).OK)
        ' Keywords compare without case, so pizza clashes with PIZZA; a sub-account cannot take it
        ' either, and 9999 is not one of Norway's access numbers, 2027 and 1963.
        Assert.False(Client.CreateKeyword2(User, Pass, 242, "2027", "pizza", Nothing, Nothing).OK)
        Client.CreateSubAccount1(User, Pass, "Branch", "branch", "branch-pw", "b@example.org", False)
        Assert.False(Client.CreateKeyword2("branch", "branch-pw", 242, "2027", "PIZZA", Nothing, Nothing).OK)
        Assert.False(Client.CreateKeyword2(User, Pass, 242, "9999", "PASTA", Nothing, Nothing).OK)
    End Sub

    <Fact>
    Public Sub NothingInANullableMemberGoesOutAsNilAndTheCallAnswers()
        ' The three trailing Nothing values go out as nil; with no send time the message is
        ' Delivered at once. Substring(3) drops the "OK " before the id.
        Dim id = Client.SendSMS_Bulk2(User, Pass, 1, 0, "Shop", {4790000051}, "now", 0, 0, False, Nothing, Nothing, Nothing).Substring(3)
        Assert.Equal("Delivered", Client.MTStatus1(User, Pass, "", id, True).DeliveryStatus)
        Dim number = AccessNumber()
        Client.CreateKeyword2(User, Pass, 242, number, "INFO", Nothing, Nothing)
        Gateway.ReceiveSms(4790000052, number, "INFO", Date.Now.AddYears(-1))
        ' Both dates Nothing cover all traffic, so the SMS dated a year back sets FirstDate to
        ' that day.
        Dim all = Client.GetKeywordTraffic1(User, Pass, Nothing, Nothing)
        Assert.Equal(Date.Today.AddYears(-1), all.FirstDate.Value)
        Assert.True(Client.SetupEnabledOrDisabledServicesOnKeyword1(User, Pass, 242, number, "INFO", True, Nothing, Nothing, Nothing, Nothing, Nothing).OK)
        ' A Nothing flag leaves its service as it was: Sms2Email, switched on by the call above,
        ' is still on after this call with every flag Nothing.
        Assert.True(Client.SetupEnabledOrDisabledServicesOnKeyword1(User, Pass, 242, number, "INFO", Nothing, Nothing, Nothing, Nothing, Nothing, Nothing).OK)
        Assert.True(Client.GetKeywordAdvancedReplyConfig1(User, Pass, 242, number, "INFO").Sms2EmailEnabled)
    End Sub
End Class
