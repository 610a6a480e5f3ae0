// MDTWSTool: the built exe, as its app.config has it, against the three SOAP stand-ins that
// scripts/start.sh wsstubs serves on 127.0.0.1:8085. Each chain of calls reads what the calls before it changed.
using System.Diagnostics;
using System.IO;
using System.Linq;
using Xunit;

namespace CSharpTests
{
    public class WsStubs : StartedApp
    {
        public WsStubs() : base("wsstubs") { }
    }

    public class MDTWSToolTests : IClassFixture<WsStubs>
    {
        readonly string exe;

        public MDTWSToolTests(WsStubs stubs)
        {
            exe = Path.Combine(stubs.Root, "src", "MDTWSTool", "bin", "Debug", "MDTWSTool.exe");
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
        public void NoArgumentsPrintsSyntax()
        {
            Assert.Equal("Syntax: MDTWSTool /Method=Parameter1[;Parameter2]\n\nExample: MDTWSTool /MoveComputerToOU=COMPUTER001;OU=Computers,DC=contoso,DC=com\n", Run());
        }

        [Fact]
        public void ActiveDirectoryMove()
        {
            // The value is everything after the first '=', split on ';' only.
            Assert.Equal("True\n", Run("/MoveComputerToOU=PC002;OU=Workstations,DC=example,DC=local"));
            Assert.Equal("OU=Workstations,DC=example,DC=local\n", Run("/GetComputerParentPath=PC002"));
            // An unknown switch calls nothing; bare switches are present, and all of them run, in Program's order.
            Assert.Equal("Default-First-Site-Name\nexample.local\n", Run("/NoSuchSwitch=1", "/GetDomains", "/GetADSiteNames"));
        }

        [Fact]
        public void SccmCollectionMembership()
        {
            Assert.Equal("PC001\n", Run("/GetCollectionMembers=PS100010;PS1"));
            Assert.Equal("True\n", Run("/AddComputerToCollection=PC002;;PS100010;PS1"));
            Assert.Equal("PC001\nPC002\n", Run("/GetCollectionMembers=PS100010;PS1"));
            // Four parts go to the SCCM service alone: its resource ID, and no failed MDT call after it.
            Assert.Matches("^[1-9][0-9]*\n$", Run("/AddComputer=PC-NEW;;00:11:22:33:44:BB;PS1"));
        }

        [Fact]
        public void MdtComputerIdentity()
        {
            // Five parts go to the MDT service alone: its ID is the only line.
            string id = Run("/AddComputer=SN-1;AT-1;00:11:22:33:44:AA;UUID-1;Desk 1").TrimEnd('\n');
            Assert.Equal(id + "\n", Run("/GetComputerID=;;00-11-22-33-44-aa;"));
            string identity = "AT-1;Desk 1;" + id + ";00:11:22:33:44:AA;SN-1;UUID-1\n";
            Assert.Equal(identity, Run("/GetComputer=" + id));
            Assert.Contains(identity, Run("/GetComputers"));
        }

        [Fact]
        public void EmptyResultPrintsUsage()
        {
            Assert.Equal("Syntax for GetComputerDescription should be:\nSystem.String GetComputerDescription(System.String)\n", Run("/GetComputerDescription=PC002"));
        }

        [Fact]
        public void MissingPartPrintsException()
        {
            Assert.StartsWith("System.IndexOutOfRangeException", Run("/AddComputerToGroup=PC001"));
        }
    }
}
