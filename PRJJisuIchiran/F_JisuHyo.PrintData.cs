/*
 * Builds and saves the class-hours Excel output for a range of rows in lstNenClass. ProcExcel
 * copies the list's table for the F_WHERE dialog, takes back the row range and the report kind,
 * proposes a file name, asks for a save path and then calls MakeExcelFile. MakeExcelFile fills its
 * sheets from GetPrintData, which opens the shared G_DB connection and closes it in a finally
 * block. GetPrintData builds one wide row per list position, numbering the subject slots from 1
 * and ending with a grand total. It reads lstNenClass.DataSource, the two month combos and
 * D_TC_PERIOD, so ModuleInitialize must have filled them first.
 */
using System;
using System.Data;
using System.Windows.Forms;

namespace PRJ_JisuIchiran
{
    public partial class F_JisuHyo
    {
        /// <summary>データソースを取得するメソッド</summary>
        /// <param name="printkbn">0:すべて、1:選択したクラスのみ</param>
        /// <param name="FromID">データソースの行位置(Displayed最初)</param>
        /// <param name="ToID">データソースの行位置(Displayed最後)</param>
        /// <returns> 印刷用のデータソース</returns>
        /// <remarks> データソースを取得する</remarks>
        private DataTable GetPrintData(int printkbn, int FromID, int ToID)
        {
            // Each returned row is one sheet: head fields, 41 numbered slots of 17 columns each,
            // then the sheet name, key and slot count.
            DataTable dt = new DataTable();
            // 列を作成
            dt.Columns.Add("Title", typeof(string));
            dt.Columns.Add("ClassName", typeof(string));
            dt.Columns.Add("OutputDate", typeof(string));
            dt.Columns.Add("Teacher", typeof(string));
            dt.Columns.Add("Nen", typeof(string));
            dt.Columns.Add("Kumi", typeof(string));
            // Every plain subject, sub-subject, group total and the grand total takes one slot, so
            // a plan's slots must fit in 41; a 42nd slot would name a column the table lacks.
            for (int mCnt = 1; mCnt <= 41; mCnt++)
            {
                dt.Columns.Add("Subject" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("Kamoku" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("SubCount" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("SubFlag" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("MHyouzyun" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("MZissi" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("MNokori" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("MSintyoku" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("GHyouzyun" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("GZissi" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("GNokori" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("GSintyoku" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("NHyouzyun" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("NZissi" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("NNokori" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("NSintyoku" + mCnt.ToString(), typeof(string));
                dt.Columns.Add("bolKeihyoji" + mCnt.ToString(), typeof(string));
            }

            // ClassNm and SheetNm are what MakeExcelFile writes to cell A2 and to the tab name.
            dt.Columns.Add("ClassNm", typeof(string));
            dt.Columns.Add("SheetNm", typeof(string));
            dt.Columns.Add("BKey", typeof(string));
            // KamokuCount tells MakeExcelFile how many slots to read; slots past it stay DBNull.
            dt.Columns.Add("KamokuCount", typeof(string));
            // The finally block closes the connection whether the loop finishes or throws.
            try
            {
                // de carries the three plan lists that LIST_JD_SYUUAN_PRINT reads; they are
                // replaced on each pass, so each row sees only its own position's data.
                var de = new ComClass.CL();

                // DBオープン
                ComDB.DBGlobal.G_DB.Connect();
                // 印刷対象のデータを設定
                // FromID and ToID are positions in lstNenClass.DataSource, not IDs. Both must be
                // valid row indexes there.
                for (int mLoopCnt = FromID; mLoopCnt <= ToID; mLoopCnt++)
                {
                    // The list's table is read again on every pass; FromID and ToID index its
                    // rows.
                    var mDt = (DataTable)lstNenClass.DataSource;

                    // 印刷対象のクラスの取得
                    int mFindNen = int.Parse(mDt.Rows[mLoopCnt]["Nen"].ToString());
                    string mFindClassid = mDt.Rows[mLoopCnt]["ClassId"].ToString();
                    string mFindJidoid = mDt.Rows[mLoopCnt]["JidoId"].ToString();
                    string mFindTeacherid = mDt.Rows[mLoopCnt]["TeacherId"].ToString();
                    // The teacher's own plan row is forced to year 0 and class " ", which sends it
                    // down the 計画 branch below whatever its stored values are.
                    if (mDt.Rows[mLoopCnt]["TeacherKbn"].ToString() == ComShare.CS.InputCharTypeExtend.ToID(ComShare.CS.clsCst.先生区分.担任者))
                    {
                        mFindNen = 0;            // 学年
                        mFindClassid = " ";      // クラス
                    }

                    // クラスリスト検索パターン変更
                    if (mFindNen == 0)
                    {
                        // Year 0 reads the teacher's plan (計画) for all three lists.
                        de.L_JD_MSUBJECT = new ComClass.LIST_JD_MSUBJECT(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_MSUBJECT.Enum週案種別.計画, mFindNen, mFindClassid);
                        de.L_JD_JISUU = new ComClass.LIST_JD_JISUU(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_JISUU.Enum週案種別.計画, mFindNen, mFindClassid);
                        de.L_JD_SYUUAN = new ComClass.LIST_JD_SYUUAN(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_SYUUAN.Enum週案種別.計画, "");
                    }
                    else if (string.IsNullOrEmpty(mFindJidoid))
                    {
                        // A class row without a pupil id reads the class's copied plan (複写), keyed
                        // by the class id.
                        de.L_JD_MSUBJECT = new ComClass.LIST_JD_MSUBJECT(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_MSUBJECT.Enum週案種別.複写, mFindNen, mFindClassid);
                        de.L_JD_JISUU = new ComClass.LIST_JD_JISUU(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_JISUU.Enum週案種別.複写, mFindNen, mFindClassid);
                        de.L_JD_SYUUAN = new ComClass.LIST_JD_SYUUAN(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_SYUUAN.Enum週案種別.複写, mFindClassid);
                    }
                    else
                    {
                        // A pupil row keeps the class's subject list but reads hours and the
                        // weekly plan as 個人, keyed by the pupil id.
                        de.L_JD_MSUBJECT = new ComClass.LIST_JD_MSUBJECT(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_MSUBJECT.Enum週案種別.複写, mFindNen, mFindClassid);
                        de.L_JD_JISUU = new ComClass.LIST_JD_JISUU(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_JISUU.Enum週案種別.個人, mFindNen, mFindJidoid);
                        de.L_JD_SYUUAN = new ComClass.LIST_JD_SYUUAN(ComDB.DBGlobal.G_DB, mFindTeacherid, ComClass.LIST_JD_SYUUAN.Enum週案種別.個人, mFindJidoid);
                    }

                    // 自立時間割特別日課データ取得
                    ComTeacher.LIST_TC_PERIOD lTC_PERIOD;
                    ComTeacher.TC_PERIOD cTC_PERIOD;
                    lTC_PERIOD = new ComTeacher.LIST_TC_PERIOD(ComDB.DBGlobal.G_DB, mFindTeacherid);
                    cTC_PERIOD = lTC_PERIOD.FindData();
                    var dtrNew = dt.NewRow();
                    // The key joins the teacher, class and pupil ids; for the teacher's own row it
                    // is the teacher id followed by " ".
                    dtrNew["BKey"] = mFindTeacherid + mFindClassid + mFindJidoid;
                    // The date is year/month/day with month and day padded to two digits, so month
                    // 4 and day 7 print as 04 and 07.
                    dtrNew["OutputDate"] = "出力日:" + string.Format("{0}/{1}/{2}", DateTime.Now.Year, DateTime.Now.Month.ToString().PadLeft(2, '0'), DateTime.Now.Day.ToString().PadLeft(2, '0'));
                    // Only 児童生徒 rows carry year and class in the heading; the teacher's own row
                    // shows just the teacher name.
                    if (mDt.Rows[mLoopCnt]["TeacherKbn"].ToString() == ComShare.CS.InputCharTypeExtend.ToID(ComShare.CS.clsCst.先生区分.児童生徒))
                    {
                        if (string.IsNullOrEmpty(mFindJidoid))
                        {
                            // A class row: "1年 2組" followed by the teacher name.
                            dtrNew["ClassNm"] = mDt.Rows[mLoopCnt]["Nen"] + "年 " + mDt.Rows[mLoopCnt]["Kumi"] + "組 " + mDt.Rows[mLoopCnt]["TeacherNm"];
                            // The sheet name starts with the list position plus one, so position 2
                            // gives a name such as "3 1年 2組 …", which keeps the tab names apart.
                            dtrNew["SheetNm"] = (mLoopCnt + 1) + " " + mDt.Rows[mLoopCnt]["Nen"] + "年 " + mDt.Rows[mLoopCnt]["Kumi"] + "組 " + mDt.Rows[mLoopCnt]["TeacherNm"];
                        }
                        else
                        {
                            // A pupil row adds the pupil's name after 児童名 in the heading, and its
                            // sheet name carries the pupil name instead of the teacher.
                            dtrNew["ClassNm"] = mDt.Rows[mLoopCnt]["Nen"] + "年 " + mDt.Rows[mLoopCnt]["Kumi"] + "組 " + (mDt.Rows[mLoopCnt]["TeacherNm"] + "　児童名：") + mDt.Rows[mLoopCnt]["JidoNm"];
                            dtrNew["SheetNm"] = (mLoopCnt + 1) + " " + mDt.Rows[mLoopCnt]["Nen"] + "年 " + mDt.Rows[mLoopCnt]["Kumi"] + "組 " + mDt.Rows[mLoopCnt]["JidoNm"];
                        }
                    }
                    else
                    {
                        dtrNew["ClassNm"] = mDt.Rows[mLoopCnt]["TeacherNm"];
                        dtrNew["SheetNm"] = (mLoopCnt + 1) + " " + mDt.Rows[mLoopCnt]["TeacherNm"];
                    }

                    dtrNew["Teacher"] = mDt.Rows[mLoopCnt]["TeacherNm"];
                    dtrNew["Nen"] = mDt.Rows[mLoopCnt]["Nen"];
                    dtrNew["Kumi"] = mDt.Rows[mLoopCnt]["Kumi"];
                    // The figures cover the months chosen in cmbFromMonth to cmbToMonth, whose
                    // values are month numbers as text, with the form's D_TC_PERIOD and the global
                    // G_Gaki.
                    var lstJD_SYUUAN_PRINT = new ComClass.LIST_JD_SYUUAN_PRINT(de, 1, (string)cmbFromMonth.SelectedValue, (string)cmbToMonth.SelectedValue, D_TC_PERIOD, ComShare.GL.clsGlobal.G_Gaki);
                    // mSubCount is the next free slot and starts at 1, matching the column names
                    // built above.
                    int mSubCount = 1;
                    foreach (ComClass.JD_MSUBJECT drMSubject in de.L_JD_MSUBJECT.LIST)
                    {
                        // A subject with no sub-subjects takes a single slot; its empty Kamoku
                        // makes MakeExcelFile merge columns A and B for it.
                        if (drMSubject.GetSubKamokuCount() == 0)
                        {
                            dtrNew["Subject" + mSubCount.ToString()] = drMSubject.SubjectNm;
                            dtrNew["Kamoku" + mSubCount.ToString()] = string.Empty;
                            dtrNew["SubCount" + mSubCount.ToString()] = "0";
                            dtrNew["SubFlag" + mSubCount.ToString()] = "0";
                            dtrNew["bolKeihyoji" + mSubCount.ToString()] = drMSubject.KeiHyojiFlg.ToString();
                            ComClass.JD_SYUUAN_PRINT cJD_SYUUAN_PRINT;
                            // A subject whose KeiHyojiFlg is 1 prints the aggregated figures from
                            // FindSyukei; any other value takes its own figures from FindData.
                            if (drMSubject.KeiHyojiFlg != 1m)
                            {
                                cJD_SYUUAN_PRINT = lstJD_SYUUAN_PRINT.FindData(drMSubject.SubjectSeqNo);
                            }
                            else
                            {
                                cJD_SYUUAN_PRINT = lstJD_SYUUAN_PRINT.FindSyukei(drMSubject.SubjectSeqNo);
                            }

                            // SetJisuu stores "0.#" text, so 12 prints as "12" and 4.5 as "4.5".
                            SetJisuu(dtrNew, "MHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RHyojun);
                            SetJisuu(dtrNew, "MZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RRuikei);
                            SetJisuu(dtrNew, "MNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RZansu);
                            // SintyokuWaru with true multiplies by 100 and rounds away from zero:
                            // 0.845 gives 84.5, then 85, stored as "85%".
                            dtrNew["MSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.RTasseiValue, true).ToString() + "%";
                            // The G and N figures repeat the M pattern with the G and N values of
                            // the same record.
                            SetJisuu(dtrNew, "GHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GHyojun);
                            SetJisuu(dtrNew, "GZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GRuikei);
                            SetJisuu(dtrNew, "GNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GZansu);
                            dtrNew["GSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.GTasseiValue, true).ToString() + "%";
                            SetJisuu(dtrNew, "NHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NHyojun);
                            SetJisuu(dtrNew, "NZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NRuikei);
                            SetJisuu(dtrNew, "NNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NZansu);
                            dtrNew["NSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.NTasseiValue, true).ToString() + "%";
                            mSubCount += 1;
                        }
                        else
                        {
                            // A subject group with N sub-subjects takes N + 1 slots: one per
                            // sub-subject and then its total.
                            for (int wCount = 0; wCount < drMSubject.SubKamoku.Count; wCount++)
                            {
                                dtrNew["Subject" + mSubCount.ToString()] = drMSubject.SubKamoku[wCount].SubjectNm;
                                dtrNew["Kamoku" + mSubCount.ToString()] = drMSubject.SubjectNm;
                                // SubCount is N + 1, the height of the merged group cell. For a
                                // group starting at slot 3 with N = 2, MakeExcelFile merges A9 to
                                // A11: two sub-subject lines and the total.
                                dtrNew["SubCount" + mSubCount.ToString()] = (drMSubject.SubKamoku.Count + 1).ToString();
                                dtrNew["bolKeihyoji" + mSubCount.ToString()] = "0";
                                // Only the group's first slot is flagged, so the group name is
                                // written and merged once.
                                if (wCount == 0)
                                {
                                    dtrNew["SubFlag" + mSubCount.ToString()] = "1";
                                }
                                else
                                {
                                    dtrNew["SubFlag" + mSubCount.ToString()] = "0";
                                }

                                // Each sub-subject takes its own figures by its own sequence
                                // number.
                                var cJD_SYUUAN_PRINT = lstJD_SYUUAN_PRINT.FindData(drMSubject.SubKamoku[wCount].SubjectSeqNo);
                                SetJisuu(dtrNew, "MHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RHyojun);
                                SetJisuu(dtrNew, "MZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RRuikei);
                                SetJisuu(dtrNew, "MNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RZansu);
                                dtrNew["MSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.RTasseiValue, true).ToString() + "%";
                                SetJisuu(dtrNew, "GHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GHyojun);
                                SetJisuu(dtrNew, "GZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GRuikei);
                                SetJisuu(dtrNew, "GNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GZansu);
                                dtrNew["GSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.GTasseiValue, true).ToString() + "%";
                                SetJisuu(dtrNew, "NHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NHyojun);
                                SetJisuu(dtrNew, "NZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NRuikei);
                                SetJisuu(dtrNew, "NNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NZansu);
                                dtrNew["NSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.NTasseiValue, true).ToString() + "%";
                                mSubCount += 1;
                            }

                            // 教科データセット
                            dtrNew["Subject" + mSubCount.ToString()] = "合計";
                            // The group total slot sits under the same group name, so it falls
                            // inside the merged range started by the first sub-subject.
                            dtrNew["Kamoku" + mSubCount.ToString()] = drMSubject.SubjectNm;
                            dtrNew["SubCount" + mSubCount.ToString()] = (drMSubject.SubKamoku.Count + 1).ToString();
                            dtrNew["SubFlag" + mSubCount.ToString()] = "0";
                            // 0 here marks the group total as not aggregated, unlike the grand
                            // total's 1.
                            dtrNew["bolKeihyoji" + mSubCount.ToString()] = "0";
                            {
                                // 科目用の集計を利用する
                                var cJD_SYUUAN_PRINT = lstJD_SYUUAN_PRINT.FindKyokaGokei(drMSubject.SubjectSeqNo);
                                SetJisuu(dtrNew, "MHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RHyojun);
                                SetJisuu(dtrNew, "MZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RRuikei);
                                SetJisuu(dtrNew, "MNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RZansu);
                                dtrNew["MSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.RTasseiValue, true).ToString() + "%";
                                SetJisuu(dtrNew, "GHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GHyojun);
                                SetJisuu(dtrNew, "GZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GRuikei);
                                SetJisuu(dtrNew, "GNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GZansu);
                                dtrNew["GSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.GTasseiValue, true).ToString() + "%";
                                SetJisuu(dtrNew, "NHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NHyojun);
                                SetJisuu(dtrNew, "NZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NRuikei);
                                SetJisuu(dtrNew, "NNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NZansu);
                                dtrNew["NSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.NTasseiValue, true).ToString() + "%";
                            }

                            // This step moves past the total slot; the sub-subject loop has
                            // already moved past their slots.
                            mSubCount += 1;
                        }
                    }

                    {
                        // 総合データセット
                        dtrNew["Subject" + mSubCount.ToString()] = "総計";
                        // The grand total always takes the slot after the last subject; its empty
                        // Kamoku gives it a merged A:B name cell.
                        dtrNew["Kamoku" + mSubCount.ToString()] = string.Empty;
                        dtrNew["SubCount" + mSubCount.ToString()] = "0";
                        dtrNew["SubFlag" + mSubCount.ToString()] = "0";
                        dtrNew["bolKeihyoji" + mSubCount.ToString()] = "1";
                        // 総合は集計の値を利用。
                        {

                            // 総合計用
                            var cJD_SYUUAN_PRINT = lstJD_SYUUAN_PRINT.FindAllTotal();
                            SetJisuu(dtrNew, "MHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RHyojun);
                            SetJisuu(dtrNew, "MZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RRuikei);
                            SetJisuu(dtrNew, "MNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.RZansu);
                            dtrNew["MSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.RTasseiValue, true).ToString() + "%";
                            SetJisuu(dtrNew, "GHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GHyojun);
                            SetJisuu(dtrNew, "GZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GRuikei);
                            SetJisuu(dtrNew, "GNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.GZansu);
                            dtrNew["GSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.GTasseiValue, true).ToString() + "%";
                            SetJisuu(dtrNew, "NHyouzyun" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NHyojun);
                            SetJisuu(dtrNew, "NZissi" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NRuikei);
                            SetJisuu(dtrNew, "NNokori" + mSubCount.ToString(), cJD_SYUUAN_PRINT.NZansu);
                            dtrNew["NSintyoku" + mSubCount.ToString()] = SintyokuWaru(cJD_SYUUAN_PRINT.NTasseiValue, true).ToString() + "%";
                        }

                        // mSubCount is now the grand total's slot, so it counts every filled slot.
                        // Three plain subjects and one group of two give slots 1 to 7, and the
                        // count is "7".
                        dtrNew["KamokuCount"] = mSubCount.ToString();
                        // One row is added per list position from FromID to ToID, in order, so
                        // sheet i matches position FromID + i.
                        dt.Rows.Add(dtrNew);
                    }
                }

                // The return runs before the finally block, so the connection is closed even on
                // success.
                return dt;
            }
            finally
            {
                // The argument true is passed on every exit path, including when an exception is
                // thrown.
                ComDB.DBGlobal.G_DB.DisConnect(true);
            }
        }

        /// <summary>Excelファイルを出力する</summary>
        private void ProcExcel()
        {
            // 選択された担任クラスを設定。Excel出力の時に利用する
            DataTable dt = ((DataTable)lstNenClass.DataSource).Copy();
            // Gakisei is read from the selected row before the dialog; a SelectedIndex of -1 would
            // fail here. MakeExcelFile names the term 前期 or 後期 when this value is 2, and N学期
            // otherwise.
            string mGakisei = dt.Rows[lstNenClass.SelectedIndex]["Gakisei"].ToString();
            int pFromID;
            int pToID;
            ComShare.CS.clsCst.rptKbn pRptKbn;
            // The dialog works on the copy, and the finally block disposes it whether the dialog
            // is cancelled, completes or throws.
            try
            {
                using (var f_WHERE = new F_WHERE())
                {
                    f_WHERE.dt1 = dt;
                    f_WHERE.PrintMode = false;
                    // Cancel leaves through the using and the finally block, so the form and the
                    // copy are both disposed and nothing is written.
                    if (f_WHERE.ShowDialog() == DialogResult.Cancel)
                    {
                        return;
                    }

                    // The range and report kind are read while the dialog is still alive, before
                    // the using block disposes it.
                    pFromID = f_WHERE.FromID;
                    pToID = f_WHERE.ToID;
                    pRptKbn = f_WHERE.SelectRptKbn;
                }
            }
            finally
            {
                dt.Dispose();
            }

            string mPrint_Class;
            // 学級数分印刷 names the file after the selected row only; any other kind names it after the
            // first and last rows of the range.
            if (pRptKbn == ComShare.CS.clsCst.rptKbn.学級数分印刷)
            {
                mPrint_Class = ((DataTable)lstNenClass.DataSource).Rows[lstNenClass.SelectedIndex]["HyoujiNM3"].ToString();
            }
            else
            {
                // The text between the names supplies the inner brackets, so rows shown as "1年 2組"
                // and "1年 3組" give the name "時数一覧表（1年 2組）～（1年 3組）.xlsx".
                mPrint_Class = ((DataTable)lstNenClass.DataSource).Rows[pFromID]["HyoujiNM3"].ToString() + "）～（" + ((DataTable)lstNenClass.DataSource).Rows[pToID]["HyoujiNM3"].ToString();
            }

            string mFileName = string.Format(EXL_SAVE_FILE, mPrint_Class);
            // The save dialog starts from the template name and the proposed file name.
            string mStrFilePath = ComShare.clsUtil.ExcelSaveFileDialog(this, EXL_TMP_FILE, mFileName);
            // A null or empty path skips both the output and the message.
            if (!string.IsNullOrEmpty(mStrFilePath))
            {
                // Excel出力処理(テンプレートファイルは「EXL_TMP_FILE」)
                MakeExcelFile(mStrFilePath, (int)pRptKbn, pFromID, pToID, int.Parse(mGakisei));

                // メッセージ表示(XXXXファイルに出力しました)
                ComShare.MS.clsMsg.ShowMessage(this, ComShare.MS.clsMsg.メッセージID.Excel形式ファイル出力);
            }
        }
    }
}
