Imports Gold__MyMemory_2

''' <summary>The activation menu and the activation dialog, behind the check at start; no test activates.</summary>
Public Class ActivationTests
    Implements IClassFixture(Of Started)

    Private ReadOnly p As Program
    ''' <summary>
    ''' The tests only check that this file is absent, so a rejected entry must leave no file at
    ''' this path.
    ''' </summary>
    Private ReadOnly activationFile As String = Environment.GetFolderPath(Environment.SpecialFolder.System) & "\myGold.ini"

    Public Sub New(ByVal s As Started)
        p = s.P
    End Sub

    Private Function OpenDialog() As AktivacniDialog
        Return CType(p.Modal(Sub() p.Form.ReaktivaceToolStripMenuItem.PerformClick()), AktivacniDialog)
    End Function

    <Fact>
    Public Sub StavAktivaceTellsNotActivatedWithoutTheDialog()
        Dim text As String = p.MessageOf(Sub() p.Form.StavAktivaceToolStripMenuItem.PerformClick())
        Assert.Contains("Program není aktivován", text)
        Assert.False(Application.OpenForms.OfType(Of AktivacniDialog)().Any(Function(d) d.Visible))
    End Sub

    <Fact>
    Public Sub SymbolsFillTheFiveBoxesInOrderAndZnovuClearsThem()
        Dim d As AktivacniDialog = OpenDialog()
        p.Ui(Sub()
                 ' There are six clicks for five boxes. The sixth, KryptonButton9, must neither
                 ' push out nor overwrite the first five, and the loop below checks that box by
                 ' box.
                 For Each b As Button In {d.KryptonButton4, d.KryptonButton5, d.KryptonButton6, d.KryptonButton7, d.KryptonButton8, d.KryptonButton9}
                     b.PerformClick()
                 Next
             End Sub)
        Dim boxes As PictureBox() = {d.PictureBox1, d.PictureBox2, d.PictureBox3, d.PictureBox4, d.PictureBox5}
        ' Only the first five buttons are listed, because each box must hold the image of the
        ' button clicked in the same position.
        Dim symbols As ComponentFactory.Krypton.Toolkit.KryptonButton() = {d.KryptonButton4, d.KryptonButton5, d.KryptonButton6, d.KryptonButton7, d.KryptonButton8}
        For i As Integer = 0 To 4
            Assert.Same(symbols(i).Values.Image, boxes(i).Image)
        Next
        p.Ui(Sub() d.KryptonButton1.PerformClick())
        Assert.All(boxes, Sub(b) Assert.Null(b.Image))
        p.SkipActivation(d)
    End Sub

    <Fact>
    Public Sub VlozitWithAWrongOrIncompleteEntryTellsSoAndWritesNothing()
        Dim d As AktivacniDialog = OpenDialog()
        Assert.Contains("Zadané údaje nejsou správné", p.MessageOf(Sub() d.KryptonButton2.PerformClick()))
        p.Ui(Sub()
                 ' Five clicks fill every box, so the rejection that follows can only come from
                 ' the typed designation. That text must also come through the clicks unchanged.
                 d.označeníprogramu.Text = "1111-2222-3333"
                 For i As Integer = 1 To 5
                     d.KryptonButton6.PerformClick()
                 Next
             End Sub)
        Assert.Equal("1111-2222-3333", p.Ui(Function() d.označeníprogramu.Text))
        Assert.Contains("Zadané údaje nejsou správné", p.MessageOf(Sub() d.KryptonButton2.PerformClick()))
        Assert.False(File.Exists(activationFile))
        ' KryptonButton1 empties the boxes again, as the test above shows, before the dialog is
        ' closed without activating.
        p.Ui(Sub() d.KryptonButton1.PerformClick())
        p.SkipActivation(d)
    End Sub

    <Fact>
    Public Sub HelpEnlargesTheWindowOnceAndMailLinkSaysWhenNoProgramTakesIt()
        Dim d As AktivacniDialog = OpenDialog()
        Dim before As Point = p.Ui(Function() d.Location)
        p.Ui(Sub() d.KryptonButton10.PerformClick())
        ' After one click the size is 494×561. A second click must leave it there.
        Assert.Equal(New Size(494, 561), p.Ui(Function() d.Size))
        p.Ui(Sub() d.KryptonButton10.PerformClick())
        Assert.Equal(New Size(494, 561), p.Ui(Function() d.Size))
        ' The window moves up by 160 pixels in total, not 320, which proves that the second click
        ' did not enlarge it again.
        Assert.Equal(before.Y - 160, p.Ui(Function() d.Location.Y))
        ' This passes only where no program takes the mail link, since the expected message
        ' reports that the launch failed.
        Assert.Contains("Nepodařilo se spustit", p.MessageOf(Sub() d.KryptonLinkLabel1.PerformClick()))
        p.SkipActivation(d)
    End Sub
End Class
