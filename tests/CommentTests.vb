''' <summary>
''' Checks editing a memory slot's title with Dialog1, which opens on a double-click on the title
''' label or on Ctrl plus a function key when env_funckey is set. The Enter helper builds the
''' handler that Ui.Answering runs on the dialog. That handler checks the 24-character limit, types
''' the comment and presses OK or Cancel.
''' </summary>
Public Class CommentTests
    ''' <summary>Job 10: a double-click on a slot title opens Dialog1; OK keeps the comment, Cancel drops it.</summary>
    <Fact>
    Sub DoubleClickOnATitleEditsItsComment()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   Ui.Answering(Sub() Ui.DoubleClick(f.L_title03), Enter("売上", True))
                   Assert.Equal("売上", f.L_title03.Text)
                   Dim shown As String = Nothing
                   ' Before cancelling, this handler records the text the box opened with, which
                   ' shows the dialog starts from the current title.
                   Ui.Answering(Sub() Ui.DoubleClick(f.L_title03), Sub(m)
                                                                        shown = CType(m, Global.PelneRa.Dialog1).T_title.Text
                                                                        Enter("別", False)(m)
                                                                    End Sub)
                   Assert.Equal("売上", shown)
                   Assert.Equal("売上", f.L_title03.Text)
               End Sub)
    End Sub

    <Fact>
    Sub CtrlFunctionKeyOpensTheEditorOnlyWhenTheOptionIsOn()
        Ui.Run(Sub()
                   Dim f = Ui.Start()
                   ' While env_funckey is off, Ctrl+F10 opens no dialog, so nothing is seen.
                   Dim seen = Ui.Answering(Sub() Ui.Press(f, Keys.Control Or Keys.F10), Enter("x", True))
                   Assert.Empty(seen)
                   Global.PelneRa.Form1.env_funckey = True
                   Ui.Answering(Sub() Ui.Press(f, Keys.Control Or Keys.F10), Enter("十番", True))
                   Assert.Equal("十番", f.L_title10.Text)
               End Sub)
    End Sub

    ''' <summary>Types a comment into Dialog1, which takes at most 24 characters, and closes it.</summary>
    Private Shared Function Enter(comment As String, ok As Boolean) As Action(Of Form)
        ' A delegate is returned so the same typing can be handed to Answering as a handler.
        Return Sub(m)
                   Dim d = CType(m, Global.PelneRa.Dialog1)
                   Assert.Equal(24, d.T_title.MaxLength)
                   d.T_title.Text = comment
                   If ok Then d.OK_Button.PerformClick() Else d.Cancel_Button.PerformClick()
               End Sub
    End Function
End Class
