Imports System.Text

''' <summary>
''' Imports a POS sales CSV file into two tables in two passes over the file. SalesDataUpdate first
''' reads every row and stops at the first one that does not have exactly 73 fields. Only when every
''' row passes does it reopen the file and open a connection and a transaction. For each row it then
''' adds the quantity and amounts to the matching daily receipt total and inserts a receipt detail
''' row, numbered on from the table's current maximum SEQ. The commit comes after the last row, so
''' an exception on any row rolls back every row's writes. The result carries a code (X000 done,
''' X001 bad field count, X999 exception), a count and a message, while a progress form shows the
''' state.
''' </summary>
Public Class clsSalesDataUpdate

    ''' <summary>
    ''' Every row must have exactly this many fields; the enum below reads positions up to 72, so 73
    ''' fields make each of its indexes valid.
    ''' </summary>
    Private Const C_POS売上_レシート単位_項目数 As Long = 73

    ''' <summary>
    ''' POS売上データ(POSスキャン単位)取込
    ''' </summary>
    ''' <param name="処理ファイル名"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Shared Function SalesDataUpdate(ByVal 処理ファイル名 As String) As FW.SystemInfo.clsSystemStructure.処理結果

        ' Set only by the field-count check; while it is True the update pass is skipped and the
        ' database is never opened.
        Dim b_Err_Flag As Boolean = False   'エラー有無用
        ' Rows seen by the check pass; when that pass ends without error it equals the file's row
        ' count and becomes the denominator of the update pass's progress.
        Dim ReadedCnt As Long = 0           '読込件数
        Dim WritedCnt As Long = 0           '書込件数
        Dim LoopCntSub As Integer = 0
        ' Last SEQ given to a receipt detail row; it is read once from the table and then raised
        ' by one per row in memory.
        Dim Max_SEQ As Long = 0

        ' The form is opened before the Try so that both the normal path and the Catch can close
        ' it.
        Dim 進行状況 As New frmProgress
        進行状況.Show()
        進行状況.Lbl_状況.Text = "POS売上データ(レシート単位)チェック中"
        進行状況.Refresh()

        '処理結果
        Dim res As FW.SystemInfo.clsSystemStructure.処理結果
        res.ExecCount = 0
        res.ReturnCode = ""
        res.ErrorMessage = ""

        ' Both are declared outside the Try so the Catch can close the file and roll back the
        ' connection, whichever of them was created.
        Dim myReader As Microsoft.VisualBasic.FileIO.TextFieldParser = Nothing
        Dim CN As ADODB.Connection = Nothing
        Try
            '=======================================================================================================================
            '   ビジネスルールチェック(項目数チェック)
            '=======================================================================================================================
            myReader = _
                    New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
            myReader.TextFieldType = FileIO.FieldType.Delimited
            myReader.SetDelimiters(",")
            Do Until myReader.EndOfData     '最後までループ
                ReadedCnt = ReadedCnt + 1
                Dim currentRow As String() = myReader.ReadFields()
                ' Example: if the fifth row has 72 fields, the result is X001 with ExecCount 0 and
                ' a message naming row 5 and the count 72.
                If currentRow.Count <> C_POS売上_レシート単位_項目数 Then
                    '項目数不正の場合エラー終了
                    b_Err_Flag = True
                    res.ExecCount = 0
                    res.ReturnCode = "X001"
                    res.ErrorMessage = ReadedCnt & "レコード目の項目数が正しくありません。" & _
                                        "(項目数:" & currentRow.Count & ")"
                    ' Stops at the first bad row, so rows after it are not checked; no connection
                    ' exists yet, so nothing has been written.
                    Exit Do
                End If
                LoopCntSub = LoopCntSub + 1
                ' Cycles the bar through 1 to 100 and back to 0 (the 101st row gives 0), because
                ' the total row count is not known during this pass.
                If LoopCntSub > 100 Then
                    LoopCntSub = 0
                End If
                'プログレス
                進行状況.pgb_進行状況.Value = LoopCntSub
                進行状況.pgb_進行状況.Refresh()
            Loop
            'ファイルクローズ
            myReader.Close()

            ' The whole file has passed the check before any write, so a bad field count never
            ' leaves part of the file imported.
            If b_Err_Flag = False Then
                '=======================================================================================================================
                '   データ更新処理
                '=======================================================================================================================
                myReader = _
                     New Microsoft.VisualBasic.FileIO.TextFieldParser(処理ファイル名, System.Text.Encoding.Default)
                ' A TextFieldParser reads only forward, so this second parser starts again from
                ' the first row.
                myReader.TextFieldType = FileIO.FieldType.Delimited
                myReader.SetDelimiters(",")

                CN = New ADODB.Connection
                CN.Open(FW.SystemInfo.clsAppConfig.GetDB接続文字列)
                ' One transaction covers both tables for every row, so the file is imported whole
                ' or not at all.
                CN.BeginTrans()

                '売上レシート明細の最大SEQ取得
                Max_SEQ = Ff_最大SEQ取得(CN)

                ' ReadedCnt is never 0 inside this loop, since an empty file never enters it; the
                ' bar shows the share written, such as 3 of 4 rows giving 75.
                Do Until myReader.EndOfData     '最後までループ
                    Dim currentRow As String() = myReader.ReadFields()
                    '日別売上レシート集計更新
                    Fs_日別売上実績登録更新(CN, currentRow)
                    '売上レシート明細登録
                    Max_SEQ = Max_SEQ + 1
                    ' SEQ is raised before each insert: with a current maximum of 120, three rows
                    ' get 121, 122 and 123; an empty table gives 1, 2 and 3.
                    Fs_売上レシート明細登録(CN, currentRow, Max_SEQ)

                    '処理件数
                    WritedCnt = WritedCnt + 1
                    'プログレス
                    進行状況.pgb_進行状況.Value = CInt(WritedCnt / ReadedCnt * 100)
                    進行状況.pgb_進行状況.Refresh()
                Loop
                ' The commit comes only after the last row, so an exception on any row undoes the
                ' rows written before it.
                CN.CommitTrans()
                CN.Close()
                'ファイルクローズ
                myReader.Close()
                ' ExecCount counts CSV rows; each row inserts one detail row and creates or adds
                ' to one total row.
                res.ExecCount = WritedCnt
                res.ReturnCode = "X000"
                res.ErrorMessage = "正常終了"
            End If

            進行状況.Close()
            Return res

        Catch ex As Exception
            ' The file is closed, and the writes made so far are rolled back, releasing their locks.
            If myReader IsNot Nothing Then myReader.Close()
            ' CN is still Nothing when the failure came in the check pass, so the rollback is
            ' attempted only once a connection was created and is open.
            If CN IsNot Nothing AndAlso CN.State = ADODB.ObjectStateEnum.adStateOpen Then
                CN.RollbackTrans()
                CN.Close()
            End If
            進行状況.CsShowExceptionMessage(ex)
            進行状況.Close()
            ' ExecCount reports the rows handled before the exception, though the rollback has
            ' undone their writes.
            res.ExecCount = WritedCnt
            res.ReturnCode = "X999"
            res.ErrorMessage = "例外発生:" & ex.Message

            Return res
        End Try

    End Function


    ''' <summary>
    ''' 日別売上レシート集計を更新
    ''' </summary>
    ''' <param name="CN"></param>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Shared Sub Fs_日別売上実績登録更新(ByVal CN As ADODB.Connection, ByVal row As String())

        Dim sbSQL As New StringBuilder
        Dim sSQL As String = String.Empty  'SQL文
        Dim RS As New ADODB.Recordset
        ' Product code in the total row's key: the GTIN as a number string, the partner model
        ' number joined with colour and size codes, or the store's product, auxiliary and terms
        ' codes.
        Dim 単品ダラー商品コード As String = String.Empty
        Dim 単品ダラー区分 As String = String.Empty
        ' Holds the GTIN as CDec turned it into a string, which drops leading zeros
        ' (04901234567894 becomes 4901234567894); a GTIN that is not a number throws, and that
        ' rolls back the whole import.
        Dim 商品コード_GTIN As String = String.Empty
        Dim 実売単価税抜 As Decimal = 0
        Dim 実売単価税込 As Decimal = 0

        '単品ダラー商品はPOS商品マスタに全てDummyデータを作成する。
        '該当DUMMYデータのPOS商品コードに単品ダラー型番を保留しておく。
        '商品コード_GTIN(Dummy) = 0、取引先型番 = DUMMY、POS商品コード = 単品ダラー型番とする
        '単品ダラー区分 = Jとする。
        If Trim(row(POS売上メッセージ.商品コード_ＧＴＩＮ)) = "" Then
            商品コード_GTIN = ""
            ' With no GTIN, a partner model number gives class J and a code joined from model,
            ' colour and size, such as ABC, 01 and M giving ABC01M; without one the class is D.
            If Trim(row(POS売上メッセージ.取引先型番)) <> "" Then
                単品ダラー区分 = "J"
                単品ダラー商品コード = row(POS売上メッセージ.取引先型番) & row(POS売上メッセージ.メーカーカラーコード) & row(POS売上メッセージ.メーカーサイズコード)
            Else
                単品ダラー区分 = "D"
                単品ダラー商品コード = row(POS売上メッセージ.百貨店商品コード) & _
                                        row(POS売上メッセージ.百貨店商品補助コード) & _
                                        row(POS売上メッセージ.取引条件コード)
                ' When all three store codes are blank or spaces, the rows share this fixed
                ' product code in the key.
                If Trim(単品ダラー商品コード) = "" Then 単品ダラー商品コード = "設定なし"
            End If
        Else
            商品コード_GTIN = CDec(row(POS売上メッセージ.商品コード_ＧＴＩＮ))
            単品ダラー区分 = "J"
            単品ダラー商品コード = CDec(row(POS売上メッセージ.商品コード_ＧＴＩＮ))
        End If

        ' A blank unit price counts as 0, both in the WHERE clause and in a new row, so blank and
        ' 0 prices fall into one total row.
        If Trim(row(POS売上メッセージ.実売単価税抜)) = "" Then
            実売単価税抜 = 0
        Else
            実売単価税抜 = row(POS売上メッセージ.実売単価税抜)
        End If
        If Trim(row(POS売上メッセージ.実売単価税込)) = "" Then
            実売単価税込 = 0
        Else
            実売単価税込 = row(POS売上メッセージ.実売単価税込)
        End If

        ' Ten columns form the key of a total row: the three GLNs, the two classes, the sale date,
        ' the item number, the derived product code and both unit prices.
        sbSQL.Append("SELECT * FROM 日別売上レシート集計 ")
        ' Text values pass through Ff_SQL文字列 so that a quote inside a field cannot end the
        ' literal.
        sbSQL.Append("WHERE  百貨店企業ＧＬＮ     = '" & Ff_SQL文字列(row(POS売上メッセージ.百貨店企業ＧＬＮ)) & "' AND ")
        sbSQL.Append("       仕入企業ＧＬＮ       = '" & Ff_SQL文字列(row(POS売上メッセージ.仕入企業ＧＬＮ)) & "' AND ")
        sbSQL.Append("       計上店舗ＧＬＮ       = '" & Ff_SQL文字列(row(POS売上メッセージ.計上店舗ＧＬＮ)) & "' AND ")
        sbSQL.Append("       売上取引区分         = '" & Ff_SQL文字列(row(POS売上メッセージ.売上取引区分)) & "' AND ")
        sbSQL.Append("       発生計上区分         = '" & Ff_SQL文字列(row(POS売上メッセージ.発生計上区分)) & "' AND ")
        ' The date is written as a Jet #...# literal, with any # in the field removed first.
        sbSQL.Append("       売上日               = #" & Replace(row(POS売上メッセージ.売上日), "#", "") & "# AND ")
        sbSQL.Append("       品別番号             = '" & Ff_SQL文字列(row(POS売上メッセージ.品別番号)) & "' AND ")
        sbSQL.Append("       商品コード           = '" & Ff_SQL文字列(単品ダラー商品コード) & "' AND ")
        ' The prices are Decimals and are written as numbers without quotes.
        sbSQL.Append("       実売単価税抜         = " & 実売単価税抜 & " AND ")
        sbSQL.Append("       実売単価税込         = " & 実売単価税込)
        sSQL = sbSQL.ToString

        ' An updatable cursor is needed because the row found is changed and written back by
        ' Update.
        RS.Open(sSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        ' No total exists for this key yet, so a new row is built from this CSV row; otherwise the
        ' found row is added to.
        If RS.EOF Then
            RS.AddNew()
            RS.Fields("百貨店企業ＧＬＮ").Value = row(POS売上メッセージ.百貨店企業ＧＬＮ)
            RS.Fields("百貨店企業コード").Value = row(POS売上メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(POS売上メッセージ.百貨店企業名)
            RS.Fields("仕入企業ＧＬＮ").Value = row(POS売上メッセージ.仕入企業ＧＬＮ)
            RS.Fields("仕入企業コード").Value = row(POS売上メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(POS売上メッセージ.仕入企業名)
            RS.Fields("計上店舗ＧＬＮ").Value = row(POS売上メッセージ.計上店舗ＧＬＮ)
            RS.Fields("計上店舗名").Value = row(POS売上メッセージ.計上店舗名)
            RS.Fields("売上取引区分").Value = row(POS売上メッセージ.売上取引区分)
            RS.Fields("発生計上区分").Value = row(POS売上メッセージ.発生計上区分)
            RS.Fields("売上日").Value = row(POS売上メッセージ.売上日)
            RS.Fields("品別番号").Value = row(POS売上メッセージ.品別番号)
            RS.Fields("商品コード").Value = 単品ダラー商品コード
            RS.Fields("単品ダラー区分").Value = 単品ダラー区分
            RS.Fields("百貨店商品コード").Value = row(POS売上メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(POS売上メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(POS売上メッセージ.取引条件コード)
            ' The first row's quantity starts the total; a blank quantity makes CDec throw, while
            ' blank amounts count as 0.
            RS.Fields("合計売上数量").Value = CDec(row(POS売上メッセージ.売上数量))
            RS.Fields("合計実売金額税抜").Value = CDec(IIf(Trim(row(POS売上メッセージ.実売金額税抜)) = "", "0", row(POS売上メッセージ.実売金額税抜)))
            RS.Fields("合計実売金額税込").Value = CDec(IIf(Trim(row(POS売上メッセージ.実売金額税込)) = "", "0", row(POS売上メッセージ.実売金額税込)))
            RS.Fields("仕入区分").Value = row(POS売上メッセージ.仕入区分)
            RS.Fields("商品コード_ＧＴＩＮ").Value = 商品コード_GTIN
            RS.Fields("取引先型番").Value = row(POS売上メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(POS売上メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(POS売上メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(POS売上メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(POS売上メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(POS売上メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(POS売上メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(POS売上メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(POS売上メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(POS売上メッセージ.サイズ名称)
            RS.Fields("実売単価税抜").Value = 実売単価税抜
            RS.Fields("実売単価税込").Value = 実売単価税込
            ' A blank retail instruction price is stored as Null rather than 0.
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(POS売上メッセージ.小売指示売単価税抜)) = "", System.DBNull.Value, row(POS売上メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(POS売上メッセージ.小売指示売単価税込)) = "", System.DBNull.Value, row(POS売上メッセージ.小売指示売単価税込))
            ' Both dates are set on insert; an update changes only 最終更新日, so 初回作成日 keeps the time
            ' of the first import.
            RS.Fields("初回作成日").Value = Now
            RS.Fields("最終更新日").Value = Now
        Else
            ' Key columns stay as they are, while descriptive fields take the latest row's values,
            ' so the last row imported for a key decides them.
            RS.Fields("百貨店企業コード").Value = row(POS売上メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(POS売上メッセージ.百貨店企業名)
            RS.Fields("仕入企業コード").Value = row(POS売上メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(POS売上メッセージ.仕入企業名)
            RS.Fields("計上店舗名").Value = row(POS売上メッセージ.計上店舗名)
            RS.Fields("単品ダラー区分").Value = 単品ダラー区分
            RS.Fields("百貨店商品コード").Value = row(POS売上メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(POS売上メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(POS売上メッセージ.取引条件コード)

            ' Adds this row to the running totals: a stored quantity of 2 and a row quantity of 3
            ' give 5.
            RS.Fields("合計売上数量").Value = CDec(RS.Fields("合計売上数量").Value) + CDec(row(POS売上メッセージ.売上数量))
            RS.Fields("合計実売金額税抜").Value = CDec(RS.Fields("合計実売金額税抜").Value) + CDec(IIf(Trim(row(POS売上メッセージ.実売金額税抜)) = "", "0", row(POS売上メッセージ.実売金額税抜)))
            RS.Fields("合計実売金額税込").Value = CDec(RS.Fields("合計実売金額税込").Value) + CDec(IIf(Trim(row(POS売上メッセージ.実売金額税込)) = "", "0", row(POS売上メッセージ.実売金額税込)))

            RS.Fields("仕入区分").Value = row(POS売上メッセージ.仕入区分)
            RS.Fields("商品コード_ＧＴＩＮ").Value = 商品コード_GTIN
            RS.Fields("取引先型番").Value = row(POS売上メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(POS売上メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(POS売上メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(POS売上メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(POS売上メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(POS売上メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(POS売上メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(POS売上メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(POS売上メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(POS売上メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(POS売上メッセージ.小売指示売単価税抜)) = "", System.DBNull.Value, row(POS売上メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(POS売上メッセージ.小売指示売単価税込)) = "", System.DBNull.Value, row(POS売上メッセージ.小売指示売単価税込))
            RS.Fields("最終更新日").Value = Now
        End If

        ' Update inserts the new row or writes the changed fields of the found one.
        RS.Update()
        RS.Close()

    End Sub

    ''' <summary>
    ''' SQL文字列リテラル用に単一引用符をエスケープ
    ''' </summary>
    ''' <param name="value"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function Ff_SQL文字列(ByVal value As String) As String
        ' Doubles each single quote for use inside a SQL literal: O'Neil becomes O''Neil.
        Return Replace(value, "'", "''")
    End Function

    ''' <summary>
    ''' 売上レシート明細の最大SEQを取得
    ''' </summary>
    ''' <param name="CN"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Shared Function Ff_最大SEQ取得(ByVal CN As ADODB.Connection) As Long
        Dim sSQL As String = String.Empty  'SQL文
        Dim RS As New ADODB.Recordset

        ' MAX over an empty table gives one row holding Null, which the checks below turn into 0.
        sSQL = "SELECT MAX(SEQ) AS 最大SEQ FROM 売上レシート明細"

        RS.Open(sSQL, CN, ADODB.CursorTypeEnum.adOpenForwardOnly, ADODB.LockTypeEnum.adLockReadOnly)

        If RS.EOF Then
            Ff_最大SEQ取得 = 0
        ElseIf IsDBNull(RS.Fields("最大SEQ").Value) Then
            Ff_最大SEQ取得 = 0
        Else
            Ff_最大SEQ取得 = RS.Fields("最大SEQ").Value
        End If
        RS.Close()

    End Function

    ''' <summary>
    ''' 売上レシート明細を更新
    ''' </summary>
    ''' <param name="CN"></param>
    ''' <param name="row"></param>
    ''' <remarks></remarks>
    Private Shared Sub Fs_売上レシート明細登録(ByVal CN As ADODB.Connection, ByVal row As String(), ByVal SEQ As Long)

        Dim sbSQL As New StringBuilder
        Dim sSQL As String = String.Empty  'SQL文
        Dim RS As New ADODB.Recordset
        Dim 単品ダラー区分 As String = String.Empty

        ' Same rule as for the total row: class J with a GTIN or a partner model number, D with
        ' neither; both methods must keep it the same so that detail and total rows agree.
        If Trim(row(POS売上メッセージ.商品コード_ＧＴＩＮ)) = "" Then
            If Trim(row(POS売上メッセージ.取引先型番)) <> "" Then
                単品ダラー区分 = "J"
            Else
                単品ダラー区分 = "D"
            End If
        Else
            単品ダラー区分 = "J"
        End If

        ' SEQ comes from SalesDataUpdate as one above the largest at the start of the import, so
        ' the lookup normally finds nothing.
        sbSQL.Append("SELECT * FROM 売上レシート明細 ")
        sbSQL.Append("WHERE  SEQ = " & SEQ)
        sSQL = sbSQL.ToString

        RS.Open(sSQL, CN, ADODB.CursorTypeEnum.adOpenDynamic, ADODB.LockTypeEnum.adLockOptimistic)

        ' A row that already has this SEQ gets no field assigned, so it is left as it is.
        If RS.EOF Then
            RS.AddNew()
            RS.Fields("SEQ").Value = SEQ
            RS.Fields("百貨店企業ＧＬＮ").Value = row(POS売上メッセージ.百貨店企業ＧＬＮ)
            RS.Fields("百貨店企業コード").Value = row(POS売上メッセージ.百貨店企業コード)
            RS.Fields("百貨店企業名").Value = row(POS売上メッセージ.百貨店企業名)
            RS.Fields("仕入企業ＧＬＮ").Value = row(POS売上メッセージ.仕入企業ＧＬＮ)
            RS.Fields("仕入企業コード").Value = row(POS売上メッセージ.仕入企業コード)
            RS.Fields("仕入企業名").Value = row(POS売上メッセージ.仕入企業名)
            RS.Fields("計上店舗ＧＬＮ").Value = row(POS売上メッセージ.計上店舗ＧＬＮ)
            RS.Fields("計上店舗名").Value = row(POS売上メッセージ.計上店舗名)
            RS.Fields("解約店舗ＧＬＮ").Value = row(POS売上メッセージ.解約店舗ＧＬＮ)
            RS.Fields("解約店舗名").Value = row(POS売上メッセージ.解約店舗名)
            RS.Fields("仕入企業事業所ＧＬＮ").Value = row(POS売上メッセージ.仕入企業事業所ＧＬＮ)
            RS.Fields("仕入企業事業所コード").Value = row(POS売上メッセージ.仕入企業事業所コード)
            RS.Fields("データ処理番号").Value = row(POS売上メッセージ.データ処理番号)
            RS.Fields("売上取引区分").Value = row(POS売上メッセージ.売上取引区分)
            RS.Fields("発生計上区分").Value = row(POS売上メッセージ.発生計上区分)
            RS.Fields("売上日").Value = row(POS売上メッセージ.売上日)
            RS.Fields("販売時刻").Value = row(POS売上メッセージ.販売時刻)
            RS.Fields("POS番号").Value = row(POS売上メッセージ.POS番号)
            RS.Fields("POSレシート番号").Value = row(POS売上メッセージ.POSレシート番号)
            RS.Fields("販売場所コード").Value = row(POS売上メッセージ.販売場所コード)
            RS.Fields("品別番号").Value = row(POS売上メッセージ.品別番号)
            RS.Fields("百貨店商品コード").Value = row(POS売上メッセージ.百貨店商品コード)
            RS.Fields("百貨店商品補助コード").Value = row(POS売上メッセージ.百貨店商品補助コード)
            RS.Fields("取引条件コード").Value = row(POS売上メッセージ.取引条件コード)
            RS.Fields("売上数量").Value = row(POS売上メッセージ.売上数量)
            ' Unlike the total row, blank prices, amounts and discounts are stored here as Null,
            ' not 0.
            RS.Fields("実売単価税抜").Value = IIf(Trim(row(POS売上メッセージ.実売単価税抜)) = "", System.DBNull.Value, row(POS売上メッセージ.実売単価税抜))
            RS.Fields("実売単価税込").Value = IIf(Trim(row(POS売上メッセージ.実売単価税込)) = "", System.DBNull.Value, row(POS売上メッセージ.実売単価税込))
            RS.Fields("実売金額税抜").Value = IIf(Trim(row(POS売上メッセージ.実売金額税抜)) = "", System.DBNull.Value, row(POS売上メッセージ.実売金額税抜))
            RS.Fields("実売金額税込").Value = IIf(Trim(row(POS売上メッセージ.実売金額税込)) = "", System.DBNull.Value, row(POS売上メッセージ.実売金額税込))
            RS.Fields("値引額").Value = IIf(Trim(row(POS売上メッセージ.値引額)) = "", System.DBNull.Value, row(POS売上メッセージ.値引額))
            RS.Fields("割引額").Value = IIf(Trim(row(POS売上メッセージ.割引額)) = "", System.DBNull.Value, row(POS売上メッセージ.割引額))
            RS.Fields("仕入区分").Value = row(POS売上メッセージ.仕入区分)
            RS.Fields("プロパー・セール区分").Value = row(POS売上メッセージ.プロパー_セール区分)
            RS.Fields("社販区分").Value = row(POS売上メッセージ.社販区分)
            RS.Fields("外商販売区分").Value = row(POS売上メッセージ.外商販売区分)
            RS.Fields("販売員コード").Value = row(POS売上メッセージ.販売員コード)
            RS.Fields("ターゲット属性").Value = row(POS売上メッセージ.ターゲット属性)
            RS.Fields("ターゲット属性補助").Value = row(POS売上メッセージ.ターゲット属性補助)
            ' The GTIN is stored as the number CDec gives, dropping leading zeros as in the total
            ' row's product code.
            If Trim(row(POS売上メッセージ.商品コード_ＧＴＩＮ)) = "" Then
                RS.Fields("商品コード_ＧＴＩＮ").Value = ""
            Else
                RS.Fields("商品コード_ＧＴＩＮ").Value = CDec(row(POS売上メッセージ.商品コード_ＧＴＩＮ))
            End If
            RS.Fields("取引先型番").Value = row(POS売上メッセージ.取引先型番)
            RS.Fields("取引先型番補助").Value = row(POS売上メッセージ.取引先型番補助)
            RS.Fields("商品名称").Value = row(POS売上メッセージ.商品名称)
            RS.Fields("商品名称半角カナ").Value = row(POS売上メッセージ.商品名称半角カナ)
            RS.Fields("メーカーカラーコード").Value = row(POS売上メッセージ.メーカーカラーコード)
            RS.Fields("カラー名称半角カナ").Value = row(POS売上メッセージ.カラー名称半角カナ)
            RS.Fields("カラー名称").Value = row(POS売上メッセージ.カラー名称)
            RS.Fields("メーカーサイズコード").Value = row(POS売上メッセージ.メーカーサイズコード)
            RS.Fields("サイズ名称半角カナ").Value = row(POS売上メッセージ.サイズ名称半角カナ)
            RS.Fields("サイズ名称").Value = row(POS売上メッセージ.サイズ名称)
            RS.Fields("小売指示売単価税抜").Value = IIf(Trim(row(POS売上メッセージ.小売指示売単価税抜)) = "", System.DBNull.Value, row(POS売上メッセージ.小売指示売単価税抜))
            RS.Fields("小売指示売単価税込").Value = IIf(Trim(row(POS売上メッセージ.小売指示売単価税込)) = "", System.DBNull.Value, row(POS売上メッセージ.小売指示売単価税込))
            RS.Fields("販売場所区分").Value = row(POS売上メッセージ.販売場所区分)
            RS.Fields("初回作成日").Value = Now
            RS.Fields("最終更新日").Value = Now
            RS.Fields("単品ダラー区分").Value = 単品ダラー区分
        End If

        RS.Update()
        RS.Close()

    End Sub

#Region "POS売上データメッセージ定義"
    ''' <summary>
    ''' POS売上データメッセージ定義
    ''' </summary>
    ''' <remarks></remarks>
    Private Enum POS売上メッセージ
        百貨店企業ＧＬＮ = 21
        百貨店企業コード = 22
        百貨店企業名 = 23
        仕入企業ＧＬＮ = 24
        仕入企業コード = 25
        仕入企業名 = 26
        計上店舗ＧＬＮ = 27
        計上店舗名 = 28
        解約店舗ＧＬＮ = 29
        解約店舗名 = 30
        仕入企業事業所ＧＬＮ = 31
        仕入企業事業所コード = 32
        データ処理番号 = 33
        売上取引区分 = 34
        発生計上区分 = 35
        売上日 = 36
        販売時刻 = 37
        ''' <summary>
        ''' Each value is a zero-based index into a CSV row's fields; the 73-field check makes every
        ''' index up to 72 valid, and fields 0 to 20 are not read here.
        ''' </summary>
        POS番号 = 38
        POSレシート番号 = 39
        販売場所コード = 40
        品別番号 = 41
        百貨店商品コード = 42
        百貨店商品補助コード = 43
        取引条件コード = 44
        売上数量 = 45
        実売単価税抜 = 46
        実売単価税込 = 47
        実売金額税抜 = 48
        実売金額税込 = 49
        値引額 = 50
        割引額 = 51
        仕入区分 = 52
        プロパー_セール区分 = 53
        社販区分 = 54
        外商販売区分 = 55
        販売員コード = 56
        ターゲット属性 = 57
        ターゲット属性補助 = 58
        商品コード_ＧＴＩＮ = 59
        取引先型番 = 60
        取引先型番補助 = 61
        商品名称 = 62
        商品名称半角カナ = 63
        メーカーカラーコード = 64
        カラー名称半角カナ = 65
        カラー名称 = 66
        メーカーサイズコード = 67
        サイズ名称半角カナ = 68
        サイズ名称 = 69
        小売指示売単価税抜 = 70
        小売指示売単価税込 = 71
        販売場所区分 = 72
    End Enum
#End Region

End Class
