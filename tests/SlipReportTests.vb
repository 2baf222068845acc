Imports System.IO
Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.GV
Imports Xunit
Imports ZXing

''' <summary>
''' Tests of the three slip report adapters and their printing through Program.Main. They use orders
''' written by the order import.
''' </summary>
Public Class SlipReportTests

    Private Const Store As String = "4918710600006"
    Private Const Supplier As String = "4900000000001"

    ''' <summary>
    ''' Orders written by the order import: slip 0000001 with `lines` lines (GTINs, so 'J'), slip
    ''' 0000002 with one line and no GTIN ('D'); and the masters the reports join.
    ''' </summary>
    Private Shared Sub WriteOrders(ByVal db As TestFolder, ByVal lines As Integer, Optional ByVal storeGln As String = Store)
        ' Company fields the reports show.
        db.Exec("UPDATE 企業情報マスタ SET 仕入企業事業所名称 = '本社', 電話番号 = '03-0000-0000', 商品カテゴリー = '1'")
        Dim records As List(Of String()) = ImportFiles.Records("B90120")
        Dim orders As New List(Of String())
        For n As Integer = 1 To lines
            orders.Add(Changed(Changed(Changed(Changed(Changed(records(0), 68, n.ToString()), 69, n.ToString()), 70, n.ToString()),
                                       74, (4912345678900L + n).ToString()), 21, storeGln))
        Next
        ' The third sample record is slip 0000002 with a single line.
        orders.Add(Changed(records(2), 21, storeGln))
        ' Calls the import directly instead of Run, so no message-box timer runs here; X000 must
        ' come back.
        Assert.Equal("X000", B90120.clsOrderUpdate.OrderUpdate(ImportFiles.Write(orders)).ReturnCode)
        ' Master rows that the reports join, keyed by the same store GLN as the orders.
        db.Exec("INSERT INTO 百貨店情報マスタ VALUES (@p0, '4918710600100', '0012', '本店', '本')", storeGln)
        db.Exec("INSERT INTO コードリスト VALUES (0, 19, '1', '外税'), (0, 42, '01', '定番')")
    End Sub

    ''' <summary>
    ''' Search parameters: fixed store and supplier plus the given slip numbers.
    ''' </summary>
    Private Shared Function Model(ByVal ParamArray slips As String()) As clsMainModel
        Dim m As New clsMainModel()
        m.SearchPrm.百貨店企業ＧＬＮ = Store
        m.SearchPrm.仕入企業ＧＬＮ = Supplier
        m.SearchPrm.伝票番号 = slips
        Return m
    End Function

    Private Shared Function Decode(ByVal bmp As Object) As String
        ' The column holds image bytes. Only CODE_39 is tried, and an image with no readable
        ' barcode makes .Text throw and fails the test.
        Using image As New Bitmap(New MemoryStream(DirectCast(bmp, Byte())))
            Dim reader As New BarcodeReader()
            reader.Options.PossibleFormats = {BarcodeFormat.CODE_39}
            Return reader.Decode(image).Text
        End Using
    End Function

    Private Shared Function Column(ByVal table As DataTable, ByVal name As String) As List(Of Object)
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) r(name)).ToList()
    End Function

    <Fact>
    Public Sub OrderSlip_PadsEachSlipTo20Rows_WithTheStoreAndOrderBarcodeAndQuantityText()
        Using db As New TestFolder()
            db.AddCompany()
            ' Slip 0000001 gets 21 lines, which pads to 40 rows (two blocks of 20) numbered 1 to
            ' 40. Row index 21 is the first padding row and has no JAN. The one-line slip pads to
            ' 20.
            WriteOrders(db, 21)
            Dim table = New B20140.dsDaoTableAdapters.実績_そごう西武TableAdapter().Fill(New B20140.dsDao.実績_そごう西武DataTable(), Model("0000001", "0000002"))
            Dim slip1 As DataRow() = table.Select("H_発注伝票番号 = '0000001'", "M_行")
            Assert.Equal(40, slip1.Length)
            Assert.Equal(Enumerable.Range(1, 40), slip1.Select(Function(r) CInt(r("M_行"))))
            Assert.True(IsDBNull(slip1(21)("M_JAN")))
            Assert.Equal(20, table.Select("H_発注伝票番号 = '0000002'").Length)

            Dim first As DataRow = slip1(0)
            Assert.Equal("商品発注伝票（ＪＡＮ）", first("H_帳票名"))
            Assert.Equal("4912345678901", first("M_JAN"))
            ' Quantity 2 with unit cost 500 and unit price 1000 gives cost 1000 and price 2000.
            Assert.Equal("2", first("M_数量編集"))
            Assert.Equal({500D, 1000D, 1000D, 2000D}, {first("M_原単価"), first("M_売単価"), first("M_原価"), first("M_売価")})
            Assert.Equal("○", first("H_税区分1"))
            Assert.Equal("00120000001", Decode(first("F_バーコード")))
        End Using
    End Sub

    <Fact>
    Public Sub OrderSlip_TaxClass2TakesTheTaxIncludedPrices_AndEditsAFractionalQuantity()
        Using db As New TestFolder()
            db.AddCompany()
            WriteOrders(db, 1)
            ' Tax class 2 switches to the tax-included unit prices 550 and 1100.
            db.Exec("UPDATE 実績ヘダー SET 税区分 = '2'")
            db.Exec("UPDATE 実績明細 SET 発注数量 = 1234.5")
            Dim row As DataRow = New B20140.dsDaoTableAdapters.実績_そごう西武TableAdapter().Fill(New B20140.dsDao.実績_そごう西武DataTable(), Model("0000001")).Rows(0)
            Assert.Equal({550D, 1100D, 678975D, 1357950D}, {row("M_原単価"), row("M_売単価"), row("M_原価"), row("M_売価")})
            ' 1234.5 × 550 = 678975 and 1234.5 × 1100 = 1357950. The quantity text gets a
            ' thousands separator and keeps its decimal.
            Assert.Equal("1,234.5", row("M_数量編集"))
            Assert.Equal("○", row("H_税区分2"))
        End Using
    End Sub

    <Theory>
    <InlineData(3, "01", Store, "◆ 仕入明細(受注) ◆", "0000001")>
    <InlineData(3, "01", "4900000000099", "◆ 発注明細 ◆", "0000001")>
    <InlineData(1, "03", Store, "◆ 搬入提案明細 ◆", "N0000001")>
    <InlineData(5, "02", "4900000000099", "◆ 検品受領明細 ◆", "0000001")>
    Public Sub SlipList_TitlesByStatusAndPurchaseClass_AndBarcodeOfTheSlipNumber(status As Integer, purchaseClass As String, storeGln As String, title As String, slipNumber As String)
        Using db As New TestFolder()
            db.AddCompany()
            WriteOrders(db, 2, storeGln)
            ' Status and purchase class choose the title. Status 1 shows 納品提案番号, built here as 'N'
            ' plus the slip number. The fixed quantities and totals set here let each status show
            ' which column it reads.
            db.Exec("UPDATE 実績ヘダー SET 送受信ステータス = @p0, 仕入区分 = @p1, 納品提案番号 = 'N' || 伝票番号, 納品受入確定数量 = 9, 納品提案売価金額合計 = 77, 検品受領伝票売価金額合計 = 99", status, purchaseClass)
            db.Exec("UPDATE 実績明細 SET 納品提案数量 = 7, 納品受入確定数量 = 8")
            Dim m As clsMainModel = Model("0000001")
            m.SearchPrm.百貨店企業ＧＬＮ = storeGln
            m.SearchPrm.送信ステータス = status
            Dim table = New B20120.dsDaoTableAdapters.実績TableAdapter().Fill(New B20120.dsDao.実績DataTable(), m)
            Assert.Equal(2, table.Rows.Count)
            Dim row As DataRow = table.Rows(0)
            Assert.Equal(title, row("H_タイトル"))
            Assert.Equal(slipNumber, row("H_伝票番号"))
            Assert.Equal(slipNumber, Decode(row("H_バーコード")))
            ' Indexed by status − 1. Statuses 1 and 2 read the proposal values (7, 77); 3 and 4
            ' read the ordered quantity and the order total (2, 20000); 5 reads the received
            ' values (8, 99).
            Assert.Equal({7D, 7D, 2D, 2D, 8D}(status - 1), row("M_数量"))
            Assert.Equal({77D, 77D, 20000D, 20000D, 99D}(status - 1), row("F_合計売価"))
            ' For the fixed store, category number and sales place are separate and the product
            ' code leaves out ITEM1. For another store, they are joined into one field.
            If storeGln = Store Then
                Assert.Equal("0123", row("H_品別番号"))
                Assert.Equal("紳士服", row("H_販売場所"))
                Assert.Equal("T01 シャツ", row("M_商品コード"))
            Else
                Assert.Equal("0123 紳士服", row("H_品別番号"))
                Assert.Equal("ITEM1 T01 シャツ", row("M_商品コード"))
            End If
            Assert.Equal("01 定番", row("H_発注形態"))
            Assert.Equal("1 外税", row("H_税区分"))
            Assert.Equal("AB12 RED/M 4912345678901", row("M_型番商品名"))
        End Using
    End Sub

    <Fact>
    Public Sub StoreBSlip_Pages25Rows_WithPageNumbersTotalsLastRowFlagAndABarcodeOnEachPage()
        Using db As New TestFolder()
            db.AddCompany()
            ' 30 lines give 50 rows: two pages of 25, each row carrying its page number and a
            ' total of 2. X_FLAG is 1 only on row index 49. Only the first row of each page (0 and
            ' 25) has a barcode. Padding rows from index 30 have no GTIN.
            WriteOrders(db, 30)
            Dim table = New B20150.dsDaoTableAdapters.RALVIROTableAdapter().Fill(New B20150.dsDao.RALVIRODataTable(), Model("0000001"))
            Assert.Equal(50, table.Rows.Count)
            Assert.Equal(Enumerable.Range(1, 50), Column(table, "M_発注伝票行番号").Select(Function(v) CInt(v)))
            Assert.Equal(Enumerable.Repeat(1, 25).Concat(Enumerable.Repeat(2, 25)), Column(table, "PAGE_NUM").Select(Function(v) CInt(v)))
            Assert.All(Column(table, "TOTAL_PAGE"), Sub(v) Assert.Equal(2, CInt(v)))
            Assert.Equal({49}, Enumerable.Range(0, 50).Where(Function(i) CInt(table.Rows(i)("X_FLAG")) = 1))
            Assert.Equal({0, 25}, Enumerable.Range(0, 50).Where(Function(i) Not IsDBNull(table.Rows(i)("F_バーコード"))))
            Assert.Equal("0000001", Decode(table.Rows(25)("F_バーコード")))
            Assert.True(IsDBNull(table.Rows(30)("M_商品コード_ＧＴＩＮ")))
            Assert.Equal(1600D, table.Rows(0)("H_売価消費税金額合計"))
        End Using
    End Sub

    <Fact>
    Public Sub StoreBSlip_CostRateFromTradeTermsForD_AndFromTheLatestProfileOnOrBeforeCreationForJ()
        Using db As New TestFolder()
            db.AddCompany()
            WriteOrders(db, 1)
            Dim table = New B20150.dsDaoTableAdapters.RALVIROTableAdapter().Fill(New B20150.dsDao.RALVIRODataTable(), Model("0000001", "0000002"))
            ' With no cost-rate data yet, the 'J' line of slip 0000001 shows 50.
            Assert.Equal(50D, table.Select("H_伝票番号 = '0000001' AND M_発注伝票行番号 = 1")(0)("M_原価率"))

            ' Trade terms give 62.5, which slip 0000002 ('D') then takes.
            db.Exec("INSERT INTO 取引条件マスタ VALUES (@p0, '4918710600100', '0123', 'T01', '02', 62.5)", Store)
            ' Profiles are dated 2015, 2020 and 2099. The 'J' line takes 45, the latest one on or
            ' before creation: 2099 is too late and 2015 is superseded by 2020.
            db.Exec("INSERT INTO 商品マスタ_プロファイル VALUES ('4912345678901', @p0, '4918710600100', '0123', '2015-01-01', 40), " &
                    "('4912345678901', @p0, '4918710600100', '0123', '2020-01-01', 45), ('4912345678901', @p0, '4918710600100', '0123', '2099-01-01', 99)", Store)
            table = New B20150.dsDaoTableAdapters.RALVIROTableAdapter().Fill(New B20150.dsDao.RALVIRODataTable(), Model("0000001", "0000002"))
            Assert.Equal(45D, table.Select("H_伝票番号 = '0000001' AND M_発注伝票行番号 = 1")(0)("M_原価率"))
            Assert.Equal(62.5D, table.Select("H_伝票番号 = '0000002' AND M_発注伝票行番号 = 1")(0)("M_原価率"))
        End Using
    End Sub

    <Fact>
    Public Sub DesignerFill_ReadsEverySlipWithTheAdaptersOwnQuery()
        Using db As New TestFolder()
            db.AddCompany()
            WriteOrders(db, 2)
            Dim t1 As New B20140.dsDao.実績_そごう西武DataTable()
            ' Fill without a model reads every slip, giving 3 rows (two lines plus one) with no
            ' padding.
            Assert.Equal(3, New B20140.dsDaoTableAdapters.実績_そごう西武TableAdapter().Fill(t1))
            Assert.Equal(1100D, t1.Rows(0)("M_売単価"))
            Assert.Equal(2200D, t1.Rows(0)("M_売価"))
            Dim t3 As New B20120.dsDao.実績DataTable()
            Assert.Equal(3, New B20120.dsDaoTableAdapters.実績TableAdapter().Fill(t3))
            Assert.Equal("0012 本", t3.Rows(0)("H_店舗"))
            Assert.Equal("AB12", t3.Rows(0)("M_商品コード"))
            Dim t5 As New B20150.dsDao.RALVIRODataTable()
            Assert.Equal(3, New B20150.dsDaoTableAdapters.RALVIROTableAdapter().Fill(t5))
            Assert.Equal(3, New B20150.dsDaoTableAdapters.RALVIROTableAdapter().GetData().Rows.Count)
        End Using
    End Sub

    <Theory>
    <InlineData("B20140", 0, 40)>
    <InlineData("B20120", 3, 3)>
    <InlineData("B20150", 0, 50)>
    Public Sub Start_PrintsTheSlipRows_AndAMissingSlipOnlyTheColumnNames(code As String, status As Integer, rows As Integer)
        Using db As New TestFolder()
            db.AddCompany()
            WriteOrders(db, 2)
            ' The status argument is added only when above zero, which here is B20120.
            Dim args As New List(Of String) From {code}
            If status > 0 Then args.Add(status.ToString())
            ' Console output is captured for each run and restored in Finally, even if an assert
            ' fails.
            Dim console As TextWriter = System.Console.Out
            Dim found As New StringWriter()
            Dim missing As New StringWriter()
            Try
                System.Console.SetOut(found)
                Assert.Equal(0, Program.Main(args.Concat({Store, Supplier, "0000001", "0000002"}).ToArray()))
                System.Console.SetOut(missing)
                Assert.Equal(0, Program.Main(args.Concat({Store, Supplier, "9999999"}).ToArray()))
            Finally
                System.Console.SetOut(console)
            End Try
            Dim printed As String() = found.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries)
            ' One line of column names, then one line per row.
            Assert.Equal(rows + 1, printed.Length)
            ' The first data row prints its image column as a tab followed by "BMP ".
            Assert.Contains(vbTab & "BMP ", printed(1))
            ' A slip number with no data prints only the column-name line.
            Assert.Equal(1, missing.ToString().Split({Environment.NewLine}, StringSplitOptions.RemoveEmptyEntries).Length)
        End Using
    End Sub

End Class
