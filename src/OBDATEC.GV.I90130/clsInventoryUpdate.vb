' Imports a comma-separated store-stock file into two database tables. The first is a latest-stock
' table keyed by department-store GLN, supplier GLN, store GLN, 品別番号 and a derived product code;
' the second is a history table with the same key plus the stock date. InventoryUpdate reads the
' file twice. The first pass only counts records and checks that each has exactly 56 fields. Only
' if every record passes does a second pass open an ADO connection and, inside one transaction,
' hand each record to Fs_最新店頭在庫登録更新 and then Fs_店頭在庫履歴登録, each of which inserts a row when its key
' finds none and otherwise overwrites the found row.
Imports ADODB
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' 店頭在庫メッセージ values are zero-based indexes into the array returned by ReadFields, running from 21
''' for the first member to 55 for the last; the 56-field check in InventoryUpdate is what
''' guarantees index 55 exists before either routine reads a row.
''' </summary>
Public Class clsInventoryUpdate
    ' --*************************************************************************************************
    ' -- クラス   名：  クラス
    ' -- プログラム名：  在庫データの取り込み
    ' -- 処理説明    ：  指定されたファイルの情報を登録する
    ' --
    ' -- 作  成  日： 2015/09/30
    ' -- 最  終  更： 2015/09/30
    ' --*************************************************************************************************
    ' ------------------------------------------------------------------------------------
    ' 店頭在庫メッセージ(GTS_StorePositionStock)定数
    ' ------------------------------------------------------------------------------------
    Private Const C_店頭在庫_項目数 As Long = 56

    ' ------------------------------------------------------------------------------------
    ' 店頭在庫メッセージ
    ' ------------------------------------------------------------------------------------
    Private Enum 店頭在庫メッセージ
        百貨店企業ＧＬＮ = 21                            '  1 GLN(21)  [KEY]
        百貨店企業コード                               '  2 String(13) [KEY]
        百貨店企業名                                   '  3 String( 4)
        仕入企業ＧＬＮ                                 '  4 GLN(21)  [KEY]
        仕入企業コード                                 '  5 String(13) [KEY]
        仕入企業名                                     '  6 String( 4)
        在庫店舗ＧＬＮ                                 '  7 GLN(21)  [KEY]
        在庫店舗名                                     '  8 String( 4)
        仕入企業事業所ＧＬＮ                           '  9 GLN(21) [KEY]
        仕入企業事業所コード                           ' 10 String(13) [KEY]
        データ処理番号                                 ' 11 Long( 9)
        販売場所コード                                 ' 12 String( 1)
        品別番号                                       ' 13 String( 4) [KEY]
        百貨店商品コード                               ' 14 String(20) [KEY]
        百貨店商品補助コード                           ' 15 String(20)
        取引条件コード                                 ' 16 String( 4) [KEY]
        仕入区分                                       ' 17 String( 1)
        在庫日付                                       ' 18 Day       [KEY]
        帳簿在庫数量                                   ' 19 Long( 5)
        棚調在庫数量                                   ' 20 Long( 5)
        商品コード_ＧＴＩＮ                            ' 21 GTINCode(16/17)
        '* GTINCodeは、インタフェース仕様書のデータタイプがGTIN(16/17) StringまたはLongにて定義
        取引先型番                                     ' 22 String(16)
        取引先型番補助                                 ' 23 String( 4)
        商品名称                                       ' 24 String(60)
        商品名称半角カナ                               ' 25 String(30)
        メーカーカラーコード                           ' 26 String( 5)
        カラー名称半角カナ                             ' 27 String( 5)
        カラー名称                                     ' 28 String(20)
        メーカーサイズコード                           ' 29 String( 5)
        サイズ名称半角カナ                             ' 30 String( 6)
        サイズ名称                                     ' 31 String(20)
        小売指示売単価税抜                             ' 32 Long(13)
        小売指示売単価税込                             ' 33 Long(13)
        メーカー希望小売価格税抜                       ' 34 Long(13)
        メーカー希望小売価格税込                       ' 35 Long(13)
    End Enum

    ''' <summary>
    ''' Returns one of three results. X000 carries the number of records written; X001 carries
    ''' ExecCount 0 when a record has the wrong field count, and no database work happens then; X999
    ''' is returned when any exception is thrown, after the open transaction is rolled back.
    ''' </summary>
    Public Shared Function InventoryUpdate(ByVal 処理ファイル名 As String) As clsSystemStructure.処理結果
        ' Ret is an error flag: it turns True only when the check pass finds a bad record, and
        ' False lets the main pass run.
        Dim Ret As Boolean = False
        ' After a clean check pass this is the total record count, used as the progress
        ' denominator in the main pass; after a failure it is the number of the offending record.
        Dim 処理件数 As Long = 0
        Dim 更新件数 As Long = 0
        ' The check pass has no total to measure against, so this counter only cycles to show
        ' activity.
        Dim プログレスカウンタ As Integer = 0
        Dim objfrmProgress As New frmProgress
        objfrmProgress.Show()
        objfrmProgress.Lbl_状況.Text = "店頭在庫データチェック中"
        ' Work runs on the UI thread without yielding, so each label or bar change needs an
        ' explicit Refresh to be painted.
        objfrmProgress.Refresh()

        Dim rtn As New clsSystemStructure.処理結果
        rtn.ExecCount = 0
        rtn.ReturnCode = ""
        rtn.ErrorMessage = ""

        Dim fp As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim CN As Connection = Nothing
        Try
            ' Encoding.Default is the system ANSI code page, so the file must be written in that
            ' encoding for the Japanese text fields to read correctly.
            fp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            With fp
                .TextFieldType = FileIO.FieldType.Delimited
                ' The parser's default quote handling still applies, so a comma inside a quoted
                ' field does not split it.
                .SetDelimiters(",")

                Do While (Not .EndOfData)
                    処理件数 += 1

                    'カンマ区切りでフィールドを配列で返す
                    Dim row As String() = .ReadFields()

                    ' 項目数チェック
                    If row.Count <> C_店頭在庫_項目数 Then
                        ' Stops at the first bad record without checking the rest: for example, a
                        ' third record with 55 fields yields a message naming record 3 and 項目数:55.
                        Ret = True
                        rtn.ExecCount = 0
                        rtn.ReturnCode = "X001"
                        rtn.ErrorMessage = 処理件数 & "レコード目の項目数が正しくありません。" & _
                                           "(項目数:" & row.Count & ")"
                        Exit Do
                    End If

                    ' プログレス処理
                    プログレスカウンタ += 1
                    ' Counts 1 to 100, then the 101st record resets the bar to 0 and the cycle
                    ' repeats.
                    If プログレスカウンタ > 100 Then プログレスカウンタ = 0
                    objfrmProgress.pgb_進行状況.Value = プログレスカウンタ
                    objfrmProgress.pgb_進行状況.Refresh()
                Loop
                ' The parser is forward-only, so it is closed here and a second one is opened to
                ' read the file again from the top.
                .Close()

                ' Reached with Ret False also for an empty file; the main pass then commits an
                ' empty transaction and returns X000 with a count of 0.
                If Ret = False Then
                    ' メイン処理
                    fp = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                    ' The outer With evaluated fp once and still refers to the closed parser, so a
                    ' new With is needed to bind the dot members to the new one.
                    With fp
                        .TextFieldType = FileIO.FieldType.Delimited
                        .SetDelimiters(",")

                        CN = New Connection
                        CN.Open(clsAppConfig.GetDB接続文字列)
                        ' A single transaction covers every record, so a failure on any record
                        ' undoes all earlier ones, and row locks are held until the commit.
                        CN.BeginTrans()
                        ' 読み込み
                        Do While (Not .EndOfData)
                            'テキストフィールドをフィールドの配列として読み込む
                            Dim row As String() = .ReadFields()
                            ' 業務処理
                            Fs_最新店頭在庫登録更新(CN, row)
                            ' Both routines use the same connection and therefore the same
                            ' transaction; the latest-stock write always comes before the history
                            ' write for a record.
                            Fs_店頭在庫履歴登録(CN, row)
                            ' カウンタのインクリメント
                            更新件数 += 1
                            ' プログレスバーの進捗
                            objfrmProgress.pgb_進行状況.Value = CInt((更新件数 / 処理件数) * 100)
                            ' 処理件数 is nonzero whenever this loop body runs, because the check pass
                            ' counted the same records; for example, record 150 of 600 sets the
                            ' bar to 25.
                            objfrmProgress.pgb_進行状況.Refresh()
                        Loop
                        ' The commit happens only after every record has been written to both
                        ' tables.
                        CN.CommitTrans()
                        CN.Close()
                        .Close()

                        ' Each counted record has been written to two tables, so this is a record
                        ' count, not a row count.
                        rtn.ExecCount = 更新件数
                        rtn.ReturnCode = "X000"
                        rtn.ErrorMessage = "正常終了"
                    End With
                End If
            End With
            ' Reached on both the X000 path and the X001 path; the Catch block closes the form
            ' itself.
            objfrmProgress.Close()

            InventoryUpdate = rtn

        Catch ex As Exception
            ' The file is closed, and the writes made so far are rolled back, releasing their locks.
            If fp IsNot Nothing Then fp.Close()
            ' The state check means a failed Open skips RollbackTrans and Close on a connection
            ' that never opened.
            If CN IsNot Nothing AndAlso CN.State = ObjectStateEnum.adStateOpen Then
                CN.RollbackTrans()
                CN.Close()
            End If
            objfrmProgress.CsShowExceptionMessage(ex)
            objfrmProgress.Close()

            ' This is the number of records handled before the exception, whose writes were rolled
            ' back above. An exception during the check pass leaves it at 0.
            rtn.ExecCount = 更新件数
            ' X999 distinguishes a thrown exception from the X001 field-count result.
            rtn.ReturnCode = "X999"
            rtn.ErrorMessage = "例外発生:" & ex.Message

            InventoryUpdate = rtn
        End Try
    End Function
