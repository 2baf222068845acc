/*
 * Imports a comma-separated stock and demand file into the 在庫_需要状況ヘダー and 在庫_需要状況明細 tables,
 * reading the file twice. The first pass only counts records and checks that each has exactly
 * C_在庫需要状況_項目数 fields. The first bad record stops the import with code X001, before the database
 * is opened. The second pass runs inside one ADO transaction. On the first row of each store and
 * supplier GLN pair, it deletes that pair's existing headers and details, then writes header and
 * detail rows for the file's rows. Every statement is built by Fs_コマンド作成 with positional
 * parameters, and any exception rolls the whole import back with code X999.
 */
using System;
using System.Linq;
using System.Text;

using ADODB;
using Microsoft.VisualBasic;
using Microsoft.VisualBasic.CompilerServices;
using OBDATEC.FW.SystemInfo;

namespace OBDATEC.GV.I90140
{
    /// <summary>
    /// All members are static. The Fs_ helpers take the already-open connection, so every statement
    /// they run joins the transaction begun in StockDemandUpdate.
    /// </summary>
    public class clsStockDemandUpdate
    {
        /// <summary>
        /// Zero-based field positions within one CSV record. Only positions 21 to 58 are read; the
        /// fields before position 21 are counted but never used here.
        /// </summary>
        private enum 在庫需要状況メッセージ
        {
            百貨店企業ＧＬＮ = 21,
            百貨店企業コード = 22,
            百貨店企業名 = 23,
            仕入企業ＧＬＮ = 24,
            仕入企業コード = 25,
            仕入企業名 = 26,
            直接納品先ＧＬＮ = 27,
            直接納品場所名 = 28,
            仕入企業事業所ＧＬＮ = 29,
            仕入企業事業所コード = 30,
            データ処理番号１ = 31,
            販売場所コード = 32,
            品別番号 = 33,
            百貨店商品コード = 34,
            百貨店商品補助コード = 35,
            取引条件コード = 36,
            仕入区分 = 37,
            在庫日付 = 38,
            帳簿在庫数量 = 39,
            棚調在庫数量 = 40,
            商品コード_ＧＴＩＮ = 41,
            取引先型番 = 42,
            取引先型番補助 = 43,
            商品名称 = 44,
            商品名称半角カナ = 45,
            メーカーカラーコード = 46,
            カラー名称半角カナ = 47,
            カラー名称 = 48,
            メーカーサイズコード = 49,
            サイズ名称半角カナ = 50,
            サイズ名称 = 51,
            小売指示売単価税抜 = 52,
            小売指示売単価税込 = 53,
            メーカー希望小売価格税抜 = 54,
            メーカー希望小売価格税込 = 55,
            データ処理番号２ = 56,
            納入希望日 = 57,
            納入希望数量 = 58
        }
        /// <summary>
        /// One more than the highest position, 58. A record with any other field count fails the
        /// first pass, so every index used in the second pass is in range.
        /// </summary>
        private const long C_在庫需要状況_項目数 = 59;

