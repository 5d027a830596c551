Public Class Base

    ''' <summary>
    ''' Asks whether to show the modpack's readme (modpack/readme.txt under the current folder) and
    ''' prints it on Y; N, or the end of input, returns without it, and any other answer asks again.
    ''' </summary>
    Public Shared Sub CallBat1()
        Do
            Console.WriteLine("modpackのreadmeを表示しますか？ (Y/N)")
            Dim answer As String = Console.ReadLine()
            If answer Is Nothing Then
                Return
            End If
            Select Case answer
                Case "Y", "y"
                    Dim readme As String = IO.Path.Combine(IO.Directory.GetCurrentDirectory(), "modpack", "readme.txt")
                    If IO.File.Exists(readme) Then
                        Console.WriteLine(IO.File.ReadAllText(readme))
                    Else
                        Console.WriteLine("modpackのreadmeが見つかりません")
                    End If
                    Return
                Case "N", "n"
                    Return
                Case Else
                    Console.WriteLine("YかNで選択してください")
            End Select
        Loop
    End Sub

End Class
