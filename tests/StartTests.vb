Public Class StartTests
    ''' <summary>Job 1: the program's own start, My.Application, opens Form1 in DEC showing "0.".</summary>
    <Fact>
    Sub MyApplicationOpensForm1InDecShowingZero()
        Ui.Run(Sub()
                   Ui.Reset()
                   Dim shown As Global.PelneRa.Form1 = Nothing
                   Dim texts As String() = Nothing
                   Dim timer As New System.Windows.Forms.Timer With {.Interval = 100}
                   AddHandler timer.Tick, Sub()
                                              timer.Stop()
                                              shown = CType(Application.OpenForms(0), Global.PelneRa.Form1)
                                              texts = {shown.L_main.Text, shown.L_hex.Text, shown.L_dec.Text, shown.L_oct.Text, shown.L_bin.Text}
                                              shown.Close()
                                          End Sub
                   timer.Start()
                   Call New Global.PelneRa.My.MyApplication().Run(New String() {})
                   Assert.Equal({"0.", "0", "0", "0", "0"}, texts)
                   Assert.Equal("PelneRa", shown.Text)
                   Assert.Equal(Color.FromArgb(0, 255, 0).ToArgb(), shown.B_dec.BackColor.ToArgb())
               End Sub)
    End Sub
End Class
