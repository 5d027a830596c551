' Prints a green-on-black banner and then a white memo block to the console, one line every 10 ms.
' It then pauses, resets the colours and hands control to Base.CallBat1. The banner reads the
' version and name fields that Start.Main sets, so it has to run after them.
Imports System.Threading

Public Class OpenLogo

    Public Shared Sub CallBat0()
        Console.ForegroundColor = ConsoleColor.Green
        Console.BackgroundColor = ConsoleColor.Black

        ' The array is built at call time, so the version line shows whatever Start.Mvar and
        ' Start.CName hold at that moment. If they were never set, VB concatenates Nothing as
        ' empty text.
        Dim logo As String() = New String() {
            "***********************************************",
            "*    M   M      SSSSS      M   M      U   U   *",
            "*    MM MM      S   S      MM MM      U   U   *",
            "*    MMMMM      SSS        MMMMM      U   U   *",
            "*    M M M        SSS      M M M      U   U   *",
            "*    M M M      S   S      M M M      UU UU   *",
            "*    M   M      SSSSS      M   M       UUU    *",
            "*                                             *",
            "*                                             *",
            "*            var." & Start.Mvar & "     create by " & Start.CName & " *",
            "***********************************************"}
        Dim i As Integer
        For i = 0 To logo.Length - 1
            Console.WriteLine(logo(i))
            ' The 10 ms pause per line makes the banner scroll in, so its eleven lines take about
            ' 110 ms.
            Thread.Sleep(10)
        Next
        Thread.Sleep(30)
        Console.WriteLine(" ")
        Console.WriteLine(" ")
        Console.WriteLine(" ")
        Console.WriteLine(" ")

        Console.ForegroundColor = ConsoleColor.White
        Dim memo As String() = New String() {
            "++++++++++++",
            "+   Memo   +",
            "+ +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++",
            "+ NoGUI    Release Open Beta                                        +",
            "+                                                                   +",
            "+ 直近の更新                                                        +",
            "+      ↑というか久々の更新                                         +",
            "+ modpackのreadme機能を追加　　                          　　       +",
            "+ 選択肢はYかNで選択してください                                    +",
            "+ +++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++++"}
        For j As Integer = 0 To memo.Length - 1
            Console.WriteLine(memo(j))
            Thread.Sleep(10)
        Next
        ' The one-second hold keeps the memo readable before the colours are reset and the next
        ' stage starts.
        Thread.Sleep(1000)
        Console.ResetColor()

        ' This is called only after ResetColor, so the next stage starts with the console's
        ' default colours.
        Base.CallBat1()
    End Sub

End Class
