' Loads order slip headers and lines for a set of slip numbers and shapes them into report rows of
' 25 lines per page. Fill runs one joined query, then MakeDummyRow pads each slip with blank line
' rows up to the next multiple of 25. A first pass over the rows, sorted by order-slip number and
' line number, sets each row's page number, cost rate and end-of-slip flag while counting pages
' per slip. A second pass rebuilds the table from a copy, putting a CODE39 barcode image of the
' order-slip number on each page's first row and the slip's page total on every row. getCostRate
' reads cost rates from the trade-condition and product profile masters, and ByteArrayChange turns
' each barcode image into BMP bytes.
Imports OBDATEC.GV.B20150.dsDaoTableAdapters
Imports System.Text
Imports System.Data.OleDb
Imports OBDATEC.FW.MVCCommon
Imports AdvanceSoftware.VBBarCode4
Imports System.Drawing.Imaging

Namespace dsDaoTableAdapters
Partial Public Class RALVIROTableAdapter

    Private mdtRptSource As New dsDao.RALVIRODataTable
    ''' <summary>
    ''' Lines per printed page; page numbers, page totals, barcode placement and dummy-row padding
    ''' all divide by this value.
    ''' </summary>
    Const mciPageMaxCount As Integer = 25

    ''' <summary>
    ''' データを読み込み、返す
    ''' </summary>
    ''' <param name="pdtTbl"></param>
    ''' <param name="poModel"></param>
    ''' <remarks></remarks>
    Public Overloads Function Fill(ByVal pdtTbl As dsDao.RALVIRODataTable, ByVal poModel As clsMainModel) As dsDao.RALVIRODataTable
        ' Any failure is rethrown as a plain Exception whose text is a fixed label, a line break
        ' and the inner message.
        Try
            Dim sDenpyoNo As String = String.Empty

            sDenpyoNo = String.Empty
            ' Builds one positional "?" per slip number, e.g. three numbers give "?,?,?"; with no
            ' numbers the IN list at the end of the query stays empty.
            For Each denpyoNo As String In poModel.SearchPrm.伝票番号
                If sDenpyoNo = String.Empty Then
                    sDenpyoNo = "?"
                Else
                    sDenpyoNo = sDenpyoNo & ",?"
                End If
            Next
            System.GC.Collect()
            Dim layoutSql As New StringBuilder
            layoutSql.Append("SELECT")
            layoutSql.Append("       LEFT(JH.仕入企業名, 30) AS H_仕入企業名, ")
            layoutSql.Append("       JH.仕入企業コード AS H_仕入企業コード, ")
            layoutSql.Append("       JH.百貨店企業コード AS H_百貨店企業コード, ")
            layoutSql.Append("       JH.百貨店企業ＧＬＮ AS H_百貨店企業ＧＬＮ, ")
            layoutSql.Append("       JH.納入先ＧＬＮ AS H_納入先ＧＬＮ, ")
            layoutSql.Append("       JH.伝票番号 AS H_伝票番号, ")
            layoutSql.Append("       LEFT(TM.百貨店店舗コード, 2) AS T_店舗コード, ")
            layoutSql.Append("       LEFT(TM.百貨店店舗名, 30) AS T_店舗名称, ")
            layoutSql.Append("       LEFT(JH.品別番号, 4) AS H_品別番号, ")
            layoutSql.Append("       LEFT(HM.売場名称, 30) AS M_売場名称, ")
            layoutSql.Append("       JH.仕入区分名称 AS H_仕入区分名称, ")
            layoutSql.Append("       JH.税区分 AS H_税区分, ")
            layoutSql.Append("       JH.税率 AS H_税率, ")
            layoutSql.Append("       LEFT(ZK.内容, 3) AS Z_税区分, ")
            layoutSql.Append("       JH.発注日 AS H_発注日, ")
            layoutSql.Append("       JH.発注伝票番号 AS H_発注伝票番号, ")
            layoutSql.Append("       JH.発注伝票発注数量合計 AS H_発注伝票発注数量合計, ")
            layoutSql.Append("       JH.発注伝票原価金額合計 AS H_発注伝票原価金額合計, ")
            layoutSql.Append("       JH.発注伝票売価金額合計 AS H_発注伝票売価金額合計, ")
            layoutSql.Append("       JH.発注伝票原価消費税金額合計 AS H_発注伝票原価消費税金額合計, ")
            ' Sales tax total from the aliased columns above: tax class '2' treats the sales total
            ' as tax-inclusive, so 1100 at rate 10 gives Int(1100*10/110)=100, while any other
            ' class adds tax on top, giving Int(1100*10/100)=110.
            layoutSql.Append("       IIf(H_税区分='2',Int(H_発注伝票売価金額合計*H_税率/(H_税率+100)),Int(H_発注伝票売価金額合計*H_税率/100)) AS H_売価消費税金額合計, ")
            layoutSql.Append("       JH.納入指定日 AS H_納品予定日, ")
            layoutSql.Append("       LEFT(JH.直接納品場所名,15) AS H_直接納品場所名, ")
            layoutSql.Append("       LEFT(JH.店出場所コード, 2) AS H_店出場所コード, ")
            layoutSql.Append("       LEFT(JH.店出場所名, 13) AS H_店出場所名, ")
            layoutSql.Append("       JH.店出予定日 AS H_店出予定日, ")
            layoutSql.Append("       LEFT(JH.発注担当電話番号, 5) AS H_発注担当電話番号, ")
            layoutSql.Append("       JH.発注担当者名 AS H_発注担当者名, ")
            layoutSql.Append("       LEFT(JH.発注メモ, 40) AS H_発注メモ, ")
            layoutSql.Append("       JH.ダラー単品区分 AS H_ダラー単品区分, ")
            layoutSql.Append("       JH.初回作成日 AS H_初回作成日, ")
            layoutSql.Append("       JM.発注伝票行番号 AS M_発注伝票行番号, ")
            layoutSql.Append("       LEFT(JM.仕入伝票番号, 6) AS M_仕入伝票番号, ")
            layoutSql.Append("       JM.商品コード_ＧＴＩＮ AS M_商品コード_ＧＴＩＮ, ")
            layoutSql.Append("       LEFT(JM.取引先型番, 20) AS M_取引先型番, ")
            layoutSql.Append("       LEFT(JM.メーカーカラーコード, 5) AS M_メーカーカラーコード, ")
            layoutSql.Append("       JM.メーカーサイズコード AS M_メーカーサイズコード, ")
            layoutSql.Append("       LEFT(JM.百貨店商品コード, 4) AS M_百貨店商品コード, ")
            layoutSql.Append("       LEFT(JM.取引条件コード, 4) AS M_取引条件コード, ")
            layoutSql.Append("       JM.商品名称 AS M_商品名称, ")
            layoutSql.Append("       JM.発注数量 AS M_発注数量, ")
            ' Tax class '2' picks the tax-inclusive unit prices and any other class the
            ' tax-exclusive ones, so line amounts follow the header's tax basis.
            layoutSql.Append("       IIf(H_税区分='2',JM.原単価税込,JM.原単価税抜) AS M_原単価, ")
            layoutSql.Append("       IIf(H_税区分='2',JM.小売指示売単価税込,JM.小売指示売単価税抜) AS M_売単価, ")
            ' Int(x+0.5) rounds half up for positive amounts, e.g. 3 × 333.3 = 999.9 becomes 1000.
            layoutSql.Append("       Int((M_発注数量 * M_原単価) + 0.5) AS M_原価金額, ")
            layoutSql.Append("       Int((M_発注数量 * M_売単価) + 0.5) AS M_売価金額, ")
            ' Cost rate as a percentage rounded to two decimals, e.g. cost 600 and price 1000 give
            ' Int(6000.5)*0.01 = 60. Fill replaces this value only when getCostRate finds a master
            ' rate.
            layoutSql.Append("       Int((M_原単価 / M_売単価 * 10000) + 0.5) * 0.01 AS M_原価率 ")
            layoutSql.Append(" FROM  ")
            layoutSql.Append(" ( ")
            layoutSql.Append("     ( ")
            layoutSql.Append("         ( ")
            layoutSql.Append("           実績ヘダー AS JH ")
            layoutSql.Append("           LEFT OUTER JOIN 実績明細 AS JM ")
            layoutSql.Append("               ON   JH.百貨店企業ＧＬＮ = JM.百貨店企業ＧＬＮ AND ")
            layoutSql.Append("                    JH.仕入企業ＧＬＮ   = JM.仕入企業ＧＬＮ AND ")
            layoutSql.Append("                    JH.伝票番号         = JM.伝票番号  ")
            layoutSql.Append("         ) ")
            layoutSql.Append("         LEFT OUTER JOIN 百貨店情報マスタ AS TM ")
            layoutSql.Append("             ON  JH.百貨店企業ＧＬＮ = TM.百貨店企業ＧＬＮ AND ")
            layoutSql.Append("                 JH.納入先ＧＬＮ = TM.百貨店店舗ＧＬＮ ")
            layoutSql.Append("     ) ")
            layoutSql.Append("     LEFT OUTER JOIN 品別番号マスタ AS HM ")
            layoutSql.Append("     ON  JH.百貨店企業ＧＬＮ = HM.百貨店企業ＧＬＮ AND ")
            layoutSql.Append("         JH.納入先ＧＬＮ = HM.百貨店店舗ＧＬＮ AND ")
            layoutSql.Append("         JH.品別番号   = HM.品別番号 ")
            layoutSql.Append(" ) ")
            ' The tax class label comes from the code list entries with 区分 0 and 番号 19, matched on
            ' the header's tax class code.
            layoutSql.Append(" LEFT OUTER JOIN (SELECT コード,内容 FROM コードリスト WHERE 区分 = 0 AND 番号 = 19) AS ZK ")
            layoutSql.Append(" ON  JH.税区分 = ZK.コード ")
            layoutSql.Append(" WHERE")
            ' OleDb placeholders are positional, so the values added below must come in this
            ' order: department store GLN, supplier GLN, then the slip numbers in list order.
            layoutSql.Append("     JH.百貨店企業ＧＬＮ = ?")
            layoutSql.Append(" AND JH.仕入企業ＧＬＮ   = ?")
            layoutSql.AppendFormat(" AND JH.伝票番号 in  ({0}) ", sDenpyoNo)
            layoutSql.Append(" ORDER BY  ")
            layoutSql.Append("    JH.発注伝票番号")
            layoutSql.Append("   ,JM.発注伝票行番号")

            ' Replaces the adapter's select command with this query on the adapter's connection;
            ' the repeated "@p" names do not matter because OleDb binds by position.
            Me.Adapter.SelectCommand = New OleDbCommand(layoutSql.ToString, Me.Connection)
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@p", String.Format("{0}", poModel.SearchPrm.百貨店企業ＧＬＮ))
            Me.Adapter.SelectCommand.Parameters.AddWithValue("@p", String.Format("{0}", poModel.SearchPrm.仕入企業ＧＬＮ))
            For Each denpyoNo As String In poModel.SearchPrm.伝票番号
                Me.Adapter.SelectCommand.Parameters.AddWithValue("@p", String.Format("{0}", denpyoNo))
            Next
            ' Padding follows right after the load, because the page counting below assumes every
            ' slip fills whole pages.
            Me.Adapter.Fill(pdtTbl)

            'ダミー設定
            pdtTbl = Me.MakeDummyRow(pdtTbl, poModel.SearchPrm.伝票番号)

            ' One encoder is reused for every page, and only its Value changes per barcode.
            Dim oBarCode As New BarCode   'バーコードオブジェクト
            oBarCode._Type = BarCodeType.CODE39
            oBarCode.CheckCharMode = False
            oBarCode.ShowMessage = False

            Dim intPageNum As Integer = 1           'intPageNum設定
            Dim sDenNo As String = String.Empty     '発注伝票番号
            Dim sDenNoBfr As String = String.Empty  '前行の発注伝票番号
            Dim Dr() As DataRow = Nothing           '発注伝票番号、発注伝票行番号にてソートされたDataRowArray
            Dim decCostRate As Double = 0           '原価率
            Dim totalPage As Integer = 0
            Dim hashTotalPage As New Hashtable

            ' An empty filter with this sort orders rows by order-slip number and then line
            ' number, so the dummy rows, numbered after the last real line, sit at the end of
            ' their slip.
            Dr = pdtTbl.Select(String.Empty, "H_発注伝票番号,M_発注伝票行番号")
            For intRowCnt As Integer = 0 To Dr.Length - 1 Step 1

                '現在行の発注伝票番号を取得する
                sDenNo = Dr(intRowCnt)("H_発注伝票番号").ToString

                '前の行の発注伝票番号と異なる場合の処理
                '(Ｒブレイク処理)
                If intRowCnt > 0 Then
                    ' On a slip change the previous row is marked as its slip's last row. This
                    ' must happen after that row's own pass, which set its flag to 0.
                    If sDenNoBfr <> sDenNo Then
                        Dr(intRowCnt - 1).SetField(Of Integer)("X_FLAG", 1)
                        ' intPageNum is one past the previous slip's row count, so this is
                        ' ceil(count/25): 25 rows give floor(49/25)=1 and 26 rows give
                        ' floor(50/25)=2.
                        totalPage = Math.Floor((intPageNum + mciPageMaxCount - 2) / mciPageMaxCount)
                        If Not hashTotalPage.ContainsKey(sDenNoBfr) Then
                            hashTotalPage.Add(sDenNoBfr, totalPage)
                        End If
                        'ページNo=1へ
                        intPageNum = 1
                    End If
                End If

                '原価率取得
                decCostRate = Me.getCostRate(Dr(intRowCnt))
                ' A negative result means no master rate, for example on dummy rows without a
                ' trade-condition code, so the rate computed by the query is kept.
                If decCostRate >= 0 Then
                    'データ行のみ行う。NULL行は-1を返すため
                    Dr(intRowCnt).SetField(Of Double)("M_原価率", decCostRate)
                End If

                '通常のXFlag:0、PAGE_NUM:X
                Dr(intRowCnt).SetField(Of Integer)("X_FLAG", 0)
                ' Equals ceil(intPageNum/25): rows 1–25 of a slip are page 1 and row 26 starts
                ' page 2.
                Dr(intRowCnt).SetField(Of Integer)("PAGE_NUM", CInt(Math.Floor((intPageNum + mciPageMaxCount - 1) / mciPageMaxCount)))

                'ページNo加算
                intPageNum = intPageNum + 1

                ' The remembered number lets the next row detect the slip break.
                sDenNoBfr = sDenNo
            Next

            'Ｒブレイク処理
            ' Slip numbers without rows leave no last row to mark, and the table is returned empty.
            If Dr.Length > 0 Then Dr(Dr.Length - 1).SetField(Of Integer)("X_FLAG", 1)
            ' The loop only records totals at a break, so the last slip's page count is stored
            ' here.
            totalPage = Math.Floor((intPageNum + mciPageMaxCount - 2) / mciPageMaxCount)
            If Not hashTotalPage.ContainsKey(sDenNoBfr) Then
                hashTotalPage.Add(sDenNoBfr, totalPage)
            End If

            'バーコードにて2ページ目以降に利用するためのコピー
            Dim dtCopy As New DataTable
            ' The copy keeps the numbered rows while pdtTbl is cleared and refilled in sorted
            ' order with barcodes and page totals added.
            dtCopy = pdtTbl.Copy

            'バーコード再設定用の初期化
            pdtTbl.Clear()
            'ページNo=1へ
            intPageNum = 1
            Dr = dtCopy.Select(String.Empty, "H_発注伝票番号,M_発注伝票行番号")
            For intRowCnt As Integer = 0 To Dr.Length - 1 Step 1

                '発注伝票番号を取得し、バーコードへ
                sDenNo = Dr(intRowCnt)("H_発注伝票番号").ToString
                ' Marks the first row of each page: counts 1, 26, 51 and so on. The counter is not
                ' reset per slip; it stays in step with slip starts as long as each slip's rows
                ' come in multiples of 25, which MakeDummyRow's padding provides.
                If intPageNum = 1 OrElse intPageNum Mod mciPageMaxCount = 1 Then

                    'バーコード作成ロジック
                    oBarCode.Value = sDenNo
                    ' The barcode encodes the order-slip number, and only the page's first row
                    ' gets the image bytes.
                    Dim oBitmap As Drawing.Image = oBarCode.GetBarCodeImage(ImageFormat.Bmp)
                    'ONE PAGEに一度のみAdd

                    Dr(intRowCnt).SetField(Of Byte())("F_バーコード", ByteArrayChange(oBitmap))
                    oBitmap.Dispose()
                    oBitmap = Nothing
                    System.GC.Collect()
                End If
                'TOTAL_PAGEに最後の値を入れる
                If hashTotalPage.ContainsKey(sDenNo) Then
                    ' Every row of a slip gets the same page total recorded in the first pass.
                    Dr(intRowCnt).SetField(Of Integer)("TOTAL_PAGE", CInt(hashTotalPage(sDenNo)))
                End If

                ' ImportRow copies the row, with the barcode and page total set above, into the
                ' cleared result table.
                pdtTbl.ImportRow(Dr(intRowCnt))

                sDenNoBfr = sDenNo
                intPageNum = intPageNum + 1
            Next
            'バーコード再作成用のテーブルの破棄
            dtCopy.Dispose()
            dtCopy = Nothing
            System.GC.Collect()
            Return pdtTbl
        Catch ex As Exception
            Throw New Exception("データ取得処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Convert an Image to a byte array
    ''' </summary>
    ''' <param name="barcodeImage">Image</param>
    ''' <returns>byte[]</returns>
    ''' <remarks></remarks>
    Private Function ByteArrayChange(barcodeImage As Drawing.Image) As Byte()
        Try
            ' Save leaves the stream position at the end. The array is sized to the full stream
            ' length, and the stream is rewound before one Read copies every byte out.
            Dim ms As New System.IO.MemoryStream()   'MemoryStream作成
            'Imageをbyte[]に変換し、MemoryStreamに格納
            barcodeImage.Save(ms, System.Drawing.Imaging.ImageFormat.Bmp)
            Dim bimage As Byte() = New Byte(ms.Length - 1) {}
            'MemoryStreamからbyte[]に変換
            ms.Seek(0, System.IO.SeekOrigin.Begin)
            ms.Read(bimage, 0, ms.Length)
            ms = Nothing
            System.GC.Collect()
            'byte[]を返す
            Return bimage
        Catch ex As Exception
            Throw New Exception("バーコード取得処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' 例外処理にてダミー行を設定する処理
    ''' </summary>
    ''' <param name="pdtTblData">set Dataset</param>
    ''' <param name="psDenpyoNoList">伝票番号リスト</param>
    ''' <remarks></remarks>
    Private Function MakeDummyRow(ByVal pdtTblData As dsDao.RALVIRODataTable, ByVal psDenpyoNoList() As String) As dsDao.RALVIRODataTable
        Try
            ' Pads each requested slip separately, filtering on the slip number rather than the
            ' order-slip number used for sorting in Fill.
            For intCnt As Integer = 0 To psDenpyoNoList.Length - 1
                Dim dtNew As New dsDao.RALVIRODataTable
                ' The filter and sort work on a copy's view, so pdtTblData, which gains dummy rows
                ' during this loop, is left untouched by them.
                Dim dtv As DataView = pdtTblData.Copy.DefaultView
                dtv.RowFilter = String.Format("H_伝票番号 = '{0}'", psDenpyoNoList(intCnt))
                dtv.Sort = "H_発注伝票番号, M_発注伝票行番号"
                Dim dt As DataTable = Nothing
                dt = dtv.ToTable
                For Each row As DataRow In dt.Rows
                    dtNew.ImportRow(row)
                Next
                Dim iRemaining As Integer = 0
                ' A slip with a row count that is an exact multiple of 25, including zero, gets no
                ' padding.
                Math.DivRem(dtNew.Count, mciPageMaxCount, iRemaining)
                If iRemaining > 0 Then
                    '次の25の倍数までの行数をまず求める
                    Dim MaxIndex As Integer = ((dtNew.Count - iRemaining) / mciPageMaxCount + 1) * mciPageMaxCount
                    '行№の取得
                    ' A slip header without lines has a Null line number, taken as 0.
                    Dim ilastRowNo As Integer = CInt(Val(dtNew.Rows(dtNew.Count - 1)("M_発注伝票行番号").ToString))
                    Dim dr As DataRow = Nothing
                    ' Taken from a copy so that blanking its line columns does not touch dtNew;
                    ' its header columns carry over so padded pages still print the slip header.
                    dr = dtNew.Copy.Rows(0)
                    ' With the trade-condition code blanked, getCostRate returns -1 for these rows
                    ' and their cost rate stays Null.
                    dr.SetField(Of DBNull)("M_仕入伝票番号", DBNull.Value)
                    dr.SetField(Of DBNull)("M_商品コード_ＧＴＩＮ", DBNull.Value)
                    dr.SetField(Of DBNull)("M_取引先型番", DBNull.Value)
                    dr.SetField(Of DBNull)("M_メーカーカラーコード", DBNull.Value)
                    dr.SetField(Of DBNull)("M_メーカーサイズコード", DBNull.Value)
                    dr.SetField(Of DBNull)("M_百貨店商品コード", DBNull.Value)
                    dr.SetField(Of DBNull)("M_取引条件コード", DBNull.Value)
                    dr.SetField(Of DBNull)("M_商品名称", DBNull.Value)
                    dr.SetField(Of DBNull)("M_発注数量", DBNull.Value)
                    dr.SetField(Of DBNull)("M_原単価", DBNull.Value)
                    dr.SetField(Of DBNull)("M_売単価", DBNull.Value)
                    dr.SetField(Of DBNull)("M_原価金額", DBNull.Value)
                    dr.SetField(Of DBNull)("M_売価金額", DBNull.Value)
                    dr.SetField(Of DBNull)("M_原価率", DBNull.Value)
                    For iLoopCnt As Integer = ilastRowNo + 1 To (MaxIndex + ilastRowNo - dtNew.Count)
                        dr.SetField(Of Integer)("M_発注伝票行番号", iLoopCnt)
                        ' ImportRow copies the current values on each call, so one row object can
                        ' be reused with a new line number each time.
                        pdtTblData.ImportRow(dr)
                    Next
                End If
            Next
            Return pdtTblData
        Catch ex As Exception
            Throw New Exception("ダミー行設定処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try
    End Function

    ''' <summary>
    '''原価率を求めます
    '''取引条件マスタ  商品マスタ_プロファイル
    '''原価計算方法   原価率
    ''' </summary>
    ''' <param name="rowData ">DataRow</param>
    ''' <returns>原価率</returns>
    ''' <remarks></remarks>
    Public Function getCostRate(ByVal rowData As DataRow) As Double
        ' Returns the trade-condition master rate or the latest profile rate, and -1 whenever
        ' neither applies or a lookup finds nothing.
        Try
            Dim dtTemp As DataTable = Nothing       '取得先データセットテーブル
            Dim oDA As OleDbDataAdapter = Nothing   'データ操作オブジェクト
            Dim decGenkaRrate As Double = 0         '原価率
            Dim sql As New StringBuilder
            ' ToString turns Null columns into empty strings, so dummy rows and headers without
            ' lines reach the empty-code check below.
            Dim hyakkanKigyoGln As String = rowData("H_百貨店企業ＧＬＮ").ToString
            Dim hyakkanTemoGln As String = rowData("H_納入先ＧＬＮ").ToString
            Dim shinahetuBango As String = rowData("H_品別番号").ToString
            Dim torihikiJokenCode As String = rowData("M_取引条件コード").ToString
            Dim shohinCodeGtin As String = rowData("M_商品コード_ＧＴＩＮ").ToString
            Dim dollarTanhinKubun As String = rowData("H_ダラー単品区分").ToString
            Dim firstTorokubi As String = rowData("H_初回作成日").ToString

            If torihikiJokenCode.Equals(String.Empty) = True Then
                Return -1
            End If

            ' A local table with just the two columns read, filled by the positional query that
            ' follows.
            dtTemp = New DataTable("取引条件マスタ")
            dtTemp.Columns.Add("原価入力区分", Type.GetType("System.String"))
            dtTemp.Columns.Add("原価率", Type.GetType("System.Double"))
            '取得先SQL
            sql.Append("SELECT ")
            sql.Append(" 原価入力区分, ")
            sql.Append(" 原価率 ")
            sql.Append(" FROM ")
            sql.Append(" 取引条件マスタ ")
            sql.Append(" WHERE ")
            ' Placeholder order matches the values added below: company GLN, store GLN, item class
            ' number, trade condition.
            sql.Append(" 百貨店企業ＧＬＮ = ?")
            sql.Append(" AND 百貨店店舗ＧＬＮ = ?")
            sql.Append(" AND 品別番号 = ?")
            sql.Append(" AND 取引条件 = ?")

            oDA = New OleDbDataAdapter
            oDA.SelectCommand = New OleDbCommand(sql.ToString, Me.Connection)
            oDA.SelectCommand.Parameters.AddWithValue("@p", hyakkanKigyoGln)
            oDA.SelectCommand.Parameters.AddWithValue("@p", hyakkanTemoGln)
            oDA.SelectCommand.Parameters.AddWithValue("@p", shinahetuBango)
            oDA.SelectCommand.Parameters.AddWithValue("@p", torihikiJokenCode)
            oDA.Fill(dtTemp)

            ' No matching trade condition means no rate.
            If dtTemp.Rows.Count = 0 Then
                Return -1
            End If

            Dim genkaNyuryoKubun As String = dtTemp.Rows(0)("原価入力区分").ToString()
            ' A Null master rate becomes -1, which the "D" branch passes through unchanged.
            If Not IsDBNull(dtTemp.Rows(0)("原価率")) Then
                decGenkaRrate = CDbl(dtTemp.Rows(0)("原価率"))
            Else
                decGenkaRrate = -1
            End If

            '原価入力区分=02 ( 02.プロファイル )
            If genkaNyuryoKubun = "02" Then
                'ダラー単価区分=D ( D.単品 )
                If dollarTanhinKubun = "D" Then
                    ' For single-item ("D") slips the trade-condition master's own rate is the
                    ' answer.
                    Return decGenkaRrate
                ElseIf dollarTanhinKubun = "J" Then
                    sql = New System.Text.StringBuilder
                    '取得先データセットテーブル
                    dtTemp = New DataTable("商品マスタ_プロファイル")
                    dtTemp.Columns.Add("原価率", Type.GetType("System.Double"))
                    ' TOP 1 with the descending order picks the profile row with the latest
                    ' effective date on or before the header's first creation date.
                    sql.Append("SELECT TOP 1 ")
                    sql.Append(" 原価率 ")
                    sql.Append(" FROM ")
                    sql.Append(" 商品マスタ_プロファイル ")
                    sql.Append(" WHERE ")
                    sql.Append(" 商品コード_ＧＴＩＮ = ?")
                    sql.Append(" AND 百貨店企業ＧＬＮ = ?")
                    sql.Append(" AND 百貨店店舗ＧＬＮ = ?")
                    sql.Append(" AND 品別番号 = ?")
                    ' The creation date is placed into an Access # date literal as text, so the
                    ' query depends on that text being a date the database can parse.
                    sql.AppendFormat(" AND 有効日 <= #{0}#", firstTorokubi)
                    sql.Append(" ORDER BY ")
                    sql.Append(" 有効日 DESC ")

                    oDA = New OleDbDataAdapter
                    oDA.SelectCommand = New OleDbCommand(sql.ToString, Me.Connection)
                    oDA.SelectCommand.Parameters.AddWithValue("@p", shohinCodeGtin)
                    oDA.SelectCommand.Parameters.AddWithValue("@p", hyakkanKigyoGln)
                    oDA.SelectCommand.Parameters.AddWithValue("@p", hyakkanTemoGln)
                    oDA.SelectCommand.Parameters.AddWithValue("@p", shinahetuBango)
                    oDA.Fill(dtTemp)

                    ' No profile row on or before that date gives -1, and a Null profile rate
                    ' falls through to the -1 below.
                    If dtTemp.Rows.Count = 0 Then
                        Return -1
                    Else
                        If Not IsDBNull(dtTemp.Rows(0)("原価率")) Then
                            '原価率を返す(百貨店一般商品マスタ)
                            Return CDbl(dtTemp.Rows(0)("原価率"))
                        End If
                    End If
                End If
            End If
            ' Reached when the cost input class is not "02", the dollar/single-item flag is
            ' neither "D" nor "J", or the profile rate is Null.
            Return -1
        Catch ex As Exception
            Throw New Exception("原価率取得処理にて例外エラー発生" & vbCrLf & ex.Message)
        End Try
    End Function

End Class
End Namespace
