''' <summary>
''' Exercises gift cards, debit through the PIN pad and stored cards, checking messages and journal
''' lines. The gift card's state and balance are rebuilt from its journal lines each time, so they
''' survive a restart and a voided line drops out of them. Inquire reads the balance back from the
''' message text. Debit sales take their card from swiped track data. Tagged sales charge the card
''' last stored under the tag in cards.txt.
''' </summary>
Public Class GiftDebitStoredTests
    Inherits FormTest

    ''' <summary>
    ''' Gift cards skip the Luhn check, so this number only needs to be digits.
    ''' </summary>
    Private Const GiftCard As String = "6006491234567891"

    Private Function Inquire() As String
        Click(Client._clcuiGCInquire_2)
        ' The +1 skips the space before "Balance=", so the result starts at that word.
        Return Client.txtMessage.Text.Substring(Client.txtMessage.Text.IndexOf(" Balance=") + 1)
    End Function

    <Fact>
    Public Sub GiftCardIsChargedAndCreditedOnItsBalance()
        Type(GiftCard, "100.00")
        Click(Client._clcuiGCAct_0)
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=7$", Client.txtMessage.Text)
        ' Activating sets the balance to the amount, so 100.00 gives 10000 cents.
        Assert.Equal("Balance=10000", Inquire())
        Type(GiftCard, "30.00")
        Click(Client._clcuiGCSale_7)
        Assert.Equal("Balance=7000", Inquire())
        Type(GiftCard, "10.00")
        Click(Client._clcuiGCCredit_9)
        Assert.Equal("Balance=8000", Inquire())
        Type(GiftCard, "20.00")
        Click(Client._clcuiGCSale_7)
        Type(GiftCard, "20.00", "5.00")
        Click(Client._clcuiGCTip_10)
        Assert.Matches("^Ok: TransId=4 .* TransType=5$", Client.txtMessage.Text)
        ' Sales take amount plus tip: 10000 − 3000 + 1000 − 2000 − 500 = 5500.
        Assert.Equal("Balance=5500", Inquire())
        Click(Client._clcuiGCVoid_11)
        Assert.Matches("^Ok: TransId=4 .* TransType=6$", Client.txtMessage.Text)
        ' The void marks transaction 4, so its sale and tip no longer count: 5500 + 2500 = 8000.
        Assert.Equal("Balance=8000", Inquire())
        Click(Client._clcuiGCACCAct_3)
        Assert.Matches("TransType=10$", Client.txtMessage.Text)
        Click(Client._clcuiGCDAct_1)
        Assert.Matches("TransType=8$", Client.txtMessage.Text)
        Click(Client._clcuiGCSale_7)
        ' Deactivating sets the card inactive with a balance of 0, so it refuses sales.
        Assert.Equal("Error: Gift card " & GiftCard & " is not active", Client.txtMessage.Text)
        Type("4111111111111111")
        Click(Client.cmdSale)
        ' The card sale that follows is journaled with account type 0, not the gift card's.
        Assert.Equal("0", Journal().Last()(2))
    End Sub

    <Fact>
    Public Sub GiftCardRefusesWhatItsStateDoesNotAllow()
        Type(GiftCard, "10.00")
        Click(Client._clcuiGCInquire_2)
        Assert.Equal("Error: Gift card " & GiftCard & " is not active", Client.txtMessage.Text)
        Click(Client._clcuiGCAct_0)
        ' The activation lives in the journal, so after the restart the card is still active.
        Restart()
        Type(GiftCard, "10.00")
        Click(Client._clcuiGCAct_0)
        Assert.Equal("Error: Gift card " & GiftCard & " is already active", Client.txtMessage.Text)
        ' The sale needs amount plus tip, 1000 + 1 = 1001 cents, but the balance is 1000.
        Type(GiftCard, "10.00", "0.01")
        Click(Client._clcuiGCSale_7)
        Assert.Equal("Error: Gift card " & GiftCard & " has insufficient balance", Client.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub DebitSellsOnTheSwipedCardWithThePinPadsValues()
        ' Track 2 gives the number between ";" and "=", then YYMM, so expiry 15/12. Track 1 takes
        ' the number after "%B" and the date after the second "^".
        Click(Client.TestDebit, Swipe(";4111111111111111=1512101?"))
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=2$", Client.txtMessage.Text)
        Click(Client.TestDebit, Swipe("%B5555555555554444^DOE/JANE^1607101?"))
        Assert.Matches("^Ok: TransId=2 ", Client.txtMessage.Text)
        ' Fields 2 and 3 hold account type 1 and the last four digits for both sales.
        Assert.Equal({"1", "1111", "1", "4444"}, Journal().SelectMany(Function(line) line.Skip(2).Take(2)))
        Assert.Equal("0", Journal()(0)(16))
    End Sub

    <Fact>
    Public Sub DebitSendsNoSaleWithoutAPinEntry()
        ' Unparsable track data leaves AccountNum empty, so the PIN pad entry fails its account
        ' check.
        Assert.Equal({"Pinpad request entry failed!"}, Click(Client.TestDebit, Swipe("not a card")))
        Assert.Empty(Click(Client.TestDebit, Cancel))
        Type("", "0.00")
        ' A zero amount fails the PIN pad's amount check even though the card is valid.
        Assert.Equal({"Pinpad request entry failed!"}, Click(Client.TestDebit, Swipe(";4111111111111111=1512101?")))
        Type("", "5.00")
        Click(Client.MonerisDebit)
        Assert.Equal("Error: A debit sale needs the PIN block, DUKPT value and key pointer", Client.txtMessage.Text)
        ' Neither refusal posts anything, so the journal is never created.
        Assert.False(File.Exists(Path.Combine("C:\911\DATA", "journal.txt")))
    End Sub

    <Fact>
    Public Sub MonerisDebitSellsTheTypedAmountOnTheCardHeld()
        Click(Client.cmdSale)
        Type("5555555555554444", "12.34")
        Dim shown = Click(Client.MonerisDebit)
        Assert.Equal({"Moneris Debit, please swipe on the pinpad after clicking OK", Client.txtMessage.Text}, shown)
        Assert.Matches("^Ok: TransId=2 AuthCode=\d{6} TransType=2$", Client.txtMessage.Text)
        ' The debit sale goes on 1111, the card held from the first sale, not on the typed 4444.
        ' It is still for the typed 1234.
        Assert.Equal({"1111", "1234"}, Journal()(1).Skip(3).Take(2))
    End Sub

    <Fact>
    Public Sub TestPrepaidTellsAnActiveGiftCardFromACreditCard()
        Click(Client.cmdTestPrepaid)
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=2 Prepaid is False$", Client.txtMessage.Text)
        Type(GiftCard, "100.00")
        Click(Client._clcuiGCAct_0)
        Type(GiftCard, "10.00")
        Click(Client.cmdTestPrepaid)
        ' GetIsPrepaid looks at the card of the last Sale. Activation took id 2, so this sale is
        ' 3.
        Assert.Matches("^Ok: TransId=3 .* Prepaid is True$", Client.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub SaleWithTagChargesTheCardStoredAfterASale()
        ' The two answers go to the two input dialogs in order. The sale's card is saved under
        ' GUEST7.
        Click(Client.StoreCardWithTag, Input("1"), Input("GUEST7"))
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=2$", Client.txtMessage.Text)
        Type("5555555555554444")
        Click(Client.cmdAuth)
        Click(Client._clcuiGCInquire_2)
        Click(Client.SaleWithTag, Input("GUEST7"))
        Assert.Matches("^Ok: TransId=3 AuthCode=\d{6} TransType=2$", Client.txtMessage.Text)
        ' The tagged sale charges the stored 1111 card, not the 4444 typed before it. Field 15
        ' records the tag.
        Assert.Equal({"0", "1111", "100", "GUEST7"}, Journal()(2).Where(Function(field, index) index = 2 OrElse index = 3 OrElse index = 4 OrElse index = 15))
        Click(Client.cmdSale)
        Assert.Equal({"4444", ""}, Journal()(3).Where(Function(field, index) index = 3 OrElse index = 15))
    End Sub

    <Fact>
    Public Sub SaleWithATagNeverStoredIsRefused()
        ' Answering "0" leaves storing off, so a tag with no saved card is refused instead of
        ' being stored.
        Click(Client.StoreCardWithTag, Input("0"))
        Click(Client.SaleWithTag, Input("NOSUCH"))
        Assert.Equal("Error: Tag NOSUCH names no stored card", Client.txtMessage.Text)
        ' Cancelling the second dialog shows no message.
        Assert.Empty(Click(Client.StoreCardWithTag, Input("1"), Cancel))
        Click(Client.StoreCardWithTag, Input("1"), Input("GUEST7"))
        Click(Client.SaleWithTag, Input("NOSUCH"))
        Assert.Equal("Error: Tag NOSUCH names no stored card", Client.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub StoreCardStoresTheTypedCardUnderANewTag()
        Type("5555555555554444")
        ' With no tag set, UIStoreCard makes "TAG" plus the next id. On an empty journal that is
        ' TAG1.
        Click(Client._clcuiStore_0)
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=11$", Client.txtMessage.Text)
        Type("4111111111111111")
        Click(Client.cmdAuth)
        Click(Client.SaleWithTag, Input("TAG1"))
        ' The sale under TAG1 charges the stored 4444 even though 4111 was typed.
        Assert.Equal("4444", Journal().Last()(3))
    End Sub

End Class
