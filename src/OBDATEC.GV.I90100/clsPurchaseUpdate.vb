' Loads a comma-separated purchase file into three database tables, 仕入計上伝票ヘダー, 仕入計上伝票明細 and
' 仕入計上商品明細, and shows progress on a frmProgress window. PurchaseUpdate reads the file twice: the
' first pass requires every record to have exactly C_仕入計上項目数 fields, and only then does a second
' pass run inside one transaction. Each write routine finds the row with a parameterized SELECT,
' built through Fs_パラメータ追加, then adds the row or overwrites it. Header and line writes are skipped
' while a record's key matches the previous one, so records of one slip are expected to be
' adjacent.
Imports System.Text
Imports ADODB

''' <summary>
''' The class has only Shared members and no fields, so the routines share nothing except the open
''' Connection and the field array passed to them.
''' </summary>
Public Class clsPurchaseUpdate

    ''' <summary>
    ''' 項目数
    ''' </summary>
    ''' <remarks></remarks>
    Private Const C_仕入計上項目数 As Long = 82

    ''' <summary>
    ''' 仕入計上データの項目
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum 仕入計上メッセージ
        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        支払法人ＧＬＮ = 27
        支払法人名 = 28
        計上店舗ＧＬＮ = 29
        計上店舗名 = 30
        仕入企業事業所ＧＬＮ = 31
        仕入企業事業所コード = 32
        仕入取引区分 = 33
        仕入区分 = 34
        伝票番号_仕入_返品 = 35
        元伝票番号_仕入_返品 = 36
        発注伝票番号 = 37
        販売場所コード = 38
        品別番号 = 39
        買掛計上日 = 40
        返品メモ = 41
        税区分 = 42
        税率 = 43
        仕入返品伝票売価金額合計 = 44
        仕入返品伝票原価金額合計 = 45
        仕入返品伝票消費税金額合計 = 46
        伝票行番号_仕入_返品 = 47
        返品理由 = 48
        百貨店商品コード = 49
        百貨店商品補助コード = 50
        取引条件コード = 51
        仕入返品伝票行売価金額 = 52
        仕入返品伝票行原価金額 = 53
        仕入返品伝票行消費税金額 = 54
        原価率 = 55
        販売場所区分 = 56
        プロパー_セール区分 = 57
        データ処理番号 = 58
        ''' <summary>
        ''' Enum values are zero-based indexes into the array returned by ReadFields, so POS番号 = 59
        ''' reads the sixtieth comma-separated field; positions 0 to 20 are never read by this
        ''' class.
        ''' </summary>
        POS番号 = 59
        POSレシート番号 = 60
        商品コード_GTIN = 61
        百貨店商品補助コード_単品 = 62
        取引先型番 = 63
        取引先型番補助 = 64
        商品名称 = 65
        商品名称半角カナ = 66
        メーカーカラーコード = 67
        カラー名称半角カナ = 68
        カラー名称 = 69
        メーカーサイズコード = 70
        サイズ名称半角カナ = 71
        サイズ名称 = 72
        小売指示売単価税抜 = 73
        小売指示売単価税込 = 74
        実売単価税抜 = 75
        実売単価税込 = 76
        原単価税抜 = 77
        原単価税込 = 78
        数量_仕入_返品 = 79
        譲渡年月１ = 80
        譲渡年月２ = 81
    End Enum

    ''' <summary>
    ''' 仕入計上データの処理を行う
    ''' </summary>
    ''' <param name="処理ファイル名">処理を行う仕入計上データのファイル名称</param>
    ''' <returns>処理結果</returns>
    ''' <remarks></remarks>
    Public Shared Function PurchaseUpdate(ByVal 処理ファイル名 As String) As FW.SystemInfo.clsSystemStructure.処理結果

        ' The result is filled in on one of three paths: the field-count failure, the successful
        ' second pass, or the Catch block.
        Dim ret As FW.SystemInfo.clsSystemStructure.処理結果
        Dim fg As Boolean = False 'チェック関連のエラーの有無
        ' After the first pass this holds the number of records read, counted from 1; it is the
        ' record number quoted in the X001 message and the denominator of the second-pass progress
        ' percentage.
        Dim 件数 As Long = 0  'ファイルの件数(0始まり)
        ' Incremented once per record, after all three writes for that record have returned,
        ' whether they inserted or updated.
        Dim 更新件数 As Long = 0 '登録を行ったファイルの件数
        Dim count As Integer = 0 'プログレスバーの更新用

        ' The form is shown modeless while the loops run on the same thread, so the Refresh calls
        ' are what make label and bar changes visible during the import.
        Dim frmProgress As New frmProgress
        frmProgress.Show()
        frmProgress.Lbl_状況.Text = "仕入計上データチェック中"
        frmProgress.Refresh()

        '処理結果クリア
        ret.ExecCount = 0
        ' ReturnCode and ErrorMessage start empty and are replaced by X001, X000 or X999 on each
        ' path that returns.
        ret.ReturnCode = ""
        ret.ErrorMessage = ""

        Dim parser As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim cn As ADODB.Connection = Nothing
        ' Everything from opening the file to committing sits in one Try, so an unreadable file,
        ' an unparsable date or number, or a database error ends in the Catch cleanup and an X999
        ' result instead of propagating to the caller.
        Try
            '1.仕入計上データのチェックを行う
            '1-1データ件数のカウント及び項目数をチェックする
            ' Encoding.Default is the system ANSI code page, so the file must be in that encoding.
            parser = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            '読み込むファイルの形式はデリミタ付き
            parser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
            '一行を何で区切るか指定（ファイルの一行がカンマ区切り）
            parser.SetDelimiters(",")
            '最後まで行ったかを判断するEndOfDataプロパティ
            While Not (parser.EndOfData)
                件数 = 件数 + 1
                Dim row As String() = parser.ReadFields()
                '項目数のカウント
                If row.Count <> C_仕入計上項目数 Then
                    fg = True
                    ret.ExecCount = 0
                    ret.ReturnCode = "X001"
                    ret.ErrorMessage = 件数 & "レコード目の項目数が正しくありません。" & "(項目数:" & row.Count & ")"
                    Exit While
                End If
                'プログレスバーの更新
                count = count + 1
                ' The total is not known yet, so this counter only animates the bar: it climbs
                ' from 1 to 100, becomes 101 on the next record, is reset to 0, and the cycle
                ' starts again.
                If count > 100 Then
                    count = 0
                End If
                frmProgress.pgb_進行状況.Value = count
                frmProgress.pgb_進行状況.Refresh()
            End While
            ' The parser is closed here because the second pass reopens the file from its start
            ' with a new parser.
            parser.Close()

            ' Reaching this branch means every record has exactly 82 fields, so indexing up to
            ' 譲渡年月２ (81) stays inside the array.
            If fg = False Then

                '仕入計上データ値のチェックをする
                parser = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                '読み込むファイルの形式はデリミタ付き
                parser.TextFieldType = Microsoft.VisualBasic.FileIO.FieldType.Delimited
                '一行を何で区切るか指定（ファイルの一行がカンマ区切り）
                parser.SetDelimiters(",")

                '前レコードの情報
                Dim bef百貨店企業ＧＬＮ As String = String.Empty
                ' These hold the key values of the previously processed record; starting them
                ' empty makes the first record differ unless its own key fields are empty.
                Dim bef仕入企業ＧＬＮ As String = String.Empty
                Dim bef計上店舗ＧＬＮ As String = String.Empty
                Dim bef伝票番号_仕入_返品 As String = String.Empty
                Dim bef品別番号 As String = String.Empty
                Dim bef買掛計上日 As String = String.Empty
                Dim bef伝票行番号_仕入_返品 As String = String.Empty
                Dim bef仕入取引区分 As String = String.Empty

                ' The same Connection is passed to every write routine, so all their reads and
                ' writes run inside the one transaction begun below.
                cn = New ADODB.Connection
                'SQLサーバーに接続する
                cn.Open(FW.SystemInfo.clsAppConfig.GetDB接続文字列)

                ' The whole file is one unit: a failure on any record rolls back the inserts and
                ' updates already made for earlier records.
                cn.BeginTrans() '★★トランザクション開始★★

                'br_差分プライマリーキーの初期化
                bef百貨店企業ＧＬＮ = ""
                bef仕入企業ＧＬＮ = ""
                bef計上店舗ＧＬＮ = ""
                bef伝票番号_仕入_返品 = ""
                bef品別番号 = ""
                bef買掛計上日 = ""
                bef伝票行番号_仕入_返品 = ""
                bef仕入取引区分 = ""

                'データ処理の開始
                While Not (parser.EndOfData)
                    Dim row As String() = parser.ReadFields
                    '1.仕入計上伝票ヘダー
                    If (bef百貨店企業ＧＬＮ <> row(仕入計上メッセージ.百貨店企業ＧＬＮ)) Or (bef仕入企業ＧＬＮ <> row(仕入計上メッセージ.仕入企業ＧＬＮ)) Or
                       (bef計上店舗ＧＬＮ <> row(仕入計上メッセージ.計上店舗ＧＬＮ)) Or (bef伝票番号_仕入_返品 <> row(仕入計上メッセージ.伝票番号_仕入_返品)) Or
                       (bef品別番号 <> row(仕入計上メッセージ.品別番号)) Or (bef買掛計上日 <> row(仕入計上メッセージ.買掛計上日)) Or (bef仕入取引区分 <> row(仕入計上メッセージ.仕入取引区分)) Then
                        ' The header is written only when at least one of its seven key fields
                        ' differs from the previous record. Example: records keyed A, A, B write a
                        ' header on the first and third records only. If A appears again after B,
                        ' A's header goes through the update branch again. The comparison is on
                        ' raw text, so one date written two ways counts as a change and only
                        ' causes an extra update.
                        Fs_仕入計上伝票ヘダー登録更新(cn, row)
                    End If

                    '2.仕入計上伝票明細
                    If (bef百貨店企業ＧＬＮ <> row(仕入計上メッセージ.百貨店企業ＧＬＮ)) Or (bef仕入企業ＧＬＮ <> row(仕入計上メッセージ.仕入企業ＧＬＮ)) Or
                       (bef計上店舗ＧＬＮ <> row(仕入計上メッセージ.計上店舗ＧＬＮ)) Or (bef伝票番号_仕入_返品 <> row(仕入計上メッセージ.伝票番号_仕入_返品)) Or
                       (bef品別番号 <> row(仕入計上メッセージ.品別番号)) Or (bef買掛計上日 <> row(仕入計上メッセージ.買掛計上日)) Or (bef伝票行番号_仕入_返品 <> row(仕入計上メッセージ.伝票行番号_仕入_返品)) Or (bef仕入取引区分 <> row(仕入計上メッセージ.仕入取引区分)) Then
                        ' This is the header test plus 伝票行番号_仕入_返品, so a new line within the same
                        ' slip writes a line row without rewriting the header.
                        Fs_仕入計上伝票明細登録更新(cn, row)
                    End If

                    '3.仕入計上商品明細
                    Fs_仕入計上商品明細登録更新(cn, row)

                    更新件数 = 更新件数 + 1

                    '前レコードと同様の値の場合は親テーブルの登録・更新を行わない

                    'br_直前レコードの情報
                    bef百貨店企業ＧＬＮ = row(仕入計上メッセージ.百貨店企業ＧＬＮ)
                    ' The key is remembered only after all three writes have returned for this
                    ' record.
                    bef仕入企業ＧＬＮ = row(仕入計上メッセージ.仕入企業ＧＬＮ)
                    bef計上店舗ＧＬＮ = row(仕入計上メッセージ.計上店舗ＧＬＮ)
                    bef伝票番号_仕入_返品 = row(仕入計上メッセージ.伝票番号_仕入_返品)
                    bef品別番号 = row(仕入計上メッセージ.品別番号)
                    bef買掛計上日 = row(仕入計上メッセージ.買掛計上日)
                    bef伝票行番号_仕入_返品 = row(仕入計上メッセージ.伝票行番号_仕入_返品)
                    bef仕入取引区分 = row(仕入計上メッセージ.仕入取引区分)

                    'プログレスバーの更新
                    frmProgress.pgb_進行状況.Value = 更新件数 / 件数 * 100
                    frmProgress.pgb_進行状況.Refresh()

                End While

                ' The commit happens only after the last record; an empty file commits an empty
                ' transaction and returns X000 with ExecCount 0.
                cn.CommitTrans() '★★トランザクション終了★★


                cn.Close()

                parser.Close()
                ret.ExecCount = 更新件数 '処理成功件数
                ret.ReturnCode = "X000"
                ret.ErrorMessage = "正常終了"
            End If
            ' The form is closed on both the success path and the X001 path; on X001 the result
            ' carries the message set in the first pass.
            frmProgress.Close()
            Return ret
        Catch ex As Exception
            ' The file is closed, and the writes made so far are rolled back, releasing their locks.
            If parser IsNot Nothing Then parser.Close()
            ' cn is still Nothing when the failure came in the first pass, and the State check
            ' skips a connection that never opened, so RollbackTrans is attempted only on an open
            ' connection.
            If cn IsNot Nothing AndAlso cn.State = ADODB.ObjectStateEnum.adStateOpen Then
                cn.RollbackTrans()
                cn.Close()
            End If
            ' The message is shown through the progress form before that form is closed; the X999
            ' result also carries the text for the caller.
            frmProgress.CsShowExceptionMessage(ex)
            frmProgress.Close()

            ' This is the number of records handled before the exception; their writes have just
            ' been rolled back.
            ret.ExecCount = 更新件数 '処理成功件数
            ret.ReturnCode = "X999"
            ret.ErrorMessage = "例外発生:" & ex.Message
            Return ret
        End Try

    End Function

    ''' <summary>
    ''' 検索条件のパラメータを追加する
    ''' </summary>
    ''' <param name="cmd"></param>
    ''' <param name="型"></param>
    ''' <param name="値"></param>
    ''' <remarks></remarks>
    Private Shared Sub Fs_パラメータ追加(ByVal cmd As Command, ByVal 型 As DataTypeEnum, ByVal 値 As Object)

        ' Parameters are positional: each call appends one, so the order of the calls must match
        ' the order of the ? markers in the SQL text.
        Dim size As Integer = 0
        If 型 = DataTypeEnum.adVarWChar Then
            ' Only the variable-length text type gets an explicit size, which is the string's
            ' length with a floor of 1 so that an empty value still gets a nonzero size; adDate
            ' and adDouble keep size 0.
            size = Math.Max(1, CStr(値).Length)
        End If
        cmd.Parameters.Append(cmd.CreateParameter("", 型, ParameterDirectionEnum.adParamInput, size, 値))

    End Sub

    ''' <summary>
    ''' 仕入計上伝票ヘダー登録更新
    ''' </summary>
    ''' <param name="CN"></param>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Shared Sub Fs_仕入計上伝票ヘダー登録更新(ByVal CN As Connection, ByVal row As String())

        ' Adds or refreshes one slip header keyed by seven fields: 百貨店企業ＧＬＮ, 仕入企業ＧＬＮ, 計上店舗ＧＬＮ,
        ' 伝票番号_仕入_返品, 品別番号, 買掛計上日 and 仕入取引区分.
        Dim sbSQL As New StringBuilder
        Dim sSQL As String = String.Empty

        Dim RS As New Recordset
        Dim cmd As New Command

        'br_仕入計上伝票ヘダー重複確認
        sbSQL.Append("SELECT * FROM 仕入計上伝票ヘダー ")
        sbSQL.Append("WHERE  百貨店企業ＧＬＮ   = ? AND ")
        sbSQL.Append("       仕入企業ＧＬＮ     = ? AND ")
        sbSQL.Append("       計上店舗ＧＬＮ     = ? AND ")
        sbSQL.Append("       伝票番号_仕入_返品 = ? AND ")
        sbSQL.Append("       品別番号           = ? AND ")
        sbSQL.Append("       買掛計上日         = ? AND ")
        sbSQL.Append("       仕入取引区分       = ?")

        'SQL文完成
        sSQL = sbSQL.ToString()

        cmd.ActiveConnection = CN
        cmd.CommandText = sSQL
        ' These seven parameters must stay in the same order as the WHERE conditions above.
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.百貨店企業ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.仕入企業ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.計上店舗ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.伝票番号_仕入_返品))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.品別番号))
        ' CDate parses the text with the current culture; text that is not a date throws
        ' InvalidCastException, which PurchaseUpdate catches and turns into a rollback.
        Fs_パラメータ追加(cmd, DataTypeEnum.adDate, CDate(row(仕入計上メッセージ.買掛計上日)))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.仕入取引区分))

        'SQL実行
        RS.Open(cmd, , CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

        ' The dynamic, optimistically locked cursor lets the same Recordset insert a row when EOF
        ' shows no match, or edit the matched row in place.
        If RS.EOF Then
            'br_追加
            RS.AddNew()
            ' An insert writes the key columns as well, and sets 初回作成日 and 最終更新日 to the same
            ' moment.
            RS.Fields("百貨店企業ＧＬＮ").Value = row(仕入計上メッセージ.百貨店企業ＧＬＮ)
            RS.Fields("百貨店企業コード").Value = row(仕入計上メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(仕入計上メッセージ.百貨店企業名)
            RS.Fields("仕入企業ＧＬＮ").Value = row(仕入計上メッセージ.仕入企業ＧＬＮ)
            RS.Fields("仕入企業コード").Value = row(仕入計上メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(仕入計上メッセージ.仕入企業名)
            RS.Fields("支払法人ＧＬＮ").Value = row(仕入計上メッセージ.支払法人ＧＬＮ)
            RS.Fields("支払法人名").Value = row(仕入計上メッセージ.支払法人名)
            RS.Fields("計上店舗ＧＬＮ").Value = row(仕入計上メッセージ.計上店舗ＧＬＮ)
            RS.Fields("計上店舗名").Value = row(仕入計上メッセージ.計上店舗名)
            RS.Fields("仕入企業事業所ＧＬＮ").Value = row(仕入計上メッセージ.仕入企業事業所ＧＬＮ)
            RS.Fields("仕入企業事業所コード").Value = row(仕入計上メッセージ.仕入企業事業所コード)
            RS.Fields("仕入取引区分").Value = row(仕入計上メッセージ.仕入取引区分)
            RS.Fields("仕入区分").Value = row(仕入計上メッセージ.仕入区分)
            RS.Fields("伝票番号_仕入_返品").Value = row(仕入計上メッセージ.伝票番号_仕入_返品)
            RS.Fields("元伝票番号_仕入_返品").Value = row(仕入計上メッセージ.元伝票番号_仕入_返品)
            RS.Fields("発注伝票番号").Value = row(仕入計上メッセージ.発注伝票番号)
            RS.Fields("販売場所コード").Value = row(仕入計上メッセージ.販売場所コード)
            RS.Fields("品別番号").Value = row(仕入計上メッセージ.品別番号)
            RS.Fields("買掛計上日").Value = row(仕入計上メッセージ.買掛計上日)
            RS.Fields("返品メモ").Value = row(仕入計上メッセージ.返品メモ)
            RS.Fields("税区分").Value = row(仕入計上メッセージ.税区分)
            RS.Fields("税率").Value = row(仕入計上メッセージ.税率)
            RS.Fields("仕入返品伝票売価金額合計").Value = row(仕入計上メッセージ.仕入返品伝票売価金額合計)
            RS.Fields("仕入返品伝票原価金額合計").Value = row(仕入計上メッセージ.仕入返品伝票原価金額合計)
            RS.Fields("仕入返品伝票消費税金額合計").Value = row(仕入計上メッセージ.仕入返品伝票消費税金額合計)
            RS.Fields("初回作成日").Value = Now
            RS.Fields("最終更新日").Value = Now
        Else
            'br_更新
            RS.Fields("百貨店企業コード").Value = row(仕入計上メッセージ.百貨店企業コード)
            ' The update branch leaves the seven key columns and 初回作成日 unchanged; it rewrites only
            ' the descriptive and amount columns plus 最終更新日.
            RS.Fields("百貨店企業名").Value = row(仕入計上メッセージ.百貨店企業名)
            RS.Fields("仕入企業コード").Value = row(仕入計上メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(仕入計上メッセージ.仕入企業名)
            RS.Fields("支払法人ＧＬＮ").Value = row(仕入計上メッセージ.支払法人ＧＬＮ)
            RS.Fields("支払法人名").Value = row(仕入計上メッセージ.支払法人名)
            RS.Fields("計上店舗名").Value = row(仕入計上メッセージ.計上店舗名)
            RS.Fields("仕入企業事業所ＧＬＮ").Value = row(仕入計上メッセージ.仕入企業事業所ＧＬＮ)
            RS.Fields("仕入企業事業所コード").Value = row(仕入計上メッセージ.仕入企業事業所コード)
            RS.Fields("仕入区分").Value = row(仕入計上メッセージ.仕入区分)
            RS.Fields("元伝票番号_仕入_返品").Value = row(仕入計上メッセージ.元伝票番号_仕入_返品)
            RS.Fields("発注伝票番号").Value = row(仕入計上メッセージ.発注伝票番号)
            RS.Fields("販売場所コード").Value = row(仕入計上メッセージ.販売場所コード)
            RS.Fields("返品メモ").Value = row(仕入計上メッセージ.返品メモ)
            RS.Fields("税区分").Value = row(仕入計上メッセージ.税区分)
            RS.Fields("税率").Value = row(仕入計上メッセージ.税率)
            RS.Fields("仕入返品伝票売価金額合計").Value = row(仕入計上メッセージ.仕入返品伝票売価金額合計)
            RS.Fields("仕入返品伝票原価金額合計").Value = row(仕入計上メッセージ.仕入返品伝票原価金額合計)
            RS.Fields("仕入返品伝票消費税金額合計").Value = row(仕入計上メッセージ.仕入返品伝票消費税金額合計)
            RS.Fields("最終更新日").Value = Now
        End If
        ' Update sends the new or edited row, but it is still inside the caller's transaction, so
        ' nothing is final until CommitTrans.
        RS.Update()

        RS.Close()

    End Sub

    ''' <summary>
    ''' 仕入計上伝票明細登録更新
    ''' </summary>
    ''' <param name="CN"></param>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Shared Sub Fs_仕入計上伝票明細登録更新(ByVal CN As Connection, ByVal row As String())

        ' Adds or refreshes one slip line, keyed by the header's seven fields plus 伝票行番号_仕入_返品.
        Dim sbSQL As New StringBuilder
        Dim sSQL As String = String.Empty

        Dim RS As New Recordset
        Dim cmd As New Command

        'br_仕入計上伝票明細重複確認
        sbSQL.Append("SELECT * FROM 仕入計上伝票明細 ")
        sbSQL.Append("WHERE  百貨店企業ＧＬＮ     = ? AND ")
        sbSQL.Append("       仕入企業ＧＬＮ       = ? AND ")
        sbSQL.Append("       計上店舗ＧＬＮ       = ? AND ")
        sbSQL.Append("       伝票番号_仕入_返品   = ? AND ")
        sbSQL.Append("       品別番号             = ? AND ")
        sbSQL.Append("       買掛計上日           = ? AND ")
        sbSQL.Append("       伝票行番号_仕入_返品 = ? AND ")
        sbSQL.Append("       仕入取引区分         = ?")

        'SQL文完成
        sSQL = sbSQL.ToString()

        cmd.ActiveConnection = CN
        cmd.CommandText = sSQL
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.百貨店企業ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.仕入企業ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.計上店舗ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.伝票番号_仕入_返品))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.品別番号))
        Fs_パラメータ追加(cmd, DataTypeEnum.adDate, CDate(row(仕入計上メッセージ.買掛計上日)))
        ' The line number is converted with CDbl and bound as a Double; non-numeric text throws
        ' here and fails the whole import.
        Fs_パラメータ追加(cmd, DataTypeEnum.adDouble, CDbl(row(仕入計上メッセージ.伝票行番号_仕入_返品)))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.仕入取引区分))

        'SQL実行
        RS.Open(cmd, , CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

        ' This is the same insert-or-update pattern as the header; 原価率 alone becomes a database
        ' null when it is blank or only spaces, and every other column is stored as read.
        If RS.EOF Then
            'br_追加
            RS.AddNew()
            RS.Fields("百貨店企業ＧＬＮ").Value = row(仕入計上メッセージ.百貨店企業ＧＬＮ)
            RS.Fields("仕入企業ＧＬＮ").Value = row(仕入計上メッセージ.仕入企業ＧＬＮ)
            RS.Fields("計上店舗ＧＬＮ").Value = row(仕入計上メッセージ.計上店舗ＧＬＮ)
            RS.Fields("伝票番号_仕入_返品").Value = row(仕入計上メッセージ.伝票番号_仕入_返品)
            RS.Fields("品別番号").Value = row(仕入計上メッセージ.品別番号)
            RS.Fields("買掛計上日").Value = row(仕入計上メッセージ.買掛計上日)
            RS.Fields("伝票行番号_仕入_返品").Value = row(仕入計上メッセージ.伝票行番号_仕入_返品)
            RS.Fields("返品理由").Value = row(仕入計上メッセージ.返品理由)
            RS.Fields("百貨店商品コード").Value = row(仕入計上メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(仕入計上メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(仕入計上メッセージ.取引条件コード)
            RS.Fields("仕入返品伝票行売価金額").Value = row(仕入計上メッセージ.仕入返品伝票行売価金額)
            RS.Fields("仕入返品伝票行原価金額").Value = row(仕入計上メッセージ.仕入返品伝票行原価金額)
            RS.Fields("仕入返品伝票行消費税金額").Value = row(仕入計上メッセージ.仕入返品伝票行消費税金額)
            '[原価率]
            RS.Fields("原価率").Value = IIf(Trim(row(仕入計上メッセージ.原価率)) = "", DBNull.Value, row(仕入計上メッセージ.原価率))
            RS.Fields("販売場所区分").Value = row(仕入計上メッセージ.販売場所区分)
            RS.Fields("プロパー_セール区分").Value = row(仕入計上メッセージ.プロパー_セール区分)
            RS.Fields("初回作成日").Value = Now
            RS.Fields("最終更新日").Value = Now
            RS.Fields("仕入取引区分").Value = row(仕入計上メッセージ.仕入取引区分)
        Else
            'br_更新
            RS.Fields("返品理由").Value = row(仕入計上メッセージ.返品理由)
            RS.Fields("百貨店商品コード").Value = row(仕入計上メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(仕入計上メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(仕入計上メッセージ.取引条件コード)
            RS.Fields("仕入返品伝票行売価金額").Value = row(仕入計上メッセージ.仕入返品伝票行売価金額)
            RS.Fields("仕入返品伝票行原価金額").Value = row(仕入計上メッセージ.仕入返品伝票行原価金額)
            RS.Fields("仕入返品伝票行消費税金額").Value = row(仕入計上メッセージ.仕入返品伝票行消費税金額)
            '[原価率]
            RS.Fields("原価率").Value = IIf(Trim(row(仕入計上メッセージ.原価率)) = "", DBNull.Value, row(仕入計上メッセージ.原価率))
            RS.Fields("販売場所区分").Value = row(仕入計上メッセージ.販売場所区分)
            RS.Fields("プロパー_セール区分").Value = row(仕入計上メッセージ.プロパー_セール区分)
            RS.Fields("最終更新日").Value = Now
        End If
        RS.Update()

        RS.Close()

    End Sub

    ''' <summary>
    ''' 仕入計上商品明細登録更新
    ''' </summary>
    ''' <param name="CN"></param>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Shared Sub Fs_仕入計上商品明細登録更新(ByVal CN As Connection, ByVal row As String())

        ' Adds or refreshes one item row, keyed by the line's eight fields plus データ処理番号; it runs
        ' for every record, unlike the header and line writes.
        Dim sbSQL As New StringBuilder
        Dim sSQL As String = String.Empty

        Dim RS As New Recordset
        Dim cmd As New Command

        'br_仕入計上商品明細重複確認
        sbSQL.Append("SELECT * FROM 仕入計上商品明細 ")
        sbSQL.Append("WHERE  百貨店企業ＧＬＮ     = ? AND ")
        sbSQL.Append("       仕入企業ＧＬＮ       = ? AND ")
        sbSQL.Append("       計上店舗ＧＬＮ       = ? AND ")
        sbSQL.Append("       伝票番号_仕入_返品   = ? AND ")
        sbSQL.Append("       品別番号             = ? AND ")
        sbSQL.Append("       買掛計上日           = ? AND ")
        sbSQL.Append("       伝票行番号_仕入_返品 = ? AND ")
        sbSQL.Append("       データ処理番号       = ? AND ")
        sbSQL.Append("       仕入取引区分         = ?")

        'SQL文完成
        sSQL = sbSQL.ToString()

        cmd.ActiveConnection = CN
        cmd.CommandText = sSQL
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.百貨店企業ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.仕入企業ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.計上店舗ＧＬＮ))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.伝票番号_仕入_返品))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.品別番号))
        Fs_パラメータ追加(cmd, DataTypeEnum.adDate, CDate(row(仕入計上メッセージ.買掛計上日)))
        Fs_パラメータ追加(cmd, DataTypeEnum.adDouble, CDbl(row(仕入計上メッセージ.伝票行番号_仕入_返品)))
        ' データ処理番号 is bound as a Double like the line number, so its text must parse with CDbl.
        Fs_パラメータ追加(cmd, DataTypeEnum.adDouble, CDbl(row(仕入計上メッセージ.データ処理番号)))
        Fs_パラメータ追加(cmd, DataTypeEnum.adVarWChar, row(仕入計上メッセージ.仕入取引区分))

        'SQL実行
        RS.Open(cmd, , CursorTypeEnum.adOpenDynamic, LockTypeEnum.adLockOptimistic)

        ' Blank POS numbers, unit prices and quantity become database nulls, while 譲渡年月１ and 譲渡年月２
        ' are stored as read, so a blank stays an empty string.
        If RS.EOF Then
            'br_追加
            RS.AddNew()
            RS.Fields("百貨店企業ＧＬＮ").Value = row(仕入計上メッセージ.百貨店企業ＧＬＮ)
            RS.Fields("仕入企業ＧＬＮ").Value = row(仕入計上メッセージ.仕入企業ＧＬＮ)
            RS.Fields("計上店舗ＧＬＮ").Value = row(仕入計上メッセージ.計上店舗ＧＬＮ)
            RS.Fields("伝票番号_仕入_返品").Value = row(仕入計上メッセージ.伝票番号_仕入_返品)
            RS.Fields("品別番号").Value = row(仕入計上メッセージ.品別番号)
            RS.Fields("買掛計上日").Value = row(仕入計上メッセージ.買掛計上日)
            RS.Fields("伝票行番号_仕入_返品").Value = row(仕入計上メッセージ.伝票行番号_仕入_返品)
            RS.Fields("データ処理番号").Value = row(仕入計上メッセージ.データ処理番号)
            RS.Fields("POS番号").Value = IIf(Trim(row(仕入計上メッセージ.POS番号)) = "", DBNull.Value, row(仕入計上メッセージ.POS番号))
            RS.Fields("POSレシート番号").Value = IIf(Trim(row(仕入計上メッセージ.POSレシート番号)) = "", DBNull.Value, row(仕入計上メッセージ.POSレシート番号))
            ' If is used here rather than IIf because IIf evaluates both branches, so CDec on a
            ' blank GTIN would throw even when the null branch is the one chosen.
            If Trim(row(仕入計上メッセージ.商品コード_GTIN)) = "" Then
                RS.Fields("商品コード_GTIN").Value = DBNull.Value
            Else
                RS.Fields("商品コード_GTIN").Value = CDec(row(仕入計上メッセージ.商品コード_GTIN))
            End If
            RS.Fields("百貨店商品補助コード_単品").Value = row(仕入計上メッセージ.百貨店商品補助コード_単品)
            RS.Fields("取引先型番").Value = row(仕入計上メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(仕入計上メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(仕入計上メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(仕入計上メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(仕入計上メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(仕入計上メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(仕入計上メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(仕入計上メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(仕入計上メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(仕入計上メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(仕入計上メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(仕入計上メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(仕入計上メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(仕入計上メッセージ.小売指示売単価税込))
            RS.Fields("実売単価税抜").Value = IIf(Trim(row(仕入計上メッセージ.実売単価税抜)) = "", DBNull.Value, row(仕入計上メッセージ.実売単価税抜))
            RS.Fields("実売単価税込").Value = IIf(Trim(row(仕入計上メッセージ.実売単価税込)) = "", DBNull.Value, row(仕入計上メッセージ.実売単価税込))
            RS.Fields("原単価税抜").Value = IIf(Trim(row(仕入計上メッセージ.原単価税抜)) = "", DBNull.Value, row(仕入計上メッセージ.原単価税抜))
            RS.Fields("原単価税込").Value = IIf(Trim(row(仕入計上メッセージ.原単価税込)) = "", DBNull.Value, row(仕入計上メッセージ.原単価税込))
            RS.Fields("数量_仕入_返品").Value = IIf(Trim(row(仕入計上メッセージ.数量_仕入_返品)) = "", DBNull.Value, row(仕入計上メッセージ.数量_仕入_返品))

            RS.Fields("譲渡年月１").Value = row(仕入計上メッセージ.譲渡年月１)
            RS.Fields("譲渡年月２").Value = row(仕入計上メッセージ.譲渡年月２)
            RS.Fields("初回作成日").Value = Now
            RS.Fields("最終更新日").Value = Now
            RS.Fields("仕入取引区分").Value = row(仕入計上メッセージ.仕入取引区分)

        Else
            'br_更新
            RS.Fields("POS番号").Value = IIf(Trim(row(仕入計上メッセージ.POS番号)) = "", DBNull.Value, row(仕入計上メッセージ.POS番号))
            ' The update rewrites every non-key column with the same null handling as the insert,
            ' and leaves the nine key columns and 初回作成日 unchanged.
            RS.Fields("POSレシート番号").Value = IIf(Trim(row(仕入計上メッセージ.POSレシート番号)) = "", DBNull.Value, row(仕入計上メッセージ.POSレシート番号))
            If Trim(row(仕入計上メッセージ.商品コード_GTIN)) = "" Then
                RS.Fields("商品コード_GTIN").Value = DBNull.Value
            Else
                RS.Fields("商品コード_GTIN").Value = CDec(row(仕入計上メッセージ.商品コード_GTIN))
            End If
            RS.Fields("百貨店商品補助コード_単品").Value = row(仕入計上メッセージ.百貨店商品補助コード_単品)
            RS.Fields("取引先型番").Value = row(仕入計上メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(仕入計上メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(仕入計上メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(仕入計上メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(仕入計上メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(仕入計上メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(仕入計上メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(仕入計上メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(仕入計上メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(仕入計上メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(仕入計上メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(仕入計上メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(仕入計上メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(仕入計上メッセージ.小売指示売単価税込))
            RS.Fields("実売単価税抜").Value = IIf(Trim(row(仕入計上メッセージ.実売単価税抜)) = "", DBNull.Value, row(仕入計上メッセージ.実売単価税抜))
            RS.Fields("実売単価税込").Value = IIf(Trim(row(仕入計上メッセージ.実売単価税込)) = "", DBNull.Value, row(仕入計上メッセージ.実売単価税込))
            RS.Fields("原単価税抜").Value = IIf(Trim(row(仕入計上メッセージ.原単価税抜)) = "", DBNull.Value, row(仕入計上メッセージ.原単価税抜))
            RS.Fields("原単価税込").Value = IIf(Trim(row(仕入計上メッセージ.原単価税込)) = "", DBNull.Value, row(仕入計上メッセージ.原単価税込))
            RS.Fields("数量_仕入_返品").Value = IIf(Trim(row(仕入計上メッセージ.数量_仕入_返品)) = "", DBNull.Value, row(仕入計上メッセージ.数量_仕入_返品))

            RS.Fields("譲渡年月１").Value = row(仕入計上メッセージ.譲渡年月１)
            RS.Fields("譲渡年月２").Value = row(仕入計上メッセージ.譲渡年月２)
            RS.Fields("最終更新日").Value = Now
        End If
        ' As with the header and the line, this write is committed or rolled back together with
        ' the rest of the file.
        RS.Update()

        RS.Close()

    End Sub

End Class
