using System.IO;
using System.Security.Cryptography;
using System.Text;

namespace Controller_Text
{
    internal static partial class Module1
    {

        public const string PassX = "<decryption-password>";
        public static string Start_Command = null;
        public static string My_Org = null;
        public static string[] pData = new string[21];
        public static string myPathRX = null;
        public static string myPdata = null;
        public static string myTdata = null;
        public static string myHdata = null;
        public static string[] hData = new string[21];
        public static string MyTemp = null;
        public static string My_Path = null;
        public static string My_Path_ToDo = null;
        public static int Status = 0;
        public static int RecPicNo = 0;
        public static int RecHTMLNo = 0;
        public static int Duplicate = 0;
        public static int stUpload = 0;
        public static int DigiCount = 0;
        public static int stReport = 0;
        public static string New_FTPDS = null;
        public static string Dir_FTPDS = null;
        public static string Pic_FTPDS = null;
        public static string MyCall = null;
        public static string MyText = null;
        public static string myVdata = null;
        public static string TextFolder = null;
        public static string[] TextName = new string[21];
        public static float TextSizeNew = 0.0F;
        public static float TextSizeOld = 0.0F;
        public static int Text_Check = 0;
        public static int stTextSize = 0;
        public static int stTextDown = 0;
        public static int Now_Text_No = 0;
        public static int No_of_Text_DownLoad = 0;
        public static int stLang = 0;
        public static int LocX = 0;
        public static int LocY = 0;
        public static int TextNo = 0;
        public static string Transient = null;
        public static string DigiSiteFTP = null;
        public static string DigiSiteID = null;
        public static string DigiSitepass = null;
        public static string savedName = null;
        public static string MyDigiF = null;
        public static string RecSomething = null;
        public static int NewSize = 0;
        public static int OldSize = 0;
        public static int Loc_Left = 0;
        public static int Loc_Top = 0;
        public static int RecNowHtml = 0;
        public static int iniCount = 0;
        public static int stClose = 0;
        public static string stHisCall = null;
        public static string stSNR = null;
        public static string stType = null;
        public static string stHttp = null;
        public static string stFileName = null;
        public static string qq = null;
        public static string c = null;
        public static string msg11 = null;
        public static int stCheck = 0;
        public static string[] UpFileName = new string[21];

        private static void GenerateKeyFromPassword(string password, int keySize, ref byte[] key, int blockSize, ref byte[] iv)
        {

            //Encodingを決める
            var encoding = Encoding.UTF8;

            //saltを決める
            var salt = encoding.GetBytes("saltは必ず8バイト以上");

            //パスワードとソルトからRfc2898DeriveBytesを作成する
            var deriveBytes = new Rfc2898DeriveBytes(password, salt);

            //反復処理回数を設定する
            deriveBytes.IterationCount = 1000;

            //共有キーと初期化ベクタを生成する
            key = deriveBytes.GetBytes(keySize / 8);
            iv = deriveBytes.GetBytes(blockSize / 8);
        }

        //***** ファイルを復号化する
        public static void DecryptFile(string inFile, string outFile, string password)
        {
            var rijndael = new RijndaelManaged();
            byte[] key = null;
            byte[] iv = null;
            GenerateKeyFromPassword(password, rijndael.KeySize, ref key, rijndael.BlockSize, ref iv);
            rijndael.Key = key;
            rijndael.IV = iv;

            using (var inFs = new FileStream(inFile, FileMode.Open, FileAccess.Read))
            using (var cryptStrm = new CryptoStream(inFs, rijndael.CreateDecryptor(), CryptoStreamMode.Read))
            using (var outFs = new FileStream(outFile, FileMode.Create, FileAccess.Write))
            {
                cryptStrm.CopyTo(outFs);
            }
            rijndael.Clear();
        }
    }
}
