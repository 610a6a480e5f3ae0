// MDTWSTool (job W1 and the switch syntax Utility.Arguments reads), run as the built exe under mono. The exe is
// copied with its settings pointing at 127.0.0.1:8185, where no service runs unless a test starts one.
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Net;
using System.Threading;
using Xunit;

namespace CSharpTests
{
    public class MDTWSToolTests
    {
        static readonly string Exe = CopyExe();

        static string CopyExe()
        {
            var root = new DirectoryInfo(AppContext.BaseDirectory);
            while (!File.Exists(Path.Combine(root.FullName, "Backend.slnx"))) root = root.Parent;
            string bin = Path.Combine(root.FullName, "006_MDTWSTool", "src", "bin", "Debug");
            string dir = Path.Combine(Path.GetTempPath(), "MDTWSToolTests");
            Directory.CreateDirectory(dir);
            File.Copy(Path.Combine(bin, "MDTWSTool.exe"), Path.Combine(dir, "MDTWSTool.exe"), true);
            File.WriteAllText(Path.Combine(dir, "MDTWSTool.exe.config"), File.ReadAllText(Path.Combine(bin, "MDTWSTool.exe.config")).Replace(":8085/", ":8185/"));
            return Path.Combine(dir, "MDTWSTool.exe");
        }

        static string Run(params string[] args)
        {
            var psi = new ProcessStartInfo("mono", "\"" + Exe + "\" " + string.Join(" ", args.Select(a => "\"" + a + "\"")))
            { UseShellExecute = false, RedirectStandardOutput = true };
            using (var p = Process.Start(psi))
            {
                string output = p.StandardOutput.ReadToEnd();
                p.WaitForExit();
                return output;
            }
        }

        [Fact]
        public void NoArgumentsPrintsSyntax()
        {
            Assert.Equal("Syntax: MDTWSTool /Method=Parameter1[;Parameter2]\n\nExample: MDTWSTool /MoveComputerToOU=COMPUTER001;OU=Computers,DC=contoso,DC=com\n", Run());
        }

        [Fact]
        public void SwitchesReachTheServiceAsTyped()
        {
            // An absent switch calls nothing; a bare switch is present, is kept beside another, and its call's
            // exception is printed when no service answers.
            Assert.Equal("", Run("/NoSuchSwitch=1"));
            Assert.StartsWith("System.Net.WebException", Run("/NoSuchSwitch=1", "/GetADSites"));
            // The value is everything after the first '=', split on ';' only.
            var listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:8185/");
            listener.Start();
            try
            {
                string body = null;
                var serve = new Thread(() =>
                {
                    var c = listener.GetContext();
                    body = new StreamReader(c.Request.InputStream).ReadToEnd();
                    c.Response.StatusCode = 500;
                    c.Response.Close();
                });
                serve.Start();
                Run("/MoveComputerToOU=COMPUTER001;OU=Computers,DC=contoso,DC=com");
                Assert.True(serve.Join(10000));
                Assert.Contains("<MoveComputerToOU xmlns=\"http://deploymentservice.example/ActiveDirectory\"><ComputerName>COMPUTER001</ComputerName><OU>OU=Computers,DC=contoso,DC=com</OU></MoveComputerToOU>", body);
            }
            finally
            {
                listener.Close();
            }
        }
    }
}
