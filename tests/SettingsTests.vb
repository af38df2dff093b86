Imports System.IO

''' <summary>
''' Checks that closing Form1 writes pelnera.ini, 53 lines headed by the version, with the colours
''' and options that were set. The next Ui.Start first resets the Shared settings, so anything that
''' matches afterwards must have been read from the file.
''' </summary>
Public Class SettingsTests
    ''' <summary>Job 13: closing writes pelnera.ini, and the next start reads colours and options back.</summary>
    <Fact>
    Sub ClosingWritesPelneraIniAndTheNextStartReadsItBack()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   f.L_main.BackColor = Color.Navy
                   f.B_dec.BackColor = Color.Gold
                   Global.PelneRa.Form1.env_defbase = True
                   Global.PelneRa.Form1.env_funckey = True
                   Global.PelneRa.Form1.env_arrange = True
                   f.Close()
                   Dim lines = File.ReadAllLines("pelnera.ini")
                   Assert.Equal(53, lines.Length)
                   Assert.Equal("Ver3_3_0_0", lines(0))
                   f = Ui.Start()
                   Assert.Equal(Color.Navy.ToArgb(), f.L_main.BackColor.ToArgb())
                   ' With env_defbase saved, the reopened form does not start in DEC. L_main lacks
                   ' the point, and B_hex carries the Gold that B_dec had when the form closed.
                   Assert.Equal("0", f.L_main.Text)
                   Assert.Equal(Color.Gold.ToArgb(), f.B_hex.BackColor.ToArgb())
                   Assert.True(Global.PelneRa.Form1.env_funckey)
                   Assert.True(f.L_main2.Visible)
                   ' env_scale was never set, so it must read back false.
                   Assert.False(Global.PelneRa.Form1.env_scale)
               End Sub)
    End Sub
End Class
