using Microsoft.VisualBasic.ApplicationServices;

namespace Controller_Text.My
{
    internal partial class MyApplication
    {
        //***** 起動時のコマンドライン
        private void MyApplication_Startup(object sender, StartupEventArgs e)
        {
            if (e.CommandLine.Count > 0)
            {
                Module1.Start_Command = string.Join(" ", e.CommandLine);
                Module1.Status = 1;
            }
        }
    }
}
