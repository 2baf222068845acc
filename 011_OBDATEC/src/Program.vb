Imports OBDATEC.FW.SystemInfo

''' <summary>
''' The start of the program. With no argument it shows the base screen until it is closed; with a
''' job code and a CSV file it runs that import and prints its result.
''' </summary>
Public Module Program

    Public Function Main(ByVal args As String()) As Integer
        If args.Length = 0 Then
            Application.Run(New OBDATEC.FW.frmBase.frmBase())
            Return 0
        End If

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

End Module
