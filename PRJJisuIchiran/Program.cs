using System;
using System.Windows.Forms;

namespace PRJ_JisuIchiran
{
    /// <summary>
    /// The start of the class-hours list. The school system's menu program that signed the teacher
    /// in and opened this screen is not here: this does its part. The teacher ID is the first
    /// argument (the school's first teacher when there is none).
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
