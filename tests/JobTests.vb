' Every test swaps the console (and the menu test the current folder), so none run in parallel.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class JobTests

    ''' <summary>
    ''' Points standard input at the given text and captures standard output while the job runs,
    ''' then restores output even if the job throws; input stays redirected.
    ''' </summary>
    Private Shared Function Run(input As String, job As Action) As String
        Dim output As New StringWriter
        Console.SetIn(New StringReader(input))
        Console.SetOut(output)
        Try
            job()
        Finally
            Console.SetOut(New StreamWriter(Console.OpenStandardOutput()) With {.AutoFlush = True})
        End Try
        Return output.ToString()
    End Function

    <Fact>
    Public Sub StartShowsTheSplashThenPrintsTheLogoAndMemoAndStopsAtTheMenu()
        ' The single N answers the readme prompt, which returns without printing anything more, so
        ' the captured text ends with that prompt.
        Dim output = Run("N" & vbLf, AddressOf Start.Main)

        Dim version = GetType(Start).Assembly.GetName().Version.ToString()
        Assert.Contains("var." & version & "     create by fentarex", output)
        Assert.Contains("+ modpackのreadme機能を追加", output)
        Assert.EndsWith("modpackのreadmeを表示しますか？ (Y/N)" & Environment.NewLine, output)
    End Sub

    <Fact>
    Public Sub SplashStandsCentredInTheWorkingArea()
        Dim area = Screen.PrimaryScreen.WorkingArea

        ' Centring means both edges sum to area.Left + area.Right; integer division can leave one
        ' off, e.g. width 1921 gives crLeft 552 and 2*552+816-1921 = -1.
        Assert.InRange(2 * ssconsize.crLeft + 816 - (area.Left + area.Right), -1, 1)
        Assert.InRange(2 * ssconsize.crTop + 489 - (area.Top + area.Bottom), -1, 1)
    End Sub

    <Fact>
    Public Sub MenuAsksAgainUntilYOrNThenShowsTheReadmeOrSaysItIsMissing()
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Directory.CreateDirectory(Path.Combine(folder, "modpack"))
        File.WriteAllLines(Path.Combine(folder, "modpack", "readme.txt"), {"first line", "second line"})
        Dim previous = Environment.CurrentDirectory
        Try
            Environment.CurrentDirectory = folder
            ' Both "x" and the empty line get the retry message before Y prints the file.
            Dim shown = Run("x" & vbLf & vbLf & "Y" & vbLf, AddressOf Base.CallBat1)
            ' Splitting on the message gives one more piece than it has occurrences.
            Assert.Equal(2, shown.Split({"YかNで選択してください"}, StringSplitOptions.None).Length - 1)
            Assert.Contains("first line" & Environment.NewLine & "second line", shown)

            Directory.Delete(Path.Combine(folder, "modpack"), True)
            Assert.Contains("modpackのreadmeが見つかりません", Run("Y" & vbLf, AddressOf Base.CallBat1))
        Finally
            ' The working folder goes back before the temporary folder is deleted.
            Environment.CurrentDirectory = previous
            Directory.Delete(folder, True)
        End Try
    End Sub

End Class
