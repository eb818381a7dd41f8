' A Windows Forms test screen that drives every payment operation through one client control,
' CLClient1, from buttons that each start one request. A typical handler first copies the typed
' card and amounts onto the control with SetParameters, then sets any request-specific option,
' calls one transaction method, and reports its Boolean outcome through ShowResult or ShowError.
' Settings stay on the control between clicks (account type, tag, store-card flag, tax amount), so
' handlers that change them for one request set them back or overwrite them. The load handler sets
' the station identifiers once. The journal buttons call GetJournalInfo before reading a count,
' total or id list.
Option Strict Off
Option Explicit On
Friend Class frmClient
    Inherits System.Windows.Forms.Form

    Private Sub CLClient2_GotFocus()

    End Sub

    ''' <summary>
    ''' Each card and gift card button in this group follows the same pattern: copy the inputs, call
    ''' the control's UI-prefixed variant of the operation, and show the transaction id and auth
    ''' code on True or the control's error text on False.
    ''' </summary>
    Private Sub clcuiCCAuth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiCCAuth.Click
        Dim Index As Short = clcuiCCAuth.GetIndex(eventSender)
        SetParameters()

        If CLClient1.UIAuth() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiCCCredit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiCCCredit.Click
        Dim Index As Short = clcuiCCCredit.GetIndex(eventSender)
        SetParameters()

        If CLClient1.UICredit() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiccSale_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiccSale.Click
        Dim Index As Short = clcuiccSale.GetIndex(eventSender)
        SetParameters()

        If CLClient1.UISale() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiCCTip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiCCTip.Click
        Dim Index As Short = clcuiCCTip.GetIndex(eventSender)
        SetParameters()

        If CLClient1.UIAddTip() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiCCVoid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiCCVoid.Click
        Dim Index As Short = clcuiCCVoid.GetIndex(eventSender)
        SetParameters()

        If CLClient1.UIVoid() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCACCAct_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCACCAct.Click
        Dim Index As Short = clcuiGCACCAct.GetIndex(eventSender)
        SetParameters()
        ' The account type must be set after SetParameters, because SetParameters writes 0 and
        ' would otherwise replace the 4.
        CLClient1.SetAccountType(4)

        If CLClient1.UIAccountActivity() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCAct_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCAct.Click
        Dim Index As Short = clcuiGCAct.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UIActivate() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCAuth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCAuth.Click
        Dim Index As Short = clcuiGCAuth.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UIAuth() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCCredit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCCredit.Click
        Dim Index As Short = clcuiGCCredit.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UICredit() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCDAct_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCDAct.Click
        Dim Index As Short = clcuiGCDAct.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UIDeactivate() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    ''' <summary>
    ''' Works like the other gift card handlers, but success also reports the balance from
    ''' GetBalanceAmount, so it builds its own message instead of calling ShowResult.
    ''' </summary>
    Private Sub clcuiGCInquire_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCInquire.Click
        Dim Index As Short = clcuiGCInquire.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UIInquire() Then
            txtAuthCode.Text = CLClient1.AuthCode
            txtMessage.Text = "Ok: TransId=" & CLClient1.TransId & " AuthCode=" & CLClient1.AuthCode & " TransType=" & CLClient1.GetTransType() & " Balance=" & CLClient1.GetBalanceAmount()
            MsgBox(txtMessage.Text)
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCSale_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCSale.Click
        Dim Index As Short = clcuiGCSale.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UISale() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCTip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCTip.Click
        Dim Index As Short = clcuiGCTip.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UIAddTip() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiGCVoid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiGCVoid.Click
        Dim Index As Short = clcuiGCVoid.GetIndex(eventSender)
        SetParameters()
        CLClient1.SetAccountType(4)

        If CLClient1.UIVoid() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub clcuiStore_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles clcuiStore.Click
        Dim Index As Short = clcuiStore.GetIndex(eventSender)
        SetParameters()

        If CLClient1.UIStoreCard() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub


    ''' <summary>
    ''' Success reports the prepaid flag from GetIsPrepaid in addition to the usual fields, so the
    ''' message is built here instead of in ShowResult.
    ''' </summary>
    Private Sub cmdTestPrepaid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdTestPrepaid.Click
        SetParameters()
        SetParameters()
        If CLClient1.Sale() Then
            txtAuthCode.Text = CLClient1.AuthCode
            txtMessage.Text = "Ok: TransId=" & CLClient1.TransId & " AuthCode=" & CLClient1.AuthCode & " TransType=" & CLClient1.GetTransType() & " Prepaid is " & CLClient1.GetIsPrepaid()
            MsgBox(txtMessage.Text)
        Else
            ShowError()
        End If
    End Sub

    ''' <summary>
    ''' These identifiers are set once when the form loads and stay on the control for every later
    ''' request.
    ''' </summary>
    Private Sub frmClient_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        CLClient1.ClientName = "Clietnt001"
        CLClient1.ServerName = "CCVSRVR"
        CLClient1.JournalDir = "C:\911\DATA"
        CLClient1.MessageDir = "C:\911\MESSAGES"
        CLClient1.StationId = 1
        CLClient1.InvoiceId = 10001
        CLClient1.OperatorId = 1234
        CLClient1.TableNum = 101
    End Sub

    ''' <summary>
    ''' This copies the input boxes onto the control and sets the credit card account type, 0, in
    ''' place of a type that an earlier click left. Every handler that uses the typed card calls
    ''' it before the transaction.
    ''' </summary>
    Private Sub SetParameters()
        CLClient1.SetAccountType(0)
        CLClient1.AccountNum = txtAccountNum.Text
        ' CInt throws InvalidCastException on empty or non-numeric text, and it rounds fractional
        ' text to the nearest whole number, with halves going to the even number (for example
        ' "12.5" gives 12).
        CLClient1.ExpMonth = CInt(txtExpMonth.Text)
        CLClient1.ExpYear = CInt(txtExpYear.Text)
        ' With Option Strict Off, the text is converted to Double and multiplied, so amounts go to
        ' the control in hundredths: "12.50" becomes 1250. Non-numeric text throws instead.
        CLClient1.Amount = txtAmount.Text * 100
        CLClient1.Tip = txtTip.Text * 100
    End Sub


    ''' <summary>
    ''' Shared success report: it copies the auth code into its box and shows the transaction id,
    ''' auth code and transaction type both in txtMessage and in a message box.
    ''' </summary>
    Private Sub ShowResult()
        txtAuthCode.Text = CLClient1.AuthCode
        txtMessage.Text = "Ok: TransId=" & CLClient1.TransId & " AuthCode=" & CLClient1.AuthCode & " TransType=" & CLClient1.GetTransType
        MsgBox(txtMessage.Text)
    End Sub


    ''' <summary>
    ''' Shared failure report: it shows the control's ErrText in txtMessage and in a message box.
    ''' The auth code box keeps its previous value.
    ''' </summary>
    Private Sub ShowError()
        txtMessage.Text = "Error: " & CLClient1.ErrText
        MsgBox(txtMessage.Text)
    End Sub


    Private Sub cmdAuth_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAuth.Click

        SetParameters()
        Dim CanForce As Boolean

        MsgBox("Auth")
        ' These string setters run after SetParameters and before Auth, so they apply only to
        ' requests sent after this point. They stay on the control for later clicks because no
        ' handler clears them.
        CLClient1.SetOperatorName("JOESMITH")
        CLClient1.SetTableNumString("BAR123")
        CLClient1.SetStationIdString("GOLF88")
        CLClient1.SetInvoiceNum("BANQUET1234")
        Dim Result As Boolean
        ' CheckState is tested as a Boolean, so Indeterminate also counts as checked. The control
        ' takes the commercial flag for one request; an unchecked box clears the tax.
        If Me.CommercialCardFlag.CheckState Then
            CLClient1.SetIsCommercialCardFlag()
            CLClient1.SetTaxAmount(200)
        Else
            CLClient1.SetTaxAmount(0)
        End If
        ' The commercial flag and tax amount are set just above, so they go out with this request.
        Result = CLClient1.Auth() 
        If Result Then
            ShowResult()
        Else
            ShowError()
        End If

        ' GetCanForce is read after the Auth call whether it succeeded or failed, so this box
        ' appears in both cases.
        Dim str As String = "CanForce: "
        CanForce = CLClient1.GetCanForce()
        If CanForce Then
        str = str & "True" 
        Else
        str = str & "False"
        End If
        MsgBox(str)
    End Sub


    ''' <summary>
    ''' Uses the same commercial-card and tax logic as cmdAuth: a checked box gives a tax of 200 in
    ''' hundredths, and an unchecked one gives 0.
    ''' </summary>
    Private Sub cmdSale_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdSale.Click

        SetParameters()

        If Me.CommercialCardFlag.CheckState Then
            CLClient1.SetIsCommercialCardFlag()
            CLClient1.SetTaxAmount(200)
        Else
            CLClient1.SetTaxAmount(0)
        End If

        If CLClient1.Sale() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    ''' <summary>
    ''' No commercial flag or tax amount is set here, so Force sends whatever values the control
    ''' still holds from an earlier Auth or Sale.
    ''' </summary>
    Private Sub cmdForce_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdForce.Click

        SetParameters()

        If CLClient1.Force() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub cmdCredit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdCredit.Click
        SetParameters()

        If CLClient1.Credit() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub cmdAddTip_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdAddTip.Click

        ' Nothing is sent unless the transaction dialog returns True.
        If frmTrans.DoModal() Then

            ' The transaction id is converted with CInt and the tip is scaled to hundredths. For
            ' example, id "57" and tip "2.25" send 57 and 225. Non-numeric text in either box
            ' throws.
            If CLClient1.AddTip(CInt(frmTrans.txtTransId.Text), (frmTrans.txtTip.Text * 100)) Then
                ShowResult()
            Else
                ShowError()
            End If

        End If
    End Sub

    Private Sub cmdVoid_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles cmdVoid.Click
        ' Voids the transaction id typed in the dialog. It uses none of the main form's card
        ' fields, so SetParameters is not called.
        If frmTrans.DoModal() Then
            If CLClient1.VoidTrans(CInt(frmTrans.txtTransId.Text)) Then
                ShowResult()
            Else
                ShowError()
            End If
        End If
    End Sub

    Private Sub Frame1_DragDrop(ByRef Source As System.Windows.Forms.Control, ByRef X As Single, ByRef Y As Single)

    End Sub

    ''' <summary>
    ''' Reads the card code from the control and shows it. No request is sent and nothing is set
    ''' first.
    ''' </summary>
    Private Sub GetCardCode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetCardCode.Click
        Dim code As String 
        code = CLClient1.GetCardCode()
        MsgBox(code)
    End Sub

    Private Sub GetFinalizedCount_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetFinalizedCount.Click
        ' Each journal button calls GetJournalInfo immediately before its getter. A new button of
        ' this kind should keep that order.
        CLClient1.GetJournalInfo()
        Dim count As Short
        count = CLClient1.GetFinalizedCount()
        ' With Option Strict Off, the Short is converted to its decimal text for the message box.
        MsgBox(count)
    End Sub

    Private Sub GetFinalizedTotal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetFinalizedTotal.Click
        CLClient1.GetJournalInfo()
        Dim total As Integer
        total = CLClient1.GetFinalizedTotal()
        MsgBox(total)
    End Sub

    Private Sub GetFinalizedTrans_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetFinalizedTrans.Click
        CLClient1.GetJournalInfo()
        Dim trans As String 
        trans = CLClient1.GetFinalizedTransIdString()
        MsgBox(trans)
    End Sub

    Private Sub GetUnFinalizedCount_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetUnFinalizedCount.Click
        CLClient1.GetJournalInfo()
        Dim count As Short
        count = CLClient1.GetUnFinalizedCount()
        MsgBox(count)
    End Sub

    Private Sub GetUnFinalizedTotal_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetUnFinalizedTotal.Click
        CLClient1.GetJournalInfo()
        Dim total As Integer
        total = CLClient1.GetUnFinalizedTotal()
        MsgBox(total)
    End Sub

    Private Sub GetUnFinalizedTrans_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles GetUnFinalizedTrans.Click
        CLClient1.GetJournalInfo()
        Dim trans As String 
        trans = CLClient1.GetUnFinalizedTransIdString()
        MsgBox(trans)
    End Sub

    Private Sub MonerisDebit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MonerisDebit.Click

        ' Only the amount is copied here. The account type and card fields keep whatever an
        ' earlier handler left on the control.
        CLClient1.Amount = txtAmount.Text * 100

        MsgBox("Moneris Debit, please swipe on the pinpad after clicking OK")

        If CLClient1.Sale() Then
            ShowResult()
        Else
            ShowError()
        End If
    End Sub

    Private Sub NonTaxable_CheckStateChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NonTaxable.CheckStateChanged
        Dim NonTaxable As Boolean
        ' Me.NonTaxable is needed because the local Boolean has the same name as the check box.
        ' Converting CheckState gives False for Unchecked and True for Checked or Indeterminate.
        NonTaxable = Me.NonTaxable.CheckState
        CLClient1.SetNonTaxable(NonTaxable)
    End Sub

    ''' <summary>
    ''' The tag dialog is cleared and re-captioned before each use because frmInput is shared with
    ''' StoreCardWithTag.
    ''' </summary>
    Private Sub SaleWithTag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SaleWithTag.Click
        frmInput.Input_Renamed.Text = ""
        frmInput.caution.Text = "Please input the tag!"
        Dim input As Boolean
        input = frmInput.DoModal()
        If input Then
            CLClient1.SetTag(frmInput.Input_Renamed.Text)
            CLClient1.SetAccountType(0)
            ' A fixed 100 in hundredths, the same as typing "1" in txtAmount. SetParameters is not
            ' called, so the account number and expiry are whatever the control already holds.
            CLClient1.Amount = 100
            MsgBox("Please wait...")
            ' The result is stored in the same variable that held the dialog outcome. The tag is
            ' cleared before the result is shown, so a failed sale also leaves no tag behind.
            input = CLClient1.Sale()
            ' The tag is for this sale only, so later sales charge their own card.
            CLClient1.SetTag("")
            If input Then
                ShowResult()
            Else
                ShowError()
            End If
        End If
    End Sub


    Private Sub StoreCardWithTag_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles StoreCardWithTag.Click
        Dim storecard As String
        Dim tag As String
        Dim result As Boolean
        frmInput.Input_Renamed.Text = ""
        frmInput.caution.Text = "Do you want to store card when doing sale? 0 = false and others = true "
        result = frmInput.DoModal()
        If result Then
            storecard = frmInput.Input_Renamed.Text
            ' Only text that is exactly "0" turns storing off. Empty text, spaces or any other
            ' value turn it on.
            If storecard = "0" Then
                CLClient1.SetStoreCardAfterTrans(False)
            Else
                CLClient1.SetStoreCardAfterTrans(True)
                frmInput.Input_Renamed.Text = ""
                frmInput.caution.Text = "Please input the tag!"
                ' A cancelled tag dialog sends no sale.
                If frmInput.DoModal() Then
                    tag = frmInput.Input_Renamed.Text
                    MsgBox("Please wait...")
                    CLClient1.SetTag(tag)
                    CLClient1.SetAccountType(0)
                    ' A fixed account number, expiry and amount are used here instead of the input
                    ' boxes.
                    CLClient1.AccountNum = "4111111111111111"
                    CLClient1.ExpMonth = 12
                    CLClient1.ExpYear = 15
                    CLClient1.Amount = 100
                    result = CLClient1.Sale()
                    if result then
                    ShowResult()
                     else 
                     ShowError()
                    End if
                End If
                ' The card is stored by this sale only: later sales neither store a card nor use the tag.
                CLClient1.SetStoreCardAfterTrans(False)
                CLClient1.SetTag("")
            End If
        End If


    End Sub

    ''' <summary>
    ''' Unlike TestMode, this handler reads the flag without calling RetrieveInfo first.
    ''' </summary>
    Private Sub TestAccount_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestAccount.Click
        Dim istestaccount As Boolean 
        istestaccount = CLClient1.GetIsTestAccount()
        If (istestaccount) Then
            MsgBox("TestMode is TRUE")
        Else
            MsgBox("TestMode is false")
        End If
    End Sub

    ''' <summary>
    ''' The card comes from swiped track data rather than the typed fields, and SetParameters is not
    ''' called. The amount is still taken from txtAmount and scaled to hundredths.
    ''' </summary>
    Private Sub TestDebit_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestDebit.Click
        Dim result As Boolean
        Dim pinblock, dukpt As Object, keypointer As String
        Dim done As Boolean
        frmSwipe.SwipeText.Text = ""
        result = frmSwipe.DoModal()
        If result Then
            CLClient1.TrackData = frmSwipe.SwipeText.Text
            ' Debit uses account type 1. The gift card handlers use 4. The credit card handlers set 0.
            CLClient1.SetAccountType(1)
            CLClient1.Amount = txtAmount.Text * 100
            ' The PIN entry request is given the control's current account number and amount. When
            ' it returns False, no sale is sent and only the failure box is shown.
            result = CLClient1.PinpadRequestEntry(CLClient1.AccountNum, CLClient1.Amount, false)
            If result Then
                ' The PIN block, DUKPT value and key pointer are read from the pinpad after the
                ' entry succeeds, then written back onto the control so they go with the sale.
                pinblock = CLClient1.PinpadGetPINBlock()
                dukpt = CLClient1.PinpadGetDUKPTValue()
                keypointer = CLClient1.PinpadGetKeyPointer()
                done = CLClient1.PinpadShowDone()
                CLClient1.SetPINBlock(pinblock)
                CLClient1.SetDUKPTValue(dukpt)
                CLClient1.SetKeyPointer(keypointer)
                ' Cash back is set explicitly to 0 for this request.
                CLClient1.SetCashBackAmount(0)
                result = CLClient1.Sale()
                If result Then
                ShowResult()
                Else
                ShowError()
                End If
            Else
                MsgBox("Pinpad request entry failed!")
            End If
        End If

    End Sub

    Private Sub TestMode_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestMode.Click
        ' RetrieveInfo is called before the flag is read, so each click queries the control again
        ' rather than relying on an earlier call.
        CLClient1.RetrieveInfo()
        Dim istestmode As Boolean
        istestmode = CLClient1.GetIsTestMode()
        if (istestmode) then 
        MsgBox("TestMode is TRUE")
        Else
        MsgBox("TestMode is false")
        End If
    End Sub

    Private Sub TestSetBatchNum_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles TestSetBatchNum.Click
        ' Passes fixed arguments to SetBatchNum. Its result is neither read nor shown.
        CLClient1.SetBatchNum(0, 321)
    End Sub
   
End Class
