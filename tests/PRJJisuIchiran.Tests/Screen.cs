using System;
using System.Data;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using PRJ_JisuIchiran;

namespace PRJJisuIchiran.Tests
{
    /// <summary>Starts each test as the program's start does: a new sample school, a teacher signed
    /// in, the class-hours list open.</summary>
    static class Screen
    {
        public static void NewSchool(string teacherId = "T001")
        {
            ComShare.GL.Path.P_DB = Path.Combine(Path.GetTempPath(), "jisu-test.db");
            File.Delete(ComShare.GL.Path.P_DB);
            ComShare.MS.clsMsg.QueuedAnswers.Clear();
            ComShare.MS.clsMsg.Log.Clear();
            ComShare.clsUtil.QueuedPaths.Clear();
            ComDB.DBGlobal.Login(teacherId);
        }

        public static F_JisuHyo OpenList()
        {
            var form = new F_JisuHyo();
            form.Show();
            Application.DoEvents();
            return form;
        }

        /// <summary>Picks the month range as the user does.</summary>
        public static void ChooseMonths(F_JisuHyo form, int from, int to)
        {
            form.cmbFromMonth.SelectedIndex = (from + 8) % 12;
            form.cmbToMonth.SelectedIndex = (to + 8) % 12;
            Application.DoEvents();
        }

        /// <summary>Runs the answer on the range dialog once it shows.</summary>
        public static void WhenRangeDialogShows(Action<F_WHERE> answer)
        {
            var timer = new Timer { Interval = 50 };
            timer.Tick += (s, e) =>
            {
                F_WHERE dialog = Application.OpenForms.OfType<F_WHERE>().FirstOrDefault(f => f.Visible);
                if (dialog == null) return;
                timer.Stop();
                timer.Dispose();
                answer(dialog);
            };
            timer.Start();
        }

        public static void ClickExcel(F_JisuHyo form)
        {
            ((Button)form.Controls.Find("btnExcel", true)[0]).PerformClick();
            Application.DoEvents();
        }

        /// <summary>The rows GetPrintData gives for list rows from..to.</summary>
        public static DataTable PrintData(F_JisuHyo form, int from, int to)
        {
            MethodInfo method = typeof(F_JisuHyo).GetMethod("GetPrintData", BindingFlags.NonPublic | BindingFlags.Instance);
            return (DataTable)method.Invoke(form, new object[] { 1, from, to });
        }

        /// <summary>A figure column (e.g. "MZissi") of the first slot whose subject is named so.</summary>
        public static string Figure(DataRow row, string subject, string column)
        {
            int count = int.Parse(row["KamokuCount"].ToString());
            int slot = Enumerable.Range(1, count).First(i => row["Subject" + i].ToString() == subject);
            return row[column + slot].ToString();
        }
    }
}
