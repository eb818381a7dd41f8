/*
 * Declares the late-bound contract through which AxCLClient talks to the control object. Every
 * call goes through IDispatch: the runtime finds the member by its DispId and converts arguments
 * and results as the MarshalAs attributes specify. Each property has one DispId shared by its
 * getter and setter, and each method has its own. Strings travel as BSTR, integers as 32-bit I4
 * values and booleans as VARIANT_BOOL. Because binding is by DispId, the order of members here
 * does not matter, but each DispId and each method's argument order must match the control's.
 */
namespace CLCLIENTLib
{
    /// <summary>
    /// The control's dispatch interface: the members that AxCLClient hands on, each under the
    /// DispId that CLClientClass gives it.
    /// </summary>
    [System.Runtime.InteropServices.InterfaceType(System.Runtime.InteropServices.ComInterfaceType.InterfaceIsIDispatch)]
    [System.Runtime.InteropServices.TypeLibType(System.Runtime.InteropServices.TypeLibTypeFlags.FHidden | System.Runtime.InteropServices.TypeLibTypeFlags.FDispatchable)]
    public interface _DCLClient
    {
        /// <summary>
        /// The getter and setter share DispId 1. The runtime asks IDispatch to get or put the
        /// property under that id, so changing the number would read or write a different member of
        /// the control, or fail if no member has that id.
        /// </summary>
        [System.Runtime.InteropServices.DispId(1)]
        string ClientName
        {
            // The marshaler copies the returned BSTR into a new managed string and releases the
            // native BSTR, so callers get an ordinary string.
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            // For the setter, the marshaler builds a BSTR from the value for the length of the
            // call. The control receives that copy, not the managed string itself.
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        [System.Runtime.InteropServices.DispId(2)]
        string ServerName
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        [System.Runtime.InteropServices.DispId(3)]
        string JournalDir
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        [System.Runtime.InteropServices.DispId(4)]
        string MessageDir
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The .NET member name can change without affecting the call, since only DispId 5 and the
        /// marshaled types are used to reach the control.
        /// </summary>
        [System.Runtime.InteropServices.DispId(5)]
        string AccountNum
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        [System.Runtime.InteropServices.DispId(6)]
        string AuthCode
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        [System.Runtime.InteropServices.DispId(7)]
        string ErrText
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// Every string property from DispId 1 to 8 uses BStr in both directions. Each value
        /// crosses as a length-prefixed Unicode string, not as a null-terminated ANSI one.
        /// </summary>
        [System.Runtime.InteropServices.DispId(8)]
        string TrackData
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
            set;
        }

