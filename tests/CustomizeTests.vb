''' <summary>
''' Checks Dialog2, opened from Settings &gt; Customize. The Customize helper clicks the menu item,
''' selects the dialog's second tab and passes the dialog to the test body, which ticks options,
''' picks colours and then presses OK or Cancel or sends Enter. PickBack opens the colour dialog
''' from row 1's button and picks a basic swatch. The assertions then read Form1's colours, its
''' Shared env_ flags and its layout after the dialog has closed. OK applies the choices, Cancel
''' drops them, and the defaults button resets only the swatches.
''' </summary>
Public Class CustomizeTests
    ''' <summary>Job 12: OK in Settings > Customize applies the picked colours and the options.</summary>
    <Fact>
    Sub OkAppliesColoursAndOptions()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Dim width = f.Width
                   Dim picked As Color
                   Customize(f, Sub(d)
                                    picked = PickBack(d, 0)
                                    ' Ticking arrange swaps L_main for L_main2, and ticking scale
                                    ' widens the form.
                                    d.CB_arrange.Checked = True
                                    d.CB_scale.Checked = True
                                    d.OK_Button.PerformClick()
                                End Sub)
                   ' The defaults test shows the swatch starts white, so a colour that is not
                   ' white proves the colour dialog was answered.
                   Assert.NotEqual(Color.White.ToArgb(), picked.ToArgb())
                   Assert.Equal(picked.ToArgb(), f.L_main.BackColor.ToArgb())
                   Assert.Equal(picked.ToArgb(), f.L_main2.BackColor.ToArgb())
                   Assert.True(Global.PelneRa.Form1.env_arrange)
                   Assert.True(f.L_main2.Visible)
                   Assert.False(f.L_main.Visible)
                   Assert.True(f.Width > width)
                   Ui.Click(f.B_num1, f.B_num2, f.B_num3, f.B_num4)
                   ' With arrange on, L_main2 groups thousands, so 1234 shows as 1,234.
                   Assert.Equal("1,234.", f.L_main2.Text)
               End Sub)
    End Sub

    <Fact>
    Sub UntickingScaleBringsBackTheBaseSize()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Customize(f, Sub(d)
                                    d.CB_scale.Checked = True
                                    d.OK_Button.PerformClick()
                                End Sub)
                   Customize(f, Sub(d)
                                    d.CB_scale.Checked = False
                                    d.OK_Button.PerformClick()
                                End Sub)
                   ' After scale is unticked, the form must return to 780 by 350.
                   Assert.Equal(New Size(780, 350), f.Size)
               End Sub)
    End Sub

    <Fact>
    Sub EnterConfirmsTheDialog()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Customize(f, Sub(d)
                                    d.CB_arrange.Checked = True
                                    ' A raw key-down message (message 256) for Enter reaches the
                                    ' checkbox's PreProcessMessage as it would for a focused
                                    ' control. The test expects the dialog to accept, as OK would.
                                    d.CB_arrange.PreProcessMessage(Message.Create(d.CB_arrange.Handle, 256, New IntPtr(Keys.Enter), IntPtr.Zero))
                                End Sub)
                   Assert.True(Global.PelneRa.Form1.env_arrange)
               End Sub)
    End Sub

    <Fact>
    Sub CancelDropsColoursAndOptions()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Dim before = f.L_main.BackColor
                   Customize(f, Sub(d)
                                    PickBack(d, 0)
                                    d.CB_arrange.Checked = True
                                    d.Cancel_Button.PerformClick()
                                End Sub)
                   ' After Cancel, the form's colour and env_arrange keep their earlier values,
                   ' and L_main stays shown.
                   Assert.Equal(before.ToArgb(), f.L_main.BackColor.ToArgb())
                   Assert.False(Global.PelneRa.Form1.env_arrange)
                   Assert.True(f.L_main.Visible)
               End Sub)
    End Sub

    <Fact>
    Sub DefaultsButtonResetsOnlyTheSwatches()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' Navy is set directly on the form so that a reset inside the dialog can be
                   ' told apart from one applied to the form.
                   f.L_main.BackColor = Color.Navy
                   Dim swatch As Color
                   Customize(f, Sub(d)
                                    d.CB_funckey.Checked = True
                                    ' The defaults button turns the swatch white but leaves
                                    ' CB_funckey ticked. Cancel then leaves L_main navy.
                                    d.rdef.PerformClick()
                                    swatch = d.exp01.BackColor
                                    Assert.True(d.CB_funckey.Checked)
                                    d.Cancel_Button.PerformClick()
                                End Sub)
                   Assert.Equal(Color.White.ToArgb(), swatch.ToArgb())
                   Assert.Equal(Color.Navy.ToArgb(), f.L_main.BackColor.ToArgb())
               End Sub)
    End Sub

    ''' <summary>Opens Settings > Customize and hands Dialog2 to act, on its colour tab.</summary>
    Private Shared Sub Customize(f As Global.PelneRa.Form1, act As Action(Of Global.PelneRa.Dialog2))
        Dim seen = Ui.Answering(Sub() f.カスタマイズToolStripMenuItem.PerformClick(),
                                Sub(m)
                                    Dim d = CType(m, Global.PelneRa.Dialog2)
                                    ' DoEvents lets the tab switch finish before the test body
                                    ' works on that tab.
                                    d.TabControl1.SelectedIndex = 1
                                    Application.DoEvents()
                                    act(d)
                                End Sub)
        ' The outer Answering has one handler, so once Dialog2 is seen it ignores the colour
        ' dialog, which PickBack's own Answering answers.
        Assert.Single(seen)
    End Sub

    ''' <summary>Picks a back colour for row 1 through its colour button and returns the swatch.</summary>
    Private Shared Function PickBack(d As Global.PelneRa.Dialog2, index As Integer) As Color
        ' An index of 0 picks the first basic swatch.
        Ui.Answering(Sub() d.bc01.PerformClick(), Ui.ColourAnswer(index))
        Return d.exp01.BackColor
    End Function
End Class
