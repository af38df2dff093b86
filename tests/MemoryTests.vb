''' <summary>
''' Exercises the ten memory slots. SET, by B_pasteNN or by Shift+Fn when env_funckey is on, stores
''' the display in L_valueNN and its base in L_scaleNN. GET, by B_copyNN or Fn, brings the stored
''' value back converted to the current base. DEL and ALL DELETE ask first unless env_memclear is
''' set, and MOVE swaps a row with the next. Ui.Start resets the Shared flags, so a flag turned on
''' here lasts only for its own test.
''' </summary>
Public Class MemoryTests
    ''' <summary>Job 9: SET stores the display with its base, GET recalls it in the current base.</summary>
    <Fact>
    Sub SetStoresAndGetRecallsInTheCurrentBase()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num2, f.B_num5, f.B_num5, f.B_paste01)
                   Assert.Equal({"DEC", "255."}, {f.L_scale01.Text, f.L_value01.Text})
                   ' CA in HEX leaves 0, and GET of slot 1 then turns the stored DEC 255 into FF.
                   Ui.Click(f.B_hex, f.B_ca, f.B_copy01)
                   Assert.Equal("FF", f.L_main.Text)
                   ' The A extends the recalled FF to FFA, which is stored as HEX. In DEC, GET
                   ' gives 15·256 + 15·16 + 10 = 4090.
                   Ui.Click(f.B_numA, f.B_paste02, f.B_dec, f.B_copy02)
                   Assert.Equal({"HEX", "FFA"}, {f.L_scale02.Text, f.L_value02.Text})
                   Assert.Equal("4090.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub FunctionKeysSetAndGetWhenTheOptionIsOn()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num4, f.B_num2)
                   ' With env_funckey off, Shift+F2 stores nothing.
                   Ui.Press(f, Keys.Shift Or Keys.F2)
                   Assert.Equal("", f.L_value02.Text)
                   Global.PelneRa.Form1.env_funckey = True
                   Ui.Press(f, Keys.Shift Or Keys.F2, Keys.Shift Or Keys.F10)
                   Assert.Equal({"42.", "42."}, {f.L_value02.Text, f.L_value10.Text})
                   Ui.Click(f.B_ca)
                   Ui.Press(f, Keys.F2)
                   Assert.Equal("42.", f.L_main.Text)
                   Ui.Click(f.B_ca)
                   Ui.Press(f, Keys.F10)
                   Assert.Equal("42.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub NegativeOctSlotRecallsIn64BitHexAndBin()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' Minus five set in OCT is stored as its 22-digit 64-bit form. GET in HEX or
                   ' BIN gives the same 64-bit pattern.
                   Ui.Click(f.B_oct, f.B_num5, f.B_plusminus, f.B_paste01)
                   Assert.Equal("1777777777777777777773", f.L_value01.Text)
                   Ui.Click(f.B_hex, f.B_copy01)
                   Assert.Equal("FFFFFFFFFFFFFFFB", f.L_main.Text)
                   Ui.Click(f.B_bin, f.B_copy01)
                   Assert.Equal(New String("1"c, 61) & "011", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub GetAfterCeMidCalculationIsTheSecondOperand()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' Slot 1 holds 5. CE drops the 3, and GET then supplies 5 as the second
                   ' operand, so 2 + 5 = 7.
                   Ui.Click(f.B_num5, f.B_paste01, f.B_ca, f.B_num2, f.B_add, f.B_num3, f.B_ce, f.B_copy01, f.B_equale)
                   Assert.Equal("7.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub GetOfAnEmptySlotChangesNothing()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' GET of the empty slot 5 leaves the 7 as it is, so the 1 extends it to 71.
                   Ui.Click(f.B_num7, f.B_copy05, f.B_num1)
                   Assert.Equal("71.", f.L_main.Text)
               End Sub)
    End Sub

    <Fact>
    Sub DelAsksUnlessSetOtherwise()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num3, f.B_paste04, f.B_paste05)
                   f.L_title04.Text = "残す"
                   Dim seen = Ui.Answering(Sub() Ui.Click(f.B_delete04), Ui.Choose("Cancel"))
                   ' The confirmation text has two carriage returns between its sentences, and
                   ' Cancel keeps the title, the scale and the value.
                   Assert.Equal("コメントおよびメモリを削除します。" & vbCr & vbCr & "よろしいですか？", Ui.MessageText(seen.Single()))
                   Assert.Equal({"残す", "DEC", "3."}, {f.L_title04.Text, f.L_scale04.Text, f.L_value04.Text})
                   Ui.Answering(Sub() Ui.Click(f.B_delete04), Ui.Choose("OK"))
                   Assert.Equal({"", "", ""}, {f.L_title04.Text, f.L_scale04.Text, f.L_value04.Text})
                   ' With env_memclear on, DEL shows no box and clears the slot immediately.
                   Global.PelneRa.Form1.env_memclear = True
                   seen = Ui.Answering(Sub() Ui.Click(f.B_delete05), Ui.Choose("Cancel"))
                   Assert.Empty(seen)
                   Assert.Equal("", f.L_value05.Text)
               End Sub)
    End Sub

    <Fact>
    Sub AllDeleteAndMemoryInitClearEverySlotOnOk()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Click(f.B_num3, f.B_paste01, f.B_paste10)
                   Ui.Answering(Sub() Ui.Click(f.B_alldelete), Ui.Choose("Cancel"))
                   Assert.Equal("3.", f.L_value10.Text)
                   Ui.Answering(Sub() Ui.Click(f.B_alldelete), Ui.Choose("OK"))
                   Assert.Equal({"", ""}, {f.L_value01.Text, f.L_scale10.Text})
                   Ui.Click(f.B_paste03)
                   ' The memory-init menu item also asks before it clears every slot.
                   Ui.Answering(Sub() f.メモリ初期化ToolStripMenuItem.PerformClick(), Ui.Choose("OK"))
                   Assert.Equal("", f.L_value03.Text)
               End Sub)
    End Sub

    <Fact>
    Sub MoveSwapsARowWithTheNext()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   f.L_title09.Text = "上"
                   ' Row 9 holds a titled DEC 9 and row 10 a HEX A. MOVE on row 9 swaps every
                   ' field of the two rows, titles included.
                   Ui.Click(f.B_num9, f.B_paste09, f.B_hex, f.B_numA, f.B_paste10, f.B_move09)
                   Assert.Equal({"", "HEX", "A"}, {f.L_title09.Text, f.L_scale09.Text, f.L_value09.Text})
                   Assert.Equal({"上", "DEC", "9."}, {f.L_title10.Text, f.L_scale10.Text, f.L_value10.Text})
               End Sub)
    End Sub

    <Fact>
    Sub SetIsOffInBin()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Global.PelneRa.Form1.env_funckey = True
                   ' In BIN, B_paste01 is disabled, so the click does nothing. Shift+F1 and
                   ' Shift+F10 store nothing either.
                   Ui.Click(f.B_bin, f.B_num1, f.B_paste01)
                   Ui.Press(f, Keys.Shift Or Keys.F1, Keys.Shift Or Keys.F10)
                   Assert.False(f.B_paste01.Enabled)
                   Assert.Equal({"", ""}, {f.L_value01.Text, f.L_value10.Text})
               End Sub)
    End Sub
End Class