        /// <summary>
        /// The int properties starting here use I4, a signed 32-bit integer. The full int range,
        /// from -2,147,483,648 to 2,147,483,647, passes through unchanged both ways.
        /// </summary>
        [System.Runtime.InteropServices.DispId(9)]
        int StationId
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        [System.Runtime.InteropServices.DispId(10)]
        int InvoiceId
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        [System.Runtime.InteropServices.DispId(11)]
        int OperatorId
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        [System.Runtime.InteropServices.DispId(12)]
        int TableNum
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        [System.Runtime.InteropServices.DispId(13)]
        int ExpMonth
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        [System.Runtime.InteropServices.DispId(14)]
        int ExpYear
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        /// <summary>
        /// Example: setting Amount to 1500 sends the I4 value 1500 under DispId 15. A later get
        /// under the same id returns whatever 32-bit value the control then holds.
        /// </summary>
        [System.Runtime.InteropServices.DispId(15)]
        int Amount
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        [System.Runtime.InteropServices.DispId(16)]
        int Tip
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        /// <summary>
        /// This is the last of the int properties. Like the others it is marshaled as I4 in both
        /// directions, so no value outside the int range can be represented on either side.
        /// </summary>
        [System.Runtime.InteropServices.DispId(17)]
        int TransId
        {
            [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            get;
            [param: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
            set;
        }

        /// <summary>
        /// The action methods take no arguments and report through a VARIANT_BOOL result. The
        /// marshaler maps VARIANT_TRUE (-1) to true and VARIANT_FALSE (0) to false.
        /// </summary>
        [System.Runtime.InteropServices.DispId(27)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool Auth();

        [System.Runtime.InteropServices.DispId(28)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool Sale();

        [System.Runtime.InteropServices.DispId(29)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool Force();

        [System.Runtime.InteropServices.DispId(30)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool Credit();

        /// <summary>
        /// Both arguments are I4 and are matched by position, not by name. The transaction id must
        /// come first and the new tip second.
        /// </summary>
        [System.Runtime.InteropServices.DispId(31)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool AddTip([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int nTransId, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int nNewTip);

        /// <summary>
        /// Takes the transaction id as its only I4 argument and reports with VARIANT_BOOL; the
        /// argument has the same type as AddTip's first argument.
        /// </summary>
        [System.Runtime.InteropServices.DispId(32)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool VoidTrans([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int nTransId);

        [System.Runtime.InteropServices.DispId(40)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool RetrieveInfo();

        /// <summary>
        /// A void method has no return value to marshal. The call only sends the I4 argument, and
        /// nothing comes back except an exception if the call raises one.
        /// </summary>
        [System.Runtime.InteropServices.DispId(51)]
        void SetTaxAmount([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int nNewValue);

        [System.Runtime.InteropServices.DispId(57)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        int GetBalanceAmount();

        /// <summary>
        /// Card type comes first and batch number second, both I4 and matched by position.
        /// AxCLClient.SetBatchNum passes them in this same order.
        /// </summary>
        [System.Runtime.InteropServices.DispId(62)]
        void SetBatchNum([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int cardType, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int batchNum);

        [System.Runtime.InteropServices.DispId(64)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool GetIsTestMode();

        [System.Runtime.InteropServices.DispId(65)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool GetIsTestAccount();

        [System.Runtime.InteropServices.DispId(66)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        int GetTransType();

        [System.Runtime.InteropServices.DispId(77)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool GetJournalInfo();

        /// <summary>
        /// Strings returned by methods follow the same BStr rule as property getters: the marshaler
        /// copies the result into a new managed string and releases the native one.
        /// </summary>
        [System.Runtime.InteropServices.DispId(78)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetUnFinalizedTransIdString();

        [System.Runtime.InteropServices.DispId(79)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        int GetUnFinalizedTotal();

        [System.Runtime.InteropServices.DispId(80)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        int GetUnFinalizedCount();

        /// <summary>
        /// Mixes three marshaling kinds in one call: the account number as BSTR, the amount as I4
        /// and the refund flag as VARIANT_BOOL, with true sent as -1 and false as 0. The order
        /// string, int, bool must be kept, because arguments are matched by position.
        /// </summary>
        [System.Runtime.InteropServices.DispId(81)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool PinpadRequestEntry([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string AccountNum, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int Amount, [System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bIsRefund);

        [System.Runtime.InteropServices.DispId(82)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PinpadGetPINBlock();

        [System.Runtime.InteropServices.DispId(83)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PinpadGetDUKPTValue();

        [System.Runtime.InteropServices.DispId(84)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string PinpadGetKeyPointer();

        [System.Runtime.InteropServices.DispId(85)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool PinpadShowDone();

        /// <summary>
        /// Takes one string as BSTR and returns nothing. The value reaches the control exactly as
        /// the caller passed it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(86)]
        void SetPINBlock([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strPINBlock);

        [System.Runtime.InteropServices.DispId(87)]
        void SetDUKPTValue([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strDUKPTValue);

        [System.Runtime.InteropServices.DispId(88)]
        void SetKeyPointer([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strKeyPointer);

        [System.Runtime.InteropServices.DispId(89)]
        void SetCashBackAmount([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int Amount);

        [System.Runtime.InteropServices.DispId(90)]
        void SetAccountType([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)] int AccountType);

        [System.Runtime.InteropServices.DispId(91)]
        void SetOperatorName([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string OperatorName);

        [System.Runtime.InteropServices.DispId(92)]
        void SetTableNumString([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string TableNumString);

        [System.Runtime.InteropServices.DispId(93)]
        void SetStationIdString([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string StationIdString);

        [System.Runtime.InteropServices.DispId(94)]
        void SetInvoiceNum([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string InvoiceNum);

        /// <summary>
        /// The bool argument goes out as VARIANT_BOOL, so true arrives at the control as -1, not 1.
        /// </summary>
        [System.Runtime.InteropServices.DispId(95)]
        void SetStoreCardAfterTrans([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bStoreCard);

        [System.Runtime.InteropServices.DispId(96)]
        void SetTag([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)] string strTag);

        [System.Runtime.InteropServices.DispId(98)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool GetCanForce();

        [System.Runtime.InteropServices.DispId(99)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool GetIsPrepaid();

        [System.Runtime.InteropServices.DispId(100)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetFinalizedTransIdString();

        [System.Runtime.InteropServices.DispId(101)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        int GetFinalizedTotal();

        /// <summary>
        /// Like the other count and total getters, returns an I4 that arrives as a plain int with
        /// nothing else alongside it.
        /// </summary>
        [System.Runtime.InteropServices.DispId(102)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.I4)]
        int GetFinalizedCount();

        [System.Runtime.InteropServices.DispId(103)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.BStr)]
        string GetCardCode();

        [System.Runtime.InteropServices.DispId(104)]
        void SetNonTaxable([System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)] bool bNonTaxable);

        /// <summary>
        /// Takes no argument and returns nothing, so the call carries nothing but the DispId
        /// invocation itself.
        /// </summary>
        [System.Runtime.InteropServices.DispId(105)]
        void SetIsCommercialCardFlag();

        /// <summary>
        /// The UI-prefixed methods from here on each take no arguments and return a VARIANT_BOOL,
        /// marshaled the same way as Auth.
        /// </summary>
        [System.Runtime.InteropServices.DispId(106)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIAuth();

        [System.Runtime.InteropServices.DispId(107)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UISale();

        [System.Runtime.InteropServices.DispId(108)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIStoreCard();

        [System.Runtime.InteropServices.DispId(109)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UICredit();

        [System.Runtime.InteropServices.DispId(110)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIAddTip();

        [System.Runtime.InteropServices.DispId(111)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIVoid();

        [System.Runtime.InteropServices.DispId(112)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIActivate();

        [System.Runtime.InteropServices.DispId(113)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIDeactivate();

        [System.Runtime.InteropServices.DispId(115)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIInquire();

        /// <summary>
        /// This is the highest DispId declared here. A member added to this interface needs the
        /// DispId the control itself gives that member, not simply the next free number.
        /// </summary>
        [System.Runtime.InteropServices.DispId(116)]
        [return: System.Runtime.InteropServices.MarshalAs(System.Runtime.InteropServices.UnmanagedType.VariantBool)]
        bool UIAccountActivity();
    }
}
