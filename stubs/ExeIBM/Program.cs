// Stand-in for ExeIBM.exe, the runner that signs on to the IBM i and calls a program there
// (started by MenuSegu clPar51IBM with: user password host, and by HsUtil.ExeIBM with: user
// password host program parm1..parm15). No IBM i here: it records the call as one line in
// ExeIBM.log next to itself (password not written), writes the program's parameters back
// unchanged as the return area on stdout, and exits 0.
using System;
using System.IO;
using System.Linq;

static class Program
{
    static int Main(string[] args)
    {
        string[] a = args.Select((x, i) => i == 1 ? "****" : x).ToArray();
        string log = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ExeIBM.log");
        File.AppendAllText(log, DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss") + " " +
                                string.Join(" ", a.Select(x => "[" + x + "]")) + Environment.NewLine);
        if (args.Length > 4) Console.Write(string.Concat(args.Skip(4)));
        return 0;
    }
}
