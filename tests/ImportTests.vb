Imports OBDATEC.FW.frmBase
Imports OBDATEC.FW.SystemInfo
Imports OBDATEC.GV
Imports Xunit

''' <summary>
''' Tests of the five import jobs. Each test builds a fresh TestFolder database and adds a company
''' first. It then alters the tests/data sample records field by field to reach its case.
''' </summary>
Public Class ImportTests

    ''' <summary>Runs an import, answering the message boxes that an exception brings up.</summary>
    Private Shared Function Run(ByVal code As String, ByVal file As String) As clsSystemStructure.処理結果
        ' Set inside the lambda below, which captures this local, so it holds the job's result
        ' once AnswerMessageBoxes returns.
        Dim result As clsSystemStructure.処理結果
        ' The job runs inside AnswerMessageBoxes so that a message box raised on an exception is
        ' closed by the timer instead of stopping the test.
        AnswerMessageBoxes(Sub()
                               Select Case code
                                   Case "I90130" : result = I90130.clsInventoryUpdate.InventoryUpdate(file)
                                   Case "B90120" : result = B90120.clsOrderUpdate.OrderUpdate(file)
                                   Case "I90100" : result = I90100.clsPurchaseUpdate.PurchaseUpdate(file)
                                   Case "I90120" : result = I90120.clsSalesDataUpdate.SalesDataUpdate(file)
                                   ' Every code not matched above runs the stock-demand import; in
                                   ' these tests that is only I90140.
                                   Case Else : result = I90140.clsStockDemandUpdate.StockDemandUpdate(file)
                               End Select
                           End Sub)
        Return result
    End Function

    ''' <summary>
    ''' Reads the single value of COUNT(*). The table name is joined into the SQL text, and every
    ''' caller passes a fixed name from the test data.
    ''' </summary>
    Private Shared Function Count(ByVal db As TestFolder, ByVal table As String) As Long
        Return CLng(db.Query("SELECT COUNT(*) FROM " & table).Rows(0)(0))
    End Function

    ''' <summary>
    ''' Each row gives a job code, then its header table and expected row count, then its detail
    ''' table and count, for the unchanged sample file; for example, B90120 gives 2 headers and 3
    ''' detail lines.
    ''' </summary>
    <Theory>
    <InlineData("I90130", "最新店頭在庫_新", 2, "店頭在庫履歴", 2)>
    <InlineData("B90120", "実績ヘダー", 2, "実績明細", 3)>
    <InlineData("I90100", "仕入計上伝票ヘダー", 1, "仕入計上商品明細", 2)>
    <InlineData("I90120", "日別売上レシート集計", 1, "売上レシート明細", 2)>
    <InlineData("I90140", "在庫_需要状況ヘダー", 1, "在庫_需要状況明細", 2)>
    Public Sub Start_RunsTheImport_WritesTheTables_AndClosesTheProgressWindow(code As String, table1 As String, rows1 As Integer, table2 As String, rows2 As Integer)
        Using db As New TestFolder()
            db.AddCompany()
            Dim file As String = ImportFiles.Write(ImportFiles.Records(code))
            ' Goes through Program.Main with the code and file, as a command line would, and
            ' expects exit code 0. The last assert checks that no progress window is still
            ' visible.
            Assert.Equal(0, Program.Main(New String() {code, file}))
            Assert.Equal(rows1, Count(db, table1))
            Assert.Equal(rows2, Count(db, table2))
            Assert.Empty(Application.OpenForms.OfType(Of frmProgress)().Where(Function(f) f.Visible))
        End Using
    End Sub

    <Theory>
    <InlineData("I90130", "最新店頭在庫_新")>
    <InlineData("B90120", "実績ヘダー")>
    <InlineData("I90100", "仕入計上伝票ヘダー")>
    <InlineData("I90120", "日別売上レシート集計")>
    <InlineData("I90140", "在庫_需要状況ヘダー")>
    Public Sub AWrongFieldCount_GivesX001WithTheRecordNumber_AndWritesNothing(code As String, table As String)
        Using db As New TestFolder()
            db.AddCompany()
            Dim records As List(Of String()) = ImportFiles.Records(code)
            ' Cutting the second record to 30 fields makes its field count wrong. The message
            ' names the 1-based record number 2 and the count 30. ExecCount 0 and an empty table
            ' show that no record was written.
            records(1) = records(1).Take(30).ToArray()
            Dim result As clsSystemStructure.処理結果 = Run(code, ImportFiles.Write(records))
            Assert.Equal("X001", result.ReturnCode)
            Assert.Equal(0, result.ExecCount)
            Assert.Equal("2レコード目の項目数が正しくありません。(項目数:30)", result.ErrorMessage)
            Assert.Equal(0, Count(db, table))
        End Using
    End Sub

    ''' <summary>
    ''' The second value is the index of the GTIN field in that job's record layout.
    ''' </summary>
    <Theory>
    <InlineData("I90130", 41)>
    <InlineData("B90120", 74)>
    <InlineData("I90100", 61)>
    <InlineData("I90120", 59)>
    <InlineData("I90140", 41)>
    Public Sub AnErrorWhileWriting_GivesX999_AndRollsBack_SoTheNextImportRuns(code As String, gtinIndex As Integer)
        Using db As New TestFolder()
            db.AddCompany()
            Dim records As List(Of String()) = ImportFiles.Records(code)
            Dim good As String = ImportFiles.Write(records, "good.csv")
            ' The second record gets a non-numeric GTIN, so the job fails with X999 while writing.
            records(1) = Changed(records(1), gtinIndex, "ABC")
            Assert.Equal("X999", Run(code, ImportFiles.Write(records)).ReturnCode)
            ' The untouched file imported next must give X000, which shows the failed run left the
            ' database usable.
            Assert.Equal("X000", Run(code, good).ReturnCode)
        End Using
    End Sub

    ''' <summary>
    ''' Field 60 carries the tax class. Class 2 needs the price at index 89 and class 1 the price at
    ''' 92. Blanking that price in the third record gives X002 or X003 respectively.
    ''' </summary>
    <Theory>
    <InlineData("2", 89, "X002")>
    <InlineData("1", 92, "X003")>
    Public Sub OrderImport_RefusesAMissingPriceOfItsTaxClass(taxClass As String, priceIndex As Integer, code As String)
        Using db As New TestFolder()
            db.AddCompany()
            ' Every record gets the same tax class, so only the blanked price can cause the
            ' refusal.
            Dim records As List(Of String()) = ImportFiles.Records("B90120").Select(Function(r) Changed(r, 60, taxClass)).ToList()
            records(2) = Changed(records(2), priceIndex, "")
            Dim result As clsSystemStructure.処理結果 = Run("B90120", ImportFiles.Write(records))
            Assert.Equal(code, result.ReturnCode)
            ' The message locates the bad line by record number, slip number and line number.
            Assert.Contains("(3レコード目：発注伝票番号=0000002 行番号=1)", result.ErrorMessage)
            ' Nothing is written, not even the first two valid records.
            Assert.Equal(0, Count(db, "実績ヘダー"))
        End Using
    End Sub

    <Fact>
    Public Sub OrderImport_RefusesASlipWhoseProposalIsNotConfirmed_AndUpdatesAKnownSlip()
        Using db As New TestFolder()
            db.AddCompany()
            Dim file As String = ImportFiles.Write(ImportFiles.Records("B90120"))
            ' The first import inserts both slips.
            Assert.Equal("X000", Run("B90120", file).ReturnCode)
            db.Exec("UPDATE 実績ヘダー SET 発注メモ = 'old' WHERE 伝票番号 = '0000001'")
            ' After 発注メモ is changed, importing the same file again updates slip 0000001 instead of
            ' adding rows. The counts stay at 2 and 3, and the memo goes back to the file's value.
            Assert.Equal("X000", Run("B90120", file).ReturnCode)
            Assert.Equal(2, Count(db, "実績ヘダー"))
            Assert.Equal(3, Count(db, "実績明細"))
            Assert.Equal("メモ", db.Query("SELECT 発注メモ FROM 実績ヘダー WHERE 伝票番号 = '0000001'").Rows(0)(0))
            ' Blanking field 36 in every record and importing again sets 納入指定日 to NULL, so an
            ' empty field clears the stored date instead of keeping it.
            Assert.Equal("X000", Run("B90120", ImportFiles.Write(ImportFiles.Records("B90120").Select(Function(r) Changed(r, 36, "")))).ReturnCode)
            Assert.Equal(DBNull.Value, db.Query("SELECT 納入指定日 FROM 実績ヘダー WHERE 伝票番号 = '0000001'").Rows(0)(0))

            ' With 送受信ステータス set to 1 on slip 0000002, a reimport is refused with X005. The message
            ' points at that slip's record.
            db.Exec("UPDATE 実績ヘダー SET 送受信ステータス = 1 WHERE 伝票番号 = '0000002'")
            Dim result As clsSystemStructure.処理結果 = Run("B90120", file)
            Assert.Equal("X005", result.ReturnCode)
            Assert.Contains("(3レコード目：発注伝票番号=0000002 行番号=1)", result.ErrorMessage)
        End Using
    End Sub

    <Fact>
    Public Sub ShopStockImport_KeysByGtinModelNumberOrStoreCode()
        Using db As New TestFolder()
            db.AddCompany()
            ' Each record below drops one more key source than the one before it.
            Dim record As String() = Changed(ImportFiles.Records("I90130")(0), 42, "AB12")
            Dim noGtin As String() = Changed(record, 41, "")
            Dim noModel As String() = Changed(noGtin, 42, "")
            ' Fields 34 to 36 are the last key source; with all three empty, the row is keyed
            ' "設定なし".
            Dim noCode As String() = Changed(Changed(Changed(noModel, 34, ""), 35, ""), 36, "")
            Assert.Equal("X000", Run("I90130", ImportFiles.Write({record, noGtin, noModel, noCode})).ReturnCode)
            ' Expected keys follow the order of precedence below. A GTIN at field 41 gives 'J' and
            ' also fills 商品コード_ＧＴＩＮ. Without it, the model number at 42 gives "AB12REDM" with 'J'.
            ' Without that, fields 34 to 36 give 'D'. rowid keeps insertion order, so rows match
            ' record order.
            Dim keys As DataTable = db.Query("SELECT 商品コード, 単品ダラー区分, 商品コード_ＧＴＩＮ FROM 最新店頭在庫_新 ORDER BY rowid")
            Assert.Equal({"4912345678904", "J", "4912345678904"}, keys.Rows(0).ItemArray.Select(Function(v) CStr(v)))
            Assert.Equal({"AB12REDM", "J", ""}, keys.Rows(1).ItemArray.Select(Function(v) CStr(v)))
            Assert.Equal({"ITEM01SUBT01", "D", ""}, keys.Rows(2).ItemArray.Select(Function(v) CStr(v)))
            Assert.Equal({"設定なし", "D", ""}, keys.Rows(3).ItemArray.Select(Function(v) CStr(v)))
        End Using
    End Sub

    <Fact>
    Public Sub ShopStockImport_UpdatesTheLatestRow_AndKeepsOneHistoryRowPerDate()
        Using db As New TestFolder()
            db.AddCompany()
            Dim record As String() = ImportFiles.Records("I90130")(0)
            ' The same record is imported three times.
            Run("I90130", ImportFiles.Write({record}))
            ' The second import changes only the quantity at field 39 to 8.
            Run("I90130", ImportFiles.Write({Changed(record, 39, "8")}))
            ' The third import moves the date at field 38 to 2015-10-01 with quantity 9. The
            ' latest table keeps one row with the newest values. History keeps one row per date,
            ' so the first import's row for the original date was overwritten by 8, giving {8, 9}.
            Run("I90130", ImportFiles.Write({Changed(Changed(record, 38, "2015-10-01"), 39, "9")}))
            Dim latest As DataTable = db.Query("SELECT 在庫日付, 帳簿在庫数量 FROM 最新店頭在庫_新")
            Assert.Equal(1, latest.Rows.Count)
            Assert.Equal(New Date(2015, 10, 1), latest.Rows(0)(0))
            Assert.Equal(9D, latest.Rows(0)(1))
            Dim history As DataTable = db.Query("SELECT 帳簿在庫数量 FROM 店頭在庫履歴 ORDER BY 在庫日付")
            Assert.Equal({8D, 9D}, history.Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
        End Using
    End Sub

    <Fact>
    Public Sub PosImport_AddsToTheDailyTotals_AndNumbersReceiptLinesOnFromTheLastSeq()
        Using db As New TestFolder()
            db.AddCompany()
            Dim file As String = ImportFiles.Write(ImportFiles.Records("I90120"))
            Run("I90120", file)
            ' Importing the same two-line file twice adds to the day's totals (one row, 10 and
            ' 11000) rather than replacing them. Receipt lines continue from the last SEQ, so they
            ' are numbered 1 to 4.
            Run("I90120", file)
            Dim totals As DataTable = db.Query("SELECT 合計売上数量, 合計実売金額税込 FROM 日別売上レシート集計")
            Assert.Equal(1, totals.Rows.Count)
            Assert.Equal({10D, 11000D}, totals.Rows(0).ItemArray)
            Assert.Equal({1L, 2L, 3L, 4L}, db.Query("SELECT SEQ FROM 売上レシート明細 ORDER BY SEQ").Rows.Cast(Of DataRow)().Select(Function(r) r(0)))
        End Using
    End Sub

    <Fact>
    Public Sub StockDemandImport_ReplacesTheHeaderOnlyWithANewerDate_AndClearsTheLinesFirst()
        Using db As New TestFolder()
            db.AddCompany()
            Dim records As List(Of String()) = ImportFiles.Records("I90140")
            ' The older record has an earlier date (2015/09/01) and quantity 1. The newer record
            ' has date 2015/10/02 and quantity 3. Each also gets its own field 57.
            Dim older As String() = Changed(Changed(Changed(records(0), 38, "2015/09/01"), 39, "1"), 57, "2015/11/01")
            Dim newer As String() = Changed(Changed(Changed(records(0), 38, "2015/10/02"), 39, "3"), 57, "2015/11/02")
            ' The older record's earlier date does not replace the header from records(0), so the
            ' header still shows 2015-10-01 and 10.
            Run("I90140", ImportFiles.Write({records(0), older}))
            Assert.Equal({CObj(New Date(2015, 10, 1)), 10D}, db.Query("SELECT 在庫日付, 帳簿在庫数量 FROM 在庫_需要状況ヘダー").Rows(0).ItemArray)
            ' The newer date replaces the header. Each record adds one line, giving 3.
            Run("I90140", ImportFiles.Write({records(0), older, newer}))
            Dim header As DataTable = db.Query("SELECT 在庫日付, 帳簿在庫数量 FROM 在庫_需要状況ヘダー")
            Assert.Equal(1, header.Rows.Count)
            Assert.Equal({CObj(New Date(2015, 10, 2)), 3D}, header.Rows(0).ItemArray)
            Assert.Equal(3, Count(db, "在庫_需要状況明細"))

            ' Importing records(1) alone leaves 1 line, so the earlier lines of its pair were
            ' cleared first.
            Run("I90140", ImportFiles.Write({records(1)}))
            Assert.Equal(1, Count(db, "在庫_需要状況明細"))

            ' Each store/supplier pair of a file has its old lines cleared.
            Dim otherPair As String() = Changed(records(1), 24, "4900000000009")
            Run("I90140", ImportFiles.Write({records(0), otherPair}))
            ' The second file changes only field 57 of otherPair. The count stays at 2, so the
            ' earlier line was cleared and not kept beside the new one.
            Run("I90140", ImportFiles.Write({records(0), Changed(otherPair, 57, "2015/11/30")}))
            Assert.Equal(2, Count(db, "在庫_需要状況明細"))
        End Using
    End Sub

End Class