        /// <summary>
        /// 在庫・需要状況データ取込処理
        /// </summary>
        public static clsSystemStructure.処理結果 StockDemandUpdate(string 処理ファイル名)
        {
            // ReturnCode ends as X000 on success, X001 on a bad field count, or X999 on an
            // exception.
            clsSystemStructure.処理結果 rtn = new clsSystemStructure.処理結果();

            // Set only by the field-count check. When it is true, the second pass and all database
            // work are skipped.
            bool Check_ERR = false;
            // Total records found in the first pass. The second pass uses it as the denominator
            // for its percentage.
            long msgcnt = 0;
            // Counts only rows that reached the detail insert. It is reported only on the
            // exception path.
            long updcnt = 0;
            // Counts every row read in the second pass, including rows with a blank delivery date.
            // It is the success-path ExecCount.
            long line = 0;
            // Has no total during the first pass, so it simply cycles from 0 to 100 to show
            // activity.
            int progress = 0;
            // The store/supplier pairs whose old headers and lines this file has cleared.
            HashSet<string> HeaderDeleteKeys = new HashSet<string>();

            // Shown before any work, and closed on both the success and the exception paths.
            frmProgress frmProgress = new frmProgress();
            frmProgress.Show();
            frmProgress.Lbl_状況.Text = "在庫・需要状況データチェック中";
            frmProgress.Refresh();

            rtn.ExecCount = 0;
            rtn.ReturnCode = "";
            rtn.ErrorMessage = "";

            Microsoft.VisualBasic.FileIO.TextFieldParser TFparser = null;
            Connection CN = null;
            try
            {
                // Encoding.Default reads the file in the system's ANSI code page rather than
                // UTF-8.
                TFparser = new Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default);
                TFparser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited;
                TFparser.SetDelimiters(",");

                // 1)事前データチェック
                while (TFparser.EndOfData == false)
                {
                    msgcnt++;

                    string[] row = TFparser.ReadFields();
                    // Only the count is checked; field contents are validated later, by the
                    // conversions that throw.
                    if (row.Count() != C_在庫需要状況_項目数)
                    {
                        // 項目数が正しくありません
                        Check_ERR = true;
                        rtn.ExecCount = 0;
                        rtn.ReturnCode = "X001";
                        // For example, a third record with 58 fields yields a message starting
                        // "3レコード目" that ends "(項目数:58)".
                        rtn.ErrorMessage = msgcnt + "レコード目の項目数が正しくありません。(項目数:" + row.Count() + ")";
                        break;
                    }

                    //進捗報告
                    progress++;
                    // Wraps the value back to 0 after 100, keeping it inside the bar's range.
                    if (progress > 100)
                    {
                        progress = 0;
                    }
                    frmProgress.pgb_進行状況.Value = progress;
                    frmProgress.pgb_進行状況.Refresh();
                }// while (TFparser.EndOfData == False)

                // A fresh parser is created for the second pass, because this one cannot be
                // rewound.
                TFparser.Close();

                // 2)更新処理
                if (Check_ERR == false)
                {
                    TFparser = new Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default);
                    TFparser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited;
                    TFparser.SetDelimiters(",");

                    string Before百貨店企業ＧＬＮ = string.Empty;
                    string Before仕入企業ＧＬＮ = string.Empty;
                    string Before直接納品先ＧＬＮ = string.Empty;
                    string Before品別番号 = string.Empty;
                    string Before商品コード_ＧＴＩＮ = string.Empty;

                    //接続先(ADODB.Connection
                    CN = new ADODB.Connection();
                    // Connection string comes from clsAppConfig; opening happens only after the
                    // whole file has passed its check.
                    CN.Open(clsAppConfig.GetDB接続文字列());
                    // Every delete, insert and replace from here to CommitTrans is one unit, so a
                    // failure partway leaves the tables as they were.
                    CN.BeginTrans();

                    while (TFparser.EndOfData == false)
                    {
                        string[] row = TFparser.ReadFields();

                        // 主キー単位での初回読込みの場合はヘダー情報、明細情報を一括削除
                        if (HeaderDeleteKeys.Add(row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ] + "," + row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ]))
                        {
                            // Runs before any write for the pair, so rows this file writes for the
                            // pair later are never removed. Pairs absent from the file are left
                            // untouched.
                            Fs_在庫_需要状況ヘダー削除(CN, row);
                            Fs_在庫_需要状況明細削除(CN, row);
                        }

