''' <summary>
''' Does the host's part for MzInterface:
'''   Example visit-number facility-code title    shows the settlement slip of that visit
'''   Example lanmezo|zcjm|zcjmzy operation xml      calls the settlement service, prints the reply
''' </summary>
Module Program
    Sub Main(ByVal args() As String)
        Select Case args(0)
            Case "lanmezo"
                Console.WriteLine(CallByName(New lanmezo.SettleAccountsServiceImplService, args(1), CallType.Method, args(2)))
            Case "zcjm"
                Console.WriteLine(CallByName(New zcjm.SettleAccountsServiceImplService, args(1), CallType.Method, args(2)))
            Case "zcjmzy"
                Console.WriteLine(CallByName(New zcjmzy.SettleAccountsServiceImplService, args(1), CallType.Method, args(2)))
            Case Else
                Database.strZYH = args(0)
                FrmMZTC.strYLJGBM = args(1)
                FrmMZTC.strBT = args(2)
                Application.Run(New FrmPrintMZTC)
        End Select
    End Sub
End Module
