/*
 * Holds application-wide product data: a table of product web addresses, edition display names,
 * and fields for trial and registration state. It also wraps WinINet calls to test connectivity
 * and fetch the start of a web page. The constructor sizes both tables and then fills them through
 * Class_Initialize_Renamed, so every lookup depends on that having run. Enum values double as
 * array indexes: ProductURLEnum selects an address in ArrURLs, and the edition field selects a
 * name in ArrEditionName.
 */
#pragma warning disable CS1591

using System.Runtime.CompilerServices;
using System.Runtime.InteropServices;
using Microsoft.VisualBasic;

namespace aursc
{
    public class clsAppVari
    {        
#region "Variable Declarations"

        /// <summary>
        /// Tells InternetCheckConnection to actually attempt a connection rather than only consult
        /// local state; a nonzero return means the attempt succeeded.
        /// </summary>
        private const int  FLAG_ICC_FORCE_CONNECTION = 0x1;
        /// <summary>
        /// Product addresses indexed by ProductURLEnum value. The constructor sizes this to 11
        /// slots and fills slots 0 to 8.
        /// </summary>
        private string[] ArrURLs;
        /// <summary>
        /// Edition display names indexed by mvarEditionName. The constructor sizes this to 4 slots
        /// and fills slots 0 to 2, so index 3 reads null.
        /// </summary>
        private string[] ArrEditionName;
        public string NewVersion;
        private string  App_Reg_Name = "rsinfo";
        private short mvarTrialDaysLeft;
        private short mvarRegStatus;
        private short mvarEditionName;
        private RegStatusEnum mvarComputer_Name;
        private short mvarApp_Run_Count;
        private string mvar_HDD_SerialNum;
        private string mvarApp_Reg_Key;
        private string mvar_SW_Language;
#endregion


#region "API Functions"
        [DllImport("shell32.dll", EntryPoint = "ShellExecuteA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern int ShellExecute(int hWnd, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpOperation, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFile, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpParameters, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpDirectory, int nShowCmd);

        [DllImport("wininet.dll", EntryPoint = "InternetCheckConnectionA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern int InternetCheckConnection([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpszUrl, int dwFlags, int dwReserved);

        [DllImport("wininet", EntryPoint = "InternetOpenA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern int InternetOpen([MarshalAs(UnmanagedType.VBByRefStr)] ref string sAgent, int lAccessType, [MarshalAs(UnmanagedType.VBByRefStr)] ref string sProxyName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string sProxyBypass, int lFlags);

        [DllImport("wininet", EntryPoint = "InternetCloseHandle", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern short InternetCloseHandle(int hInet);

        /// <summary>
        /// VBByRefStr lets the native call write into the string and copies those characters back,
        /// which is how the indexer receives page bytes in sBuffer.
        /// </summary>
        [DllImport("wininet", EntryPoint = "InternetReadFile", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern short InternetReadFile(int hFile, [MarshalAs(UnmanagedType.VBByRefStr)] ref string sBuffer, int lNumBytesToRead, ref int lNumberOfBytesRead);

        [DllImport("wininet", EntryPoint = "InternetOpenUrlA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern int InternetOpenUrl(int hInternetSession, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpszUrl, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpszHeaders, int dwHeadersLength, int dwFlags, int dwContext);

        [DllImport("kernel32.dll", EntryPoint = "GetVolumeInformationA", ExactSpelling = true, CharSet = CharSet.Ansi, SetLastError = true)]
        private static extern int GetVolumeInformation([MarshalAs(UnmanagedType.VBByRefStr)] ref string lpRootPathName, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpVolumeNameBuffer, short nVolumeNameSize, ref int lpVolumeSerialNumber, ref int lpMaximumComponentLength, ref int lpFileSystemFlags, [MarshalAs(UnmanagedType.VBByRefStr)] ref string lpFileSystemNameBuffer, int nFileSystemNameSize);
#endregion

#region "Enums"
        public enum EditionNameEnum
        {
            TrialEdition = 0,
            Personal = 1,
            Professional = 2
        }

        public enum RegStatusEnum
        {
            Trial = 0,
            TrialExpired = 1,
            Registered = 2
        }

        /// <summary>
        /// Each value is the ArrURLs slot that get_App_URLs reads. Adding a member therefore needs
        /// a matching assignment in Class_Initialize_Renamed and room in the 11-slot array.
        /// </summary>
        public enum ProductURLEnum
        {
            URL_Home = 0,
            URL_Purchase =1,
            URL_Help =2,
            URL_Add_RegKey =3,
            URL_Special_Offers=4,
            URL_Send_E_Mail=5,
            URl_Version_Check_4_AutoUpdate =6,
            URl_Set_Install_info =7,
            URL_Chk_Reg_Key =8
        }
#endregion

#region "Properties"
        public bool IsInternetConnected
        {
            get
            {
                // Each read probes the network synchronously, so a caller on a UI thread waits
                // until the check finishes.
                string lpszUrl = "http://www.google.com/";

                return InternetCheckConnection(ref lpszUrl, FLAG_ICC_FORCE_CONNECTION, 0) != 0;
            }
        }

        [IndexerName("HttpGet_1000_bytes")]
        public string this[string weburl]
        {
            get 
            {
                // The 1000 spaces set both capacity and padding. One read fills at most 1000
                // bytes, so a 200-byte page comes back as 200 characters plus 800 trailing spaces,
                // and anything past byte 1000 is dropped.
                string sBuffer = Strings.Space(1000);
                string sAgent = "OpenInetURL";
                string sProxyName = "";
                string sProxyBypass = "";
                // Access type 1 is INTERNET_OPEN_TYPE_DIRECT, which connects without a proxy. Empty
                // proxy name and bypass strings go with that mode (Mono cannot copy a null VBByRefStr back).
                int hInternetSession = InternetOpen(ref sAgent, 1, ref sProxyName, ref sProxyBypass, 0);
                string lpszHeaders = "";
                // Int32.MinValue is the high bit 0x80000000, INTERNET_FLAG_RELOAD, which fetches
                // the page from the server instead of a cached copy. On failure hInet is 0, which
                // the return below tests.
                int hInet = InternetOpenUrl(hInternetSession, ref weburl, ref lpszHeaders, 0, System.Int32.MinValue, 0);
                int lNumberOfBytesRead = 0;
                InternetReadFile(hInet, ref sBuffer, 1000, ref lNumberOfBytesRead);
                // The request handle is closed before the session handle that owns it.
                InternetCloseHandle(hInet);
                InternetCloseHandle(hInternetSession);
                // With no connection or an address that can't be opened there is no page: "".
                return hInet != 0 ? sBuffer : "";
            }
        }
        
        public string get_App_URLs(ProductURLEnum URLName)
        {
            // The enum value is used directly as the index, so URL_Chk_Reg_Key (8) returns the
            // address set in slot 8. A value cast from outside 0 to 10 throws
            // IndexOutOfRangeException.
            return ArrURLs[(int)URLName];
        }

        public short TrialDaysLeft
        {
            get { return mvarTrialDaysLeft; }
        }
            
        public string EditionName
        {
            // The edition number indexes the name table, and the names differ from the enum
            // labels: Personal (1) displays as School and Professional (2) as Business.
            get { return ArrEditionName[mvarEditionName]; }
        }

        public EditionNameEnum EditionNumber
        {
            get { return (EditionNameEnum)mvarEditionName; }
        }    
        
        public short App_RunCounter
        {
            get { return mvarApp_Run_Count; }
        }
#endregion

#region "private methods and Events"
        public clsAppVari()
        {
            // Both arrays must exist before Class_Initialize_Renamed writes into them, so this
            // order is required.
            ArrURLs = new string[11];
            ArrEditionName = new string[4];
            NewVersion = "";
            Class_Initialize_Renamed();
        }

        private void Class_Initialize_Renamed()
        {
            // Slots are assigned out of index order, but each index still matches its
            // ProductURLEnum member; slots 9 and 10 stay null.
            ArrURLs[0] = "http://www.productsite.example";
            ArrURLs[1] = "https://www.productsite.example";
            ArrURLs[2] = "http://www.productsite.example";
            ArrURLs[3] = "http://payments.paymentsite.example/rsreg/addkey.asp?";
            ArrURLs[8] = "http://payments.paymentsite.example/switch/chkkey.asp?";
            ArrURLs[5] = "http://www.productsite.example/rsreg/mail.asp";
            ArrURLs[6] = "http://www.productsite.example/rsreg/setup/version_CLen_en.txt";
            ArrURLs[7] = "http://payments.productsite.example/resources/InstallInfo.asp?";
            ArrURLs[4] = "http://www.productsite.example/SpecialOffers.asp";

            ArrEditionName[0] = "Trial";
            ArrEditionName[1] = "School";
            ArrEditionName[2] = "Business";
        }
#endregion
    }

}
