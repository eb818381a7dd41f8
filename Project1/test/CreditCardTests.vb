''' <summary>
''' Drives the client form's credit-card buttons and checks three things: the message text, the
''' message boxes that Click collects, and the journal lines split on "|". Each test starts in a new
''' working folder, so ids count from 1 and journal lines follow the order of the clicks. The
''' journal fields are 0 id, 1 kind, 2 account type, 3 last four digits, 4 amount and 5 tip in
''' cents, 6 auth code, 7 tax, 8 commercial, 9 non-taxable, 10–13 operator, table, station and
''' invoice, 14 batch, 15 tag and 16 cash back. The kinds are 1 Auth, 2 Sale, 3 Force, 4 Credit, 5
''' AddTip and 6 Void.
''' </summary>
Public Class CreditCardTests
    Inherits FormTest

    <Fact>
    Public Sub AuthIsApprovedAndCanBeForced()
        Dim shown = Click(Client.cmdAuth)
        ' The auth code is (id × 7919 + amount in cents) mod 1000000, zero-padded to six digits,
        ' so only its width is fixed.
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=1$", Client.txtMessage.Text)
        Assert.Equal({"Auth", Client.txtMessage.Text, "CanForce: True"}, shown)
    End Sub

    <Fact>
    Public Sub AuthOnACardFailingLuhnIsRefusedAndCantBeForced()
        ' Raising the last digit of a Luhn-valid number by one shifts the checksum by one, so the
        ' check fails.
        Type("4111111111111112")
        Dim shown = Click(Client.cmdAuth)
        Assert.Equal({"Auth", "Error: AccountNum is not a valid card number", "CanForce: False"}, shown)
    End Sub

    <Fact>
    Public Sub CardCheckNamesTheBadField()
        ' CheckCard tests the account before the month, so each step here leaves a single field
        ' wrong.
        Client.txtExpMonth.Text = "13"
        Click(Client.cmdSale)
        Assert.Equal("Error: ExpMonth must be 1 to 12", Client.txtMessage.Text)
        Client.txtExpMonth.Text = "12"
        Type("4111111111111111", "0.00")
        Click(Client.cmdSale)
        Assert.Equal("Error: Amount must be above 0", Client.txtMessage.Text)
        ' Dashes fail the digits-only test before Luhn is tried.
        Type("4111-1111-1111-1111")
        Click(Client.cmdSale)
        Assert.Equal("Error: AccountNum is not a valid card number", Client.txtMessage.Text)
        ' Every refusal comes before Append, so no journal is created.
        Assert.False(File.Exists(Path.Combine("C:\911\DATA", "journal.txt")))
    End Sub

    <Fact>
    Public Sub SaleJournalsTheCommercialAndNonTaxableFlags()
        Click(Client.cmdSale)
        Client.CommercialCardFlag.CheckState = CheckState.Checked
        Client.NonTaxable.CheckState = CheckState.Checked
        Click(Client.cmdSale)
        Assert.Matches("^Ok: TransId=2 AuthCode=\d{6} TransType=2$", Client.txtMessage.Text)
        ' Fields 7–9 hold tax, commercial and non-taxable. The commercial flag is cleared after
        ' every charge, which is why the third sale shows 0 there while non-taxable stays 1.
        Assert.Equal({"0", "0", "0"}, Journal()(0).Skip(7).Take(3))
        Assert.Equal({"200", "1", "1"}, Journal()(1).Skip(7).Take(3))
        Client.CommercialCardFlag.CheckState = CheckState.Unchecked
        Click(Client.cmdSale)
        Assert.Equal({"0", "0", "1"}, Journal()(2).Skip(7).Take(3))
    End Sub

    <Fact>
    Public Sub JournalLineHoldsTheTransactionAndTheSettingsThatStay()
        Click(Client.cmdAuth)
        Type("5555555555554444", "12.34", "1.50")
        Click(Client.cmdSale)
        Dim sale = Journal()(1)
        ' The typed "12.34" and "1.50" are journaled in cents as 1234 and 150.
        Assert.Equal({"2", "2", "0", "4444", "1234", "150", Client.txtAuthCode.Text}, sale.Take(7))
        Assert.Equal({"JOESMITH", "BAR123", "GOLF88", "BANQUET1234", "0", ""}, sale.Skip(10).Take(6))
    End Sub

    <Fact>
    Public Sub IdsGoOnFromTheJournalAfterARestart()
        Click(Client.cmdSale)
        ' NextId takes the journal's highest id plus one, so a new control goes on from the file
        ' rather than from memory.
        Restart()
        Click(Client.cmdSale)
        Assert.Matches("^Ok: TransId=2 ", Client.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub ForcePostsASaleWithTheAuthsCode()
        Click(Client.cmdAuth)
        Dim code = Client.txtAuthCode.Text
        Type("4111111111111111", "80.00")
        Click(Client.cmdForce)
        ' Force takes the auth code from the last Auth's journal line but charges the newly typed
        ' amount (8000 cents).
        Assert.Equal("Ok: TransId=2 AuthCode=" & code & " TransType=3", Client.txtMessage.Text)
        Assert.Equal("8000", Journal()(1)(4))
    End Sub

    <Fact>
    Public Sub ForceNeedsAnAuthNotYetForcedOrVoided()
        Click(Client.cmdForce)
        Assert.Equal("Error: There is no approved Auth to force", Client.txtMessage.Text)
        Click(Client.cmdAuth)
        ' Force sets the last Auth back to 0, so a second Force has nothing left to force.
        Click(Client.cmdForce)
        Click(Client.cmdForce)
        Assert.Equal("Error: There is no approved Auth to force", Client.txtMessage.Text)
        Click(Client.cmdAuth)
        ' Ids here are 1 Auth, 2 Force and 3 Auth, so this voids the new Auth. GetCanForce then
        ' refuses it.
        Click(Client.cmdVoid, Trans("3"))
        Click(Client.cmdForce)
        Assert.Equal("Error: There is no approved Auth to force", Client.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub CreditIsApproved()
        Click(Client.cmdCredit)
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=4$", Client.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub AddTipSetsTheTipOfTheTransactionGiven()
        Click(Client.cmdSale)
        Dim code = Client.txtAuthCode.Text
        ' AddTip writes a line with the tipped transaction's id and the new tip. It takes no new
        ' id.
        Click(Client.cmdAddTip, Trans("1", "2.50"))
        Assert.Equal("Ok: TransId=1 AuthCode=" & code & " TransType=5", Client.txtMessage.Text)
        Assert.Equal("250", Journal().Last()(5))
        Click(Client.cmdAddTip, Trans("99", "1.00"))
        Assert.Equal("Error: Transaction 99 is not in the journal", Client.txtMessage.Text)
        ' Cancelling the dialog leaves the earlier error in place and appends nothing, so only the
        ' sale and its tip line remain.
        Click(Client.cmdAddTip, Cancel)
        Assert.Equal("Error: Transaction 99 is not in the journal", Client.txtMessage.Text)
        Assert.Equal(2, Journal().Length)
    End Sub

    <Fact>
    Public Sub VoidVoidsOnce()
        Click(Client.cmdSale)
        Click(Client.cmdVoid, Trans("1"))
        Assert.Matches("^Ok: TransId=1 AuthCode=\d{6} TransType=6$", Client.txtMessage.Text)
        ' Closing the dialog with its close box voids nothing and shows no message.
        Assert.Empty(Click(Client.cmdVoid, Shut))
        Click(Client.cmdVoid, Trans("1"))
        Assert.Equal("Error: Transaction 1 is already voided", Client.txtMessage.Text)
    End Sub

    <Fact>
    Public Sub TestModeShowsTheSetting()
        Assert.Equal({"TestMode is TRUE"}, Click(Client.TestMode))
        ' RetrieveInfo reads this variable, and only "0" turns test mode off. The Finally clears
        ' it again because the tests share one process.
        Environment.SetEnvironmentVariable("CLCLIENT_TESTMODE", "0")
        Try
            Assert.Equal({"TestMode is false"}, Click(Client.TestMode))
        Finally
            Environment.SetEnvironmentVariable("CLCLIENT_TESTMODE", Nothing)
        End Try
    End Sub

    <Fact>
    Public Sub TestAccountShowsWhetherTheCardIsAWellKnownTestCard()
        Click(Client.cmdSale)
        Assert.Equal({"TestMode is TRUE"}, Click(Client.TestAccount))
        ' GetIsTestAccount only looks the number up in a fixed list, and this number is not in it.
        Type("4000000000000002")
        Click(Client.cmdSale)
        Assert.Equal({"TestMode is false"}, Click(Client.TestAccount))
    End Sub

    <Fact>
    Public Sub SetBatchNumMarksLaterLinesOfItsCardType()
        Click(Client.cmdSale)
        Click(Client.TestSetBatchNum)
        Click(Client.cmdSale)
        ' Field 14 is the batch number set for the line's account type at the time of writing, so
        ' only the later sale carries 321.
        Assert.Equal({"0", "321"}, Journal().Select(Function(line) line(14)))
    End Sub

    <Fact>
    Public Sub JournalInfoCountsFinalizedAndUnfinalizedTransactions()
        Type("4111111111111111", "10.00")
        Click(Client.cmdAuth)
        Type("4111111111111111", "20.00")
        Click(Client.cmdAuth)
        Type("4111111111111111", "30.00")
        Click(Client.cmdSale)
        Type("4111111111111111", "5.00")
        Click(Client.cmdCredit)
        Click(Client.cmdAddTip, Trans("1", "1.00"))
        Click(Client.cmdVoid, Trans("2"))
        Type("4111111111111111", "7.00")
        Click(Client.cmdAuth)
        ' Ids 1 and 2 are Auths, 3 is a Sale, 4 is a Credit and 5 is an Auth. The tip finalizes
        ' Auth 1 and the void drops 2, so the finalized ones are 1, 3 and 4, with
        ' 1000+100+3000−500 = 3600. Auth 5 stays unfinalized with 700.
        Assert.Equal({"3"}, Click(Client.GetFinalizedCount))
        Assert.Equal({"3600"}, Click(Client.GetFinalizedTotal))
        Assert.Equal({"1,3,4"}, Click(Client.GetFinalizedTrans))
        Assert.Equal({"1"}, Click(Client.GetUnFinalizedCount))
        Assert.Equal({"700"}, Click(Client.GetUnFinalizedTotal))
        Assert.Equal({"5"}, Click(Client.GetUnFinalizedTrans))
    End Sub

    <Fact>
    Public Sub GetCardCodeGivesTheBrandOfTheLastCard()
        Click(Client.cmdSale)
        ' The brand comes from the number's prefix: 4 means Visa and 51–55 means MasterCard.
        Assert.Equal({"Visa"}, Click(Client.GetCardCode))
        Type("5555555555554444")
        Click(Client.cmdSale)
        Assert.Equal({"MasterCard"}, Click(Client.GetCardCode))
    End Sub

    <Fact>
    Public Sub ClcuiCallsUseTheValuesOnTheControl()
        Click(Client._clcuiCCAuth_0)
        Assert.Matches("^Ok: TransId=1 .* TransType=1$", Client.txtMessage.Text)
        Click(Client._clcuiccSale_1)
        Assert.Matches("^Ok: TransId=2 .* TransType=2$", Client.txtMessage.Text)
        Type("4111111111111111", "100.00", "3.00")
        Click(Client._clcuiCCCredit_3)
        Assert.Matches("^Ok: TransId=3 .* TransType=4$", Client.txtMessage.Text)
        ' The UI tip and void use the TransId and Tip already on the control: credit 3 and the
        ' typed 300.
        Click(Client._clcuiCCTip_4)
        Assert.Matches("^Ok: TransId=3 .* TransType=5$", Client.txtMessage.Text)
        Click(Client._clcuiCCVoid_5)
        Assert.Matches("^Ok: TransId=3 .* TransType=6$", Client.txtMessage.Text)
        ' The void line copies the tip that AddTip gave transaction 3, so both lines show 300.
        Assert.Equal({"300", "300"}, Journal().Skip(3).Select(Function(line) line(5)))
    End Sub

End Class
