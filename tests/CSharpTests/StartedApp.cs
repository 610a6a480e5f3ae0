// Class fixture base: starts one web app with scripts/start.sh APP (its stand-ins included) and stops it with scripts/stop.sh.
using System;
using System.Diagnostics;
using System.IO;

namespace CSharpTests
{
    public abstract class StartedApp : IDisposable
    {
        public readonly string Root;
        public readonly string App;

        protected StartedApp(string app)
        {
            App = app;
            var dir = new DirectoryInfo(AppContext.BaseDirectory);
            while (!File.Exists(Path.Combine(dir.FullName, "Backend.slnx"))) dir = dir.Parent;
            Root = dir.FullName;
            string output = Script("start.sh");
            if (output != null) throw new Exception("start.sh " + app + " failed: " + output);
        }

        // Runs scripts/NAME APP: null when it succeeds, else its output.
        string Script(string name)
        {
            var psi = new ProcessStartInfo("bash", "\"" + Path.Combine(Root, "scripts", name) + "\" " + App)
            { UseShellExecute = false, RedirectStandardOutput = true, RedirectStandardError = true };
            using (var p = Process.Start(psi))
            {
                var errors = p.StandardError.ReadToEndAsync();
                string output = p.StandardOutput.ReadToEnd();
                p.WaitForExit();
                return p.ExitCode == 0 ? null : output + errors.Result;
            }
        }

        public void Dispose()
        {
            Script("stop.sh");
        }
    }
}
