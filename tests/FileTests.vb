Imports System.IO
Imports System.Text

''' <summary>
''' Round-trips the ten memory slots through .mnc files, using the Save and Load buttons and their
''' File menu items. The file dialogs are answered with a full path in the run's temporary folder.
''' Each file is a Ver3 line followed by thirty lines in groups of ten. Item 0 of the slots array is
''' slot 1's title, item 10 its scale and item 20 its value. The theory writes files that each break
''' one check, and it expects the load to report the failure and clear memory.
''' </summary>
Public Class FileTests
    ''' <summary>Job 11: Save writes the ten slots to a Shift-JIS .mnc file and Load gives them back.</summary>
    <Fact>
    Sub SaveThenLoadGivesBackTitlesScalesAndValues()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Dim path = IO.Path.GetFullPath("slots.mnc")
                   f.L_title01.Text = "売上"
                   Ui.Click(f.B_num2, f.B_num5, f.B_num5, f.B_paste01, f.B_hex, f.B_numA, f.B_paste02, f.B_oct, f.B_paste10)
                   Ui.Answering(Sub() Ui.Click(f.B_save), Ui.FileAnswer(path))
                   ' Code page 932 is Shift-JIS, so the Japanese title is decoded correctly.
                   Dim lines = File.ReadAllLines(path, Encoding.GetEncoding(932))
                   ' 31 lines are the version line plus ten titles, ten scales and ten values.
                   Assert.Equal(31, lines.Length)
                   Assert.Equal({"Ver3", "売上"}, lines.Take(2))
                   ' Memory is cleared before loading, so the slots can only be refilled from the
                   ' file.
                   Ui.Answering(Sub() Ui.Click(f.B_alldelete), Ui.Choose("OK"))
                   Ui.Answering(Sub() f.読み込みToolStripMenuItem.PerformClick(), Ui.FileAnswer(path))
                   Assert.Equal({"売上", "DEC", "255."}, {f.L_title01.Text, f.L_scale01.Text, f.L_value01.Text})
                   Assert.Equal({"HEX", "A"}, {f.L_scale02.Text, f.L_value02.Text})
                   Assert.Equal({"OCT", "12"}, {f.L_scale10.Text, f.L_value10.Text})
                   ' The file is deleted so the menu save has to write it anew, and the button
                   ' load then reads it back.
                   File.Delete(path)
                   Ui.Answering(Sub() f.保存ToolStripMenuItem.PerformClick(), Ui.FileAnswer(path))
                   Ui.Answering(Sub() Ui.Click(f.B_load), Ui.FileAnswer(path))
                   Assert.Equal("12", f.L_value10.Text)
               End Sub)
    End Sub

    ''' <summary>A title over 24 characters, a scale no base knows, or a value its base does not allow.</summary>
    <Theory>
    <InlineData(0, "1234567890123456789012345")>
    <InlineData(10, "BIN")>
    <InlineData(11, "BIN")>
    <InlineData(20, "12G")>
    Sub LoadOfAFileThatFailsTheChecksClearsMemoryAndReports(line As Integer, bad As String)
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Dim slots = Enumerable.Repeat("", 30).ToArray()
                   slots(10) = "HEX"
                   slots(20) = "1F"
                   slots(line) = bad
                   File.WriteAllLines("bad.mnc", {"Ver3"}.Concat(slots), Encoding.GetEncoding(932))
                   ' Slot 5 is filled first to show that a failed load clears all of memory, not
                   ' only the slots it read.
                   Ui.Click(f.B_num7, f.B_paste05)
                   ' The first modal form seen is the file dialog and the second is the failure
                   ' message, so seen(1) holds the message.
                   Dim seen = Ui.Answering(Sub() Ui.Click(f.B_load), Ui.FileAnswer(IO.Path.GetFullPath("bad.mnc")), Ui.Choose("OK"))
                   Assert.StartsWith("ファイルの読み込みに失敗しました。", Ui.MessageText(seen(1)))
                   Assert.Equal({"", "", ""}, {f.L_title01.Text, f.L_scale01.Text, f.L_value05.Text})
               End Sub)
    End Sub
End Class
