using Microsoft.VisualBasic;
using System;
using System.IO;
using System.Net;
using System.Text;

namespace Controller_Text
{

    public partial class frmText
    {
        private void frmText_Load(object sender, EventArgs e)
        {
            Top = Module1.LocY;
            Left = Module1.LocX;
            TopMost = true;
            Module1.My_Org = Directory.GetCurrentDirectory();
            if (Module1.Status == 0)
            {
                Interaction.MsgBox("This program does not work on its own!!!", MsgBoxStyle.OkOnly, "Controller Text");
                Timer2.Enabled = true;
                return;
            }
            Module1.MyTemp = Module1.My_Org + @"\temp\";
            Module1.TextFolder = Module1.My_Org + @"\RecSomething\";
            Module1.myTdata = Module1.My_Org + @"\Tdata\";
            Module1.Transient = Module1.My_Org + @"\Transient\";

            RefreshText2();
            if (Module1.TextNo > 0)
            {
                Module1.Text_Check = 0;
                Timer1.Enabled = true;
                return;
            }
            Timer2.Enabled = true;
        }

        //***** テキストファイルをリスト
        private void RefreshText2()
        {
            Module1.TextNo = 0;
            Module1.Now_Text_No = 0;
            var files = Directory.GetFiles(Module1.myTdata);
            foreach (string file in files)
            {
                Module1.TextNo = Module1.TextNo + 1;
                Module1.TextName[Module1.TextNo] = file;
                TextBox2.Text = TextBox2.Text + file + "\r\n";
            }
        }

        //********** ***** タイマー
        private void Timer1_Tick(object sender, EventArgs e)
        {
            //========= 空いているか？
            if (Module1.Text_Check == 0)
            {
                //***** テキストファイルをリスト
                RefreshText2();
                if (Module1.TextNo == 0)
                {
                    Timer2.Enabled = true;
                    return;
                }
                Module1.Now_Text_No = 1;
                TextBox1.Text = Conversion.Str(Module1.Now_Text_No) + "/" + Conversion.Str(Module1.TextNo);
                Module1.Text_Check = 1;
                if (File.Exists(Module1.TextName[Module1.Now_Text_No]))
                {
                    string jobLine;
                    var r = new StreamReader(Module1.TextName[Module1.Now_Text_No], Encoding.Default); // Controller なのか Hybrid なのか
                    jobLine = r.ReadLine();
                    r.Close();

                    string[] b;
                    string url, imageName;
                    int jobType;
                    string s;
                    b = jobLine.Split(',');
                    Module1.stFileName = b[1];
                    Module1.stHisCall = b[2];
                    url = b[4];

                    jobType = checked((int)Math.Round(Conversion.Val(b[0])));
                    imageName = b[5];
                    s = "";
                    switch (jobType)
                    {
                        case 15:
                            {
                                s = Module1.TextFolder + imageName.Replace(".jpg", ".txt");
                                if (IsInsideFolder(Module1.TextFolder, s))
                                {
                                    DownLoadText(url, s, jobType);
                                }
                                else if (File.Exists(Module1.TextName[Module1.Now_Text_No]))
                                {
                                    FileSystem.Kill(Module1.TextName[Module1.Now_Text_No]);
                                }
                                break;
                            }

                        case 16:
                            {
                                s = Module1.TextFolder + imageName.Replace(".jpg", ".txt");
                                if (IsInsideFolder(Module1.TextFolder, s))
                                {
                                    DownLoadText(url, s, jobType);
                                }
                                else if (File.Exists(Module1.TextName[Module1.Now_Text_No]))
                                {
                                    FileSystem.Kill(Module1.TextName[Module1.Now_Text_No]);
                                }
                                break;
                            }
                    }
                }
                Module1.Text_Check = 0;
                return;
            }
        }

        private static bool IsInsideFolder(string baseFolder, string path)
        {
            try
            {
                string root = Path.GetFullPath(baseFolder);
                if (!root.EndsWith(Path.DirectorySeparatorChar.ToString()))
                {
                    root += Path.DirectorySeparatorChar;
                }
                string full = Path.GetFullPath(path);
                return full.StartsWith(root, StringComparison.OrdinalIgnoreCase);
            }
            catch (Exception)
            {
                return false;
            }
        }

        //********** ***** 終了用タイマー
        private void Timer2_Tick(object sender, EventArgs e)
        {
            Timer2.Enabled = false;
            Close();
        }

        //********** ***** テキストファイルのダウンロード
        private void DownLoadText(string url, string fileName, int jobType)
        {
            var myWC = new WebClient();
            string errMsg = "";

            switch (jobType)
            {
                case 15:
                    {
                        //***** ダウンロード
                        try
                        {
                            myWC.DownloadFile(url, fileName);
                            myWC.Dispose();
                        }
                        catch (Exception ex)
                        {
                            errMsg = ex.Message;
                        }

                        //***** Log
                        if (errMsg == "")
                        {
                            var s = new StreamWriter(Module1.Transient + @"RecText.txt", false, Encoding.Default);
                            s.WriteLine("Server Text");
                            s.WriteLine(Module1.stFileName);
                            s.WriteLine(Module1.stHisCall);
                            s.Close();
                        }
                        break;
                    }

                case 16:
                    {
                        //***** ダウンロード パスコード
                        try
                        {
                            myWC.DownloadFile(url, Module1.MyTemp + @"textDat");
                            myWC.Dispose();
                            Module1.DecryptFile(Module1.MyTemp + @"textDat", fileName, Module1.PassX);
                        }
                        catch (Exception ex)
                        {
                            errMsg = ex.Message;
                        }

                        //***** Log
                        if (errMsg == "")
                        {
                            Module1.DecryptFile(Module1.MyTemp + @"textDat", fileName, Module1.PassX);
                            var s = new StreamWriter(Module1.Transient + @"RecText.txt", false, Encoding.Default);
                            s.WriteLine("Htbrid Text");
                            s.WriteLine(Module1.stFileName);
                            s.WriteLine(Module1.stHisCall);
                            s.Close();
                        }
                        break;
                    }
            }

            //***** 削除
            if (File.Exists(Module1.TextName[1]))
            {
                FileSystem.Kill(Module1.TextName[1]);
            }
        }
    }
}
