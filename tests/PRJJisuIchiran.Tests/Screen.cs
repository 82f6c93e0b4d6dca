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

        /// <summary>Adds a lesson held to a plan of T001 (kind 1: the teacher's plan).</summary>
        public static void AddLesson(DateTime day, int period, int subjectSeqNo)
        {
            ComDB.DBGlobal.G_DB.Connect();
            ComDB.DBGlobal.G_DB.ExecuteParam("INSERT INTO D_JD_SYUUAN VALUES ('T001', 1, '', @p0, @p1, @p2)", day.ToString("yyyyMMdd"), period, subjectSeqNo);
            ComDB.DBGlobal.G_DB.DisConnect(true);
        }

        /// <summary>A date of the school year: months 1-3 fall in the year after G_Nendo.</summary>
        public static DateTime SchoolDay(int month, int day)
        {
            int nendo = ComShare.GL.clsGlobal.G_Nendo;
            return new DateTime(month < 4 ? nendo + 1 : nendo, month, day);
        }
    }
}
