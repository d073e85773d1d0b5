Imports Gold__MyMemory_2

Public Class StartTests

    <Fact>
    Public Sub StartShowsMainWindowAndActivationDialogThatWaitsBeforeSkip()
        ' Each test calls Clean before its first start, because the second test shows that
        ' settings and text carry over from one start to the next.
        Program.Clean()
        Using p As New Program(skip:=False)
            Dim dialog As AktivacniDialog = Program.WaitForDialog(Of AktivacniDialog)()
            ' The close attempt comes first so the next assertion can show that the dialog stays
            ' open while activation has not been skipped.
            p.Ui(Sub() dialog.Close())
            Assert.True(p.Ui(Function() dialog.Visible))
            Assert.False(p.Ui(Function() dialog.KryptonButton3.Visible))
            ' The main form is expected to be visible and enabled only after this skip.
            p.SkipActivation(dialog)
            Assert.True(p.Ui(Function() p.Form.Visible And p.Form.Enabled))
            p.Ui(Sub() p.Form.btnPoz1.PerformClick())
            ' After btnPoz1 is clicked, the text box must accept typing.
            Assert.False(p.Ui(Function() p.Form.rtBox.ReadOnly))
        End Using
    End Sub

    <Fact>
    Public Sub SettingsAndTheLastNoteComeBackAtTheNextStartWhichLooksForUpdates()
        Program.Clean()
        ' This first start uses the default skip and only changes state; leaving the Using block
        ' ends it, and the second start must find every change.
        Using p As New Program()
            Dim f As Form1 = p.Form
            p.Ui(Sub()
                     f.KryptonButton13.PerformClick()
                     f.chbAutoSave.Checked = False
                     f.chbAutoHide.Checked = False
                     f.motivSilver.Checked = True
                     f.KryptonButton15.PerformClick()
                     f.ToolStripMenuItem7.PerformClick()
                     f.VždyNahořeToolStripMenuItem.PerformClick()
                     f.btnPoz3.PerformClick()
                     f.rtBox.Text = "last note"
                     f.Size = New Size(1000, 800)
                     f.Location = New Point(20, 30)
                 End Sub)
        End Using
        ' The server serves the www folder under Program.Dir on UpdatePort and stays up for the
        ' whole second start, so its update check has something to reach.
        Using New UpdateServer(Program.UpdatePort, Path.Combine(Program.Dir, "www"))
            Using p As New Program()
                Dim f As Form1 = p.Form
                Assert.False(p.Ui(Function() f.chbAutoSave.Checked Or f.chbAutoHide.Checked))
                Assert.True(p.Ui(Function() f.chbAutoUpdate.Checked And f.chbOpenLast.Checked And f.chbSaveLoc.Checked And f.chbSaveSize.Checked))
                Assert.True(p.Ui(Function() f.motivSilver.Checked))
                Assert.Equal(Color.FromArgb(221, 224, 227), p.Ui(Function() f.KryptonPanel1.BackColor))
                ' The precision argument 2 rounds both values to two decimals before comparing
                ' them.
                Assert.Equal(0.3, p.Ui(Function() f.Opacity), 2)
                Assert.True(p.Ui(Function() f.TopMost))
                Assert.True(p.Ui(Function() f.btnPoz3.Checked))
                ' Any trailing line feeds on the restored text are trimmed, so only the note
                ' itself is compared.
                Assert.Equal("last note", p.Ui(Function() f.rtBox.Text.TrimEnd(ChrW(10))))
                Assert.Equal(New Size(1000, 800), p.Ui(Function() f.Size))
                Assert.Equal(New Point(20, 30), p.Ui(Function() f.Location))
                'The check runs 10 s after the start, on a worker of its own.
                Program.WaitFor(Function() p.Ui(Function() f.tslZpráva.Text = "Kontrola aktualizací dokončena"))
            End Using
        End Using
    End Sub
End Class
