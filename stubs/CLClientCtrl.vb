' Stand-in for the CLClient ActiveX control and its payment server, which can't be had here.
' AxCLClient makes it by its ProgId through CreateObject. It does the server's work on this
' machine: it checks the card, gives ids and auth codes, and keeps the journal, with the gift
' cards' states, in journal.txt and the stored cards in cards.txt, both in JournalDir. The PIN
' pad is a device: its values are made from the entry, with no real cryptography. The test mode
' that RetrieveInfo fetches is the setting CLCLIENT_TESTMODE in the environment: on unless it is 0.
<System.Runtime.InteropServices.ProgId("CLCLIENT.CLClientCtrl.1")>
Public Class CLClientCtrl
    Implements _DCLClient

    ' The kinds of transaction, numbered as GetTransType gives them.
    Private Enum Kind
        Auth = 1
        Sale
        Force
        Credit
        AddTip
        Void
        Activate
        Deactivate
        Inquire
        AccountActivity
        StoreCard
    End Enum

    Private Const GiftCard As Integer = 4

    ' A transaction as the journal holds it: Account is the last 4 digits of a card's number, or
    ' the whole number of a gift card, whose state is kept by its number.
    Private Class Trans
        Public Id As Integer
        Public Kind As Kind
        Public AccountType As Integer
        Public Account As String
        Public Amount As Integer
        Public Tip As Integer
        Public AuthCode As String
        Public Tipped As Boolean
        Public Voided As Boolean
    End Class

    Private Shared ReadOnly TestCards As String() = {"4111111111111111", "4012888888881881", "5555555555554444", "5105105105105100", "378282246310005", "371449635398431", "6011111111111117", "6011000990139424"}

    Private m_TrackData As String
    Private m_AccountType As Integer
    Private m_TaxAmount As Integer
    Private m_Commercial As Boolean
    Private m_NonTaxable As Boolean
    Private m_OperatorName, m_TableNum, m_StationId, m_InvoiceNum, m_Tag As String
    Private ReadOnly m_BatchNums As New Dictionary(Of Integer, Integer)
    Private m_StoreCardAfterTrans As Boolean
    Private m_CashBack As Integer
    Private m_PINBlock, m_DUKPTValue, m_KeyPointer As String
    Private m_PinpadPINBlock, m_PinpadDUKPTValue, m_PinpadKeyPointer As String
    Private m_PinpadEntries As Integer
    Private m_TestMode As Boolean
    Private m_TransType As Kind
    Private m_LastAuth As Integer
    Private m_LastCard As String = ""
    Private m_LastSaleCard As String
    Private m_Balance As Integer
    Private m_Finalized, m_UnFinalized As New List(Of Trans)

    Public Property ClientName As String Implements _DCLClient.ClientName
    Public Property ServerName As String Implements _DCLClient.ServerName
    Public Property JournalDir As String Implements _DCLClient.JournalDir
    Public Property MessageDir As String Implements _DCLClient.MessageDir
    Public Property AccountNum As String Implements _DCLClient.AccountNum
    Public Property AuthCode As String Implements _DCLClient.AuthCode
    Public Property ErrText As String Implements _DCLClient.ErrText
    Public Property StationId As Integer Implements _DCLClient.StationId
    Public Property InvoiceId As Integer Implements _DCLClient.InvoiceId
    Public Property OperatorId As Integer Implements _DCLClient.OperatorId
    Public Property TableNum As Integer Implements _DCLClient.TableNum
    Public Property ExpMonth As Integer Implements _DCLClient.ExpMonth
    Public Property ExpYear As Integer Implements _DCLClient.ExpYear
    Public Property Amount As Integer Implements _DCLClient.Amount
    Public Property Tip As Integer Implements _DCLClient.Tip
    Public Property TransId As Integer Implements _DCLClient.TransId

    ''' <summary>
    ''' Swiped data fills the card from track 2 (;PAN=YYMM...?) or track 1 (%BPAN^NAME^YYMM...?).
    ''' Data that is neither leaves AccountNum empty.
    ''' </summary>
    Public Property TrackData As String Implements _DCLClient.TrackData
        Get
            Return m_TrackData
        End Get
        Set(ByVal Value As String)
            m_TrackData = Value
            Dim track = System.Text.RegularExpressions.Regex.Match(Value, "^(?:;(\d{1,19})=|%B(\d{1,19})\^[^^]*\^)(\d\d)(\d\d)")
            AccountNum = track.Groups(1).Value & track.Groups(2).Value
            If track.Success Then
                ExpYear = CInt(track.Groups(3).Value)
                ExpMonth = CInt(track.Groups(4).Value)
            End If
        End Set
    End Property

    Private ReadOnly Property JournalFile As String
        Get
            Return Path.Combine(JournalDir, "journal.txt")
        End Get
    End Property

    Private ReadOnly Property CardsFile As String
        Get
            Return Path.Combine(JournalDir, "cards.txt")
        End Get
    End Property

    Private Function Fail(ByVal Text As String) As Boolean
        ErrText = Text
        Return False
    End Function

    Private Shared Function Luhn(ByVal Number As String) As Boolean
        Dim sum = 0
        For i = 0 To Number.Length - 1
            Dim digit = AscW(Number(Number.Length - 1 - i)) - AscW("0"c)
            If i Mod 2 = 1 Then digit = If(digit > 4, digit * 2 - 9, digit * 2)
            sum += digit
        Next
        Return sum Mod 10 = 0
    End Function

    ' Digits, passing the Luhn check but for gift cards.
    Private Function CheckAccount(ByVal Account As String) As Boolean
        ErrText = ""
        If Account = "" OrElse Account Like "*[!0-9]*" OrElse (m_AccountType <> GiftCard AndAlso Not Luhn(Account)) Then
            Return Fail("AccountNum is not a valid card number")
        End If
        Return True
    End Function

    Private Function CheckCard(ByVal Account As String, ByVal Month As Integer) As Boolean
        If Not CheckAccount(Account) Then Return False
        If Month < 1 OrElse Month > 12 Then Return Fail("ExpMonth must be 1 to 12")
        Return True
    End Function

    Private Function CheckAmount(ByVal Amount As Integer) As Boolean
        If Amount > 0 Then Return True
        Return Fail("Amount must be above 0")
    End Function

    ' The transactions of the journal by id, in the order they were made, with the tips and voids
    ' that later lines add to them.
    Private Function ReadJournal() As Dictionary(Of Integer, Trans)
        Dim journal As New Dictionary(Of Integer, Trans)
        If Not File.Exists(JournalFile) Then Return journal
        For Each line In File.ReadAllLines(JournalFile)
            Dim field = line.Split("|"c)
            Dim id = CInt(field(0))
            Dim kind = CType(CInt(field(1)), Kind)
            Select Case kind
                Case Kind.AddTip
                    journal(id).Tip = CInt(field(5))
                    journal(id).Tipped = True
                Case Kind.Void
                    journal(id).Voided = True
                Case Else
                    journal(id) = New Trans With {.Id = id, .Kind = kind, .AccountType = CInt(field(2)), .Account = field(3), .Amount = CInt(field(4)), .Tip = CInt(field(5)), .AuthCode = field(6)}
            End Select
        Next
        Return journal
    End Function

    ' One journal line: the transaction, then the settings on the control that go with it.
    Private Sub Append(ByVal Trans As Trans, ByVal Kind As Kind)
        Dim batch = 0
        m_BatchNums.TryGetValue(Trans.AccountType, batch)
        Directory.CreateDirectory(JournalDir)
        File.AppendAllText(JournalFile, String.Join("|", Trans.Id, CInt(Kind), Trans.AccountType, Trans.Account, Trans.Amount, Trans.Tip, Trans.AuthCode, m_TaxAmount, If(m_Commercial, 1, 0), If(m_NonTaxable, 1, 0), m_OperatorName, m_TableNum, m_StationId, m_InvoiceNum, batch, m_Tag, m_CashBack) & vbLf)
    End Sub

    Private Function NextId() As Integer
        Return ReadJournal().Keys.DefaultIfEmpty().Max() + 1
    End Function

    ' Journals a new transaction of the card Account under the next id, and puts its id, auth
    ' code and kind on the control.
    Private Sub Post(ByVal Kind As Kind, ByVal Account As String, ByVal Amount As Integer, ByVal Tip As Integer, Optional ByVal Code As String = Nothing)
        Dim trans As New Trans With {.Id = NextId(), .Kind = Kind, .AccountType = m_AccountType, .Account = If(m_AccountType = GiftCard, Account, Right(Account, 4)), .Amount = Amount, .Tip = Tip}
        trans.AuthCode = If(Code, ((trans.Id * 7919L + Amount) Mod 1000000).ToString("000000"))
        Append(trans, Kind)
        SetResult(trans, Kind)
    End Sub

    Private Sub SetResult(ByVal Trans As Trans, ByVal Kind As Kind)
        TransId = Trans.Id
        AuthCode = Trans.AuthCode
        m_TransType = Kind
    End Sub

    ' Whether gift card Number is active, and its balance, from its transactions in the journal.
    Private Function GiftCardBalance(ByVal Number As String, ByRef Active As Boolean) As Integer
        Dim balance = 0
        Active = False
        For Each trans In ReadJournal().Values
            If trans.Voided OrElse trans.AccountType <> GiftCard OrElse trans.Account <> Number Then Continue For
            Select Case trans.Kind
                Case Kind.Activate
                    Active = True
                    balance = trans.Amount
                Case Kind.Deactivate
                    Active = False
                    balance = 0
                Case Kind.Credit
                    balance += trans.Amount
                Case Kind.Auth, Kind.Sale, Kind.Force
                    balance -= trans.Amount + trans.Tip
            End Select
        Next
        Return balance
    End Function

    ' A gift card on the control that is active: its balance, or -1 with ErrText.
    Private Function ActiveGiftCard(ByVal Number As String) As Integer
        Dim active As Boolean
        Dim balance = GiftCardBalance(Number, active)
        If active Then Return balance
        Fail("Gift card " & Number & " is not active")
        Return -1
    End Function

    ' Whether gift card Number is active and can pay Amount; if not, ErrText says why.
    Private Function GiftCardCanPay(ByVal Number As String, ByVal Amount As Integer) As Boolean
        Dim balance = ActiveGiftCard(Number)
        If balance < 0 Then Return False
        If balance < Amount Then Return Fail("Gift card " & Number & " has insufficient balance")
        Return True
    End Function

    ' Auth, Sale, Force and Credit: checks the card and posts the transaction. A Sale whose tag
    ' names a stored card is charged to that card.
    Private Function Charge(ByVal Kind As Kind, Optional ByVal Code As String = Nothing) As Boolean
        Try
            Dim account = AccountNum
            Dim month = ExpMonth
            Dim stored As String() = Nothing
            If Kind = Kind.Sale AndAlso m_Tag <> "" Then
                stored = FindCard(m_Tag)
                If stored IsNot Nothing Then
                    account = stored(1)
                    month = CInt(stored(2))
                ElseIf Not m_StoreCardAfterTrans Then
                    Return Fail("Tag " & m_Tag & " names no stored card")
                End If
            End If
            If Not CheckCard(account, month) OrElse Not CheckAmount(Amount) Then Return False
            If Kind = Kind.Sale AndAlso m_AccountType = 1 AndAlso (m_PINBlock = "" OrElse m_DUKPTValue = "" OrElse m_KeyPointer = "") Then
                Return Fail("A debit sale needs the PIN block, DUKPT value and key pointer")
            End If
            If m_AccountType = GiftCard AndAlso Not GiftCardCanPay(account, If(Kind = Kind.Credit, 0, Amount + Tip)) Then Return False
            Post(Kind, account, Amount, Tip, Code)
            m_LastCard = account
            If Kind = Kind.Sale Then
                m_LastSaleCard = account
                If stored Is Nothing AndAlso m_Tag <> "" Then SaveCard(m_Tag, account, month, ExpYear)
            End If
            Return True
        Finally
            ' The commercial card flag has no off switch, so it marks this one request.
            m_Commercial = False
        End Try
    End Function

    ' An Auth, Sale, Force or Credit in the journal that is not voided, or Nothing with ErrText.
    Private Function FindTrans(ByVal nTransId As Integer) As Trans
        Dim trans As Trans = Nothing
        ErrText = ""
        If Not ReadJournal().TryGetValue(nTransId, trans) OrElse trans.Kind > Kind.Credit Then
            Fail("Transaction " & nTransId & " is not in the journal")
            Return Nothing
        End If
        If trans.Voided Then
            Fail("Transaction " & nTransId & " is already voided")
            Return Nothing
        End If
        Return trans
    End Function

    ' A stored card: tag, account number, expiry month and year; the last one stored under Tag.
    Private Function FindCard(ByVal Tag As String) As String()
        If Not File.Exists(CardsFile) Then Return Nothing
        Return File.ReadAllLines(CardsFile).Select(Function(line) line.Split("|"c)).LastOrDefault(Function(card) card(0) = Tag)
    End Function

    Private Sub SaveCard(ByVal Tag As String, ByVal Account As String, ByVal Month As Integer, ByVal Year As Integer)
        Directory.CreateDirectory(JournalDir)
        File.AppendAllText(CardsFile, String.Join("|", Tag, Account, Month, Year) & vbLf)
    End Sub

    Public Function Auth() As Boolean Implements _DCLClient.Auth
        m_LastAuth = 0
        If Not Charge(Kind.Auth) Then Return False
        m_LastAuth = TransId
        Return True
    End Function

    Public Function Sale() As Boolean Implements _DCLClient.Sale
        Return Charge(Kind.Sale)
    End Function

    ''' <summary>
    ''' Posts a finalized sale for the amount given, with the last Auth's AuthCode.
    ''' </summary>
    Public Function Force() As Boolean Implements _DCLClient.Force
        If Not GetCanForce() Then Return Fail("There is no approved Auth to force")
        If Not Charge(Kind.Force, ReadJournal()(m_LastAuth).AuthCode) Then Return False
        m_LastAuth = 0
        Return True
    End Function

    Public Function Credit() As Boolean Implements _DCLClient.Credit
        Return Charge(Kind.Credit)
    End Function

    ''' <summary>
    ''' Sets the tip of a transaction; an Auth is finalized by it.
    ''' </summary>
    Public Function AddTip(ByVal nTransId As Integer, ByVal nNewTip As Integer) As Boolean Implements _DCLClient.AddTip
        Dim trans = FindTrans(nTransId)
        If trans Is Nothing Then Return False
        If trans.AccountType = GiftCard AndAlso trans.Kind <> Kind.Credit AndAlso Not GiftCardCanPay(trans.Account, nNewTip - trans.Tip) Then Return False
        trans.Tip = nNewTip
        Append(trans, Kind.AddTip)
        SetResult(trans, Kind.AddTip)
        Return True
    End Function

    Public Function VoidTrans(ByVal nTransId As Integer) As Boolean Implements _DCLClient.VoidTrans
        Dim trans = FindTrans(nTransId)
        If trans Is Nothing Then Return False
        Append(trans, Kind.Void)
        SetResult(trans, Kind.Void)
        Return True
    End Function

    Public Function GetCanForce() As Boolean Implements _DCLClient.GetCanForce
        Return m_LastAuth <> 0 AndAlso Not ReadJournal()(m_LastAuth).Voided
    End Function

    Public Function GetTransType() As Integer Implements _DCLClient.GetTransType
        Return m_TransType
    End Function

    Public Function GetCardCode() As String Implements _DCLClient.GetCardCode
        If m_LastCard Like "4*" Then Return "Visa"
        If m_LastCard Like "5[1-5]*" Then Return "MasterCard"
        If m_LastCard Like "3[47]*" Then Return "Amex"
        If m_LastCard Like "6011*" Then Return "Discover"
        Return "Other"
    End Function

    ''' <summary>
    ''' An Auth is unfinalized until a tip is added to it; Sale, Force, Credit and tipped Auths are
    ''' finalized. Voided ones are in neither.
    ''' </summary>
    Public Function GetJournalInfo() As Boolean Implements _DCLClient.GetJournalInfo
        m_Finalized.Clear()
        m_UnFinalized.Clear()
        For Each trans In ReadJournal().Values
            If trans.Voided OrElse trans.Kind > Kind.Credit Then Continue For
            If trans.Kind = Kind.Auth AndAlso Not trans.Tipped Then m_UnFinalized.Add(trans) Else m_Finalized.Add(trans)
        Next
        Return True
    End Function

    Private Shared Function Total(ByVal Transactions As List(Of Trans)) As Integer
        Return Transactions.Sum(Function(trans) If(trans.Kind = Kind.Credit, -1, 1) * (trans.Amount + trans.Tip))
    End Function

    Private Shared Function IdString(ByVal Transactions As List(Of Trans)) As String
        Return String.Join(",", Transactions.Select(Function(trans) trans.Id))
    End Function

    Public Function GetFinalizedCount() As Integer Implements _DCLClient.GetFinalizedCount
        Return m_Finalized.Count
    End Function

    Public Function GetFinalizedTotal() As Integer Implements _DCLClient.GetFinalizedTotal
        Return Total(m_Finalized)
    End Function

    Public Function GetFinalizedTransIdString() As String Implements _DCLClient.GetFinalizedTransIdString
        Return IdString(m_Finalized)
    End Function

    Public Function GetUnFinalizedCount() As Integer Implements _DCLClient.GetUnFinalizedCount
        Return m_UnFinalized.Count
    End Function

    Public Function GetUnFinalizedTotal() As Integer Implements _DCLClient.GetUnFinalizedTotal
        Return Total(m_UnFinalized)
    End Function

    Public Function GetUnFinalizedTransIdString() As String Implements _DCLClient.GetUnFinalizedTransIdString
        Return IdString(m_UnFinalized)
    End Function

    Public Function RetrieveInfo() As Boolean Implements _DCLClient.RetrieveInfo
        m_TestMode = Environment.GetEnvironmentVariable("CLCLIENT_TESTMODE") <> "0"
        Return True
    End Function

    Public Function GetIsTestMode() As Boolean Implements _DCLClient.GetIsTestMode
        Return m_TestMode
    End Function

    Public Function GetIsTestAccount() As Boolean Implements _DCLClient.GetIsTestAccount
        Return TestCards.Contains(AccountNum)
    End Function

    ' Whether the card of the last Sale, whatever its account type, is a gift card active here.
    Public Function GetIsPrepaid() As Boolean Implements _DCLClient.GetIsPrepaid
        Dim active As Boolean
        If m_LastSaleCard <> "" Then GiftCardBalance(m_LastSaleCard, active)
        Return active
    End Function

    Public Function GetBalanceAmount() As Integer Implements _DCLClient.GetBalanceAmount
        Return m_Balance
    End Function

    ''' <summary>
    ''' The PIN pad takes the entry for a valid card and an amount above 0.
    ''' </summary>
    Public Function PinpadRequestEntry(ByVal AccountNum As String, ByVal Amount As Integer, ByVal bIsRefund As Boolean) As Boolean Implements _DCLClient.PinpadRequestEntry
        If Not CheckAccount(AccountNum) OrElse Not CheckAmount(Amount) Then Return False
        m_PinpadEntries += 1
        m_PinpadPINBlock = Right(AccountNum, 4) & Amount.ToString("X8")
        m_PinpadDUKPTValue = "FFFF" & m_PinpadEntries.ToString("X6")
        m_PinpadKeyPointer = CStr(m_PinpadEntries Mod 10)
        Return True
    End Function

    Public Function PinpadGetPINBlock() As String Implements _DCLClient.PinpadGetPINBlock
        Return m_PinpadPINBlock
    End Function

    Public Function PinpadGetDUKPTValue() As String Implements _DCLClient.PinpadGetDUKPTValue
        Return m_PinpadDUKPTValue
    End Function

    Public Function PinpadGetKeyPointer() As String Implements _DCLClient.PinpadGetKeyPointer
        Return m_PinpadKeyPointer
    End Function

    Public Function PinpadShowDone() As Boolean Implements _DCLClient.PinpadShowDone
        Return True
    End Function

    Public Sub SetAccountType(ByVal AccountType As Integer) Implements _DCLClient.SetAccountType
        m_AccountType = AccountType
    End Sub

    Public Sub SetBatchNum(ByVal cardType As Integer, ByVal batchNum As Integer) Implements _DCLClient.SetBatchNum
        m_BatchNums(cardType) = batchNum
    End Sub

    Public Sub SetCashBackAmount(ByVal Amount As Integer) Implements _DCLClient.SetCashBackAmount
        m_CashBack = Amount
    End Sub

    Public Sub SetDUKPTValue(ByVal strDUKPTValue As String) Implements _DCLClient.SetDUKPTValue
        m_DUKPTValue = strDUKPTValue
    End Sub

    Public Sub SetInvoiceNum(ByVal InvoiceNum As String) Implements _DCLClient.SetInvoiceNum
        m_InvoiceNum = InvoiceNum
    End Sub

    Public Sub SetIsCommercialCardFlag() Implements _DCLClient.SetIsCommercialCardFlag
        m_Commercial = True
    End Sub

    Public Sub SetKeyPointer(ByVal strKeyPointer As String) Implements _DCLClient.SetKeyPointer
        m_KeyPointer = strKeyPointer
    End Sub

    Public Sub SetNonTaxable(ByVal bNonTaxable As Boolean) Implements _DCLClient.SetNonTaxable
        m_NonTaxable = bNonTaxable
    End Sub

    Public Sub SetOperatorName(ByVal OperatorName As String) Implements _DCLClient.SetOperatorName
        m_OperatorName = OperatorName
    End Sub

    Public Sub SetPINBlock(ByVal strPINBlock As String) Implements _DCLClient.SetPINBlock
        m_PINBlock = strPINBlock
    End Sub

    Public Sub SetStationIdString(ByVal StationIdString As String) Implements _DCLClient.SetStationIdString
        m_StationId = StationIdString
    End Sub

    Public Sub SetStoreCardAfterTrans(ByVal bStoreCard As Boolean) Implements _DCLClient.SetStoreCardAfterTrans
        m_StoreCardAfterTrans = bStoreCard
    End Sub

    Public Sub SetTableNumString(ByVal TableNumString As String) Implements _DCLClient.SetTableNumString
        m_TableNum = TableNumString
    End Sub

    Public Sub SetTag(ByVal strTag As String) Implements _DCLClient.SetTag
        m_Tag = strTag
    End Sub

    Public Sub SetTaxAmount(ByVal nNewValue As Integer) Implements _DCLClient.SetTaxAmount
        m_TaxAmount = nNewValue
    End Sub

    ' The UI calls stand in for the control's own dialogs and use the values already on it.
    Public Function UIAuth() As Boolean Implements _DCLClient.UIAuth
        Return Auth()
    End Function

    Public Function UISale() As Boolean Implements _DCLClient.UISale
        Return Sale()
    End Function

    Public Function UICredit() As Boolean Implements _DCLClient.UICredit
        Return Credit()
    End Function

    Public Function UIAddTip() As Boolean Implements _DCLClient.UIAddTip
        Return AddTip(TransId, Tip)
    End Function

    Public Function UIVoid() As Boolean Implements _DCLClient.UIVoid
        Return VoidTrans(TransId)
    End Function

    ''' <summary>
    ''' Stores the card on the control under its tag, or under a tag made from the transaction.
    ''' </summary>
    Public Function UIStoreCard() As Boolean Implements _DCLClient.UIStoreCard
        If Not CheckCard(AccountNum, ExpMonth) Then Return False
        If m_Tag = "" Then m_Tag = "TAG" & NextId()
        Post(Kind.StoreCard, AccountNum, 0, 0)
        SaveCard(m_Tag, AccountNum, ExpMonth, ExpYear)
        Return True
    End Function

    Public Function UIActivate() As Boolean Implements _DCLClient.UIActivate
        Dim active As Boolean
        If Not CheckCard(AccountNum, ExpMonth) OrElse Not CheckAmount(Amount) Then Return False
        GiftCardBalance(AccountNum, active)
        If active Then Return Fail("Gift card " & AccountNum & " is already active")
        Post(Kind.Activate, AccountNum, Amount, 0)
        Return True
    End Function

    Public Function UIDeactivate() As Boolean Implements _DCLClient.UIDeactivate
        If Not CheckAccount(AccountNum) OrElse ActiveGiftCard(AccountNum) < 0 Then Return False
        Post(Kind.Deactivate, AccountNum, 0, 0)
        Return True
    End Function

    Public Function UIInquire() As Boolean Implements _DCLClient.UIInquire
        If Not CheckAccount(AccountNum) Then Return False
        Dim balance = ActiveGiftCard(AccountNum)
        If balance < 0 Then Return False
        ' A look-up, not a transaction: TransId still names the last one, for UIAddTip and UIVoid.
        m_Balance = balance
        m_TransType = Kind.Inquire
        Return True
    End Function

    Public Function UIAccountActivity() As Boolean Implements _DCLClient.UIAccountActivity
        If Not CheckAccount(AccountNum) OrElse ActiveGiftCard(AccountNum) < 0 Then Return False
        Post(Kind.AccountActivity, AccountNum, 0, 0)
        Return True
    End Function

End Class
