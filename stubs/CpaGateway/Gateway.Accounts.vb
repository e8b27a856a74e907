' Stand-in for the SMS gateway's SOAP service, for the tests and the example: not the real
' service. This part keeps sub-accounts, keywords and their services, answers the traffic logs
' and statistics, and stores the account's URLs (it calls none of them).
Partial Public Class Gateway
    Private ReadOnly keywords As New List(Of KeywordRow)()
    Private ReadOnly incoming As New List(Of IncomingSms)()

    ''' <summary>The texts of the GeneralResponse error codes; code 0 is OK.</summary>
    Private Shared ReadOnly Errors As String() = {Nothing, WrongLogin, "Unknown sub-account", "Unknown MCC or access number", "Keyword is taken", "Unknown keyword"}

    Private Shared Function Reply(Of T As {GeneralResponse, New})(code As Integer) As T
        Return New T With {.OK = (code = 0), .ErrorCode = code, .ErrorDescription = Errors(code)}
    End Function

    Private Shared Function InRange(day As Date, first As Date?, last As Date?) As Boolean
        Return (first Is Nothing OrElse day >= first.Value) AndAlso (last Is Nothing OrElse day <= last.Value)
    End Function

    Public Function CreateSubAccount1(Username As String, Password As String, SubAccountName As String, SubAccountUsername As String, SubAccountPassword As String, SubAccountEmail As String, SubAccountCreateAsDemo As Boolean) As CreateSubAccountResponse
        Dim account = Login(Username, Password)
        If account Is Nothing Then Return Reply(Of CreateSubAccountResponse)(1)
        Dim subAccount As New Account With {.UserName = SubAccountUsername, .Password = SubAccountPassword, .CompanyName = SubAccountName, .Email = SubAccountEmail,
            .Demo = SubAccountCreateAsDemo, .CompanyId = NewId(), .MotherCompanyId = account.CompanyId}
        accounts.Add(subAccount)
        Dim answer = Reply(Of CreateSubAccountResponse)(0)
        answer.CompanyId = subAccount.CompanyId
        Return answer
    End Function

    ''' <summary>The caller's sub-account, or Nothing with code 1 for a wrong login and 2 for an unknown one.</summary>
    Private Function SubAccountOf(Username As String, Password As String, SubCompanyId As Integer, ByRef code As Integer) As Account
        Dim account = Login(Username, Password)
        Dim found = If(account Is Nothing, Nothing, accounts.FirstOrDefault(Function(a) a.CompanyId = SubCompanyId AndAlso a.MotherCompanyId = account.CompanyId))
        code = If(account Is Nothing, 1, If(found Is Nothing, 2, 0))
        Return found
    End Function

    Public Function UpdateSubAccountSettings1(Username As String, Password As String, SubCompanyId As Integer, CompanyName As String, Demo As Boolean?, Disabled As Boolean?, MsgLimitActive As Boolean?, FromNrEnabled As Boolean?, PriceGroupEnabled As Boolean?) As UpdateSubAccountSettingsResponse
        Dim code As Integer
        Dim subAccount = SubAccountOf(Username, Password, SubCompanyId, code)
        If subAccount IsNot Nothing Then
            subAccount.CompanyName = If(CompanyName, subAccount.CompanyName)
            subAccount.Demo = If(Demo, subAccount.Demo)
            subAccount.Disabled = If(Disabled, subAccount.Disabled)
            subAccount.MsgLimitActive = If(MsgLimitActive, subAccount.MsgLimitActive)
            subAccount.FromNrEnabled = If(FromNrEnabled, subAccount.FromNrEnabled)
            subAccount.PriceGroupEnabled = If(PriceGroupEnabled, subAccount.PriceGroupEnabled)
        End If
        Return Reply(Of UpdateSubAccountSettingsResponse)(code)
    End Function

    Public Function UpdateSubAccountBalance1(Username As String, Password As String, SubCompanyId As Integer, NumMsgs As Integer, IsIncrementalValue As Boolean) As UpdateSubAccountBalanceResponse
        Dim code As Integer
        Dim subAccount = SubAccountOf(Username, Password, SubCompanyId, code)
        Dim answer = Reply(Of UpdateSubAccountBalanceResponse)(code)
        If subAccount Is Nothing Then Return answer
        subAccount.Balance = If(IsIncrementalValue, subAccount.Balance + NumMsgs, NumMsgs)
        answer.CurrentBalance = subAccount.Balance
        Return answer
    End Function

    ''' <summary>One AccountInfo per sub-account, with one Product per MCC and MNC it sent to in the range.</summary>
    Public Function GetSubAccountConsumption1(Username As String, Password As String, StartDate As Date, EndDate As Date?) As GetSubAccountConsumptionResponse
        Dim account = Login(Username, Password)
        If account Is Nothing Then Return Reply(Of GetSubAccountConsumptionResponse)(1)
        Dim subAccounts = accounts.Where(Function(a) a.MotherCompanyId = account.CompanyId).ToList()
        Dim used = messages.Where(Function(m) subAccounts.Any(Function(a) a.CompanyId = m.CompanyId) AndAlso InRange(m.SendDate, StartDate, EndDate)).ToList()
        Dim answer = Reply(Of GetSubAccountConsumptionResponse)(0)
        answer.Accounts = subAccounts.Select(Function(a) New AccountInfo With {.CompanyId = a.CompanyId, .CompanyName = a.CompanyName, .MotherCompanyId = a.MotherCompanyId,
            .Products = used.Where(Function(m) m.CompanyId = a.CompanyId).GroupBy(Function(m) m.Country).Select(Function(g) New Product With {
                .ProductName = "SMS " & g.Key.Name, .MCC = g.Key.MCC, .MNC = g.Key.MNC, .NumTransactions = g.Count(),
                .FirstDate = g.Min(Function(m) m.SendDate), .LastDate = g.Max(Function(m) m.SendDate)}).ToArray()}).ToArray()
        answer.FirstDate = used.Select(Function(m) CType(m.SendDate, Date?)).Min()
        answer.LastDate = used.Select(Function(m) CType(m.SendDate, Date?)).Max()
        Return answer
    End Function

    Public Function GetAvailableKeywordCountries1(Username As String, Password As String) As AvailableKeywordCountriesResponse
        Dim answer = Reply(Of AvailableKeywordCountriesResponse)(If(Login(Username, Password) Is Nothing, 1, 0))
        If answer.OK Then answer.Countries = Countries.Select(Function(c) New Country With {.CountryId = c.CountryId, .MCC = c.MCC, .CountryName = c.Name, .CountryDialCode = c.DialCode}).ToArray()
        Return answer
    End Function

    Private Shared Function Matches(row As KeywordRow, MCC As Integer, AccessNumber As String, Keyword As String) As Boolean
        Return row.Country.MCC = MCC AndAlso row.AccessNumber = AccessNumber AndAlso String.Equals(row.Word, Keyword, StringComparison.OrdinalIgnoreCase)
    End Function

    Private Shared Function Info(country As CountryRow, accessNumber As String, word As String, owner As KeywordRow) As KeywordInfo
        Return New KeywordInfo With {.MCC = country.MCC, .AccessNumber = accessNumber, .Keyword = word, .IsAvailable = owner Is Nothing, .CompanyId = If(owner Is Nothing, 0, owner.CompanyId)}
    End Function

    ''' <summary>One KeywordInfo per access number of the country, with whether the keyword is free there.</summary>
    Public Function CheckKeyword2(Username As String, Password As String, MCC As Integer, Keyword As String) As CheckKeywordResponse
        If Login(Username, Password) Is Nothing Then Return Reply(Of CheckKeywordResponse)(1)
        Dim country = Countries.FirstOrDefault(Function(c) c.MCC = MCC)
        Dim answer = Reply(Of CheckKeywordResponse)(If(country Is Nothing, 3, 0))
        If answer.OK Then answer.Keywords = country.AccessNumbers.Select(Function(n) Info(country, n, Keyword, keywords.FirstOrDefault(Function(k) Matches(k, MCC, n, Keyword)))).ToArray()
        Return answer
    End Function

    Public Function CreateKeyword2(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, CampaignId As Integer?, TypeId As Integer?) As CreateKeywordResponse
        Dim account = Login(Username, Password)
        If account Is Nothing Then Return Reply(Of CreateKeywordResponse)(1)
        Dim country = Countries.FirstOrDefault(Function(c) c.MCC = MCC AndAlso c.AccessNumbers.Contains(AccessNumber))
        If country Is Nothing Then Return Reply(Of CreateKeywordResponse)(3)
        If keywords.Any(Function(k) Matches(k, MCC, AccessNumber, Keyword)) Then Return Reply(Of CreateKeywordResponse)(4)
        keywords.Add(New KeywordRow With {.CompanyId = account.CompanyId, .Country = country, .AccessNumber = AccessNumber, .Word = Keyword, .CampaignId = CampaignId, .TypeId = TypeId})
        Return Reply(Of CreateKeywordResponse)(0)
    End Function

    ''' <summary>The caller's keyword, or Nothing with code 1 for a wrong login and 5 for an unknown keyword.</summary>
    Private Function OwnKeyword(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, ByRef code As Integer) As KeywordRow
        Dim account = Login(Username, Password)
        Dim found = If(account Is Nothing, Nothing, keywords.FirstOrDefault(Function(k) k.CompanyId = account.CompanyId AndAlso Matches(k, MCC, AccessNumber, Keyword)))
        code = If(account Is Nothing, 1, If(found Is Nothing, 5, 0))
        Return found
    End Function

    Public Function UpdateKeyword2(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, CampaignId As Integer?, TypeId As Integer?) As UpdateKeywordResponse
        Dim code As Integer
        Dim row = OwnKeyword(Username, Password, MCC, AccessNumber, Keyword, code)
        If row IsNot Nothing Then
            row.CampaignId = If(CampaignId, row.CampaignId)
            row.TypeId = If(TypeId, row.TypeId)
        End If
        Return Reply(Of UpdateKeywordResponse)(code)
    End Function

    Public Function DeleteKeyword2(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String) As DeleteKeywordResponse
        Dim code As Integer
        keywords.Remove(OwnKeyword(Username, Password, MCC, AccessNumber, Keyword, code))
        Return Reply(Of DeleteKeywordResponse)(code)
    End Function

    Public Function ListKeywords1(Username As String, Password As String) As ListKeywordsResponse
        Dim account = Login(Username, Password)
        If account Is Nothing Then Return Reply(Of ListKeywordsResponse)(1)
        Dim answer = Reply(Of ListKeywordsResponse)(0)
        answer.Country = keywords.Where(Function(k) k.CompanyId = account.CompanyId).GroupBy(Function(k) k.Country).Select(Function(g) New KeywordCountry With {
            .MCC = g.Key.MCC, .CountryName = g.Key.Name, .Keywords = g.Select(Function(k) Info(k.Country, k.AccessNumber, k.Word, k)).ToArray()}).ToArray()
        Return answer
    End Function

    ''' <summary>Applies a change to the reply settings of the caller's keyword.</summary>
    Private Function Setup(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, change As Action(Of AdvancedReplyConfigResponse)) As SetupServiceOnKeywordResponse
        Dim code As Integer
        Dim row = OwnKeyword(Username, Password, MCC, AccessNumber, Keyword, code)
        If row IsNot Nothing Then change(row.Config)
        Return Reply(Of SetupServiceOnKeywordResponse)(code)
    End Function

    Public Function SetupSms2EmailOnKeyword1(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, EnableIfDisabled As Boolean, Config As Sms2EmailConfig) As SetupServiceOnKeywordResponse
        Return Setup(Username, Password, MCC, AccessNumber, Keyword, Sub(c)
                                                                         c.Sms2EmailValues = Config
                                                                         c.Sms2EmailEnabled = c.Sms2EmailEnabled OrElse EnableIfDisabled
                                                                     End Sub)
    End Function

    Public Function SetupHttpForwardOnKeyword1(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, EnableIfDisabled As Boolean, Config As HttpForwardConfig) As SetupServiceOnKeywordResponse
        Return Setup(Username, Password, MCC, AccessNumber, Keyword, Sub(c)
                                                                         c.HttpForwardValues = Config
                                                                         c.HttpForwardEnabled = c.HttpForwardEnabled OrElse EnableIfDisabled
                                                                     End Sub)
    End Function

    Public Function SetupSmsReplyOnKeyword1(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, EnableIfDisabled As Boolean, Config As SmsReplyConfig) As SetupServiceOnKeywordResponse
        Return Setup(Username, Password, MCC, AccessNumber, Keyword, Sub(c)
                                                                         c.SmsReplyValues = Config
                                                                         c.SmsReplyEnabled = c.SmsReplyEnabled OrElse EnableIfDisabled
                                                                     End Sub)
    End Function

    Public Function SetupSmsConfirmKeyword1(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, EnableIfDisabled As Boolean, Config As SmsConfirmConfig) As SetupServiceOnKeywordResponse
        Return Setup(Username, Password, MCC, AccessNumber, Keyword, Sub(c)
                                                                         c.SmsConfirmValues = Config
                                                                         c.SmsConfirmEnabled = c.SmsConfirmEnabled OrElse EnableIfDisabled
                                                                     End Sub)
    End Function

    Public Function SetupWebtoolsMoSyntaxForwardOnKeyword1(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, EnableIfDisabled As Boolean, Config As WebtoolsMoSyntaxForwardConfig) As SetupServiceOnKeywordResponse
        Return Setup(Username, Password, MCC, AccessNumber, Keyword, Sub(c)
                                                                         c.WebtoolsMoSyntaxForwardValues = Config
                                                                         c.WebtoolsMoSyntaxForwardEnabled = c.WebtoolsMoSyntaxForwardEnabled OrElse EnableIfDisabled
                                                                     End Sub)
    End Function

    ''' <summary>Sets the flags it is given; Nothing leaves a flag as it is.</summary>
    Public Function SetupEnabledOrDisabledServicesOnKeyword1(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String, Sms2EmailEnabled As Boolean?, HttpForwardEnabled As Boolean?, SmsReplyEnabled As Boolean?, NumberLookupEnabled As Boolean?, SmsConfirmEnabled As Boolean?, WebtoolsMoSyntaxForwardEnabled As Boolean?) As SetupServiceOnKeywordResponse
        Return Setup(Username, Password, MCC, AccessNumber, Keyword, Sub(c)
                                                                         c.Sms2EmailEnabled = If(Sms2EmailEnabled, c.Sms2EmailEnabled)
                                                                         c.HttpForwardEnabled = If(HttpForwardEnabled, c.HttpForwardEnabled)
                                                                         c.SmsReplyEnabled = If(SmsReplyEnabled, c.SmsReplyEnabled)
                                                                         c.NumberLookupEnabled = If(NumberLookupEnabled, c.NumberLookupEnabled)
                                                                         c.SmsConfirmEnabled = If(SmsConfirmEnabled, c.SmsConfirmEnabled)
                                                                         c.WebtoolsMoSyntaxForwardEnabled = If(WebtoolsMoSyntaxForwardEnabled, c.WebtoolsMoSyntaxForwardEnabled)
                                                                     End Sub)
    End Function

    Public Function GetKeywordAdvancedReplyConfig1(Username As String, Password As String, MCC As Integer, AccessNumber As String, Keyword As String) As AdvancedReplyConfigResponse
        Dim code As Integer
        Dim row = OwnKeyword(Username, Password, MCC, AccessNumber, Keyword, code)
        Return If(row Is Nothing, Reply(Of AdvancedReplyConfigResponse)(code), row.Config)
    End Function

    Public Function GetIncomingSmsTrafficLogForKeyword1(Username As String, Password As String, StartDate As Date, EndDate As Date, MCC As Integer, AccessNumber As String, Keyword As String) As IncomingMessageLogResponse
        Dim code As Integer
        Dim row = OwnKeyword(Username, Password, MCC, AccessNumber, Keyword, code)
        Dim answer = Reply(Of IncomingMessageLogResponse)(code)
        If row IsNot Nothing Then answer.Messages = incoming.Where(Function(i) i.Keyword Is row AndAlso InRange(i.Received, StartDate, EndDate)).Select(
            Function(i) New IncomingMessage With {.[Date] = i.Received, .AccessNumber = i.AccessNumber, .Tel = i.Tel, .Msg = i.Text}).ToArray()
        Return answer
    End Function

    ''' <summary>The account's incoming messages in the range, counted per keyword and day.</summary>
    Private Function CountKeywords(account As Account, first As Date?, last As Date?) As KeywordStats()
        Return incoming.Where(Function(i) i.Keyword IsNot Nothing AndAlso i.Keyword.CompanyId = account.CompanyId AndAlso InRange(i.Received, first, last)).
            GroupBy(Function(i) New With {Key .Keyword = i.Keyword, Key .Day = i.Received.Date}).Select(Function(g) New KeywordStats With {
                .[Date] = g.Key.Day, .MCC = g.Key.Keyword.Country.MCC, .AccessNumber = g.Key.Keyword.AccessNumber, .Keyword = g.Key.Keyword.Word,
                .NumIncomingSms = g.Count(), .NumDistinctTel = g.Select(Function(i) i.Tel).Distinct().Count()}).ToArray()
    End Function

    Public Function GetKeywordTraffic1(Username As String, Password As String, FromDate As Date?, ToDate As Date?) As KeywordTrafficResponse
        Dim account = Login(Username, Password)
        If account Is Nothing Then Return Reply(Of KeywordTrafficResponse)(1)
        Dim stats = CountKeywords(account, FromDate, ToDate)
        Dim answer = Reply(Of KeywordTrafficResponse)(0)
        answer.Accounts = {New KeywordAccountInfo With {.CompanyId = account.CompanyId, .CompanyName = account.CompanyName, .Keywords = stats}}
        answer.FirstDate = stats.Select(Function(s) CType(s.Date, Date?)).Min()
        answer.LastDate = stats.Select(Function(s) CType(s.Date, Date?)).Max()
        Return answer
    End Function

    ''' <summary>Incoming messages per keyword and day, and sent and delivered messages per day and campaign.</summary>
    Public Function GetGeneralStatisticsDashboardOverview1(Username As String, Password As String, StartDate As Date, EndDate As Date) As GeneralStatisticsOverviewResponse
        Dim account = Login(Username, Password)
        If account Is Nothing Then Return Reply(Of GeneralStatisticsOverviewResponse)(1)
        Dim answer = Reply(Of GeneralStatisticsOverviewResponse)(0)
        answer.Keywords = CountKeywords(account, StartDate, EndDate)
        answer.Bulk = messages.Where(Function(m) m.CompanyId = account.CompanyId AndAlso InRange(m.SendDate, StartDate, EndDate)).
            GroupBy(Function(m) New With {Key .Day = m.SendDate.Date, Key .CampaignId = m.CampaignId}).Select(Function(g) New BulkTrafficStats With {
                .[Date] = g.Key.Day, .CampaignId = g.Key.CampaignId, .CampaignName = campaigns.FirstOrDefault(Function(c) c.Id = g.Key.CampaignId)?.Name,
                .NumMsgs = g.Count(), .NumDelivered = g.Count(Function(m) m.Delivered)}).ToArray()
        Return answer
    End Function

    ''' <summary>The messages sent to the number and those received from it, in the range, by date.</summary>
    Public Function GetSmsTrafficLogForTel1(Username As String, Password As String, StartDate As Date, EndDate As Date, Tel As Decimal) As TrafficLogResponse
        Dim account = Login(Username, Password)
        If account Is Nothing Then Return Reply(Of TrafficLogResponse)(1)
        Dim sent = messages.Where(Function(m) m.CompanyId = account.CompanyId AndAlso m.Tel = Tel AndAlso InRange(m.SendDate, StartDate, EndDate)).Select(
            Function(m) New MessageRow With {.[Date] = m.SendDate, .MsgType = "MT", .SourceAddr = If(String.IsNullOrEmpty(m.FromAlpha), CStr(m.FromNr), m.FromAlpha),
                .Country = m.Country.Name, .Network = m.Country.OperatorName, .PriceGroup = m.PriceGroup, .OK = True, .Status = If(m.Delivered, "Delivered", "Pending"), .Msg = m.Text})
        Dim received = incoming.Where(Function(i) i.Keyword IsNot Nothing AndAlso i.Keyword.CompanyId = account.CompanyId AndAlso i.Tel = Tel AndAlso InRange(i.Received, StartDate, EndDate)).Select(
            Function(i) New MessageRow With {.[Date] = i.Received, .MsgType = "MO", .SourceAddr = CStr(i.Tel),
                .Country = i.Keyword.Country.Name, .Network = i.Keyword.Country.OperatorName, .OK = True, .Status = "Received", .Msg = i.Text})
        Dim answer = Reply(Of TrafficLogResponse)(0)
        answer.Messages = sent.Concat(received).OrderBy(Function(r) r.Date).ToArray()
        Return answer
    End Function

    Public Function UpdateHttpMoUrl1(Username As String, Password As String, Url As String) As UpdateHttpMoUrlResponse
        Dim account = Login(Username, Password)
        If account IsNot Nothing Then account.MoUrl = Url
        Return Reply(Of UpdateHttpMoUrlResponse)(If(account Is Nothing, 1, 0))
    End Function

    Public Function UpdateDefaultHttpDrUrl1(Username As String, Password As String, Url As String) As UpdateDefaultHttpDrUrlResponse
        Dim account = Login(Username, Password)
        If account IsNot Nothing Then account.DrUrl = Url
        Return Reply(Of UpdateDefaultHttpDrUrlResponse)(If(account Is Nothing, 1, 0))
    End Function

    Private Class KeywordRow
        Public CompanyId As Integer
        Public Country As CountryRow
        Public AccessNumber, Word As String
        Public CampaignId, TypeId As Integer?
        Public ReadOnly Config As New AdvancedReplyConfigResponse With {.OK = True}
    End Class

    Private Class IncomingSms
        Public Received As Date
        Public Tel As Long
        Public AccessNumber, Text As String
        Public Keyword As KeywordRow
    End Class
End Class
