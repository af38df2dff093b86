Imports System.IO

''' <summary>
''' Checks the Help and File menu items. For ヘルプ, a fake xdg-open script that records its arguments
''' goes first on PATH, which shows the file handed to the desktop viewer. PATH is restored in
''' Finally. バージョン情報 is checked by reading AboutBox1's labels before closing it. 終了 is run through
''' My.Application via Ui.RunProgram, which ends only when the program closes.
''' </summary>
Public Class MenuTests
    ''' <summary>Job 14: Help > ヘルプ hands minohelp.htm, which the build copies beside the program, to the desktop's viewer.</summary>
    <Fact>
    Sub HelpHandsMinohelpToTheDesktopViewer()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' Ui.Run has made an empty temporary folder current, so the help file is copied
                   ' there for the relative name to resolve.
                   File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "minohelp.htm"), "minohelp.htm")
                   Dim bin = Directory.CreateDirectory("opener").FullName
                   File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$@"" > """ & Path.Combine(bin, "opened") & """" & vbLf)
                   ' The script must be made executable before the shell can run it as a program.
                   Process.Start("chmod", "+x " & Path.Combine(bin, "xdg-open")).WaitForExit()
                   Dim oldPath = Environment.GetEnvironmentVariable("PATH")
                   Environment.SetEnvironmentVariable("PATH", bin & ":" & oldPath)
                   Try
                       Dim seen = Ui.Answering(Sub() f.ヘルプToolStripMenuItem1.PerformClick(), Ui.Choose("OK"))
                       ' The OK handler only guards against a hang if an error box appears. The
                       ' joined text must be empty, which means no box appeared.
                       Assert.Equal("", String.Join("|", seen.Select(Function(m) Ui.MessageText(m))))
                       Dim opened = Path.Combine(bin, "opened")
                       Dim waited = Stopwatch.StartNew()
                       ' The viewer is started apart from the program, so the record file is
                       ' polled every 50 ms for up to 10 seconds.
                       While Not File.Exists(opened) AndAlso waited.ElapsedMilliseconds < 10000
                           Threading.Thread.Sleep(50)
                       End While
                       Assert.Equal("minohelp.htm", File.ReadAllText(opened).Trim())
                   Finally
                       Environment.SetEnvironmentVariable("PATH", oldPath)
                   End Try
               End Sub)
    End Sub

    ''' <summary>Job 15: Help > バージョン情報 shows AboutBox1 with the name and version.</summary>
    <Fact>
    Sub VersionInfoShowsNameAndVersion()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Dim texts As String() = Nothing
                   Dim seen = Ui.Answering(Sub() f.バージョン情報ToolStripMenuItem.PerformClick(),
                                           Sub(m)
                                               Dim a = CType(m, Global.PelneRa.AboutBox1)
                                               texts = {a.L_product.Text, a.L_version.Text}
                                               a.OK_Button.PerformClick()
                                           End Sub)
                   Assert.Equal("PelneRa", texts(0))
                   Assert.Contains("3.3.0.0", texts(1))
                   ' Exactly one modal form must appear, and it must be hidden once OK has been
                   ' pressed.
                   Assert.False(seen.Single().Visible)
               End Sub)
    End Sub

    ''' <summary>Job 16: File > 終了 ends the program, which writes pelnera.ini on the way out.</summary>
    <Fact>
    Sub ExitEndsTheProgram()
        Ui.Run(Sub()
                   Ui.RunProgram(Sub(f) f.終了ToolStripMenuItem.PerformClick())
                   ' Exit must close every form and leave pelnera.ini in the current folder.
                   Assert.Equal(0, Application.OpenForms.Count)
                   Assert.True(File.Exists("pelnera.ini"))
               End Sub)
    End Sub
End Class
