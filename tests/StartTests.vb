Imports Gold__MyMemory_2

Public Class StartTests

    <Fact>
    Public Sub StartShowsMainWindowAndActivationDialogThatWaitsBeforeSkip()
        Program.Clean()
        Using p As New Program(skip:=False)
            Dim dialog As AktivacniDialog = Program.WaitForDialog(Of AktivacniDialog)()
            p.Ui(Sub() dialog.Close())
            Assert.True(p.Ui(Function() dialog.Visible))
            Assert.False(p.Ui(Function() dialog.KryptonButton3.Visible))
            p.SkipActivation(dialog)
            Assert.True(p.Ui(Function() p.Form.Visible And p.Form.Enabled))
            p.Ui(Sub() p.Form.btnPoz1.PerformClick())
            Assert.False(p.Ui(Function() p.Form.rtBox.ReadOnly))
        End Using
    End Sub
End Class
