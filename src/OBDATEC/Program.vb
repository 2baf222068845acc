Imports OBDATEC.FW.MVCCommon
Imports OBDATEC.FW.SystemInfo

''' <summary>
''' The start of the program. With no argument it shows the base screen until it is closed; with a
''' job code and a CSV file it runs that import and prints its result; with a slip report's code
''' and what to search for it fills that report's data and prints it.
''' </summary>
Public Module Program

    Public Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Application.Run(New OBDATEC.FW.frmBase.frmBase())
            Return 0
        End If

        Try
            Select Case args(0)
                Case "B20140"
                    PrintTable(New OBDATEC.GV.B20140.dsDaoTableAdapters.実績_そごう西武TableAdapter().Fill(
                               New OBDATEC.GV.B20140.dsDao.実績_そごう西武DataTable(), SlipModel(args, 1)))
                    Return 0
                Case "B20150"
                    PrintTable(New OBDATEC.GV.B20150.dsDaoTableAdapters.RALVIROTableAdapter().Fill(
                               New OBDATEC.GV.B20150.dsDao.RALVIRODataTable(), SlipModel(args, 1)))
                    Return 0
                Case "B20120"
                    Dim model As clsMainModel = SlipModel(args, 2)
                    model.SearchPrm.送信ステータス = CInt(args(1))
                    PrintTable(New OBDATEC.GV.B20120.dsDaoTableAdapters.実績TableAdapter().Fill(
                               New OBDATEC.GV.B20120.dsDao.実績DataTable(), model))
                    Return 0
            End Select
        Catch ex As Exception
            ' A report part's own error (such as a failing query) ends the job with its message.
            Console.Error.WriteLine(ex.Message)
            Return 1
        End Try

        Dim result As clsSystemStructure.処理結果
        Select Case args(0)
            Case "I90130"
                result = OBDATEC.GV.I90130.clsInventoryUpdate.InventoryUpdate(args(1))
            Case "B90120"
                result = OBDATEC.GV.B90120.clsOrderUpdate.OrderUpdate(args(1))
            Case "I90100"
                result = OBDATEC.GV.I90100.clsPurchaseUpdate.PurchaseUpdate(args(1))
            Case "I90120"
                result = OBDATEC.GV.I90120.clsSalesDataUpdate.SalesDataUpdate(args(1))
            Case "I90140"
                result = OBDATEC.GV.I90140.clsStockDemandUpdate.StockDemandUpdate(args(1))
            Case Else
                Console.Error.WriteLine("unknown job: " & args(0))
                Return 2
        End Select
        Console.WriteLine("{0} {1} {2}", result.ReturnCode, result.ExecCount, result.ErrorMessage)
        Return If(result.ReturnCode = "X000", 0, 1)
    End Function

    ''' <summary>The search of a slip report: store GLN, supplier GLN and slip numbers from args(first) on.</summary>
    Private Function SlipModel(ByVal args As String(), ByVal first As Integer) As clsMainModel
        Dim model As New clsMainModel()
        model.SearchPrm.百貨店企業ＧＬＮ = args(first)
        model.SearchPrm.仕入企業ＧＬＮ = args(first + 1)
        model.SearchPrm.伝票番号 = args.Skip(first + 2).ToArray()
        Return model
    End Function

    ''' <summary>Prints a line of column names, then a line a row, tab-separated (Null empty, an image as BMP and its length).</summary>
    Private Sub PrintTable(ByVal table As DataTable)
        Console.WriteLine(String.Join(vbTab, table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
        For Each row As DataRow In table.Rows
            Console.WriteLine(String.Join(vbTab, row.ItemArray.Select(
                Function(v) If(TypeOf v Is Byte(), "BMP " & DirectCast(v, Byte()).Length, If(IsDBNull(v), "", v.ToString())))))
        Next
    End Sub

End Module
