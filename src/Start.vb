' Program entry point that records the assembly version and a name in shared fields and titles the
' console. It shows a splash form whose progress bar advances in 100 randomly delayed steps, then
' closes it and prints the console logo.
Imports System.Threading

Public Class Start

    ''' <summary>
    ''' These fields are shared so OpenLogo.CallBat0 can read them when it builds the banner.
    ''' </summary>
    Public Shared Mvar, BDate, CName As String
    Public Shared Sub Main()

        'version情報(定数として扱うためここ
        Mvar = System.Reflection.Assembly.GetExecutingAssembly.GetName.Version.ToString
        CName = "fentarex"
        Console.Title = "MSMU_CUI   " & Mvar
        'スプラッシュスクリーンの表示
        If True Then
            Dim splash As New SplashScreen1
            splash.Show()
            splash.Top = ssconsize.crTop
            splash.Left = ssconsize.crLeft
            splash.WindowState = FormWindowState.Normal
            splash.Refresh()
            Application.DoEvents()
            Dim r1 As Random = New Random
            Dim r2 As Random = New Random
            For i As Integer = 0 To 99
                ' Next(50) gives 0 to 49 and NextDouble gives 0 up to 1, so for example 40 × 0.5
                ' sleeps 20 ms, and the whole loop waits under 5 s.
                Thread.Sleep(CInt(r1.Next(50) * r2.NextDouble()))
                splash.ProgressBar1.Value += 1
                splash.ProgressBar1.Refresh()
            Next

            splash.Close()
            Application.DoEvents()
        End If
        '*******************************
        '　↓ Openロゴ(コンソール側)
        '*******************************
        If True Then
            OpenLogo.CallBat0()
        End If

    End Sub

End Class
