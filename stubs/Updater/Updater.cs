// Stand-in for "ElbeVia Solutions Software Update.exe", the updater program that ZalneTra carries as a
// resource, puts in its AutoUpdate folder and starts when the user agrees to install a downloaded update
// (a host program, see README.md, Stand-ins). It reads AutoUpdateOperation.xml beside it and does what
// that says: RunInstaller starts the downloaded setup; RenameAndLaunch gives the old program its versioned
// name, puts the downloaded one in its place and starts it. The operation file is removed once done, and
// what happened is written to AutoUpdate.log beside it.
using System;
using System.Diagnostics;
using System.IO;
using System.Xml.Linq;

static class Updater
{
    static int Main()
    {
        string dir = AppDomain.CurrentDomain.BaseDirectory;
        string operationFile = Path.Combine(dir, "AutoUpdateOperation.xml");
        try
        {
            XElement op = XElement.Load(operationFile);
            string Value(string name) => (string)op.Element(name) ?? "";
            string start;
            switch (Value("Operation"))
            {
                case "RunInstaller":
                    start = Value("InstallerFilenameAndPath");
                    break;
                case "RenameAndLaunch":
                    File.Move(Value("OldFilenameAndPath"), Value("OldFilenameAndPathNewName"));
                    File.Move(Value("NewFilenameAndPath"), Value("OldFilenameAndPath"));
                    start = Value("OldFilenameAndPath");
                    break;
                default:
                    Log(dir, "Nothing to do: " + Value("Operation"));
                    return 0;
            }
            Log(dir, $"{Value("Operation")} {Value("OldVersion")} -> {Value("NewVersion")}: starting {start}");
            Process.Start(new ProcessStartInfo(start) { UseShellExecute = true });
            File.Delete(operationFile);
            return 0;
        }
        catch (Exception e)
        {
            Log(dir, "The update failed: " + e.Message);
            return 1;
        }
    }

    static void Log(string dir, string line)
    {
        Console.WriteLine(line);
        File.AppendAllText(Path.Combine(dir, "AutoUpdate.log"), DateTime.Now + " " + line + Environment.NewLine);
    }
}