                        // 在庫_需要状況ヘダー登録更新
                        if (Before百貨店企業ＧＬＮ != row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ] |
                            Before仕入企業ＧＬＮ != row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ] |
                            Before直接納品先ＧＬＮ != row[(int)在庫需要状況メッセージ.直接納品先ＧＬＮ] |
                            Before品別番号 != row[(int)在庫需要状況メッセージ.品別番号] |
                            Before商品コード_ＧＴＩＮ != row[(int)在庫需要状況メッセージ.商品コード_ＧＴＩＮ])
                        {
                            // The helper queries the full five-column key itself and decides
                            // whether to insert, replace or leave the header.
                            Fs_在庫_需要状況ヘダー登録更新(CN, row);
                        }

                        // 在庫_需要状況明細登録
                        if (Strings.Trim(row[(int)在庫需要状況メッセージ.納入希望日]) != "")
                        {
                            //納入希望日がブランクの場合は明細情報はスキップ
                            Fs_在庫_需要状況明細登録(CN, row);
                            // Counts calls, not inserts; a row whose detail key already exists
                            // still adds one.
                            updcnt++;   //取込データ件数カウント
                        }

                        // Feeds the percentage below. For example, with msgcnt 250, row 125 gives
                        // 125 / 250 * 100 = 50, and the last row gives 100.
                        line++;   //読込みレコード件数カウント

                        //進捗報告
                        frmProgress.pgb_進行状況.Value = (int)Math.Round((double)line / msgcnt * 100);
                        frmProgress.pgb_進行状況.Refresh();
                    }// while (TFparser.EndOfData == False)

                    // Releases the pessimistic locks taken by the recordsets and makes the
                    // clearing and all inserts visible together.
                    CN.CommitTrans();
                    CN.Close();

                    TFparser.Close();

                    // On success this is the number of records read, not the number of details
                    // inserted.
                    rtn.ExecCount = line;
                    rtn.ReturnCode = "X000";
                    rtn.ErrorMessage = "正常終了";
                }

                frmProgress.Close();
            }
            catch (Exception ex)
            {
                // The file is closed, and the writes made so far are rolled back, releasing their
                // locks.
                if (TFparser != null) TFparser.Close();
                // The state check covers failures before or during Open, when there is no open
                // transaction to roll back.
                if (CN != null && CN.State == (int)ObjectStateEnum.adStateOpen)
                {
                    CN.RollbackTrans();
                    CN.Close();
                }
                // Reports the exception before the form closes; the error code and message are
                // also returned to the caller.
                frmProgress.CsShowExceptionMessage(ex);
                frmProgress.Close();

                // On failure, ExecCount holds the number of detail rows added before the error, now
                // rolled back. On success it holds the number of rows read.
                rtn.ExecCount = updcnt;
                rtn.ReturnCode = "X999";
                rtn.ErrorMessage = "例外発生:" + ex.Message;
            }

            return rtn;
        }

        /// <summary>
        /// パラメータ付きコマンド作成
        /// </summary>
        private static Command Fs_コマンド作成(ADODB.Connection CN, string targetSql, params object[] values)
        {
            // Builds an ADO text command whose "?" placeholders are bound to the given values by
            // position.
            Command cmd = new Command();
            cmd.ActiveConnection = CN;
            cmd.CommandText = targetSql;
            cmd.CommandType = CommandTypeEnum.adCmdText;

            // Values are appended in call order, so callers must pass them in the same order as
            // the "?" marks in their SQL.
            foreach (object value in values)
            {
                if (value is DateTime)
                {
                    // DateTime values go as adDate, so the provider compares them as dates, not as
                    // text.
                    cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adDate, ParameterDirectionEnum.adParamInput, 0, value));
                }
                else
                {
                    // Any other value becomes a string. A non-string, such as a number or null, is
                    // sent as an empty string.
                    string text = value as string ?? string.Empty;
                    // Declared size is the text length, kept at least 1 so an empty string still
                    // gets a nonzero size.
                    cmd.Parameters.Append(cmd.CreateParameter("", DataTypeEnum.adVarWChar, ParameterDirectionEnum.adParamInput, Math.Max(text.Length, 1), text));
                }
            }

            return cmd;
        }

        /// <summary>
        /// 在庫・需要状況ヘダー削除
        /// </summary>
        private static void Fs_在庫_需要状況ヘダー削除(ADODB.Connection CN, string[] row)
        {
            System.Text.StringBuilder sb = new System.Text.StringBuilder();
            string targetSql = string.Empty;

            // Clears every header of the store and supplier pair, regardless of delivery location,
            // item number or GTIN.
            sb.Append("DELETE FROM 在庫_需要状況ヘダー ");
            sb.Append("WHERE  百貨店企業ＧＬＮ     = ? AND ");
            sb.Append("       仕入企業ＧＬＮ       = ?");

            targetSql = sb.ToString();
            Command cmd = Fs_コマンド作成(CN, targetSql,
                row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ],
                row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ]);
            // Passing Missing.Value makes Execute use the parameters already appended. Options -1
            // leaves the command type as set; the affected-row count is discarded.
            object parameters = System.Reflection.Missing.Value;
            cmd.Execute(out _, ref parameters, -1);
        }

        /// <summary>
        /// 在庫・需要状況明細削除
        /// </summary>
        private static void Fs_在庫_需要状況明細削除(ADODB.Connection CN, string[] row)
        {
            System.Text.StringBuilder sb = new System.Text.StringBuilder();
            string targetSql = string.Empty;

            // Same pair-wide scope as the header delete, so the pair's details are removed
            // whatever their delivery dates.
            sb.Append("DELETE FROM 在庫_需要状況明細 ");
            sb.Append("WHERE  百貨店企業ＧＬＮ     = ? AND ");
            sb.Append("       仕入企業ＧＬＮ       = ?");

            targetSql = sb.ToString();
            Command cmd = Fs_コマンド作成(CN, targetSql,
                row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ],
                row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ]);
            object parameters = System.Reflection.Missing.Value;
            cmd.Execute(out _, ref parameters, -1);
        }

        /// <summary>
        /// 在庫・需要状況ヘダー登録更新
        /// </summary>
        private static void Fs_在庫_需要状況ヘダー登録更新(ADODB.Connection CN, string[] row)
        {
            System.Text.StringBuilder sb = new System.Text.StringBuilder();
            string targetSql = string.Empty;

            Recordset RS = new Recordset();

            // Looks up the header by its five-column key, the same columns the second pass
            // compares between rows.
            sb.Append("SELECT * FROM 在庫_需要状況ヘダー ");        	
            sb.Append("WHERE  百貨店企業ＧＬＮ     = ? AND ");
            sb.Append("       仕入企業ＧＬＮ       = ? AND ");
            sb.Append("       直接納品先ＧＬＮ     = ? AND ");
            sb.Append("       品別番号             = ? AND ");
            sb.Append("       商品コード_ＧＴＩＮ  = ?");
            targetSql = sb.ToString();

            // GTIN passes through decimal and back to string, which drops leading zeros (for
            // example "0049" becomes "49") and throws on non-numeric text.
            Command cmd = Fs_コマンド作成(CN, targetSql,
                row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ],
                row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ],
                row[(int)在庫需要状況メッセージ.直接納品先ＧＬＮ],
                row[(int)在庫需要状況メッセージ.品別番号],
                Conversions.ToString(Conversions.ToDecimal(row[(int)在庫需要状況メッセージ.商品コード_ＧＴＩＮ])));

            // A dynamic, pessimistically locked cursor on CN makes the result updatable inside the
            // open transaction.
            RS.Open(cmd, System.Reflection.Missing.Value, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic, -1);

            //現存する在庫_需要状況ヘダーの在庫日付が新着なら過去情報削除
            bool deleteFLG = false;
            // Only a stored 在庫日付 strictly earlier than the file's replaces the header. An equal or
            // later stored date keeps the existing header, and nothing is written. DateTime.Parse
            // uses the current culture.
            if (RS.EOF == false && DateTime.Compare(Convert.ToDateTime(RS.Fields["在庫日付"].Value), DateTime.Parse(row[(int)在庫需要状況メッセージ.在庫日付])) < 0)
            {
                RS.Delete(AffectEnum.adAffectCurrent);
                // After Delete the cursor still sits on the deleted record, so EOF stays false;
                // this flag carries the decision to insert.
                deleteFLG = true;
            }

            //該当在庫_需要状況ヘダーなし、あるいは過去情報削除済みなら登録
            if (RS.EOF == true || deleteFLG)
            {
                // Every column below is filled from the current row, so a replaced header keeps
                // nothing from the deleted one.
                RS.AddNew(System.Reflection.Missing.Value, System.Reflection.Missing.Value);

                RS.Fields["百貨店企業ＧＬＮ"].Value = row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ];
                RS.Fields["百貨店企業コード"].Value = row[(int)在庫需要状況メッセージ.百貨店企業コード];
                RS.Fields["百貨店企業名"].Value = row[(int)在庫需要状況メッセージ.百貨店企業名];
                RS.Fields["仕入企業ＧＬＮ"].Value = row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ];
                RS.Fields["仕入企業コード"].Value = row[(int)在庫需要状況メッセージ.仕入企業コード];
                RS.Fields["仕入企業名"].Value = row[(int)在庫需要状況メッセージ.仕入企業名];
                RS.Fields["直接納品先ＧＬＮ"].Value = row[(int)在庫需要状況メッセージ.直接納品先ＧＬＮ];
                RS.Fields["直接納品場所名"].Value = row[(int)在庫需要状況メッセージ.直接納品場所名];
                RS.Fields["販売場所コード"].Value = row[(int)在庫需要状況メッセージ.販売場所コード];
                RS.Fields["品別番号"].Value = row[(int)在庫需要状況メッセージ.品別番号];
                RS.Fields["百貨店商品コード"].Value = row[(int)在庫需要状況メッセージ.百貨店商品コード];
                RS.Fields["百貨店商品補助コード"].Value = row[(int)在庫需要状況メッセージ.百貨店商品補助コード];
                RS.Fields["取引条件コード"].Value = row[(int)在庫需要状況メッセージ.取引条件コード];
                RS.Fields["仕入区分"].Value = row[(int)在庫需要状況メッセージ.仕入区分];
                // Stored as the raw text; the provider converts it to the column's type.
                RS.Fields["在庫日付"].Value = row[(int)在庫需要状況メッセージ.在庫日付];
                // A blank or whitespace-only quantity is stored as NULL. Otherwise the raw text is
                // left for the provider to convert.
                RS.Fields["帳簿在庫数量"].Value = Interaction.IIf(Strings.Trim(row[(int)在庫需要状況メッセージ.帳簿在庫数量]) == "", System.DBNull.Value, row[(int)在庫需要状況メッセージ.帳簿在庫数量]);
                // The file's 棚調在庫数量 field fills the 棚卸在庫数量 column.
                RS.Fields["棚卸在庫数量"].Value = Interaction.IIf(Strings.Trim(row[(int)在庫需要状況メッセージ.棚調在庫数量]) == "", System.DBNull.Value, row[(int)在庫需要状況メッセージ.棚調在庫数量]);
                // Uses the same normalized GTIN as the lookup, so later lookups for this key find
                // the row.
                RS.Fields["商品コード_ＧＴＩＮ"].Value = Conversions.ToString(Conversions.ToDecimal(row[(int)在庫需要状況メッセージ.商品コード_ＧＴＩＮ]));
                RS.Fields["取引先型番"].Value = row[(int)在庫需要状況メッセージ.取引先型番];
                RS.Fields["取引先型番補助"].Value = row[(int)在庫需要状況メッセージ.取引先型番補助];
                RS.Fields["商品名称"].Value = row[(int)在庫需要状況メッセージ.商品名称];
                RS.Fields["商品名称半角カナ"].Value = row[(int)在庫需要状況メッセージ.商品名称半角カナ];
                RS.Fields["メーカーカラーコード"].Value = row[(int)在庫需要状況メッセージ.メーカーカラーコード];
                RS.Fields["カラー名称半角カナ"].Value = row[(int)在庫需要状況メッセージ.カラー名称半角カナ];
                RS.Fields["カラー名称"].Value = row[(int)在庫需要状況メッセージ.カラー名称];
                RS.Fields["メーカーサイズコード"].Value = row[(int)在庫需要状況メッセージ.メーカーサイズコード];
                RS.Fields["サイズ名称半角カナ"].Value = row[(int)在庫需要状況メッセージ.サイズ名称半角カナ];
                RS.Fields["サイズ名称"].Value = row[(int)在庫需要状況メッセージ.サイズ名称];
                RS.Fields["小売指示売単価税抜"].Value = Interaction.IIf(Strings.Trim(row[(int)在庫需要状況メッセージ.小売指示売単価税抜]) == "", System.DBNull.Value, row[(int)在庫需要状況メッセージ.小売指示売単価税抜]);
                RS.Fields["小売指示売単価税込"].Value = Interaction.IIf(Strings.Trim(row[(int)在庫需要状況メッセージ.小売指示売単価税込]) == "", System.DBNull.Value, row[(int)在庫需要状況メッセージ.小売指示売単価税込]);
                RS.Fields["メーカー希望小売価格税抜"].Value = Interaction.IIf(Strings.Trim(row[(int)在庫需要状況メッセージ.メーカー希望小売価格税抜]) == "", System.DBNull.Value, row[(int)在庫需要状況メッセージ.メーカー希望小売価格税抜]);
                RS.Fields["メーカー希望小売価格税込"].Value = Interaction.IIf(Strings.Trim(row[(int)在庫需要状況メッセージ.メーカー希望小売価格税込]) == "", System.DBNull.Value, row[(int)在庫需要状況メッセージ.メーカー希望小売価格税込]);
                // Both timestamps are set to now, because this path always writes a new row, even
                // when it replaces an older header.
                RS.Fields["初回作成日"].Value = System.DateTime.Now;
                RS.Fields["最終更新日"].Value = System.DateTime.Now;

                //更新
                RS.Update(System.Reflection.Missing.Value, System.Reflection.Missing.Value);
            }

            //後始末
            RS.Close();
        }

        /// <summary>
        /// 在庫・需要状況明細登録
        /// </summary>
        private static void Fs_在庫_需要状況明細登録(ADODB.Connection CN, string[] row)
        {
            System.Text.StringBuilder sb = new System.Text.StringBuilder();
            string targetSql = string.Empty;

            // Same recordset pattern as the header helper, but this one never replaces an existing
            // row.
            Recordset RS = new Recordset();

            // Key adds the delivery date to the header's five columns, giving one detail per date.
            sb.Append("SELECT * FROM 在庫_需要状況明細 ");        	
            sb.Append("WHERE  百貨店企業ＧＬＮ     = ? AND ");
            sb.Append("       仕入企業ＧＬＮ       = ? AND ");
            sb.Append("       直接納品先ＧＬＮ     = ? AND ");
            sb.Append("       品別番号             = ? AND ");
            sb.Append("       商品コード_ＧＴＩＮ  = ? AND ");
            sb.Append("       納入希望日           = ?");
            targetSql = sb.ToString();

            // Delivery date is bound as a DateTime, so it compares as a date. A text that cannot
            // be parsed throws and rolls back the import.
            Command cmd = Fs_コマンド作成(CN, targetSql,
                row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ],
                row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ],
                row[(int)在庫需要状況メッセージ.直接納品先ＧＬＮ],
                row[(int)在庫需要状況メッセージ.品別番号],
                Conversions.ToString(Conversions.ToDecimal(row[(int)在庫需要状況メッセージ.商品コード_ＧＴＩＮ])),
                DateTime.Parse(row[(int)在庫需要状況メッセージ.納入希望日]));

            // Locks the matched detail until the transaction ends.
            RS.Open(cmd, System.Reflection.Missing.Value, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic, -1);

            //該当在庫_需要状況明細情報なしは登録（あれば何もしない）
            if (RS.EOF == true)
            {
                // Reached only when no detail has this key. If the file repeats a key, the first
                // row's quantity is kept.
                RS.AddNew(System.Reflection.Missing.Value, System.Reflection.Missing.Value);

                RS.Fields["百貨店企業ＧＬＮ"].Value = row[(int)在庫需要状況メッセージ.百貨店企業ＧＬＮ];
                RS.Fields["仕入企業ＧＬＮ"].Value = row[(int)在庫需要状況メッセージ.仕入企業ＧＬＮ];
                RS.Fields["直接納品先ＧＬＮ"].Value = row[(int)在庫需要状況メッセージ.直接納品先ＧＬＮ];
                RS.Fields["品別番号"].Value = row[(int)在庫需要状況メッセージ.品別番号];
                RS.Fields["商品コード_ＧＴＩＮ"].Value = Conversions.ToString(Conversions.ToDecimal(row[(int)在庫需要状況メッセージ.商品コード_ＧＴＩＮ]));
                RS.Fields["納入希望日"].Value = row[(int)在庫需要状況メッセージ.納入希望日];
                // A blank quantity becomes NULL, the same way as the header's numeric fields.
                RS.Fields["納入希望数量"].Value = Interaction.IIf(Strings.Trim(row[(int)在庫需要状況メッセージ.納入希望数量]) == "", System.DBNull.Value, row[(int)在庫需要状況メッセージ.納入希望数量]);
                RS.Fields["初回作成日"].Value = System.DateTime.Now;
                RS.Fields["最終更新日"].Value = System.DateTime.Now;
                
                //更新
                RS.Update(System.Reflection.Missing.Value, System.Reflection.Missing.Value);
            }

            //後始末
            RS.Close();
        }
    }
}
