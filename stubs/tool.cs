// Stand-in for the outside programs started from 设鬼初始化 (GetColor.exe, screenpaint.exe,
// fastCapture.exe, 设鬼升级组件.exe): appends its own name and arguments to tools.log beside it.
// Several may start at once, so each takes tools.log.lock (created exclusively) while it writes.
using System.IO;
using System.Threading;

class Tool
{
    static void Main(string[] args)
    {
        string exe = System.Reflection.Assembly.GetEntryAssembly().Location;
        string log = Path.Combine(Path.GetDirectoryName(exe), "tools.log");
        while (true)
            try
            {
                using (new FileStream(log + ".lock", FileMode.CreateNew, FileAccess.Write, FileShare.None, 1, FileOptions.DeleteOnClose))
                    File.AppendAllText(log, Path.GetFileName(exe) + " " + string.Join(" ", args) + "\n");
                return;
            }
            catch (IOException) { Thread.Sleep(10); }
    }
}
