using System;
using System.Data;
using System.IO;
using System.Linq;
using ClosedXML.Excel;
using NUnit.Framework;
using static PRJJisuIchiran.Tests.Screen;

namespace PRJJisuIchiran.Tests
{
    /// <summary>Job 10: the class-hours list written to Excel, and its totals.</summary>
    [TestFixture, Apartment(System.Threading.ApartmentState.STA)]
    public class JisuIchiranTests
    {
        [SetUp]
        public void SetUp()
        {
            NewSchool();
        }

        [Test]
        public void ExcelOfPlanClassAndPupilHasOneSheetEachWithTheSampleLessonsCounted()
        {
            string path = Path.Combine(Path.GetTempPath(), "jisu-test.xlsx");
            File.Delete(path);
            // The sample's second week of each month: September and October in the second term.
            ComShare.GL.clsGlobal.G_Gaki = 2;
            using (var form = OpenList())
            {
                Assert.That(form.lstNenClass.Items.Count, Is.EqualTo(4));
                Assert.That(form.lstNenClass.GetItemText(form.lstNenClass.Items[2]), Is.EqualTo("1年 1組 石井 優"));
                ChooseMonths(form, 9, 10);
                ComShare.clsUtil.QueuedPaths.Enqueue(path);
                ComShare.MS.clsMsg.QueuedAnswers.Enqueue(System.Windows.Forms.DialogResult.OK);
                WhenRangeDialogShows(dialog =>
                {
                    dialog.rdoHani.Checked = true;
                    dialog.cmbFrom.SelectedIndex = 0;
                    dialog.cmbTo.SelectedIndex = 2;
                    dialog.btnOK.PerformClick();
                });
                ClickExcel(form);
            }
            Assert.That(ComShare.MS.clsMsg.Log, Is.EqualTo(new[] { ComShare.MS.clsMsg.メッセージID.Excel形式ファイル出力 }));
            using (var book = new XLWorkbook(path))
            {
                Assert.That(book.Worksheets.Select(s => s.Name), Is.EqualTo(new[] { "1 山田 花子", "2 1年 1組 山田 花子", "3 1年 1組 石井 優" }));
                IXLWorksheet plan = book.Worksheet(1);
                Assert.That(plan.Cell("C5").GetString(), Is.EqualTo("9月～10月"));
                Assert.That(plan.Cell("G5").GetString(), Is.EqualTo("2学期"));
                // 国語: 16 standard hours a month, 4 lessons a week; two months, four, twelve.
                Assert.That(Line(plan, 7), Is.EqualTo("国語 | 32 8 24 25% 64 16 48 25% 192 48 144 25%"));
                Assert.That(Line(plan, 9), Is.EqualTo("生活単元学習 調理 | 16 6 10 38% 32 12 20 38% 96 36 60 38%"));
                Assert.That(Line(plan, 11), Is.EqualTo("合計 | 24 8 16 33% 48 16 32 33% 144 48 96 33%"));
                Assert.That(plan.Cell("A9").MergedRange().RangeAddress.ToString(), Is.EqualTo("A9:A11"));
                Assert.That(Line(plan, 13), Is.EqualTo("総計 | 100 28 72 28% 200 56 144 28% 600 168 432 28%"));
                Assert.That(Line(book.Worksheet(2), 7), Is.EqualTo("国語 | 24 6 18 25% 48 12 36 25% 144 36 108 25%"));
                // The pupil's 国語: a lesson in period 1 and a half hour in period 7 each week.
                IXLWorksheet pupil = book.Worksheet(3);
                Assert.That(pupil.Cell("A2").GetString(), Is.EqualTo("1年 1組 山田 花子　児童名：石井 優"));
                Assert.That(Line(pupil, 7), Is.EqualTo("国語 | 12 3 9 25% 24 6 18 25% 72 18 54 25%"));
                Assert.That(Line(pupil, 12), Is.EqualTo("総計 | 32 7 25 22% 64 14 50 22% 192 42 150 22%"));
            }
        }

        [Test]
        public void CancelInTheRangeDialogAsksNoFileAndACancelledSaveWritesNothing()
        {
            using (var form = OpenList())
            {
                ComShare.clsUtil.QueuedPaths.Enqueue("");
                WhenRangeDialogShows(dialog => dialog.btnCancel.PerformClick());
                ClickExcel(form);
                Assert.That(ComShare.clsUtil.QueuedPaths.Count, Is.EqualTo(1));
                form.lstNenClass.SelectedIndex = 1;
                WhenRangeDialogShows(dialog => dialog.btnOK.PerformClick());
                ClickExcel(form);
                Assert.That(ComShare.clsUtil.QueuedPaths.Count, Is.EqualTo(0));
            }
            Assert.That(ComShare.MS.clsMsg.Log, Is.Empty);
        }

