Imports OBDATEC.FW.SystemInfo
Imports System.Text
''' <summary>
''' Holds one shared entry point, OrderUpdate, plus private helpers that it alone calls, so the
''' class keeps no state between calls. Everything it needs passes through arguments: the CSV path,
''' the parsed row array, and the open ADODB connection for the import transaction.
''' </summary>
Public Class clsOrderUpdate

    ''' <summary>
    ''' Zero-based positions of CSV columns inside the string array that ReadFields returns. Each
    ''' member is used as an array index. Only positions 21 through 97 are read here, so earlier
    ''' columns are accepted but never looked at.
    ''' </summary>
    Private Enum 発注メッセージ As Integer

        ' 21 百貨店企業ＧＬＮ
        百貨店企業ＧＬＮ = 21
        ' 22 百貨店企業コード
        百貨店企業コード = 22
        ' 23 百貨店企業名
        百貨店企業名 = 23
        ' 24 仕入企業ＧＬＮ
        仕入企業ＧＬＮ = 24
        ' 25 仕入企業コード
        仕入企業コード = 25
        ' 26 仕入企業名
        仕入企業名 = 26
        ' 27 発注伝票番号
        発注伝票番号 = 27
        ' 28 発注集約管理番号
        発注集約管理番号 = 28
        ' 29 仕入伝票番号
        仕入伝票番号 = 29
        ' 30 出荷伝票番号
        出荷伝票番号 = 30
        ' 31 販売場所コード
        販売場所コード = 31
        ' 32 品別番号
        品別番号 = 32
        ' 33 仕入区分
        仕入区分 = 33
        ' 34 仕入区分名称
        仕入区分名称 = 34
        ' 35 発注日
        発注日 = 35
        ' 36 納入指定日
        納入指定日 = 36
        ' 37 店出予定日
        店出予定日 = 37
        ' 38 発注形態
        発注形態 = 38
        ' 39 発注メモ
        発注メモ = 39
        ' 40 仕入企業事業所ＧＬＮ
        仕入企業事業所ＧＬＮ = 40
        ' 41 仕入企業事業所コード
        仕入企業事業所コード = 41
        ' 42 販売場所区分
        販売場所区分 = 42
        ' 43 店出場所コード
        店出場所コード = 43
        ' 44 店出場所名
        店出場所名 = 44
        ' 45 売場名
        売場名 = 45
        ' 46 代行ＡＳＮ
        代行ＡＳＮ = 46
        ' 47 ＡＳＮ作成者指示
        ＡＳＮ作成者指示 = 47
        ' 48 納入形態
        納入形態 = 48
        ' 49 値札発行区分
        値札発行区分 = 49
        ' 50 値札方法
        値札方法 = 50
        ' 51 直接納品先ＧＬＮ
        直接納品先ＧＬＮ = 51
        ' 52 直接納品場所名
        直接納品場所名 = 52
        ' 53 納入先ＧＬＮ
        納入先ＧＬＮ = 53
        ' 54 納入先名称
        納入先名称 = 54
        ' 55 商品出荷元ＧＬＮ
        商品出荷元ＧＬＮ = 55
        ' 56 発注担当者コード
        発注担当者コード = 56
        ' 57 発注担当者名
        発注担当者名 = 57
        ' 58 発注担当電話番号
        発注担当電話番号 = 58
        ' 59 発注承認者コード
        発注承認者コード = 59
        ' 60 税区分
        税区分 = 60
        ' 61 税率
        税率 = 61
        ' 62 検品条件
        検品条件 = 62
        ' 63 発注伝票売価金額合計
        発注伝票売価金額合計 = 63
        ' 64 発注伝票原価金額合計
        発注伝票原価金額合計 = 64
        ' 65 発注伝票原価消費税金額合計
        発注伝票原価消費税金額合計 = 65
        ' 66 発注伝票発注数量合計
        発注伝票発注数量合計 = 66
        ' 67 データ処理番号
        データ処理番号 = 67
        ' 68 発注伝票行番号
        発注伝票行番号 = 68
        ' 69 仕入伝票行番号
        仕入伝票行番号 = 69
        ' 70 出荷伝票行番号
        出荷伝票行番号 = 70
        ' 71 百貨店商品コード
        百貨店商品コード = 71
        ' 72 百貨店商品補助コード
        百貨店商品補助コード = 72
        ' 73 取引条件コード
        取引条件コード = 73
        ' 74 商品コード_ＧＴＩＮ
        商品コード_ＧＴＩＮ = 74
        ' 75 取引先型番
        取引先型番 = 75
        ' 76 取引先型番補助
        取引先型番補助 = 76
        ' 77 商品名称
        商品名称 = 77
        ' 78 商品名称半角カナ
        商品名称半角カナ = 78
        ' 79 標準カラーコード
        標準カラーコード = 79
        ' 80 メーカーカラーコード
        メーカーカラーコード = 80
        ' 81 カラー名称半角カナ
        カラー名称半角カナ = 81
        ' 82 カラー名称
        カラー名称 = 82
        ' 83 共通サイズコード
        共通サイズコード = 83
        ' 84 メーカーサイズコード
        メーカーサイズコード = 84
        ' 85 サイズ名称半角カナ
        サイズ名称半角カナ = 85
        ' 86 サイズ名称
        サイズ名称 = 86
        ' 87 値札種別
        値札種別 = 87
        ' 88 小売指示売単価税抜
        小売指示売単価税抜 = 88
        ' 89 小売指示売単価税込
        小売指示売単価税込 = 89
        ' 90 マークダウン後売単価税抜
        マークダウン後売単価税抜 = 90
        ' 91 マークダウン後売単価税込
        マークダウン後売単価税込 = 91
        ' 92 原単価税抜
        原単価税抜 = 92
        ' 93 原単価税込
        原単価税込 = 93
        ' 94 発注数量
        発注数量 = 94
        ' 95 発注単位数
        発注単位数 = 95
        ' 96 発注単位入数
        発注単位入数 = 96
        ' 97 スキャン指定区分
        スキャン指定区分 = 97
    End Enum
    ''' <summary>
    ''' Every row must have exactly this many fields, which is the highest enum index (97) plus one.
    ''' Rows with any other count are rejected with X001 before any enum index is used, so the
    ''' lookups further down cannot go past the end of the array.
    ''' </summary>
    Private Const C_発注項目数 As Long = 98

    ''' <summary>
    ''' 発注データ登録処理
    ''' </summary>
    ''' <param name="処理ファイル名">対象となるCSVファイルパス</param>
    ''' <returns>処理結果</returns>
    Public Shared Function OrderUpdate(ByVal 処理ファイル名 As String) As clsSystemStructure.処理結果
        ' valSt, mappingSt and stsSt each mark one kind of first-pass failure (field count,
        ' required prices, header status). If any one is set, the database pass is skipped.
        ' totalRec counts the rows read in the first pass and later divides the progress of the
        ' second pass.
        Dim valSt As Boolean = False
        Dim totalRec As Long = 0
        Dim execRec As Long = 0
        Dim mappingCount As Integer = 0
        Dim mappingSt As Boolean = False
        Dim stsSt As Boolean = False

        ' The progress form is shown before any file access. It is closed at the end of the Try on
        ' every non-exception path, and in the Catch when an exception occurs.
        Dim frmP As New frmProgress
        frmP.Show()
        frmP.Lbl_状況.Text = "発注データチェック中"
        frmP.Refresh()

        '戻り値設定(初期値)
        OrderUpdate.ExecCount = 0
        ' The result is built in the function's implicit return variable. These defaults are
        ' overwritten by exactly one outcome: a check error, success, or an exception.
        OrderUpdate.ReturnCode = ""
        OrderUpdate.ErrorMessage = ""

        '発注ファイル(CSV)をDBに登録する
        Dim MyReader As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim CN As ADODB.Connection = Nothing
        Try
            ' Encoding.Default reads the file with the system's ANSI code page. The second pass
            ' builds a parser with identical settings, so both passes split each row into the same
            ' fields.
            MyReader = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            MyReader.TextFieldType = FileIO.FieldType.Delimited
            MyReader.SetDelimiters(",")

            '1行ずつデータを処理する
            Do Until MyReader.EndOfData
                ' The row counter is bumped before any check, so the record number in error
                ' messages is the one-based position of the failing row. For example, a bad third
                ' row reports 3.
                totalRec = totalRec + 1

                '現在行を読み込む
                Dim currentRow As String() = MyReader.ReadFields()
                ' 現在の行の項目数を取得
                Dim currentFieldCount As Integer = currentRow.Count
                ' An empty line is not returned as a row by the parser, but a row such as a,b
                ' gives 2 fields. It stops the loop here with X001, reporting that count.
                If currentFieldCount <> C_発注項目数 Then
                    ' 項目数が一致しない
                    valSt = True

                    '戻り値設定(チェックエラー)
                    OrderUpdate.ExecCount = 0
                    OrderUpdate.ReturnCode = "X001"
                    OrderUpdate.ErrorMessage = totalRec & "レコード目の項目数が正しくありません。" & "(項目数:" & currentRow.Count & ")"

                    Exit Do
                End If

                ' The messages treat 税区分 "2" as tax-inclusive, which requires both tax-included
                ' unit prices. Any other value, including blank, requires both tax-excluded ones
                ' instead.
                If currentRow(発注メッセージ.税区分) = "2" Then
                    ' The Then branch is empty on purpose: the row passes only when neither price
                    ' is blank after trimming. For example, 小売指示売単価税込 "1000" with a blank 原単価税込
                    ' falls to Else and ends the check with X002.
                    If Not (Trim(currentRow(発注メッセージ.小売指示売単価税込)) = "" _
                     Or Trim(currentRow(発注メッセージ.原単価税込)) = "") Then
                    Else
                        mappingSt = True

                        '戻り値設定(チェックエラー)
                        OrderUpdate.ExecCount = 0
                        OrderUpdate.ReturnCode = "X002"
                        OrderUpdate.ErrorMessage = "税区分が内税の場合、小売指示売単価税込・原単価税込は必須です。" & _
                                                   "(" & totalRec & "レコード目：発注伝票番号=" & _
                                                   currentRow(発注メッセージ.発注伝票番号) & _
                                                   " 行番号=" & _
                                                   currentRow(発注メッセージ.発注伝票行番号) & ")"

                        Exit Do
                    End If
                Else
                    ' Same pattern for the tax-excluded pair. A row whose two tax-excluded prices
                    ' are both blank, for example, stops the check with X003.
                    If Not (Trim(currentRow(発注メッセージ.小売指示売単価税抜)) = "" _
                    Or Trim(currentRow(発注メッセージ.原単価税抜)) = "") Then
                    Else
                        mappingSt = True

                        '戻り値設定(チェックエラー)
                        OrderUpdate.ExecCount = 0
                        OrderUpdate.ReturnCode = "X003"
                        OrderUpdate.ErrorMessage = "税区分が内税以外の場合、小売指示売単価税抜・原単価税抜は必須です。" & _
                                                   "(" & totalRec & "レコード目：発注伝票番号=" & _
                                                   currentRow(発注メッセージ.発注伝票番号) & _
                                                   " 行番号=" & _
                                                   currentRow(発注メッセージ.発注伝票行番号) & ")"

                        Exit Do
                    End If
                End If

                'ステータスチェック
                If Fs_実績ヘダー送受信ステータスチェック(currentRow) = 1 Then
                    ' A stored header with status 1 for this row's key aborts the whole import
                    ' with X005. The check runs one query per CSV row on its own short-lived
                    ' connection. A missing header returns 0 and passes.
                    stsSt = True

                    '戻り値設定(ステータスエラー)
                    OrderUpdate.ExecCount = 0
                    OrderUpdate.ReturnCode = "X005"
                    OrderUpdate.ErrorMessage = "納品提案未確定の伝票に対して発注データが受信されました。" & _
                                               "(" & totalRec & "レコード目：発注伝票番号=" & _
                                               currentRow(発注メッセージ.発注伝票番号) & _
                                               " 行番号=" & _
                                               currentRow(発注メッセージ.発注伝票行番号) & ")"

                    Exit Do
                End If

                'プログレスバー
                mappingCount = mappingCount + 1
                ' The first pass does not know the row count yet, so the bar just cycles 1 to 100
                ' and then restarts at 0. This keeps Value from ever exceeding 100.
                If mappingCount > 100 Then
                    mappingCount = 0
                End If

                ' プログレスバー表示
                frmP.pgb_進行状況.Value = mappingCount
                frmP.pgb_進行状況.Refresh()

            Loop

            ' The first parser must be closed before the file is opened again. The second pass
            ' reads from the top, and it runs only when every row passed all three checks.
            MyReader.Close()

            'エラーが無かったらDB処理を行う。
            If Not (valSt Or mappingSt Or stsSt) Then
                '再びファイルから読み込み
                MyReader = New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                ' The second pass does not repeat the checks. It relies on the file being
                ' unchanged since the first pass.
                MyReader.TextFieldType = FileIO.FieldType.Delimited
                MyReader.SetDelimiters(",")
                ' These hold the header key of the previous row, so a header write happens only
                ' when the key changes. Starting empty forces a header write for the first row.
                Dim before百貨店企業ＧＬＮ As String = String.Empty
                Dim before仕入企業ＧＬＮ As String = String.Empty
                Dim before伝票番号 As String = String.Empty

                ' The whole import uses a single connection and transaction. Header and detail
                ' writes for every row either commit together at CommitTrans or are rolled back in
                ' the Catch.
                CN = New ADODB.Connection
                CN.Open(clsAppConfig.GetDB接続文字列)
                CN.BeginTrans()

                before百貨店企業ＧＬＮ = ""
                before仕入企業ＧＬＮ = ""
                before伝票番号 = ""
                '1行ずつデータを処理する
                Do Until MyReader.EndOfData

                    '現在行を読み込む
                    Dim currentRow As String() = MyReader.ReadFields()

                    ' Consecutive rows with the same department-store GLN, supplier GLN and slip
                    ' number share one header write. For example, rows A-1, A-2, B-1 write the
                    ' header for A once and for B once. If the rows of one slip are not adjacent,
                    ' its header is written again through the update path.
                    If before百貨店企業ＧＬＮ <> currentRow(発注メッセージ.百貨店企業ＧＬＮ) _
                       Or before仕入企業ＧＬＮ <> currentRow(発注メッセージ.仕入企業ＧＬＮ) _
                       Or before伝票番号 <> currentRow(発注メッセージ.発注伝票番号) Then
                        Fs_実績ヘダー登録更新_発注(CN, currentRow)
                    End If
                    ' A detail row is written for every CSV row, whether or not the header was
                    ' written on this row.
                    Fs_実績明細登録更新_発注(CN, currentRow)

                    execRec = execRec + 1

                    before百貨店企業ＧＬＮ = currentRow(発注メッセージ.百貨店企業ＧＬＮ)
                    before仕入企業ＧＬＮ = currentRow(発注メッセージ.仕入企業ＧＬＮ)
                    before伝票番号 = currentRow(発注メッセージ.発注伝票番号)
                    ' プログレスバー表示
                    frmP.pgb_進行状況.Value = CInt(execRec / totalRec * 100)
                    frmP.pgb_進行状況.Refresh()
                Loop
                ' Nothing is committed until every row has been written. A failure on the last row
                ' therefore discards all earlier rows too.
                CN.CommitTrans()
                CN.Close()

                MyReader.Close()

                '戻り値設定(正常終了)
                OrderUpdate.ExecCount = execRec
                ' X000 marks success, and ExecCount reports how many CSV rows were written, one
                ' per line of the file.
                OrderUpdate.ReturnCode = "X000"
                OrderUpdate.ErrorMessage = "正常終了"

            End If

            ' Reached after both success and a check error. On a check error the return code and
            ' message were already set inside the first loop.
            frmP.Close()

        Catch ex As Exception
            ' The file is closed, and the writes made so far are rolled back, releasing their locks.
            If MyReader IsNot Nothing Then MyReader.Close()
            ' Rollback is attempted only if the connection got as far as being opened. An
            ' exception during the first pass leaves CN as Nothing, so only the parser is closed.
            If CN IsNot Nothing AndAlso CN.State = ADODB.ObjectStateEnum.adStateOpen Then
                CN.RollbackTrans()
                CN.Close()
            End If
            frmP.CsShowExceptionMessage(ex)
            frmP.Close()

            '戻り値設定(例外発生)
            OrderUpdate.ExecCount = execRec
            ' ExecCount here is the number of rows handled before the failure, even though the
            ' rollback has undone their writes. X999 together with the exception text is what the
            ' caller receives.
            OrderUpdate.ReturnCode = "X999"
            OrderUpdate.ErrorMessage = "例外発生:" & ex.Message

            Return OrderUpdate
        End Try

        Return OrderUpdate

    End Function

    ''' <summary>
    ''' SQL文字列リテラル用に単一引用符をエスケープする
    ''' </summary>
    Private Shared Function Fs_SQL文字列(ByVal value As String) As String
        ' Doubles each single quote so the value can sit inside a quoted SQL literal. For example,
        ' ab'c becomes ab''c. Every key value put into the WHERE clauses in this class passes
        ' through here.
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' 実績ヘダー送受信ステータスチェック(発注前)
    ''' </summary>
    Private Shared Function Fs_実績ヘダー送受信ステータスチェック(ByVal row() As String) As Integer

        ' Uses its own connection and transaction rather than the caller's, so it can be called
        ' both in the first pass, where no connection exists yet, and from the write helpers
        ' during the import transaction. The connection is committed and closed before returning.
        Dim CN As New ADODB.Connection
        CN.Open(clsAppConfig.GetDB接続文字列)
        CN.BeginTrans()

        ' Stays 0 when no header matches the key, which callers treat as neither 1 nor 2.
        Dim rtn As Integer = 0

        Dim sql As New System.Text.StringBuilder
        Dim sqlstatment As String = String.Empty

        Dim rsData As New ADODB.Recordset

        sql.Append("SELECT 送受信ステータス FROM 実績ヘダー ")
        sql.Append("WHERE  百貨店企業ＧＬＮ = '" & Fs_SQL文字列(row(発注メッセージ.百貨店企業ＧＬＮ)) & "' AND ")
        sql.Append("       仕入企業ＧＬＮ   = '" & Fs_SQL文字列(row(発注メッセージ.仕入企業ＧＬＮ)) & "' AND ")
        sql.Append("       伝票番号         = '" & Fs_SQL文字列(row(発注メッセージ.発注伝票番号)) & "'")

        sqlstatment = sql.ToString
        Try
            rsData.Open(sqlstatment, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
            ' If several headers matched, the status of the last row read would be returned,
            ' because each iteration overwrites rtn.
            Do Until rsData.EOF = True
                ' Integer.Parse throws when the stored status is null or not numeric. The Catch
                ' then rolls back and closes this connection before rethrowing, so the caller's
                ' handler sees the original exception.
                rtn = Integer.Parse(rsData.Fields("送受信ステータス").Value.ToString)
                rsData.MoveNext()
            Loop
        Catch
            CN.RollbackTrans()
            CN.Close()
            Throw
        End Try
        CN.CommitTrans()
        CN.Close()

        Return rtn

    End Function


    ''' <summary>
    ''' 実績ヘダー登録更新(発注時)
    ''' </summary>
    Private Shared Sub Fs_実績ヘダー登録更新_発注(ByVal CN As ADODB.Connection, ByVal row() As String)

        Dim sql As New System.Text.StringBuilder
        Dim sqlstatment As String = String.Empty

        Dim rsData As New ADODB.Recordset

        ' The header is located by department-store GLN, supplier GLN and 伝票番号, which is filled
        ' from the order slip number. The pessimistic lock holds the row within the caller's
        ' transaction.
        sql.Append("SELECT * FROM 実績ヘダー ")
        sql.Append("WHERE  百貨店企業ＧＬＮ = '" & Fs_SQL文字列(row(発注メッセージ.百貨店企業ＧＬＮ)) & "' AND ")
        sql.Append("       仕入企業ＧＬＮ   = '" & Fs_SQL文字列(row(発注メッセージ.仕入企業ＧＬＮ)) & "' AND ")
        sql.Append("       伝票番号         = '" & Fs_SQL文字列(row(発注メッセージ.発注伝票番号)) & "'")

        sqlstatment = sql.ToString
        rsData.Open(sqlstatment, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        ' No matching header means an insert. Otherwise the existing row is edited in place. Both
        ' paths are saved by the single Update call at the end of this method.
        If rsData.EOF = True Then
            rsData.AddNew()
            rsData.Fields("百貨店企業ＧＬＮ").Value = row(発注メッセージ.百貨店企業ＧＬＮ)
            rsData.Fields("百貨店企業コード").Value = row(発注メッセージ.百貨店企業コード)
            rsData.Fields("百貨店企業名").Value = row(発注メッセージ.百貨店企業名)
            rsData.Fields("仕入企業ＧＬＮ").Value = row(発注メッセージ.仕入企業ＧＬＮ)
            rsData.Fields("仕入企業コード").Value = row(発注メッセージ.仕入企業コード)
            rsData.Fields("仕入企業名").Value = row(発注メッセージ.仕入企業名)
            ' New headers always start with status 3, whatever the CSV holds.
            rsData.Fields("送受信ステータス").Value = 3
            ' Chosen from the GTIN column of the row that triggered the header write: "D" when it
            ' is blank after trimming, "J" otherwise.
            If Trim(row(発注メッセージ.商品コード_ＧＴＩＮ)) = "" Then
                rsData.Fields("ダラー単品区分").Value = "D"
            Else
                rsData.Fields("ダラー単品区分").Value = "J"
            End If
            rsData.Fields("伝票番号").Value = row(発注メッセージ.発注伝票番号)
            rsData.Fields("発注伝票番号").Value = row(発注メッセージ.発注伝票番号)
            rsData.Fields("納品提案番号").Value = DBNull.Value
            rsData.Fields("発注集約管理番号").Value = row(発注メッセージ.発注集約管理番号)
            rsData.Fields("出荷伝票番号").Value = row(発注メッセージ.出荷伝票番号)
            rsData.Fields("販売場所コード").Value = row(発注メッセージ.販売場所コード)
            rsData.Fields("品別番号").Value = row(発注メッセージ.品別番号)
            rsData.Fields("仕入区分").Value = row(発注メッセージ.仕入区分)
            rsData.Fields("仕入区分名称").Value = row(発注メッセージ.仕入区分名称)
            ' A blank date column is stored as null rather than an empty string. Non-blank text is
            ' assigned as is, and the provider converts it to the column's type.
            rsData.Fields("納入指定日").Value = IIf(Trim(row(発注メッセージ.納入指定日)) = "", DBNull.Value, row(発注メッセージ.納入指定日))
            rsData.Fields("納入提案日").Value = DBNull.Value
            rsData.Fields("発注希望日").Value = DBNull.Value
            rsData.Fields("店出予定日").Value = IIf(Trim(row(発注メッセージ.店出予定日)) = "", DBNull.Value, row(発注メッセージ.店出予定日))
            rsData.Fields("出荷予定日").Value = DBNull.Value
            rsData.Fields("納品予定日").Value = DBNull.Value
            rsData.Fields("納品検品日").Value = DBNull.Value
            rsData.Fields("発注日").Value = row(発注メッセージ.発注日)
            rsData.Fields("発注形態").Value = row(発注メッセージ.発注形態)
            rsData.Fields("発注メモ").Value = row(発注メッセージ.発注メモ)
            rsData.Fields("仕入企業事業所ＧＬＮ").Value = row(発注メッセージ.仕入企業事業所ＧＬＮ)
            rsData.Fields("仕入企業事業所コード").Value = row(発注メッセージ.仕入企業事業所コード)
            rsData.Fields("販売場所区分").Value = row(発注メッセージ.販売場所区分)
            rsData.Fields("店出場所コード").Value = row(発注メッセージ.店出場所コード)
            rsData.Fields("店出場所名").Value = row(発注メッセージ.店出場所名)
            rsData.Fields("売場名").Value = row(発注メッセージ.売場名)
            rsData.Fields("代行ＡＳＮ").Value = row(発注メッセージ.代行ＡＳＮ)
            rsData.Fields("ＡＳＮ作成者指示").Value = row(発注メッセージ.ＡＳＮ作成者指示)
            rsData.Fields("納入形態").Value = row(発注メッセージ.納入形態)
            rsData.Fields("値札発行区分").Value = row(発注メッセージ.値札発行区分)
            rsData.Fields("値札方法").Value = row(発注メッセージ.値札方法)
            rsData.Fields("直接納品先ＧＬＮ").Value = row(発注メッセージ.直接納品先ＧＬＮ)
            rsData.Fields("直接納品場所名").Value = row(発注メッセージ.直接納品場所名)
            rsData.Fields("納入先ＧＬＮ").Value = row(発注メッセージ.納入先ＧＬＮ)
            rsData.Fields("納入先名称").Value = row(発注メッセージ.納入先名称)
            rsData.Fields("商品出荷元ＧＬＮ").Value = row(発注メッセージ.商品出荷元ＧＬＮ)
            rsData.Fields("発注担当者コード").Value = row(発注メッセージ.発注担当者コード)
            rsData.Fields("発注担当者名").Value = row(発注メッセージ.発注担当者名)
            rsData.Fields("発注担当電話番号").Value = row(発注メッセージ.発注担当電話番号)
            rsData.Fields("発注承認者コード").Value = row(発注メッセージ.発注承認者コード)
            rsData.Fields("税区分").Value = row(発注メッセージ.税区分)
            rsData.Fields("税率").Value = row(発注メッセージ.税率)
            rsData.Fields("検品条件").Value = row(発注メッセージ.検品条件)
            ' 納品提案 totals start at zero. The 出荷伝票 totals below are seeded from the order totals on
            ' the same row, so shipping initially equals the order.
            rsData.Fields("納品提案売価金額合計").Value = 0
            rsData.Fields("納品提案原価金額合計").Value = 0
            rsData.Fields("納品提案原価消費税金額合計").Value = 0
            rsData.Fields("納品提案発注数量合計").Value = 0
            rsData.Fields("発注伝票売価金額合計").Value = row(発注メッセージ.発注伝票売価金額合計)
            rsData.Fields("発注伝票原価金額合計").Value = row(発注メッセージ.発注伝票原価金額合計)
            rsData.Fields("発注伝票原価消費税金額合計").Value = row(発注メッセージ.発注伝票原価消費税金額合計)
            rsData.Fields("発注伝票発注数量合計").Value = row(発注メッセージ.発注伝票発注数量合計)
            rsData.Fields("出荷伝票売価金額合計").Value = row(発注メッセージ.発注伝票売価金額合計)
            rsData.Fields("出荷伝票原価金額合計").Value = row(発注メッセージ.発注伝票原価金額合計)
            rsData.Fields("出荷伝票原価消費税金額合計").Value = row(発注メッセージ.発注伝票原価消費税金額合計)
            rsData.Fields("出荷伝票発注数量合計").Value = row(発注メッセージ.発注伝票発注数量合計)
            rsData.Fields("検品受領伝票売価金額合計").Value = 0
            rsData.Fields("検品受領伝票原価金額合計").Value = 0
            rsData.Fields("検品受領伝票原価消費税金額合計").Value = 0
            rsData.Fields("納品実検品数量").Value = 0
            rsData.Fields("納品受入確定数量").Value = 0
            ' Both timestamps take the local clock at insert time. On updates only 最終更新日 is
            ' refreshed.
            rsData.Fields("初回作成日").Value = Now()
            rsData.Fields("最終更新日").Value = Now()
        Else
            ' On the update path, most columns follow one rule: a blank CSV value keeps the stored
            ' value, and a non-blank one replaces it. The key columns and 初回作成日 are never touched
            ' here.
            rsData.Fields("百貨店企業コード").Value = IIf(Trim(row(発注メッセージ.百貨店企業コード)) = "", rsData.Fields("百貨店企業コード").Value, row(発注メッセージ.百貨店企業コード))
            rsData.Fields("百貨店企業名").Value = IIf(Trim(row(発注メッセージ.百貨店企業名)) = "", rsData.Fields("百貨店企業名").Value, row(発注メッセージ.百貨店企業名))
            rsData.Fields("仕入企業コード").Value = IIf(Trim(row(発注メッセージ.仕入企業コード)) = "", rsData.Fields("仕入企業コード").Value, row(発注メッセージ.仕入企業コード))
            rsData.Fields("仕入企業名").Value = IIf(Trim(row(発注メッセージ.仕入企業名)) = "", rsData.Fields("仕入企業名").Value, row(発注メッセージ.仕入企業名))

            ' A stored status of 2 is moved to 3 by a new order. The field change is only written
            ' to the database by the Update call at the end of this method.
            If Fs_実績ヘダー送受信ステータスチェック(row) = 2 Then
                rsData.Fields("送受信ステータス").Value = 3
            End If

            ' Columns assigned without the blank check, such as this one, 品別番号, 仕入区分, 発注日, the
            ' GLNs, the tax columns and the order totals, are overwritten even by a blank CSV
            ' value.
            rsData.Fields("発注伝票番号").Value = row(発注メッセージ.発注伝票番号)
            rsData.Fields("発注集約管理番号").Value = IIf(Trim(row(発注メッセージ.発注集約管理番号)) = "", rsData.Fields("発注集約管理番号").Value, row(発注メッセージ.発注集約管理番号))
            rsData.Fields("出荷伝票番号").Value = IIf(Trim(row(発注メッセージ.出荷伝票番号)) = "", rsData.Fields("出荷伝票番号").Value, row(発注メッセージ.出荷伝票番号))
            rsData.Fields("販売場所コード").Value = IIf(Trim(row(発注メッセージ.販売場所コード)) = "", rsData.Fields("販売場所コード").Value, row(発注メッセージ.販売場所コード))
            rsData.Fields("品別番号").Value = row(発注メッセージ.品別番号)
            rsData.Fields("仕入区分").Value = row(発注メッセージ.仕入区分)
            rsData.Fields("仕入区分名称").Value = IIf(Trim(row(発注メッセージ.仕入区分名称)) = "", rsData.Fields("仕入区分名称").Value, row(発注メッセージ.仕入区分名称))
            ' Unlike 店出予定日 on the next line, a blank 納入指定日 clears the stored date to null instead
            ' of keeping it.
            rsData.Fields("納入指定日").Value = IIf(Trim(row(発注メッセージ.納入指定日)) = "", DBNull.Value, row(発注メッセージ.納入指定日))
            rsData.Fields("店出予定日").Value = IIf(Trim(row(発注メッセージ.店出予定日)) = "", rsData.Fields("店出予定日").Value, row(発注メッセージ.店出予定日))
            rsData.Fields("発注日").Value = row(発注メッセージ.発注日)
            rsData.Fields("発注形態").Value = IIf(Trim(row(発注メッセージ.発注形態)) = "", rsData.Fields("発注形態").Value, row(発注メッセージ.発注形態))
            rsData.Fields("発注メモ").Value = IIf(Trim(row(発注メッセージ.発注メモ)) = "", rsData.Fields("発注メモ").Value, row(発注メッセージ.発注メモ))
            rsData.Fields("仕入企業事業所ＧＬＮ").Value = row(発注メッセージ.仕入企業事業所ＧＬＮ)
            rsData.Fields("仕入企業事業所コード").Value = IIf(Trim(row(発注メッセージ.仕入企業事業所コード)) = "", rsData.Fields("仕入企業事業所コード").Value, row(発注メッセージ.仕入企業事業所コード))
            rsData.Fields("販売場所区分").Value = IIf(Trim(row(発注メッセージ.販売場所区分)) = "", rsData.Fields("販売場所区分").Value, row(発注メッセージ.販売場所区分))
            rsData.Fields("店出場所コード").Value = IIf(Trim(row(発注メッセージ.店出場所コード)) = "", rsData.Fields("店出場所コード").Value, row(発注メッセージ.店出場所コード))
            rsData.Fields("店出場所名").Value = IIf(Trim(row(発注メッセージ.店出場所名)) = "", rsData.Fields("店出場所名").Value, row(発注メッセージ.店出場所名))
            rsData.Fields("売場名").Value = IIf(Trim(row(発注メッセージ.売場名)) = "", rsData.Fields("売場名").Value, row(発注メッセージ.売場名))
            rsData.Fields("代行ＡＳＮ").Value = IIf(Trim(row(発注メッセージ.代行ＡＳＮ)) = "", rsData.Fields("代行ＡＳＮ").Value, row(発注メッセージ.代行ＡＳＮ))
            rsData.Fields("ＡＳＮ作成者指示").Value = IIf(Trim(row(発注メッセージ.ＡＳＮ作成者指示)) = "", rsData.Fields("ＡＳＮ作成者指示").Value, row(発注メッセージ.ＡＳＮ作成者指示))
            rsData.Fields("納入形態").Value = IIf(Trim(row(発注メッセージ.納入形態)) = "", rsData.Fields("納入形態").Value, row(発注メッセージ.納入形態))
            rsData.Fields("値札発行区分").Value = IIf(Trim(row(発注メッセージ.値札発行区分)) = "", rsData.Fields("値札発行区分").Value, row(発注メッセージ.値札発行区分))
            rsData.Fields("値札方法").Value = IIf(Trim(row(発注メッセージ.値札方法)) = "", rsData.Fields("値札方法").Value, row(発注メッセージ.値札方法))
            rsData.Fields("直接納品先ＧＬＮ").Value = row(発注メッセージ.直接納品先ＧＬＮ)
            rsData.Fields("直接納品場所名").Value = IIf(Trim(row(発注メッセージ.直接納品場所名)) = "", rsData.Fields("直接納品場所名").Value, row(発注メッセージ.直接納品場所名))
            rsData.Fields("納入先ＧＬＮ").Value = row(発注メッセージ.納入先ＧＬＮ)
            rsData.Fields("納入先名称").Value = IIf(Trim(row(発注メッセージ.納入先名称)) = "", rsData.Fields("納入先名称").Value, row(発注メッセージ.納入先名称))
            rsData.Fields("商品出荷元ＧＬＮ").Value = IIf(Trim(row(発注メッセージ.商品出荷元ＧＬＮ)) = "", rsData.Fields("商品出荷元ＧＬＮ").Value, row(発注メッセージ.商品出荷元ＧＬＮ))
            rsData.Fields("発注担当者コード").Value = IIf(Trim(row(発注メッセージ.発注担当者コード)) = "", rsData.Fields("発注担当者コード").Value, row(発注メッセージ.発注担当者コード))
            rsData.Fields("発注担当者名").Value = IIf(Trim(row(発注メッセージ.発注担当者名)) = "", rsData.Fields("発注担当者名").Value, row(発注メッセージ.発注担当者名))
            rsData.Fields("発注担当電話番号").Value = IIf(Trim(row(発注メッセージ.発注担当電話番号)) = "", rsData.Fields("発注担当電話番号").Value, row(発注メッセージ.発注担当電話番号))
            rsData.Fields("発注承認者コード").Value = IIf(Trim(row(発注メッセージ.発注承認者コード)) = "", rsData.Fields("発注承認者コード").Value, row(発注メッセージ.発注承認者コード))
            rsData.Fields("税区分").Value = row(発注メッセージ.税区分)
            rsData.Fields("税率").Value = row(発注メッセージ.税率)
            rsData.Fields("検品条件").Value = IIf(Trim(row(発注メッセージ.検品条件)) = "", rsData.Fields("検品条件").Value, row(発注メッセージ.検品条件))
            rsData.Fields("発注伝票売価金額合計").Value = row(発注メッセージ.発注伝票売価金額合計)
            rsData.Fields("発注伝票原価金額合計").Value = row(発注メッセージ.発注伝票原価金額合計)
            rsData.Fields("発注伝票原価消費税金額合計").Value = row(発注メッセージ.発注伝票原価消費税金額合計)
            rsData.Fields("発注伝票発注数量合計").Value = row(発注メッセージ.発注伝票発注数量合計)
            ' Shipping totals are refreshed from the order totals only for the stored status 2.
            ' For any other status the existing 出荷伝票 totals are left as they are.
            If Fs_実績ヘダー送受信ステータスチェック(row) = 2 Then
                rsData.Fields("出荷伝票売価金額合計").Value = row(発注メッセージ.発注伝票売価金額合計)
                rsData.Fields("出荷伝票原価金額合計").Value = row(発注メッセージ.発注伝票原価金額合計)
                rsData.Fields("出荷伝票原価消費税金額合計").Value = row(発注メッセージ.発注伝票原価消費税金額合計)
                rsData.Fields("出荷伝票発注数量合計").Value = row(発注メッセージ.発注伝票発注数量合計)
            End If
            rsData.Fields("最終更新日").Value = Now()
        End If
        ' Saves either the new row from AddNew or the edited fields, within the caller's
        ' transaction.
        rsData.Update()
        rsData.Close()
    End Sub
    ''' <summary>
    ''' 実績明細登録更新
    ''' </summary>
    Private Shared Sub Fs_実績明細登録更新_発注(ByVal CN As ADODB.Connection, ByVal row() As String)
        ' Looks for an existing detail row in two steps. The first step compares the CSV order
        ' line number with 納品提案行番号. If that finds nothing, the second step compares it with
        ' 発注伝票行番号. Only when both miss is a new row inserted.
        Dim sql As New System.Text.StringBuilder
        Dim sqlstatment As String = String.Empty
        Dim rsData As New ADODB.Recordset
        sql.Append("SELECT * FROM 実績明細 ")
        sql.Append("WHERE  百貨店企業ＧＬＮ = '" & Fs_SQL文字列(row(発注メッセージ.百貨店企業ＧＬＮ)) & "' AND ")
        sql.Append("       仕入企業ＧＬＮ   = '" & Fs_SQL文字列(row(発注メッセージ.仕入企業ＧＬＮ)) & "' AND ")
        sql.Append("       伝票番号         = '" & Fs_SQL文字列(row(発注メッセージ.発注伝票番号)) & "' AND ")
        ' CLng throws when the line number is blank or not numeric. The exception reaches
        ' OrderUpdate, which rolls back the whole import with X999.
        sql.Append("       納品提案行番号   = " & CLng(row(発注メッセージ.発注伝票行番号)))
        sqlstatment = sql.ToString
        rsData.Open(sqlstatment, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
        If rsData.EOF = True Then

            ' The empty recordset must be closed before the same object can be reopened with the
            ' second query.
            rsData.Close()

            Dim sq2 As New System.Text.StringBuilder
            sq2.Append("SELECT * FROM 実績明細 ")
            sq2.Append("WHERE  百貨店企業ＧＬＮ = '" & Fs_SQL文字列(row(発注メッセージ.百貨店企業ＧＬＮ)) & "' AND ")
            sq2.Append("       仕入企業ＧＬＮ   = '" & Fs_SQL文字列(row(発注メッセージ.仕入企業ＧＬＮ)) & "' AND ")
            sq2.Append("       伝票番号         = '" & Fs_SQL文字列(row(発注メッセージ.発注伝票番号)) & "' AND ")
            sq2.Append("       発注伝票行番号   = " & CLng(row(発注メッセージ.発注伝票行番号)))

            sqlstatment = sq2.ToString
            rsData.Open(sqlstatment, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockPessimistic)
            If rsData.EOF = True Then

                ' Inserted rows have 納品提案行番号 set to null, so a later import of the same line finds
                ' them through the second lookup rather than the first.
                rsData.AddNew()
                rsData.Fields("百貨店企業ＧＬＮ").Value = row(発注メッセージ.百貨店企業ＧＬＮ)
                rsData.Fields("仕入企業ＧＬＮ").Value = row(発注メッセージ.仕入企業ＧＬＮ)
                rsData.Fields("伝票番号").Value = row(発注メッセージ.発注伝票番号)
                rsData.Fields("梱包番号").Value = DBNull.Value
                rsData.Fields("仕入伝票番号").Value = row(発注メッセージ.仕入伝票番号)
                ' 伝票行番号 and 発注伝票行番号 both take the CSV order line number.
                rsData.Fields("伝票行番号").Value = row(発注メッセージ.発注伝票行番号)
                rsData.Fields("納品提案行番号").Value = DBNull.Value
                rsData.Fields("発注伝票行番号").Value = row(発注メッセージ.発注伝票行番号)
                rsData.Fields("仕入伝票行番号").Value = IIf(Trim(row(発注メッセージ.仕入伝票行番号)) = "", DBNull.Value, row(発注メッセージ.仕入伝票行番号))
                rsData.Fields("出荷伝票行番号").Value = IIf(Trim(row(発注メッセージ.出荷伝票行番号)) = "", DBNull.Value, row(発注メッセージ.出荷伝票行番号))
                rsData.Fields("百貨店商品コード").Value = row(発注メッセージ.百貨店商品コード)
                rsData.Fields("百貨店商品補助コード").Value = row(発注メッセージ.百貨店商品補助コード)
                rsData.Fields("取引条件コード").Value = row(発注メッセージ.取引条件コード)
                If Trim(row(発注メッセージ.商品コード_ＧＴＩＮ)) = "" Then
                    rsData.Fields("商品コード_ＧＴＩＮ").Value = DBNull.Value
                Else
                    ' CDec throws on a non-numeric GTIN, which aborts the import. A blank GTIN is
                    ' stored as null instead.
                    rsData.Fields("商品コード_ＧＴＩＮ").Value = CDec(row(発注メッセージ.商品コード_ＧＴＩＮ))
                End If
                rsData.Fields("取引先型番").Value = row(発注メッセージ.取引先型番)
                rsData.Fields("取引先型番補助").Value = row(発注メッセージ.取引先型番補助)
                rsData.Fields("商品名称").Value = row(発注メッセージ.商品名称)
                rsData.Fields("商品名称半角カナ").Value = row(発注メッセージ.商品名称半角カナ)
                rsData.Fields("標準カラーコード").Value = row(発注メッセージ.標準カラーコード)
                rsData.Fields("メーカーカラーコード").Value = row(発注メッセージ.メーカーカラーコード)
                rsData.Fields("カラー名称半角カナ").Value = row(発注メッセージ.カラー名称半角カナ)
                rsData.Fields("カラー名称").Value = row(発注メッセージ.カラー名称)
                rsData.Fields("共通サイズコード").Value = row(発注メッセージ.共通サイズコード)
                rsData.Fields("メーカーサイズコード").Value = row(発注メッセージ.メーカーサイズコード)
                rsData.Fields("サイズ名称半角カナ").Value = row(発注メッセージ.サイズ名称半角カナ)
                rsData.Fields("サイズ名称").Value = row(発注メッセージ.サイズ名称)
                rsData.Fields("値札種別").Value = row(発注メッセージ.値札種別)
                rsData.Fields("小売指示売単価税抜").Value = IIf(Trim(row(発注メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(発注メッセージ.小売指示売単価税抜))
                rsData.Fields("小売指示売単価税込").Value = IIf(Trim(row(発注メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(発注メッセージ.小売指示売単価税込))
                rsData.Fields("マークダウン後売単価税抜").Value = IIf(Trim(row(発注メッセージ.マークダウン後売単価税抜)) = "", DBNull.Value, row(発注メッセージ.マークダウン後売単価税抜))
                rsData.Fields("マークダウン後売単価税込").Value = IIf(Trim(row(発注メッセージ.マークダウン後売単価税込)) = "", DBNull.Value, row(発注メッセージ.マークダウン後売単価税込))
                rsData.Fields("原単価税抜").Value = IIf(Trim(row(発注メッセージ.原単価税抜)) = "", DBNull.Value, row(発注メッセージ.原単価税抜))
                rsData.Fields("原単価税込").Value = IIf(Trim(row(発注メッセージ.原単価税込)) = "", DBNull.Value, row(発注メッセージ.原単価税込))
                ' Proposal, supplier stock, inspection, acceptance and shortage quantities start
                ' at zero on insert. 出荷数量 is seeded from 発注数量, and 欠品区分 starts null.
                rsData.Fields("納品提案数量").Value = 0
                rsData.Fields("取引先在庫数量").Value = 0
                rsData.Fields("発注数量").Value = row(発注メッセージ.発注数量)
                rsData.Fields("出荷数量").Value = row(発注メッセージ.発注数量)
                rsData.Fields("発注単位数").Value = IIf(Trim(row(発注メッセージ.発注単位数)) = "", DBNull.Value, row(発注メッセージ.発注単位数))
                rsData.Fields("発注単位入数").Value = IIf(Trim(row(発注メッセージ.発注単位入数)) = "", DBNull.Value, row(発注メッセージ.発注単位入数))
                rsData.Fields("納品実検品数量").Value = 0
                rsData.Fields("納品受入確定数量").Value = 0
                rsData.Fields("スキャン指定区分").Value = row(発注メッセージ.スキャン指定区分)
                rsData.Fields("欠品区分").Value = DBNull.Value
                rsData.Fields("欠品数量").Value = 0
                rsData.Fields("仕入区分").Value = row(発注メッセージ.仕入区分)
                rsData.Fields("初回作成日").Value = Now()
                rsData.Fields("最終更新日").Value = Now()
            Else
                ' Reached when the row was found by 発注伝票行番号. The field rules are identical to the
                ' branch for a match on 納品提案行番号 further down.
                rsData.Fields("仕入伝票番号").Value = IIf(Trim(row(発注メッセージ.仕入伝票番号)) = "", rsData.Fields("仕入伝票番号").Value, row(発注メッセージ.仕入伝票番号))
                rsData.Fields("発注伝票行番号").Value = row(発注メッセージ.発注伝票行番号)
                rsData.Fields("仕入伝票行番号").Value = IIf(Trim(row(発注メッセージ.仕入伝票行番号)) = "", rsData.Fields("仕入伝票行番号").Value, row(発注メッセージ.仕入伝票行番号))
                rsData.Fields("出荷伝票行番号").Value = IIf(Trim(row(発注メッセージ.出荷伝票行番号)) = "", rsData.Fields("出荷伝票行番号").Value, row(発注メッセージ.出荷伝票行番号))
                rsData.Fields("百貨店商品コード").Value = row(発注メッセージ.百貨店商品コード)
                rsData.Fields("百貨店商品補助コード").Value = IIf(Trim(row(発注メッセージ.百貨店商品補助コード)) = "", rsData.Fields("百貨店商品補助コード").Value, row(発注メッセージ.百貨店商品補助コード))
                rsData.Fields("取引条件コード").Value = row(発注メッセージ.取引条件コード)
                If Trim(row(発注メッセージ.商品コード_ＧＴＩＮ)) = "" Then
                    rsData.Fields("商品コード_ＧＴＩＮ").Value = DBNull.Value
                Else
                    rsData.Fields("商品コード_ＧＴＩＮ").Value = CDec(row(発注メッセージ.商品コード_ＧＴＩＮ))
                End If

                rsData.Fields("取引先型番").Value = IIf(Trim(row(発注メッセージ.取引先型番)) = "", rsData.Fields("取引先型番").Value, row(発注メッセージ.取引先型番))
                rsData.Fields("取引先型番補助").Value = IIf(Trim(row(発注メッセージ.取引先型番補助)) = "", rsData.Fields("取引先型番補助").Value, row(発注メッセージ.取引先型番補助))
                rsData.Fields("商品名称").Value = IIf(Trim(row(発注メッセージ.商品名称)) = "", rsData.Fields("商品名称").Value, row(発注メッセージ.商品名称))
                rsData.Fields("商品名称半角カナ").Value = IIf(Trim(row(発注メッセージ.商品名称半角カナ)) = "", rsData.Fields("商品名称半角カナ").Value, row(発注メッセージ.商品名称半角カナ))
                rsData.Fields("標準カラーコード").Value = IIf(Trim(row(発注メッセージ.標準カラーコード)) = "", rsData.Fields("標準カラーコード").Value, row(発注メッセージ.標準カラーコード))
                rsData.Fields("メーカーカラーコード").Value = IIf(Trim(row(発注メッセージ.メーカーカラーコード)) = "", rsData.Fields("メーカーカラーコード").Value, row(発注メッセージ.メーカーカラーコード))
                rsData.Fields("カラー名称半角カナ").Value = IIf(Trim(row(発注メッセージ.カラー名称半角カナ)) = "", rsData.Fields("カラー名称半角カナ").Value, row(発注メッセージ.カラー名称半角カナ))
                rsData.Fields("カラー名称").Value = IIf(Trim(row(発注メッセージ.カラー名称)) = "", rsData.Fields("カラー名称").Value, row(発注メッセージ.カラー名称))
                rsData.Fields("共通サイズコード").Value = IIf(Trim(row(発注メッセージ.共通サイズコード)) = "", rsData.Fields("共通サイズコード").Value, row(発注メッセージ.共通サイズコード))
                rsData.Fields("メーカーサイズコード").Value = IIf(Trim(row(発注メッセージ.メーカーサイズコード)) = "", rsData.Fields("メーカーサイズコード").Value, row(発注メッセージ.メーカーサイズコード))
                rsData.Fields("サイズ名称半角カナ").Value = IIf(Trim(row(発注メッセージ.サイズ名称半角カナ)) = "", rsData.Fields("サイズ名称半角カナ").Value, row(発注メッセージ.サイズ名称半角カナ))
                rsData.Fields("サイズ名称").Value = IIf(Trim(row(発注メッセージ.サイズ名称)) = "", rsData.Fields("サイズ名称").Value, row(発注メッセージ.サイズ名称))
                rsData.Fields("値札種別").Value = IIf(Trim(row(発注メッセージ.値札種別)) = "", rsData.Fields("値札種別").Value, row(発注メッセージ.値札種別))
                ' Unit prices do not follow the keep-on-blank rule: a blank CSV price clears the
                ' stored price to null.
                rsData.Fields("小売指示売単価税抜").Value = IIf(Trim(row(発注メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(発注メッセージ.小売指示売単価税抜))
                rsData.Fields("小売指示売単価税込").Value = IIf(Trim(row(発注メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(発注メッセージ.小売指示売単価税込))
                rsData.Fields("マークダウン後売単価税抜").Value = IIf(Trim(row(発注メッセージ.マークダウン後売単価税抜)) = "", DBNull.Value, row(発注メッセージ.マークダウン後売単価税抜))
                rsData.Fields("マークダウン後売単価税込").Value = IIf(Trim(row(発注メッセージ.マークダウン後売単価税込)) = "", DBNull.Value, row(発注メッセージ.マークダウン後売単価税込))
                rsData.Fields("原単価税抜").Value = IIf(Trim(row(発注メッセージ.原単価税抜)) = "", DBNull.Value, row(発注メッセージ.原単価税抜))
                rsData.Fields("原単価税込").Value = IIf(Trim(row(発注メッセージ.原単価税込)) = "", DBNull.Value, row(発注メッセージ.原単価税込))
                rsData.Fields("発注数量").Value = row(発注メッセージ.発注数量)
                ' 出荷数量 follows a new 発注数量 only when the header's stored status is 2. For other
                ' statuses the existing shipped quantity stays.
                If Fs_実績ヘダー送受信ステータスチェック(row) = 2 Then
                    rsData.Fields("出荷数量").Value = row(発注メッセージ.発注数量)
                End If
                rsData.Fields("発注単位数").Value = IIf(Trim(row(発注メッセージ.発注単位数)) = "", rsData.Fields("発注単位数").Value, row(発注メッセージ.発注単位数))
                rsData.Fields("発注単位入数").Value = IIf(Trim(row(発注メッセージ.発注単位入数)) = "", rsData.Fields("発注単位入数").Value, row(発注メッセージ.発注単位入数))
                rsData.Fields("スキャン指定区分").Value = IIf(Trim(row(発注メッセージ.スキャン指定区分)) = "", rsData.Fields("スキャン指定区分").Value, row(発注メッセージ.スキャン指定区分))
                rsData.Fields("仕入区分").Value = row(発注メッセージ.仕入区分)
                rsData.Fields("最終更新日").Value = Now()
            End If

        Else
            ' Reached when a detail row matched on 納品提案行番号. It gets the same updates as a row
            ' found by order line number, including overwriting 発注伝票行番号 with the CSV line number.
            rsData.Fields("仕入伝票番号").Value = IIf(Trim(row(発注メッセージ.仕入伝票番号)) = "", rsData.Fields("仕入伝票番号").Value, row(発注メッセージ.仕入伝票番号))
            rsData.Fields("発注伝票行番号").Value = row(発注メッセージ.発注伝票行番号)
            rsData.Fields("仕入伝票行番号").Value = IIf(Trim(row(発注メッセージ.仕入伝票行番号)) = "", rsData.Fields("仕入伝票行番号").Value, row(発注メッセージ.仕入伝票行番号))
            rsData.Fields("出荷伝票行番号").Value = IIf(Trim(row(発注メッセージ.出荷伝票行番号)) = "", rsData.Fields("出荷伝票行番号").Value, row(発注メッセージ.出荷伝票行番号))
            rsData.Fields("百貨店商品コード").Value = row(発注メッセージ.百貨店商品コード)
            rsData.Fields("百貨店商品補助コード").Value = IIf(Trim(row(発注メッセージ.百貨店商品補助コード)) = "", rsData.Fields("百貨店商品補助コード").Value, row(発注メッセージ.百貨店商品補助コード))
            rsData.Fields("取引条件コード").Value = row(発注メッセージ.取引条件コード)
            If Trim(row(発注メッセージ.商品コード_ＧＴＩＮ)) = "" Then
                rsData.Fields("商品コード_ＧＴＩＮ").Value = DBNull.Value
            Else
                rsData.Fields("商品コード_ＧＴＩＮ").Value = CDec(row(発注メッセージ.商品コード_ＧＴＩＮ))
            End If

            rsData.Fields("取引先型番").Value = IIf(Trim(row(発注メッセージ.取引先型番)) = "", rsData.Fields("取引先型番").Value, row(発注メッセージ.取引先型番))
            rsData.Fields("取引先型番補助").Value = IIf(Trim(row(発注メッセージ.取引先型番補助)) = "", rsData.Fields("取引先型番補助").Value, row(発注メッセージ.取引先型番補助))
            rsData.Fields("商品名称").Value = IIf(Trim(row(発注メッセージ.商品名称)) = "", rsData.Fields("商品名称").Value, row(発注メッセージ.商品名称))
            rsData.Fields("商品名称半角カナ").Value = IIf(Trim(row(発注メッセージ.商品名称半角カナ)) = "", rsData.Fields("商品名称半角カナ").Value, row(発注メッセージ.商品名称半角カナ))
            rsData.Fields("標準カラーコード").Value = IIf(Trim(row(発注メッセージ.標準カラーコード)) = "", rsData.Fields("標準カラーコード").Value, row(発注メッセージ.標準カラーコード))
            rsData.Fields("メーカーカラーコード").Value = IIf(Trim(row(発注メッセージ.メーカーカラーコード)) = "", rsData.Fields("メーカーカラーコード").Value, row(発注メッセージ.メーカーカラーコード))
            rsData.Fields("カラー名称半角カナ").Value = IIf(Trim(row(発注メッセージ.カラー名称半角カナ)) = "", rsData.Fields("カラー名称半角カナ").Value, row(発注メッセージ.カラー名称半角カナ))
            rsData.Fields("カラー名称").Value = IIf(Trim(row(発注メッセージ.カラー名称)) = "", rsData.Fields("カラー名称").Value, row(発注メッセージ.カラー名称))
            rsData.Fields("共通サイズコード").Value = IIf(Trim(row(発注メッセージ.共通サイズコード)) = "", rsData.Fields("共通サイズコード").Value, row(発注メッセージ.共通サイズコード))
            rsData.Fields("メーカーサイズコード").Value = IIf(Trim(row(発注メッセージ.メーカーサイズコード)) = "", rsData.Fields("メーカーサイズコード").Value, row(発注メッセージ.メーカーサイズコード))
            rsData.Fields("サイズ名称半角カナ").Value = IIf(Trim(row(発注メッセージ.サイズ名称半角カナ)) = "", rsData.Fields("サイズ名称半角カナ").Value, row(発注メッセージ.サイズ名称半角カナ))
            rsData.Fields("サイズ名称").Value = IIf(Trim(row(発注メッセージ.サイズ名称)) = "", rsData.Fields("サイズ名称").Value, row(発注メッセージ.サイズ名称))
            rsData.Fields("値札種別").Value = IIf(Trim(row(発注メッセージ.値札種別)) = "", rsData.Fields("値札種別").Value, row(発注メッセージ.値札種別))
            rsData.Fields("小売指示売単価税抜").Value = IIf(Trim(row(発注メッセージ.小売指示売単価税抜)) = "", DBNull.Value, row(発注メッセージ.小売指示売単価税抜))
            rsData.Fields("小売指示売単価税込").Value = IIf(Trim(row(発注メッセージ.小売指示売単価税込)) = "", DBNull.Value, row(発注メッセージ.小売指示売単価税込))
            rsData.Fields("マークダウン後売単価税抜").Value = IIf(Trim(row(発注メッセージ.マークダウン後売単価税抜)) = "", DBNull.Value, row(発注メッセージ.マークダウン後売単価税抜))
            rsData.Fields("マークダウン後売単価税込").Value = IIf(Trim(row(発注メッセージ.マークダウン後売単価税込)) = "", DBNull.Value, row(発注メッセージ.マークダウン後売単価税込))
            rsData.Fields("原単価税抜").Value = IIf(Trim(row(発注メッセージ.原単価税抜)) = "", DBNull.Value, row(発注メッセージ.原単価税抜))
            rsData.Fields("原単価税込").Value = IIf(Trim(row(発注メッセージ.原単価税込)) = "", DBNull.Value, row(発注メッセージ.原単価税込))
            rsData.Fields("発注数量").Value = row(発注メッセージ.発注数量)
            If Fs_実績ヘダー送受信ステータスチェック(row) = 2 Then
                rsData.Fields("出荷数量").Value = row(発注メッセージ.発注数量)
            End If
            rsData.Fields("発注単位数").Value = IIf(Trim(row(発注メッセージ.発注単位数)) = "", rsData.Fields("発注単位数").Value, row(発注メッセージ.発注単位数))
            rsData.Fields("発注単位入数").Value = IIf(Trim(row(発注メッセージ.発注単位入数)) = "", rsData.Fields("発注単位入数").Value, row(発注メッセージ.発注単位入数))
            rsData.Fields("スキャン指定区分").Value = IIf(Trim(row(発注メッセージ.スキャン指定区分)) = "", rsData.Fields("スキャン指定区分").Value, row(発注メッセージ.スキャン指定区分))
            rsData.Fields("仕入区分").Value = row(発注メッセージ.仕入区分)
            rsData.Fields("最終更新日").Value = Now()
        End If
        ' A single Update saves whichever of the three paths ran: insert, update after the second
        ' lookup, or update after the first lookup.
        rsData.Update()
        rsData.Close()

    End Sub

End Class
