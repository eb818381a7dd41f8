/*
 * Puts a COM control on a Windows Forms surface by holding one control object per wrapper instance
 * and passing every call straight to it. The object is created from its ProgId when the wrapper is
 * constructed. From then on every property and method reads from, writes to or invokes that same
 * object, so all state lives in the control object and none in this class. Action methods such as
 * Sale take no arguments, so any per-call data they use can only come from state already set on
 * the same object, for example through the properties. ISupportInitialize is implemented with
 * empty bodies, so code that brackets setup with BeginInit and EndInit compiles and runs with no
 * effect.
 */
namespace AxCLCLIENTLib
{
    /// <summary>
    /// The wrapper that puts the CLClient control on a form. Mono's AxHost can't host a control,
    /// so this is a plain Control that holds the control object made from its ProgId and hands
    /// each call on to it.
    /// </summary>
    public class AxCLClient : System.Windows.Forms.Control, System.ComponentModel.ISupportInitialize
    {
        /// <summary>
        /// This is a field initializer, so it runs once per wrapper instance, before any
        /// constructor body. If the ProgId is not registered, CreateObject throws and the wrapper
        /// cannot be constructed. The empty server-name argument leaves creation on the local
        /// machine. The cast to _DCLClient lets every member below call the control through that
        /// dispatch interface.
        /// </summary>
        private CLCLIENTLib._DCLClient ocx = (CLCLIENTLib._DCLClient)Microsoft.VisualBasic.Interaction.CreateObject("CLCLIENT.CLClientCtrl.1", "");

        /// <summary>
        /// This property is only stored and returned. Nothing in this class reads it, so a state
        /// assigned here is not applied to the control object.
        /// </summary>
        public System.Windows.Forms.AxHost.State OcxState { get; set; }

        /// <summary>
        /// Does nothing, so property assignments made between BeginInit and EndInit reach the
        /// control object at once rather than being held until EndInit.
        /// </summary>
        public void BeginInit()
        {
        }

        /// <summary>
        /// Also empty: there is no deferred setup to finish, because the control object already
        /// exists from construction.
        /// </summary>
        public void EndInit()
        {
        }

        /// <summary>
        /// Every get and set goes to the control object each time, with no cached copy here. A get
        /// therefore returns whatever the control currently holds, even if the control changed the
        /// value after the last set.
        /// </summary>
        public virtual string ClientName
        {
            get { return this.ocx.ClientName; }
            set { this.ocx.ClientName = value; }
        }

        public virtual string ServerName
        {
            get { return this.ocx.ServerName; }
            set { this.ocx.ServerName = value; }
        }

        public virtual string JournalDir
        {
            get { return this.ocx.JournalDir; }
            set { this.ocx.JournalDir = value; }
        }

        public virtual string MessageDir
        {
            get { return this.ocx.MessageDir; }
            set { this.ocx.MessageDir = value; }
        }

        public virtual string AccountNum
        {
            get { return this.ocx.AccountNum; }
            set { this.ocx.AccountNum = value; }
        }

        public virtual string AuthCode
        {
            get { return this.ocx.AuthCode; }
            set { this.ocx.AuthCode = value; }
        }

        public virtual string ErrText
        {
            get { return this.ocx.ErrText; }
            set { this.ocx.ErrText = value; }
        }

        public virtual string TrackData
        {
            get { return this.ocx.TrackData; }
            set { this.ocx.TrackData = value; }
        }

        /// <summary>
        /// The int properties pass through unchanged as 32-bit values. The wrapper does no range
        /// checking, so any int, including 0 or a negative number, reaches the control as given.
        /// </summary>
        public virtual int StationId
        {
            get { return this.ocx.StationId; }
            set { this.ocx.StationId = value; }
        }

        public virtual int InvoiceId
        {
            get { return this.ocx.InvoiceId; }
            set { this.ocx.InvoiceId = value; }
        }

        public virtual int OperatorId
        {
            get { return this.ocx.OperatorId; }
            set { this.ocx.OperatorId = value; }
        }

