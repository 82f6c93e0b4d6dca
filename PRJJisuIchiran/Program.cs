using System;
using System.Windows.Forms;

namespace PRJ_JisuIchiran
{
    /// <summary>
    /// The start of the class-hours list: it signs the teacher in, as the school system's menu
    /// program does, and opens the screen. The teacher ID is the first argument (the school's first
    /// teacher when there is none).
    /// </summary>
    static class Program
    {
        [STAThread]
        static void Main(string[] args)
        {
            Application.EnableVisualStyles();
            if (!ComDB.DBGlobal.Login(args.Length > 0 ? args[0] : "")) return;
            Application.Run(new F_JisuHyo());
        }
    }
}