#Region "Functions"
    ' ------------------------------------------------------------------------------------
    ' 最新店頭在庫テーブルの更新, 最新店頭在庫テーブルへ画面の情報をInsertする
    ' ------------------------------------------------------------------------------------
    Private Shared Sub Fs_最新店頭在庫登録更新(ByVal CN As Connection, ByVal row As String())

        ' SQL文の文字列を作成するStringBuilderオブジェクトを生成する
        Dim sb As New System.Text.StringBuilder()
        Dim SqlText As String = String.Empty

        ' Recordsetオブジェクトを作成する
        Dim RS As New Recordset()

        ' キー変数の宣言
        Dim 商品コード As String = String.Empty
        ' 単品ダラー区分 is "J" when the product is identified by GTIN or by supplier model number, and
        ' "D" when it is identified by department-store codes.
        Dim 単品ダラー区分 As String = String.Empty
        Dim GTIN As String = String.Empty

        ' 商品コードが指定されていない場合
        If Trim(row(店頭在庫メッセージ.商品コード_ＧＴＩＮ)) = "" Then
            ' With no GTIN, the key comes from the supplier model number plus color and size when
            ' a model number exists; for example, "AB12", "01" and "M" give "AB1201M". Otherwise
            ' it comes from the store product code, its sub-code and the terms code.
            GTIN = ""
            If Trim(row(店頭在庫メッセージ.取引先型番)) <> "" Then
                単品ダラー区分 = "J"
                商品コード = row(店頭在庫メッセージ.取引先型番) & row(店頭在庫メッセージ.メーカーカラーコード) & row(店頭在庫メッセージ.メーカーサイズコード)
            Else
                単品ダラー区分 = "D"
                商品コード = row(店頭在庫メッセージ.百貨店商品コード) & row(店頭在庫メッセージ.百貨店商品補助コード) & row(店頭在庫メッセージ.取引条件コード)
                ' When all three department fields are blank, the fixed text "設定なし" keeps the key
                ' from being empty, so every such record with the same other keys lands on one
                ' row.
                If Trim(商品コード) = "" Then
                    商品コード = "設定なし"
                End If
            End If
            ' 商品コードが指定されている場合
        Else
            ' CDec parses the GTIN, and assigning the result to a String writes it back as a
            ' number. Leading zeros are therefore dropped, so "0123" becomes "123", and a
            ' non-numeric value throws, which ends the run as X999.
            GTIN = CDec(row(店頭在庫メッセージ.商品コード_ＧＴＩＮ))
            ' For SQL
            単品ダラー区分 = "J"
            商品コード = CDec(row(店頭在庫メッセージ.商品コード_ＧＴＩＮ))
        End If

        ' レコードセットを検索するためのSQL文を設定する
        sb.Append("SELECT * FROM 最新店頭在庫_新 ")
        ' Single quotes are doubled so each value stays inside its quoted SQL literal. The key
        ' leaves out 在庫日付, so this table keeps one row per key, and each import overwrites it.
        sb.Append("WHERE  百貨店企業ＧＬＮ     = '" & Replace(row(店頭在庫メッセージ.百貨店企業ＧＬＮ), "'", "''") & "' AND ")
        sb.Append("       仕入企業ＧＬＮ       = '" & Replace(row(店頭在庫メッセージ.仕入企業ＧＬＮ), "'", "''") & "' AND ")
        sb.Append("       在庫店舗ＧＬＮ       = '" & Replace(row(店頭在庫メッセージ.在庫店舗ＧＬＮ), "'", "''") & "' AND ")
        sb.Append("       品別番号             = '" & Replace(row(店頭在庫メッセージ.品別番号), "'", "''") & "' AND ")
        sb.Append("       商品コード  = '" & Replace(商品コード, "'", "''") & "'")
        SqlText = sb.ToString

        ' レコードセットを作成する
        RS.Open(SqlText, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic)

        ' レコードセットが空の場合
        If RS.EOF Then
            ' レコードセットに新規レコードを挿入する
            RS.AddNew()
            ' In the insert branch, every column including the key columns is filled from the
            ' record.
            RS.Fields("百貨店企業ＧＬＮ").Value = row(店頭在庫メッセージ.百貨店企業ＧＬＮ)
            RS.Fields("百貨店企業コード").Value = row(店頭在庫メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(店頭在庫メッセージ.百貨店企業名)
            RS.Fields("仕入企業ＧＬＮ").Value = row(店頭在庫メッセージ.仕入企業ＧＬＮ)
            RS.Fields("仕入企業コード").Value = row(店頭在庫メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(店頭在庫メッセージ.仕入企業名)
            RS.Fields("在庫店舗ＧＬＮ").Value = row(店頭在庫メッセージ.在庫店舗ＧＬＮ)
            RS.Fields("在庫店舗名").Value = row(店頭在庫メッセージ.在庫店舗名)
            RS.Fields("品別番号").Value = row(店頭在庫メッセージ.品別番号)
            ' The stored 商品コード is the derived value, not a raw field, so later lookups match only
            ' if the derivation is unchanged.
            RS.Fields("商品コード").Value = 商品コード
            RS.Fields("単品ダラー区分").Value = 単品ダラー区分
            RS.Fields("百貨店商品コード").Value = row(店頭在庫メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(店頭在庫メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(店頭在庫メッセージ.取引条件コード)
            ' The date is assigned as the raw string, so its conversion to the column type is left
            ' to ADO and the provider.
            RS.Fields("在庫日付").Value = row(店頭在庫メッセージ.在庫日付)
            ' A blank or whitespace-only quantity becomes DBNull; any other value is assigned as
            ' its raw string, so "  " stores NULL and "12" stores "12".
            RS.Fields("帳簿在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.帳簿在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.帳簿在庫数量))
            ' The column 棚卸在庫数量 is filled from the message field 棚調在庫数量.
            RS.Fields("棚卸在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.棚調在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.棚調在庫数量))
            RS.Fields("仕入区分").Value = row(店頭在庫メッセージ.仕入区分)
            ' GTIN is an empty string when the record had none, and otherwise the number produced
            ' by CDec.
            RS.Fields("商品コード_ＧＴＩＮ").Value = GTIN
            ' その他情報(保管)
            RS.Fields("取引先型番").Value = row(店頭在庫メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(店頭在庫メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(店頭在庫メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(店頭在庫メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(店頭在庫メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(店頭在庫メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(店頭在庫メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(店頭在庫メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(店頭在庫メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(店頭在庫メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税込))
            RS.Fields("メーカー希望小売価格税抜").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税抜))
            RS.Fields("メーカー希望小売価格税込").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税込)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税込))

            ' Both timestamps are set on insert; the update branch changes only 最終更新日, so 初回作成日
            ' keeps the first import time.
            RS.Fields("初回作成日").Value = Now()
            RS.Fields("最終更新日").Value = Now()

            ' レコードセットが空でない場合
        Else
            ' レコードセットのレコードを更新する
            RS.Fields("百貨店企業コード").Value = row(店頭在庫メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(店頭在庫メッセージ.百貨店企業名)
            RS.Fields("仕入企業コード").Value = row(店頭在庫メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(店頭在庫メッセージ.仕入企業名)
            RS.Fields("在庫店舗名").Value = row(店頭在庫メッセージ.在庫店舗名)
            RS.Fields("単品ダラー区分").Value = 単品ダラー区分
            RS.Fields("百貨店商品コード").Value = row(店頭在庫メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(店頭在庫メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(店頭在庫メッセージ.取引条件コード)
            ' 在庫日付 is not part of this key, so when a file holds two dates for one key, the record
            ' later in the file wins even if its date is older.
            RS.Fields("在庫日付").Value = row(店頭在庫メッセージ.在庫日付)
            RS.Fields("帳簿在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.帳簿在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.帳簿在庫数量))
            RS.Fields("棚卸在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.棚調在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.棚調在庫数量))
            RS.Fields("仕入区分").Value = row(店頭在庫メッセージ.仕入区分)
            RS.Fields("商品コード_ＧＴＩＮ").Value = GTIN
            ' その他情報(保管)
            RS.Fields("取引先型番").Value = row(店頭在庫メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(店頭在庫メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(店頭在庫メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(店頭在庫メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(店頭在庫メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(店頭在庫メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(店頭在庫メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(店頭在庫メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(店頭在庫メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(店頭在庫メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税込))
            RS.Fields("メーカー希望小売価格税抜").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税抜))
            RS.Fields("メーカー希望小売価格税込").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税込)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税込))
            ' Every non-key column is rewritten from the record, so a blank text field in the file
            ' replaces any earlier value.
            RS.Fields("最終更新日").Value = Now()
        End If

        ' レコードセットを更新する
        RS.Update()

        ' レコードセットを閉じる
        RS.Close()

    End Sub
    ' ------------------------------------------------------------------------------------
    ' 店頭在庫履歴テーブルへ画面の情報をInsertする
    ' ------------------------------------------------------------------------------------
    Private Shared Sub Fs_店頭在庫履歴登録(ByVal CN As Connection, ByVal row As String())

        ' SQL文の文字列を作成するStringBuilderオブジェクトを生成する
        Dim sb As New System.Text.StringBuilder()
        ' The product code must be derived exactly as in Fs_最新店頭在庫登録更新, or the same record would
        ' be filed under different keys in the two tables.
        Dim SqlText As String = String.Empty

        ' Recordsetオブジェクトを作成する
        Dim RS As New Recordset()

        ' キー変数の宣言
        Dim 商品コード As String = String.Empty
        Dim 単品ダラー区分 As String = String.Empty
        Dim GTIN As String = String.Empty

        ' 商品コードが指定されていない場合
        If Trim(row(店頭在庫メッセージ.商品コード_ＧＴＩＮ)) = "" Then
            GTIN = ""
            ' Same choice as in the latest-stock routine: supplier model number first, then the
            ' department-store codes.
            If Trim(row(店頭在庫メッセージ.取引先型番)) <> "" Then
                単品ダラー区分 = "J"
                商品コード = row(店頭在庫メッセージ.取引先型番) & row(店頭在庫メッセージ.メーカーカラーコード) & row(店頭在庫メッセージ.メーカーサイズコード)

            Else
                単品ダラー区分 = "D"
                商品コード = row(店頭在庫メッセージ.百貨店商品コード) & row(店頭在庫メッセージ.百貨店商品補助コード) & row(店頭在庫メッセージ.取引条件コード)
                If Trim(商品コード) = "" Then
                    商品コード = "設定なし"
                End If
            End If
            ' 商品コードが指定されている場合
        Else
            ' As in the latest-stock routine, leading zeros are dropped and a non-numeric GTIN
            ' throws.
            GTIN = CDec(row(店頭在庫メッセージ.商品コード_ＧＴＩＮ))
            ' For SQL
            単品ダラー区分 = "J"
            商品コード = CDec(row(店頭在庫メッセージ.商品コード_ＧＴＩＮ))
        End If

        ' レコードセットを検索するためのSQL文を設定する
        sb.Append("SELECT * FROM 店頭在庫履歴 ")
        sb.Append("WHERE  百貨店企業ＧＬＮ     = '" & Replace(row(店頭在庫メッセージ.百貨店企業ＧＬＮ), "'", "''") & "' AND ")
        sb.Append("       仕入企業ＧＬＮ       = '" & Replace(row(店頭在庫メッセージ.仕入企業ＧＬＮ), "'", "''") & "' AND ")
        sb.Append("       在庫店舗ＧＬＮ       = '" & Replace(row(店頭在庫メッセージ.在庫店舗ＧＬＮ), "'", "''") & "' AND ")
        sb.Append("       品別番号             = '" & Replace(row(店頭在庫メッセージ.品別番号), "'", "''") & "' AND ")
        sb.Append("       商品コード  = '" & Replace(商品コード, "'", "''") & "' AND ")
        ' The stock date is wrapped in CDate inside the SQL text, so the database converts the
        ' string, and the file's date text must be in a form the database can parse.
        sb.Append("       在庫日付  = CDate('" & Replace(row(店頭在庫メッセージ.在庫日付), "'", "''") & "')")
        SqlText = sb.ToString

        ' レコードセットを作成する
        RS.Open(SqlText, CN, CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockPessimistic)

        ' レコードセットが空の場合
        If RS.EOF Then
            ' レコードセットに新規レコードを挿入する
            RS.AddNew()
            ' A new history row is created for each key and date combination not seen before.
            RS.Fields("百貨店企業ＧＬＮ").Value = row(店頭在庫メッセージ.百貨店企業ＧＬＮ)
            RS.Fields("百貨店企業コード").Value = row(店頭在庫メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(店頭在庫メッセージ.百貨店企業名)
            RS.Fields("仕入企業ＧＬＮ").Value = row(店頭在庫メッセージ.仕入企業ＧＬＮ)
            RS.Fields("仕入企業コード").Value = row(店頭在庫メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(店頭在庫メッセージ.仕入企業名)
            RS.Fields("在庫店舗ＧＬＮ").Value = row(店頭在庫メッセージ.在庫店舗ＧＬＮ)
            RS.Fields("在庫店舗名").Value = row(店頭在庫メッセージ.在庫店舗名)
            RS.Fields("品別番号").Value = row(店頭在庫メッセージ.品別番号)
            RS.Fields("商品コード").Value = 商品コード
            RS.Fields("単品ダラー区分").Value = 単品ダラー区分
            RS.Fields("百貨店商品コード").Value = row(店頭在庫メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(店頭在庫メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(店頭在庫メッセージ.取引条件コード)
            RS.Fields("在庫日付").Value = row(店頭在庫メッセージ.在庫日付)
            RS.Fields("帳簿在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.帳簿在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.帳簿在庫数量))
            RS.Fields("棚卸在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.棚調在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.棚調在庫数量))
            RS.Fields("仕入区分").Value = row(店頭在庫メッセージ.仕入区分)
            RS.Fields("商品コード_ＧＴＩＮ").Value = GTIN
            ' その他情報(保管)
            RS.Fields("取引先型番").Value = row(店頭在庫メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(店頭在庫メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(店頭在庫メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(店頭在庫メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(店頭在庫メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(店頭在庫メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(店頭在庫メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(店頭在庫メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(店頭在庫メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(店頭在庫メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税込))
            RS.Fields("メーカー希望小売価格税抜").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税抜))
            RS.Fields("メーカー希望小売価格税込").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税込)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税込))
            ' As in the latest-stock table, 初回作成日 is written only when the row is created.
            RS.Fields("初回作成日").Value = Now()
            RS.Fields("最終更新日").Value = Now()

            ' レコードセットが空でない場合
        Else
            ' レコードセットのレコードを更新する
            RS.Fields("百貨店企業コード").Value = row(店頭在庫メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(店頭在庫メッセージ.百貨店企業名)
            RS.Fields("仕入企業コード").Value = row(店頭在庫メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(店頭在庫メッセージ.仕入企業名)
            RS.Fields("在庫店舗名").Value = row(店頭在庫メッセージ.在庫店舗名)
            RS.Fields("単品ダラー区分").Value = 単品ダラー区分
            RS.Fields("百貨店商品コード").Value = row(店頭在庫メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(店頭在庫メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(店頭在庫メッセージ.取引条件コード)
            RS.Fields("帳簿在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.帳簿在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.帳簿在庫数量))
            RS.Fields("棚卸在庫数量").Value = IIf(Trim(row(店頭在庫メッセージ.棚調在庫数量)) = "", DBNull.Value, row(店頭在庫メッセージ.棚調在庫数量))
            RS.Fields("仕入区分").Value = row(店頭在庫メッセージ.仕入区分)
            RS.Fields("商品コード_ＧＴＩＮ").Value = GTIN
            ' その他情報(保管)
            RS.Fields("取引先型番").Value = row(店頭在庫メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(店頭在庫メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(店頭在庫メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(店頭在庫メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(店頭在庫メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(店頭在庫メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(店頭在庫メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(店頭在庫メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(店頭在庫メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(店頭在庫メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(店頭在庫メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(店頭在庫メッセージ.小売指示売単価税込))
            RS.Fields("メーカー希望小売価格税抜").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税抜)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税抜))
            RS.Fields("メーカー希望小売価格税込").Value = IIf(Trim(row(店頭在庫メッセージ.メーカー希望小売価格税込)) = "", DBNull.Value, row(店頭在庫メッセージ.メーカー希望小売価格税込))
            ' Only 最終更新日 changes to show that an existing history row was re-imported.
            RS.Fields("最終更新日").Value = Now()
        End If

        ' レコードセットを更新する
        RS.Update()

        ' レコードセットを閉じる
        RS.Close()
    End Sub
#End Region

End Class