        public virtual int TableNum
        {
            get { return this.ocx.TableNum; }
            set { this.ocx.TableNum = value; }
        }

        public virtual int ExpMonth
        {
            get { return this.ocx.ExpMonth; }
            set { this.ocx.ExpMonth = value; }
        }

        public virtual int ExpYear
        {
            get { return this.ocx.ExpYear; }
            set { this.ocx.ExpYear = value; }
        }

        /// <summary>
        /// Example: setting Amount to 1500 and then reading it back makes two calls to the control,
        /// one to store 1500 and one to fetch its current value.
        /// </summary>
        public virtual int Amount
        {
            get { return this.ocx.Amount; }
            set { this.ocx.Amount = value; }
        }

        public virtual int Tip
        {
            get { return this.ocx.Tip; }
            set { this.ocx.Tip = value; }
        }

        public virtual int TransId
        {
            get { return this.ocx.TransId; }
            set { this.ocx.TransId = value; }
        }

        /// <summary>
        /// Returns the control's result unchanged. There is no catch here, so any exception raised
        /// by the call reaches the caller rather than turning into false.
        /// </summary>
        public virtual bool Auth()
        {
            return this.ocx.Auth();
        }

        public virtual bool Sale()
        {
            return this.ocx.Sale();
        }

        public virtual bool Force()
        {
            return this.ocx.Force();
        }

        public virtual bool Credit()
        {
            return this.ocx.Credit();
        }

        /// <summary>
        /// Arguments are forwarded in the same order, transaction id first and new tip second. Both
        /// are int, so swapping them would still compile.
        /// </summary>
        public virtual bool AddTip(int nTransId, int nNewTip)
        {
            return this.ocx.AddTip(nTransId, nNewTip);
        }

        public virtual bool VoidTrans(int nTransId)
        {
            return this.ocx.VoidTrans(nTransId);
        }

        public virtual bool RetrieveInfo()
        {
            return this.ocx.RetrieveInfo();
        }

        public virtual void SetTaxAmount(int nNewValue)
        {
            this.ocx.SetTaxAmount(nNewValue);
        }

        /// <summary>
        /// The int is returned exactly as the control gave it, with no flag or check added on this
        /// side.
        /// </summary>
        public virtual int GetBalanceAmount()
        {
            return this.ocx.GetBalanceAmount();
        }

        public virtual void SetBatchNum(int cardType, int batchNum)
        {
            this.ocx.SetBatchNum(cardType, batchNum);
        }

        public virtual bool GetIsTestMode()
        {
            return this.ocx.GetIsTestMode();
        }

        public virtual bool GetIsTestAccount()
        {
            return this.ocx.GetIsTestAccount();
        }

        public virtual int GetTransType()
        {
            return this.ocx.GetTransType();
        }

        public virtual bool GetJournalInfo()
        {
            return this.ocx.GetJournalInfo();
        }

        public virtual string GetUnFinalizedTransIdString()
        {
            return this.ocx.GetUnFinalizedTransIdString();
        }

        public virtual int GetUnFinalizedTotal()
        {
            return this.ocx.GetUnFinalizedTotal();
        }

        public virtual int GetUnFinalizedCount()
        {
            return this.ocx.GetUnFinalizedCount();
        }

        /// <summary>
        /// The parameters named AccountNum and Amount hide the properties of the same names inside
        /// this method. The values forwarded are therefore the arguments, not whatever the
        /// properties were set to earlier.
        /// </summary>
        public virtual bool PinpadRequestEntry(string AccountNum, int Amount, bool bIsRefund)
        {
            return this.ocx.PinpadRequestEntry(AccountNum, Amount, bIsRefund);
        }

        public virtual string PinpadGetPINBlock()
        {
            return this.ocx.PinpadGetPINBlock();
        }

        public virtual string PinpadGetDUKPTValue()
        {
            return this.ocx.PinpadGetDUKPTValue();
        }

        public virtual string PinpadGetKeyPointer()
        {
            return this.ocx.PinpadGetKeyPointer();
        }

