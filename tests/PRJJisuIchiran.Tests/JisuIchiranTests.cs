/*
 * Tests drive the class-hours list through the Screen helpers, starting each one from a new sample
 * school. A test opens the list, picks the months, fills the path and answer queues, and arms the
 * range-dialog answer before clicking the Excel button. The first test reads back the workbook
 * with ClosedXML. The second checks which queued paths stay unused. The third reads the first row
 * GetPrintData gives for one list row.
 */
using System;
using System.Data;
using System.IO;
using System.Linq;
using ClosedXML.Excel;
using NUnit.Framework;
using static PRJJisuIchiran.Tests.Screen;

namespace PRJJisuIchiran.Tests
{
    /// <summary>The class-hours list written to Excel, and its totals.</summary>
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
            // The path is fixed, so it is deleted first; otherwise a file from an earlier run
            // could pass as this run's output.
            File.Delete(path);
            // The sample's second week of each month: September and October in the second term.
            ComShare.GL.clsGlobal.G_Gaki = 2;
            using (var form = OpenList())
            {
                // The list has four rows; index 2 is the pupil row that the third sheet is named
                // after.
                Assert.That(form.lstNenClass.Items.Count, Is.EqualTo(4));
                Assert.That(form.lstNenClass.GetItemText(form.lstNenClass.Items[2]), Is.EqualTo("1年 1組 石井 優"));
                ChooseMonths(form, 9, 10);
                // Both queues are filled before the click, because the Excel output takes its path
                // and its answer while the click runs.
                ComShare.clsUtil.QueuedPaths.Enqueue(path);
                ComShare.MS.clsMsg.QueuedAnswers.Enqueue(System.Windows.Forms.DialogResult.OK);
                // Armed before the click, so its timer is already running when the dialog appears.
                WhenRangeDialogShows(dialog =>
                {
                    dialog.rdoHani.Checked = true;
                    // Rows 0 to 2 give the three sheets checked below; F_WHERE takes the min and
                    // max of the two indexes, so swapping them would pick the same rows.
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
                // Percentages are rounded for display: 6 of 16 is 37.5%, shown as 38%.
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
                // A single empty path is queued. It must survive the cancelled dialog and be used
                // by the OK after it.
                ComShare.clsUtil.QueuedPaths.Enqueue("");
                WhenRangeDialogShows(dialog => dialog.btnCancel.PerformClick());
                ClickExcel(form);
                Assert.That(ComShare.clsUtil.QueuedPaths.Count, Is.EqualTo(1));
                // With the dialog's default choice, OK takes the list's selected row, here index
                // 1.
                form.lstNenClass.SelectedIndex = 1;
                WhenRangeDialogShows(dialog => dialog.btnOK.PerformClick());
                ClickExcel(form);
                Assert.That(ComShare.clsUtil.QueuedPaths.Count, Is.EqualTo(0));
            }
            // No message is logged, so the save with the empty path wrote nothing.
            Assert.That(ComShare.MS.clsMsg.Log, Is.Empty);
        }

        [Test]
        public void SubSubjectsAreSummedIntoASubjectShownAsItsSum()
        {
            using (var form = OpenList())
            {
                ChooseMonths(form, 4, 4);
                // GetPrintData is called with 1 as its first argument and list rows 0 to 0.
                DataRow plan = PrintData(form, 0, 0).Rows[0];
                // 自立活動 lists no sub-subjects: itself 2 and 1, からだ 4 and two half hours, ことば 4 and 1.
                Assert.That(Figure(plan, "自立活動", "MHyouzyun"), Is.EqualTo("10"));
                Assert.That(Figure(plan, "自立活動", "MZissi"), Is.EqualTo("3"));
                // KamokuCount is stored as a string.
                Assert.That(plan["KamokuCount"], Is.EqualTo("7"));
            }
        }

        /// <summary>A sheet line: the name columns, then the twelve figures.</summary>
        private static string Line(IXLWorksheet sheet, int row)
        {
            // Blank name cells are dropped, so a line with one name shows no extra space.
            string names = string.Join(" ", new[] { "A", "B" }.Select(c => sheet.Cell(c + row).GetString()).Where(s => s != ""));
            // Columns C to N are read as formatted text, so ratios come out as "25%" rather than
            // fractions.
            return names + " | " + string.Join(" ", Enumerable.Range(3, 12).Select(c => sheet.Cell(row, c).GetFormattedString()));
        }
    }
}
