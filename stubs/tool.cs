// Stand-in for the outside programs started from 设鬼初始化 (GetColor.exe, screenpaint.exe,
// fastCapture.exe, 设鬼升级组件.exe): appends its own name and arguments to tools.log beside it.
using System.IO;

class Tool
{
    static void Main(string[] args)
    {
        string exe = System.Reflection.Assembly.GetEntryAssembly().Location;
        File.AppendAllText(Path.Combine(Path.GetDirectoryName(exe), "tools.log"), Path.GetFileName(exe) + " " + string.Join(" ", args) + "\n");
    }
}
