// MDTWSTool's switches (jobs W2-W5): the built exe, as its app.config has it, against the three SOAP stand-ins that
// scripts/start.sh wsstubs serves on 127.0.0.1:8085. Each chain of calls reads what the calls before it changed.
using System;
using System.Diagnostics;
using System.IO;
using System.Linq;
using Xunit;

namespace CSharpTests
{
    public class WsStubs : IDisposable
    {
        public readonly string Root;

        public WsStubs()
        {
            var dir = new DirectoryInfo(AppContext.BaseDirectory);
            while (!File.Exists(Path.Combine(dir.FullName, "Backend.slnx"))) dir = dir.Parent;
            Root = dir.FullName;
            string output = Script("start.sh");
            if (output != null) throw new Exception("start.sh wsstubs failed: " + output);
        }

        // Runs scripts/NAME wsstubs: null when it succeeds, else its output.
        string Script(string name)
        {
            var psi = new ProcessStartInfo("bash", "\"" + Path.Combine(Root, "scripts", name) + "\" wsstubs")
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

    public class MDTWSToolSwitchTests : IClassFixture<WsStubs>
    {
        readonly string exe;

        public MDTWSToolSwitchTests(WsStubs stubs)
        {
            exe = Path.Combine(stubs.Root, "006_MDTWSTool", "src", "bin", "Debug", "MDTWSTool.exe");
        }

        string Run(params string[] args)
        {
            var psi = new ProcessStartInfo("mono", "\"" + exe + "\" " + string.Join(" ", args.Select(a => "\"" + a + "\"")))
            { UseShellExecute = false, RedirectStandardOutput = true };
            using (var p = Process.Start(psi))
            {
                string output = p.StandardOutput.ReadToEnd();
                p.WaitForExit();
                return output;
            }
        }

        [Fact]
        public void ActiveDirectoryGroupMembership()
        {
            Assert.Equal("", Run("/GetComputerGroupsByName=PC002"));
            Assert.Equal("True\n", Run("/AddComputerToGroup=PC002;OSD-Computers"));
            Assert.Equal("OSD-Computers\n", Run("/GetComputerGroupsByName=PC002"));
        }

        [Fact]
        public void SccmCollectionMembership()
        {
            Assert.Equal("PC001\n", Run("/GetCollectionMembers=PS100010;PS1"));
            Assert.Equal("True\n", Run("/AddComputerToCollection=PC002;;PS100010;PS1"));
            Assert.Equal("PC001\nPC002\n", Run("/GetCollectionMembers=PS100010;PS1"));
        }

        [Fact]
        public void MdtComputerIdentity()
        {
            // AddComputer also reaches the SCCM stand-in (Program's SCCM block reads the same switch): the MDT ID is the last line.
            string id = Run("/AddComputer=SN-W4;AT-W4;00:11:22:33:44:AA;UUID-W4;W4 desk").Trim().Split('\n').Last();
            Assert.Equal(id + "\n", Run("/GetComputerID=;;00-11-22-33-44-aa;"));
            string identity = "AT-W4;W4 desk;" + id + ";00:11:22:33:44:AA;SN-W4;UUID-W4\n";
            Assert.Equal(identity, Run("/GetComputer=" + id));
            Assert.Contains(identity, Run("/GetComputers"));
        }

        [Fact]
        public void EmptyResultPrintsUsage()
        {
            Assert.Equal("Syntax for GetComputerDescription should be:\nSystem.String GetComputerDescription(System.String)\n", Run("/GetComputerDescription=SRV01"));
        }

        [Fact]
        public void MissingPartPrintsException()
        {
            Assert.StartsWith("System.IndexOutOfRangeException", Run("/AddComputerToGroup=PC001"));
        }
    }
}