        public virtual bool PinpadShowDone()
        {
            return this.ocx.PinpadShowDone();
        }

        /// <summary>
        /// The string is handed to the control as given. No checking or conversion happens here.
        /// </summary>
        public virtual void SetPINBlock(string strPINBlock)
        {
            this.ocx.SetPINBlock(strPINBlock);
        }

        public virtual void SetDUKPTValue(string strDUKPTValue)
        {
            this.ocx.SetDUKPTValue(strDUKPTValue);
        }

        public virtual void SetKeyPointer(string strKeyPointer)
        {
            this.ocx.SetKeyPointer(strKeyPointer);
        }

        /// <summary>
        /// The parameter Amount hides the Amount property here, so this forwards the argument and
        /// leaves the property untouched.
        /// </summary>
        public virtual void SetCashBackAmount(int Amount)
        {
            this.ocx.SetCashBackAmount(Amount);
        }

        public virtual void SetAccountType(int AccountType)
        {
            this.ocx.SetAccountType(AccountType);
        }

        public virtual void SetOperatorName(string OperatorName)
        {
            this.ocx.SetOperatorName(OperatorName);
        }

        public virtual void SetTableNumString(string TableNumString)
        {
            this.ocx.SetTableNumString(TableNumString);
        }

        public virtual void SetStationIdString(string StationIdString)
        {
            this.ocx.SetStationIdString(StationIdString);
        }

        public virtual void SetInvoiceNum(string InvoiceNum)
        {
            this.ocx.SetInvoiceNum(InvoiceNum);
        }

        public virtual void SetStoreCardAfterTrans(bool bStoreCard)
        {
            this.ocx.SetStoreCardAfterTrans(bStoreCard);
        }

        public virtual void SetTag(string strTag)
        {
            this.ocx.SetTag(strTag);
        }

        public virtual bool GetCanForce()
        {
            return this.ocx.GetCanForce();
        }

        public virtual bool GetIsPrepaid()
        {
            return this.ocx.GetIsPrepaid();
        }

        public virtual string GetFinalizedTransIdString()
        {
            return this.ocx.GetFinalizedTransIdString();
        }

        public virtual int GetFinalizedTotal()
        {
            return this.ocx.GetFinalizedTotal();
        }

        public virtual int GetFinalizedCount()
        {
            return this.ocx.GetFinalizedCount();
        }

        public virtual string GetCardCode()
        {
            return this.ocx.GetCardCode();
        }

        public virtual void SetNonTaxable(bool bNonTaxable)
        {
            this.ocx.SetNonTaxable(bNonTaxable);
        }

        public virtual void SetIsCommercialCardFlag()
        {
            this.ocx.SetIsCommercialCardFlag();
        }

        /// <summary>
        /// The UI-prefixed actions are forwarded like the others. Whatever they do happens inside
        /// the control object, and only its bool result comes back.
        /// </summary>
        public virtual bool UIAuth()
        {
            return this.ocx.UIAuth();
        }

        public virtual bool UISale()
        {
            return this.ocx.UISale();
        }

        public virtual bool UIStoreCard()
        {
            return this.ocx.UIStoreCard();
        }

        public virtual bool UICredit()
        {
            return this.ocx.UICredit();
        }

        public virtual bool UIAddTip()
        {
            return this.ocx.UIAddTip();
        }

        public virtual bool UIVoid()
        {
            return this.ocx.UIVoid();
        }

        public virtual bool UIActivate()
        {
            return this.ocx.UIActivate();
        }

        public virtual bool UIDeactivate()
        {
            return this.ocx.UIDeactivate();
        }

        public virtual bool UIInquire()
        {
            return this.ocx.UIInquire();
        }

        /// <summary>
        /// This is the last forwarding member. A new control member needs both a declaration on
        /// _DCLClient with its DispId and a forwarding member here before a form can use it.
        /// </summary>
        public virtual bool UIAccountActivity()
        {
            return this.ocx.UIAccountActivity();
        }
    }
}