        [Test]
        public void SubSubjectsAreSummedIntoTheirGroupTotalAndIntoASubjectShownAsItsSum()
        {
            using (var form = OpenList())
            {
                ChooseMonths(form, 4, 4);
                DataRow plan = PrintData(form, 0, 0).Rows[0];
                // 調理 8 standard, 3 held; 栽培 4 and 1.
                Assert.That(Figure(plan, "合計", "MHyouzyun"), Is.EqualTo("12"));
                Assert.That(Figure(plan, "合計", "MZissi"), Is.EqualTo("4"));
                // 自立活動 lists no sub-subjects: itself 2 and 1, からだ 4 and two half hours, ことば 4 and 1.
                Assert.That(Figure(plan, "自立活動", "MHyouzyun"), Is.EqualTo("10"));
                Assert.That(Figure(plan, "自立活動", "MZissi"), Is.EqualTo("3"));
                Assert.That(plan["KamokuCount"], Is.EqualTo("7"));
            }
        }

        [Test]
        public void GrandTotalSumsEverySubjectAndSubSubjectOnce()
        {
            using (var form = OpenList())
            {
                ChooseMonths(form, 4, 4);
                DataRow plan = PrintData(form, 0, 0).Rows[0];
                // 16 + 12 + 8 + 4 + 2 + 4 + 4 standard; 4 + 3 + 3 + 1 + 1 + 1 + 1 held.
                Assert.That(Figure(plan, "総計", "MHyouzyun"), Is.EqualTo("50"));
                Assert.That(Figure(plan, "総計", "MZissi"), Is.EqualTo("14"));
            }
        }

        [Test]
        public void RemainingGoesBelowZeroPastTheStandardAndProgressRoundsHalfUp()
        {
            for (int day = 20; day <= 30; day++)
            {
                AddLesson(SchoolDay(4, day), 5, 2);
            }
            AddLesson(SchoolDay(4, 20), 6, 4);
            AddLesson(SchoolDay(4, 21), 6, 4);
            using (var form = OpenList())
            {
                ChooseMonths(form, 4, 4);
                DataRow plan = PrintData(form, 0, 0).Rows[0];
                // 算数: 12 standard, 3 + 11 held.
                Assert.That(Figure(plan, "算数", "MNokori"), Is.EqualTo("-2"));
                Assert.That(Figure(plan, "算数", "MSintyoku"), Is.EqualTo("117%"));
                // 調理: 3 + 2 held of 8 is 62.5 %.
                Assert.That(Figure(plan, "調理", "MNokori"), Is.EqualTo("3"));
                Assert.That(Figure(plan, "調理", "MSintyoku"), Is.EqualTo("63%"));
            }
        }

        [Test]
        public void MonthRangeTermAndYearEachCountTheirFirstAndLastDayOnly()
        {
            ComShare.GL.clsGlobal.G_Gaki = 1;
            int nendo = ComShare.GL.clsGlobal.G_Nendo;
            foreach (DateTime day in new[] { SchoolDay(4, 30), SchoolDay(5, 1), SchoolDay(5, 31), SchoolDay(6, 1), SchoolDay(8, 31), SchoolDay(9, 1), SchoolDay(3, 31), new DateTime(nendo + 1, 4, 1) })
            {
                AddLesson(day, 5, 1);
            }
            using (var form = OpenList())
            {
                ChooseMonths(form, 5, 5);
                DataRow plan = PrintData(form, 0, 0).Rows[0];
                // 国語, 4 lessons a month in the sample. May: 1 and 31 May.
                Assert.That(Figure(plan, "国語", "MHyouzyun"), Is.EqualTo("16"));
                Assert.That(Figure(plan, "国語", "MZissi"), Is.EqualTo("6"));
                // The first term, April to August: 30 April to 31 August.
                Assert.That(Figure(plan, "国語", "GHyouzyun"), Is.EqualTo("80"));
                Assert.That(Figure(plan, "国語", "GZissi"), Is.EqualTo("25"));
                // The year, 1 April to 31 March: all but the April after.
                Assert.That(Figure(plan, "国語", "NHyouzyun"), Is.EqualTo("192"));
                Assert.That(Figure(plan, "国語", "NZissi"), Is.EqualTo("55"));
            }
        }

        /// <summary>A sheet line: the name columns, then the twelve figures.</summary>
        private static string Line(IXLWorksheet sheet, int row)
        {
            string names = string.Join(" ", new[] { "A", "B" }.Select(c => sheet.Cell(c + row).GetString()).Where(s => s != ""));
            return names + " | " + string.Join(" ", Enumerable.Range(3, 12).Select(c => sheet.Cell(row, c).GetFormattedString()));
        }
    }
}
