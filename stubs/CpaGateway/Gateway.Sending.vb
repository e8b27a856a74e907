' Stand-in for the SMS gateway's SOAP service, for the tests and the example: not the real
' service. This part sends and looks up messages and numbers: the SendSMS_ operations,
' SubmitSm1, MTStatus1, HLR and area queries, payments, prefixes, campaigns, route status and
' SMS groups.
Partial Public Class Gateway
    ''' <summary>
    ''' Keeps every message, payment code, prefix, campaign and group in lists held by the instance,
    ''' so this state lasts only as long as one Gateway object. All of the sending operations pass
    ''' their work to Send. Send rejects the whole batch, storing nothing, if the login fails, the
    ''' text is empty or Place finds no country for any one recipient. Otherwise it stores one Sms
    ''' per recipient, each with a new id from NewId. MTStatus1 and CheckRouteStatus read those
    ''' stored messages back and count a message as delivered once its send date has passed. The
    ''' group operations find the caller's group through FindGroup and answer with negative integer
    ''' codes when something fails.
    ''' </summary>
    Private ReadOnly messages As New List(Of Sms)()
    Private ReadOnly payments As New HashSet(Of String)()
    Private ReadOnly prefixes As New HashSet(Of String)()
    Private ReadOnly campaigns As New List(Of Campaign)()
    Private ReadOnly groups As New List(Of Group)()

    ''' <summary>
    ''' Stores one message per recipient and answers "OK " with the new ids, comma-separated,
    ''' or "ERROR " and why nothing was stored.
    ''' </summary>
    Private Function Send(account As Account, customerId As String, fromNr As Long, fromAlpha As String, tels As IEnumerable(Of Long), text As String, priceGroup As Integer, campaignId As Integer, sendDate As Date?) As String
        If account Is Nothing Then Return "ERROR " & WrongLogin
        If String.IsNullOrEmpty(text) Then Return "ERROR Empty message text"
        Dim placed = tels.Select(Function(tel) New With {tel, .Country = Place(CStr(tel))}).ToList()
        Dim unplaced = placed.FirstOrDefault(Function(p) p.Country Is Nothing)
        If unplaced IsNot Nothing Then Return "ERROR Unknown recipient " & unplaced.tel
        Dim ids As New List(Of Integer)()
        For Each recipient In placed
            Dim message As New Sms With {.Id = NewId(), .CompanyId = account.CompanyId, .CustomerId = customerId, .FromNr = fromNr, .FromAlpha = fromAlpha,
                .Tel = recipient.tel, .Text = text, .PriceGroup = priceGroup, .CampaignId = campaignId, .Country = recipient.Country, .SendDate = If(sendDate, Date.Now)}
            messages.Add(message)
            ids.Add(message.Id)
        Next
        Return "OK " & String.Join(",", ids)
    End Function

    Public Function SendSMS_Simple1(UserName As String, PassWord As String, Tel As Long, Msg As String) As String
        Return Send(Login(UserName, PassWord), Nothing, 0, Nothing, {Tel}, Msg, 0, 0, Nothing)
    End Function

    Public Function SendSMS_Advanced1(UserName As String, PassWord As String, MsgID As Integer, FromNr As Long, FromAlpha As String, Tel As Long, Msg As String, PriceGroup As Short, CampaignID As Integer) As String
        Return SendSMS_Advanced4(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, Nothing)
    End Function

    Public Function SendSMS_Advanced2(UserName As String, PassWord As String, MsgID As Integer, FromNr As Long, FromAlpha As String, Tel As Long, Msg As String, PriceGroup As Short, CampaignID As Integer) As String
        Return SendSMS_Advanced1(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID)
    End Function

    Public Function SendSMS_Advanced3(UserName As String, PassWord As String, MsgID As Integer, FromNr As Long, FromAlpha As String, Tel As Long, Msg As String, PriceGroup As Short, CampaignID As Integer) As String
        Return SendSMS_Advanced1(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID)
    End Function

    Public Function SendSMS_Advanced4(UserName As String, PassWord As String, MsgID As Integer, FromNr As Long, FromAlpha As String, Tel As Long, Msg As String, PriceGroup As Short, CampaignID As Integer, ScheduledDate As Date?) As String
        Return Send(Login(UserName, PassWord), CStr(MsgID), FromNr, FromAlpha, {Tel}, Msg, PriceGroup, CampaignID, ScheduledDate)
    End Function

    Public Function SendSMS_Advanced5(UserName As String, PassWord As String, MsgID As Integer, FromNr As Long, FromAlpha As String, Tel As Long, Msg As String, PriceGroup As Short, CampaignID As Integer, ScheduledDate As Date?) As String
        Return SendSMS_Advanced4(UserName, PassWord, MsgID, FromNr, FromAlpha, Tel, Msg, PriceGroup, CampaignID, ScheduledDate)
    End Function

    Public Function SendSMS_Bulk(username As String, password As String, msgId As Integer, fromNr As Long, fromAlpha As String, tels As Long(), msg As String, pricegroup As Short, campaign As Integer) As String
        Return SendSMS_Bulk2(username, password, msgId, fromNr, fromAlpha, tels, msg, pricegroup, campaign, Nothing)
    End Function

    Public Function SendSMS_Bulk2(username As String, password As String, msgId As Integer, fromNr As Long, fromAlpha As String, tels As Long(), msg As String, pricegroup As Short, campaign As Integer, ScheduledDate As Date?) As String
        Return Send(Login(username, password), CStr(msgId), fromNr, fromAlpha, If(tels, {}), msg, pricegroup, campaign, ScheduledDate)
    End Function

    Public Function SubmitSm1(companyId As Integer, password As String, referenceId As String, sourceAddr As String, destinationAddr As String, message As String, pricegroup As Integer, campaignId As Integer) As SubmitSmResponse
        Dim tel As Long
        If Not Long.TryParse(destinationAddr, tel) Then Return New SubmitSmResponse With {.Description = "ERROR Unknown recipient " & destinationAddr}
        Dim fromNr As Long
        Dim numeric = Long.TryParse(sourceAddr, fromNr)
        Dim answer = Send(Login(companyId, password), referenceId, fromNr, If(numeric, Nothing, sourceAddr), {tel}, message, pricegroup, campaignId, Nothing)
        If answer.StartsWith("ERROR") Then Return New SubmitSmResponse With {.Description = answer}
        Return New SubmitSmResponse With {.Success = True, .Description = "Accepted as message " & answer.Substring(3)}
    End Function

    Public Function MTStatus1(username As String, password As String, month As String, msgId As String, isSMSCId As Boolean) As MTStatusResponse
        Dim account = Login(username, password)
        If account Is Nothing Then Return New MTStatusResponse With {.OK = "False", .ErrorCode = "1", .ErrorDescription = WrongLogin}
        Dim found = messages.LastOrDefault(Function(m) m.CompanyId = account.CompanyId AndAlso
            If(isSMSCId, CStr(m.Id), m.CustomerId) = msgId AndAlso (String.IsNullOrEmpty(month) OrElse m.SendDate.ToString("yyyy-MM") = month))
        If found Is Nothing Then Return New MTStatusResponse With {.OK = "False", .ErrorCode = "2", .ErrorDescription = "No message " & msgId & If(String.IsNullOrEmpty(month), "", " in " & month)}
        Dim sent = found.SendDate.ToString("yyyy-MM-dd HH:mm:ss")
        Dim campaign = campaigns.FirstOrDefault(Function(c) c.Id = found.CampaignId)
        Return New MTStatusResponse With {.OK = "True", .ErrorCode = "0", .ViaNett_MsgID = CStr(found.Id), .Customer_MsgID = found.CustomerId,
            .[Date] = sent, .SentDate = sent, .MSISDN = CStr(found.Tel), .FromNr = CStr(found.FromNr), .FromAlpha = found.FromAlpha, .Msg = found.Text,
            .Status = If(found.Delivered, "Sent", "Scheduled"), .DeliveryStatus = If(found.Delivered, "Delivered", "Pending"), .DeliveryDate = If(found.Delivered, sent, Nothing),
            .CountryID = CStr(found.Country.CountryId), .CountryName = found.Country.Name, .TeleOP = CStr(found.Country.TeleOp), .OperatorName = found.Country.OperatorName,
            .CompanyID = CStr(account.CompanyId), .CompanyName = account.CompanyName, .Campaign = CStr(found.CampaignId), .CampaignName = campaign?.Name,
            .PriceGroup = CStr(found.PriceGroup), .MCC = CStr(found.Country.MCC), .MCC_Name = found.Country.Name, .MNC = CStr(found.Country.MNC), .MNC_Name = found.Country.OperatorName}
    End Function

    Public Function SubmitHLR1(username As String, password As String, phonenumber As String) As SubmitHLRResponse
        If Login(username, password) Is Nothing Then Return New SubmitHLRResponse With {.PhoneNumber = phonenumber, .ErrorCode = "1", .ErrorDescription = WrongLogin}
        Dim country = Place(phonenumber)
        If country Is Nothing Then Return New SubmitHLRResponse With {.PhoneNumber = phonenumber, .NotExistingUser = True}
        Return New SubmitHLRResponse With {.PhoneNumber = phonenumber, .MCC = country.MCC, .MNC = country.MNC, .LocationMCC = country.MCC}
    End Function

    Public Function SubmitHLR2(username As String, password As String, phonenumber As String) As SubmitHLRResponse
        Return SubmitHLR1(username, password, phonenumber)
    End Function

    Public Function SubmitHLRs1(username As String, password As String, phonenumber As String()) As SubmitHLRResponse()
        Return If(phonenumber, {}).Select(Function(n) SubmitHLR1(username, password, n)).ToArray()
    End Function

    Public Function SubmitHLRs2(username As String, password As String, phonenumber As String()) As SubmitHLRResponse()
        Return SubmitHLRs1(username, password, phonenumber)
    End Function

    Public Function SubmitAreaQuery1(companyId As Integer, password As String, phonenumber As String) As SubmitAreaQueryResponse
        If Login(companyId, password) Is Nothing Then Return New SubmitAreaQueryResponse With {.Phonenumber = phonenumber, .Description = WrongLogin}
        Dim country = Place(phonenumber)
        If country Is Nothing Then Return New SubmitAreaQueryResponse With {.Phonenumber = phonenumber, .Description = "Unknown number"}
        Return New SubmitAreaQueryResponse With {.Success = True, .Phonenumber = phonenumber, .Description = country.Name, .MSCGlobalTitle = country.DialCode & "9" & country.MNC.ToString("000000")}
    End Function

    ''' <summary>A billing check: unpaid unless a test registered the code with RegisterPayment.</summary>
    Public Function CheckMPayment(CampaignID As Integer, MPayCode As String) As MPaymentResponse
        Dim paid = payments.Contains(CampaignID & "/" & MPayCode)
        Return New MPaymentResponse With {.OK = paid, .Msg = If(paid, "Paid", "Not paid")}
    End Function

    Public Function checkPrefix(UserName As String, PassWord As String, AccessNumber As Long, CountryID As Long, Prefix As String) As String
        If Login(UserName, PassWord) Is Nothing Then Return "ERROR " & WrongLogin
        Return If(prefixes.Contains(PrefixKey(AccessNumber, CountryID, Prefix)), "ERROR Prefix " & Prefix & " is taken", "OK Prefix " & Prefix & " is free")
    End Function

    Public Function createPrefix(UserName As String, PassWord As String, AccessNumber As Long, CountryID As Long, Prefix As String) As String
        If Login(UserName, PassWord) Is Nothing Then Return "ERROR " & WrongLogin
        Return If(prefixes.Add(PrefixKey(AccessNumber, CountryID, Prefix)), "OK Prefix " & Prefix & " created", "ERROR Prefix " & Prefix & " is taken")
    End Function

    Public Function deletePrefix(UserName As String, PassWord As String, AccessNumber As Long, CountryID As Long, Prefix As String) As String
        If Login(UserName, PassWord) Is Nothing Then Return "ERROR " & WrongLogin
        Return If(prefixes.Remove(PrefixKey(AccessNumber, CountryID, Prefix)), "OK Prefix " & Prefix & " deleted", "ERROR Unknown prefix " & Prefix)
    End Function

    Private Shared Function PrefixKey(accessNumber As Long, countryId As Long, prefix As String) As String
        Return accessNumber & "/" & countryId & "/" & prefix.ToUpperInvariant()
    End Function

    Public Function createCampaign(UserName As String, PassWord As String, CampaignName As String) As String
        Dim account = Login(UserName, PassWord)
        If account Is Nothing Then Return "ERROR " & WrongLogin
        Dim campaign As New Campaign With {.Id = NewId(), .CompanyId = account.CompanyId, .Name = CampaignName}
        campaigns.Add(campaign)
        Return "OK " & campaign.Id
    End Function

    Public Function bindCampaignToConnection(UserName As String, PassWord As String, CampaignID As Integer) As String
        Dim account = Login(UserName, PassWord)
        If account Is Nothing Then Return "ERROR " & WrongLogin
        Return If(campaigns.Any(Function(c) c.Id = CampaignID AndAlso c.CompanyId = account.CompanyId), "OK", "ERROR Unknown campaign " & CampaignID)
    End Function

    Public Function CheckRouteStatus(TeleOp As Integer, MCC As Integer) As RouteTestResponse()
        Return Countries.Where(Function(c) (TeleOp = 0 OrElse c.TeleOp = TeleOp) AndAlso (MCC = 0 OrElse c.MCC = MCC)).Select(
            Function(c) New RouteTestResponse With {.TeleOp = c.TeleOp, .MCC = c.MCC, .Country = c.Name, .MNC = c.MNC, .[Operator] = c.OperatorName,
                .LastSent = messages.Where(Function(m) m.Country Is c).Select(Function(m) CType(m.SendDate, Date?)).Max(),
                .LastDelivered = messages.Where(Function(m) m.Country Is c AndAlso m.Delivered).Select(Function(m) CType(m.SendDate, Date?)).Max()}).ToArray()
    End Function

    Public Function SgCreateGroup(username As String, password As String, name As String) As Integer
        Dim account = Login(username, password)
        If account Is Nothing Then Return -1
        Dim group As New Group With {.Id = NewId(), .CompanyId = account.CompanyId, .Name = name}
        groups.Add(group)
        Return group.Id
    End Function

    Public Function SgAddUser(username As String, password As String, groupId As Integer, tel As Long, name As String) As Integer
        Dim code As Integer
        Dim group = FindGroup(username, password, groupId, code)
        If group Is Nothing Then Return code
        If Place(CStr(tel)) Is Nothing Then Return -3
        group.Members(tel) = name
        Return group.Members.Count
    End Function

    Public Function SgDeleteUser(username As String, password As String, groupId As Integer, tel As Long) As Integer
        Dim code As Integer
        Dim group = FindGroup(username, password, groupId, code)
        If group Is Nothing Then Return code
        If Not group.Members.Remove(tel) Then Return -3
        Return group.Members.Count
    End Function

    Public Function SgDeleteGroup(username As String, password As String, groupId As Integer) As Integer
        Dim code As Integer
        Dim group = FindGroup(username, password, groupId, code)
        If group Is Nothing Then Return code
        groups.Remove(group)
        Return groupId
    End Function

    ''' <summary>Sends to every member of the groups; answers how many messages it created.</summary>
    Public Function SgCreateMessage(username As String, password As String, groupIds As Integer(), fromAddress As String, message As String, pricegroup As Integer, sendDate As Date?) As Integer
        Dim code As Integer
        Dim tels As New List(Of Long)()
        For Each id In If(groupIds, {})
            Dim group = FindGroup(username, password, id, code)
            If group Is Nothing Then Return code
            tels.AddRange(group.Members.Keys)
        Next
        Dim fromNr As Long
        Dim numeric = Long.TryParse(fromAddress, fromNr)
        If Send(Login(username, password), Nothing, fromNr, If(numeric, Nothing, fromAddress), tels, message, pricegroup, 0, sendDate).StartsWith("ERROR") Then Return -4
        Return tels.Count
    End Function

    ''' <summary>The caller's group, or Nothing with code -1 for a wrong login and -2 for an unknown group.</summary>
    Private Function FindGroup(username As String, password As String, groupId As Integer, ByRef code As Integer) As Group
        Dim account = Login(username, password)
        code = If(account Is Nothing, -1, -2)
        If account Is Nothing Then Return Nothing
        Return groups.FirstOrDefault(Function(g) g.Id = groupId AndAlso g.CompanyId = account.CompanyId)
    End Function

    Private Class Sms
        Public Id, CompanyId, PriceGroup, CampaignId As Integer
        Public CustomerId, FromAlpha, Text As String
        Public FromNr, Tel As Long
        Public Country As CountryRow
        Public SendDate As Date

        Public ReadOnly Property Delivered As Boolean
            Get
                Return SendDate <= Date.Now
            End Get
        End Property
    End Class

    Private Class Campaign
        Public Id, CompanyId As Integer
        Public Name As String
    End Class

    Private Class Group
        Public Id, CompanyId As Integer
        Public Name As String
        Public ReadOnly Members As New Dictionary(Of Long, String)()
    End Class
End Class
