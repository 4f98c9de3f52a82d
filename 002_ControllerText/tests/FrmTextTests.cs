using System;
using System.Diagnostics;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Security.Cryptography;
using System.Text;
using System.Threading;
using System.Windows.Forms;
using Controller_Text;
using Xunit;

// The jobs of frmText: each test lays out a working folder, serves the texts from loopback and
// lets the form's timers run until it closes.
public class FrmTextTests : IDisposable
{
    private readonly string root = Path.Combine(Path.GetTempPath(), "ctext-" + Guid.NewGuid().ToString("N"));
    private readonly string folder;
    private readonly HttpListener server = new HttpListener();
    private readonly string url;
    private int requests;
    private byte[] body;

    public FrmTextTests()
    {
        folder = Path.Combine(root, "work");
        foreach (var sub in new[] { "Tdata", "RecSomething", "Transient", "temp" })
            Directory.CreateDirectory(Path.Combine(folder, sub));
        var probe = new TcpListener(IPAddress.Loopback, 0);
        probe.Start();
        int port = ((IPEndPoint)probe.LocalEndpoint).Port;
        probe.Stop();
        url = "http://127.0.0.1:" + port + "/";
        server.Prefixes.Add(url);
        server.Start();
        new Thread(Serve) { IsBackground = true }.Start();
    }

    private void Serve()
    {
        while (server.IsListening)
        {
            HttpListenerContext context;
            try { context = server.GetContext(); } catch (Exception) { return; }
            Interlocked.Increment(ref requests);
            context.Response.OutputStream.Write(body, 0, body.Length);
            context.Response.Close();
        }
    }

    public void Dispose()
    {
        server.Close();
        try { Directory.Delete(root, true); } catch (IOException) { }
    }

    private void AddJob(string name, string line)
    {
        File.WriteAllText(Path.Combine(folder, "Tdata", name), line + "\r\n", Encoding.Default);
    }

    // Runs frmText in the working folder as the program does after a start with an argument.
    private void RunForm()
    {
        Directory.SetCurrentDirectory(folder);
        Module1.Status = 1;
        var form = new frmText();
        form.Show();
        var watch = Stopwatch.StartNew();
        while (!form.IsDisposed && watch.Elapsed < TimeSpan.FromSeconds(30))
        {
            Application.DoEvents();
            Thread.Sleep(20);
        }
        Assert.True(form.IsDisposed, "frmText did not close");
    }

    private string[] Log()
    {
        return File.ReadAllLines(Path.Combine(folder, "Transient", "RecText.txt"), Encoding.Default);
    }

    [Fact]
    public void Type15DownloadsTheTextLogsItAndDeletesTheJob()
    {
        body = Encoding.UTF8.GetBytes("CQ de JA1ABC");
        AddJob("job1.txt", "15,20261215_120000.jpg,JA1ABC,-12," + url + "t15,img15.jpg");

        RunForm();

        Assert.Equal("CQ de JA1ABC", File.ReadAllText(Path.Combine(folder, "RecSomething", "img15.txt")));
        Assert.Equal(new[] { "Server Text", "20261215_120000.jpg", "JA1ABC" }, Log());
        Assert.Empty(Directory.GetFiles(Path.Combine(folder, "Tdata")));
    }

    [Fact]
    public void Type16DecryptsTheDownloadedText()
    {
        body = Encrypt(Encoding.UTF8.GetBytes("73 de JH2XYZ"), Module1.PassX);
        AddJob("job2.txt", "16,20261215_130000.jpg,JH2XYZ,-5," + url + "t16,img16.jpg");

        RunForm();

        Assert.Equal("73 de JH2XYZ", File.ReadAllText(Path.Combine(folder, "RecSomething", "img16.txt")));
        Assert.Equal(new[] { "Htbrid Text", "20261215_130000.jpg", "JH2XYZ" }, Log());
        Assert.Empty(Directory.GetFiles(Path.Combine(folder, "Tdata")));
    }

    [Fact]
    public void ANameThatClimbsOutOfRecSomethingIsDroppedUnfetched()
    {
        body = Encoding.UTF8.GetBytes("outside");
        AddJob("job3.txt", "15,x.jpg,JA1ABC,-1," + url + "t,..\\..\\escaped.jpg");

        RunForm();

        Assert.Equal(0, requests);
        Assert.False(File.Exists(Path.Combine(root, "escaped.txt")));
        Assert.False(File.Exists(Path.Combine(folder, "escaped.txt")));
        Assert.Empty(Directory.GetFiles(Path.Combine(folder, "Tdata")));
    }

    [Fact]
    public void StartedWithAnArgumentTheProgramRunsAndCloses()
    {
        string exe = typeof(frmText).Assembly.Location;
        var start = new ProcessStartInfo("mono", "\"" + exe + "\" go")
        {
            WorkingDirectory = folder,
            UseShellExecute = false,
        };
        using (var process = Process.Start(start))
        {
            bool exited = process.WaitForExit(30000);
            if (!exited) process.Kill();
            Assert.True(exited, "the program did not close by itself");
        }
    }

    // The sender's side of type 16: Rijndael at its default sizes, keyed from the password.
    private static byte[] Encrypt(byte[] plain, string password)
    {
        var derive = new Rfc2898DeriveBytes(password, Encoding.UTF8.GetBytes("saltは必ず8バイト以上"), 1000);
        using (var rijndael = new RijndaelManaged())
        {
            rijndael.Key = derive.GetBytes(rijndael.KeySize / 8);
            rijndael.IV = derive.GetBytes(rijndael.BlockSize / 8);
            using (var encryptor = rijndael.CreateEncryptor())
                return encryptor.TransformFinalBlock(plain, 0, plain.Length);
        }
    }
}
