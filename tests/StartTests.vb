''' <summary>
''' Starts the program through My.Application, reads every display label of the shown form and
''' closes it to end the run. Then it checks the window title, the zero readings and the DEC
''' button's colour.
''' </summary>
Public Class StartTests
    ''' <summary>Job 1: the program's own start, My.Application, opens Form1 in DEC showing "0.".</summary>
    <Fact>
    Sub MyApplicationOpensForm1InDecShowingZero()
        Ui.Run(Sub()
                   Dim shown As Global.PelneRa.Form1 = Nothing
                   Dim texts As String() = Nothing
                   Ui.RunProgram(Sub(f)
                                     shown = f
                                     texts = {f.L_main.Text, f.L_hex.Text, f.L_dec.Text, f.L_oct.Text, f.L_bin.Text}
                                     f.Close()
                                 End Sub)
                   ' Only the DEC main display carries the trailing point, and the side labels
                   ' show plain 0.
                   Assert.Equal({"0.", "0", "0", "0", "0"}, texts)
                   Assert.Equal("PelneRa", shown.Text)
                   ' Green (0, 255, 0) is the basebackcoloron value from Ui.Reset, which marks DEC
                   ' as the active base.
                   Assert.Equal(Color.FromArgb(0, 255, 0).ToArgb(), shown.B_dec.BackColor.ToArgb())
               End Sub)
    End Sub
End Class
