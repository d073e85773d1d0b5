Imports Gold__MyMemory_2

''' <summary>The main window's note jobs, in one started program.</summary>
Public Class NoteTests
    Implements IClassFixture(Of Started)

    ''' <summary>
    ''' The one started program that the class fixture shares across all tests of this class, so
    ''' notes, set.ini and settings carry over from one test to the next.
    ''' </summary>
    Private ReadOnly p As Program
    ''' <summary>
    ''' The main window, taken once; every read or change of its controls goes through p.Ui so that
    ''' it runs on the UI thread.
    ''' </summary>
    Private ReadOnly f As Form1

    Public Sub New(ByVal s As Started)
        p = s.P
        f = p.Form
    End Sub

    ''' <summary>The note's text; Mono's RichTextBox ends it with a line feed of its own.</summary>
    Private Function NoteText() As String
        ' TrimEnd removes every trailing line feed, so a note that itself ends in blank lines also
        ' loses them here.
        Return p.Ui(Function() f.rtBox.Text.TrimEnd(ChrW(10)))
    End Function

    Private Function Status() As String
        ' The status strip label, where the tests expect messages about saving, opening, checks
        ' and errors.
        Return p.Ui(Function() f.tslZpráva.Text)
    End Function

    <Fact>
    Public Sub SwitchingNotesSavesTheOpenOneAndOpensTheChosenOne()
        ' The three steps run in one UI call; pressing btnPoz2 while the first note is open is
        ' what the test expects to save white.rtf.
        p.Ui(Sub()
                 f.btnPoz1.PerformClick()
                 f.rtBox.Text = "first note"
                 f.btnPoz2.PerformClick()
             End Sub)
        ' NoteFile searches the build folder and its subfolders and throws unless exactly one
        ' white.rtf exists.
        Assert.Contains("first note", File.ReadAllText(Program.NoteFile("white")))
        Assert.Equal("", NoteText())
        ' The yellow note's file is expected to exist as soon as the note is opened, with nothing
        ' typed into it.
        Assert.True(File.Exists(Program.NoteFile("yellow")))
        ' The box's background is expected to follow the chosen note: 255, 231, 224 for this one.
        Assert.Equal(Color.FromArgb(255, 231, 224), p.Ui(Function() f.rtBox.BackColor))
        Assert.True(p.Ui(Function() f.btnPoz2.Checked And Not f.btnPoz1.Checked))
        ' Assert.Same checks for the very image object of the pressed button, so the header must
        ' reuse it rather than hold a copy.
        Assert.Same(p.Ui(Function() f.btnPoz2.Values.Image), p.Ui(Function() f.KryptonHeader1.Values.Image))
        p.Ui(Sub() f.btnPozV2.PerformClick())
        ' The test looks for publblack.rtf directly in the build folder, not through NoteFile's
        ' search of subfolders.
        Assert.True(File.Exists(Path.Combine(Program.Dir, "publblack.rtf")))
        Assert.Equal("Tato poznámka je shodná pro všechny uživatele tohoto počítače", Status())
        p.Ui(Sub() f.btnPoz1.PerformClick())
        ' Going back to the first note reloads it from what was saved when it was left.
        Assert.Equal("first note", NoteText())
    End Sub

    <Fact>
    Public Sub VisitingANoteWithoutTypingLeavesItsFileAsItWasAndTheHeaderCountsItsText()
        ' Typing and then leaving for btnPoz8 saves the violet note once; that file is the
        ' baseline for the loop below.
        p.Ui(Sub()
                 f.btnPoz6.PerformClick()
                 f.rtBox.Text = "violet" & vbLf & "lines"
                 f.btnPoz8.PerformClick()
             End Sub)
        Dim saved As String = File.ReadAllText(Program.NoteFile("violet"))
        ' Three visits with no edits in between; the file must come out exactly as it was first
        ' saved.
        For i As Integer = 1 To 3
            p.Ui(Sub()
                     f.btnPoz6.PerformClick()
                     f.btnPoz8.PerformClick()
                 End Sub)
        Next
        Assert.Equal(saved, File.ReadAllText(Program.NoteFile("violet")))
        p.Ui(Sub() f.btnPoz6.PerformClick())
        Assert.Equal("violet" & vbLf & "lines", p.Ui(Function() f.rtBox.Text))
        ' 12 is the length of the text set above: 6 for violet, 1 for the line feed, 5 for lines.
        Assert.StartsWith("Počet znaků: 12;", p.Ui(Function() f.KryptonHeader1.Values.Description))
    End Sub

    <Fact>
    Public Sub AutosaveSavesOnThe50thChangeButNotAScratchNote()
        p.Ui(Sub()
                 ' Autosave is turned on before the note opens; each one-character AppendText is
                 ' then expected to move the progress bar by one.
                 f.chbAutoSave.Checked = True
                 f.btnPoz3.PerformClick()
                 For i As Integer = 1 To 49
                     f.rtBox.AppendText("a")
                 Next
             End Sub)
        ' After 49 changes the bar shows 49 and the file on disk holds no run of a's yet.
        Assert.Equal(49, p.Ui(Function() f.ToolStripProgressBar1.Value))
        Assert.DoesNotContain("aaaa", File.ReadAllText(Program.NoteFile("orange")))
        ' The 50th change triggers the save: the file then holds 50 a's and the bar falls back to
        ' 0.
        p.Ui(Sub() f.rtBox.AppendText("a"))
        Assert.Contains(New String("a"c, 50), File.ReadAllText(Program.NoteFile("orange")))
        Assert.Equal(0, p.Ui(Function() f.ToolStripProgressBar1.Value))
        Assert.Equal("Poznámka automaticky uložena", Status())
        p.Ui(Sub()
                 ' btnSouPra opens a note with no file of its own, so after the typing the status
                 ' is expected to report that it cannot be saved automatically.
                 f.btnSouPra.PerformClick()
                 For i As Integer = 1 To 49
                     f.rtBox.AppendText("b")
                 Next
             End Sub)
        Assert.StartsWith("Poznámku nelze automaticky uložit", Status())
        ' Empties the scratch note and leaves it for orange, so later tests that share this
        ' program start from a saved note.
        p.Ui(Sub()
                 f.rtBox.Text = ""
                 f.btnPoz3.PerformClick()
             End Sub)
    End Sub

    <Fact>
    Public Sub NoteNameIsKeptInSetIniAndShownOnItsButtonAndHeader()
        'The box that a user types the name into keeps its designed width on the strip, clear of the next item.
        p.Ui(Sub() f.ToolStrip1.PerformLayout())
        Assert.Equal(75, p.Ui(Function() f.ToolStripTextBox1.TextBox.Width))
        Assert.True(p.Ui(Function() f.ToolStripDropDownButton1.Bounds.Left >= f.ToolStripTextBox1.TextBox.Right))
        p.Ui(Sub()
                 ' Naming the pink note and then leaving it is expected to write pink=Nakupy to
                 ' set.ini and put the name on btnPoz5.
                 f.btnPoz5.PerformClick()
                 f.ToolStripTextBox1.Text = "Nakupy"
                 f.btnPoz6.PerformClick()
             End Sub)
        Assert.Contains("pink=Nakupy", File.ReadAllText(Program.Ini))
        Assert.Equal("Nakupy", p.Ui(Function() f.btnPoz5.Text))
        ' The header takes the name only once the note is opened again.
        p.Ui(Sub() f.btnPoz5.PerformClick())
        Assert.Equal("Nakupy", p.Ui(Function() f.KryptonHeader1.Values.Heading))
    End Sub

    <Fact>
    Public Sub ClearEmptiesAndSavesTheNoteOnlyAfterYes()
        p.Ui(Sub()
                 f.btnPoz7.PerformClick()
                 f.rtBox.Text = "keep me"
             End Sub)
        ' MessageOf presses No on the question box, so the text must stay as it was.
        p.MessageOf(Sub() f.KryptonButton28.PerformClick(), DialogResult.No)
        Assert.Equal("keep me", NoteText())
        ' Yes empties the box and, as the file check shows, also writes the empty note to
        ' azur.rtf.
        p.MessageOf(Sub() f.KryptonButton28.PerformClick(), DialogResult.Yes)
        Assert.Equal("", NoteText())
        Assert.DoesNotContain("keep me", File.ReadAllText(Program.NoteFile("azur")))
    End Sub

    <Fact>
    Public Sub ScratchNoteIsSavedToTheChosenFileAndAnExternalFileOpensAndSaves()
        ' A new folder under temp, so the external file lies outside the build folder that
        ' Program.Clean and NoteFile search.
        Dim external As String = Path.Combine(Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString())).FullName, "external.rtf")
        p.Ui(Sub()
                 f.btnSouPra.PerformClick()
                 f.rtBox.Text = "scratch text"
             End Sub)
        ' Cancel in the save dialog opened for the scratch note; the status must then say that
        ' nothing was saved.
        p.Answer(p.Modal(Sub() f.KryptonButton17.PerformClick()), DialogResult.Cancel)
        Assert.Equal("Poznámka nebyla uložena", Status())
        ' Second try: the path goes into the dialog's name box and Save writes the scratch note to
        ' that file.
        p.ChooseFile(p.Modal(Sub() f.KryptonButton17.PerformClick()), external)
        Assert.Contains("scratch text", File.ReadAllText(external))
        p.Ui(Sub()
                 ' Leaving for btnPoz8 and coming back to the scratch note with nothing typed, so
                 ' KryptonButton18 is expected to show the file dialog at once.
                 f.btnPoz8.PerformClick()
                 f.btnSouPra.PerformClick()
             End Sub)
        p.ChooseFile(p.Modal(Sub() f.KryptonButton18.PerformClick()), external)
        ' The opened file's text replaces the note, and the status reports that an external file
        ' is open.
        Assert.Equal("scratch text", NoteText())
        Assert.Equal("Externí soubor otevřen", Status())
        ' With an external file open, KryptonButton17 is expected to save straight to it without a
        ' dialog; a modal window here would make Ui time out.
        p.Ui(Sub()
                 f.rtBox.Text = "edited"
                 f.KryptonButton17.PerformClick()
             End Sub)
        Assert.Contains("edited", File.ReadAllText(external))
        p.Ui(Sub() f.rtBox.Text = "saved as")
        ' KryptonButton16 asks for a name; ChangeExtension turns external.rtf into
        ' external.as.rtf.
        p.ChooseFile(p.Modal(Sub() f.KryptonButton16.PerformClick()), Path.ChangeExtension(external, ".as.rtf"))
        Assert.Contains("saved as", File.ReadAllText(Path.ChangeExtension(external, ".as.rtf")))
        ' Ends on btnPoz8, away from the external file.
        p.Ui(Sub() f.btnPoz8.PerformClick())
    End Sub

    <Fact>
    Public Sub FormattingChangesTheSelectionAndSurvivesSaveAndReopen()
        ' Offsets follow the text: 0 to 4 is bold, 5 to 11 italic, 12 to 17 under, 18 to 23 sized,
        ' and each range gets its own button; KryptonButton24 then sets the alignment checked
        ' below.
        p.Ui(Sub()
                 f.btnPoz9.PerformClick()
                 f.rtBox.Text = "bold italic under sized"
                 f.rtBox.Select(0, 4)
                 f.KryptonButton29.PerformClick()
                 f.rtBox.Select(5, 6)
                 f.KryptonButton32.PerformClick()
                 f.rtBox.Select(12, 5)
                 f.KryptonButton31.PerformClick()
                 f.rtBox.Select(18, 5)
                 f.KryptonButton36.PerformClick()
                 f.KryptonButton24.PerformClick()
             End Sub)
        'Mono's RichTextBox writes no paragraph alignment into its RTF: alignment lasts until the note is closed.
        Assert.Equal(HorizontalAlignment.Center, p.Ui(Function() f.rtBox.SelectionAlignment))
        p.Ui(Sub()
                 ' KryptonButton23 is expected to save; leaving for btnPoz10 and returning reloads
                 ' the note, so the checks below read formatting back from the file.
                 f.KryptonButton23.PerformClick()
                 f.btnPoz10.PerformClick()
                 f.btnPoz9.PerformClick()
             End Sub)
        ' Checked before any new selection: the caret's position after reopening already lies in
        ' bold text.
        Assert.True(p.Ui(Function() f.rtBox.SelectionFont.Bold))
        p.Ui(Sub() f.rtBox.Select(0, 4))
        Assert.True(p.Ui(Function() f.rtBox.SelectionFont.Bold))
        p.Ui(Sub() f.rtBox.Select(5, 6))
        Assert.True(p.Ui(Function() f.rtBox.SelectionFont.Italic))
        p.Ui(Sub() f.rtBox.Select(12, 5))
        Assert.True(p.Ui(Function() f.rtBox.SelectionFont.Underline))
        p.Ui(Sub() f.rtBox.Select(18, 5))
        ' 11 is the size of the word after one press of KryptonButton36.
        Assert.Equal(11, p.Ui(Function() f.rtBox.SelectionFont.Size))
        p.Ui(Sub()
                 ' KryptonButton33 shrinks the last word; then the bold word gets KryptonButton30.
                 f.KryptonButton33.PerformClick()
                 f.rtBox.Select(0, 4)
                 f.KryptonButton30.PerformClick()
             End Sub)
        ' The bold word keeps size 9, which no size button touched, and KryptonButton30 has left
        ' it with no style at all.
        Assert.Equal(9, p.Ui(Function() f.rtBox.SelectionFont.Size))
        Assert.Equal(FontStyle.Regular, p.Ui(Function() f.rtBox.SelectionFont.Style))
        'Each style button turns its own style on or off and keeps the others; the size buttons keep the font.
        p.Ui(Sub()
                 ' From italic alone the styles go Bold Or Italic, then add Underline, then lose
                 ' Italic, then lose Bold, leaving only Underline.
                 f.rtBox.Select(5, 6)
                 f.KryptonButton29.PerformClick()
             End Sub)
        Assert.Equal(FontStyle.Bold Or FontStyle.Italic, p.Ui(Function() f.rtBox.SelectionFont.Style))
        p.Ui(Sub() f.KryptonButton31.PerformClick())
        Assert.Equal(FontStyle.Bold Or FontStyle.Italic Or FontStyle.Underline, p.Ui(Function() f.rtBox.SelectionFont.Style))
        p.Ui(Sub() f.KryptonButton32.PerformClick())
        Assert.Equal(FontStyle.Bold Or FontStyle.Underline, p.Ui(Function() f.rtBox.SelectionFont.Style))
        p.Ui(Sub() f.KryptonButton29.PerformClick())
        Assert.Equal(FontStyle.Underline, p.Ui(Function() f.rtBox.SelectionFont.Style))
        p.Ui(Sub()
                 f.rtBox.SelectionFont = New Font(FontFamily.GenericMonospace, 10, FontStyle.Italic)
                 f.KryptonButton36.PerformClick()
             End Sub)
        ' KryptonButton36 adds 2 points, 10 to 12, and keeps the monospace family and italic;
        ' KryptonButton33 takes it back to 10.
        Assert.Equal(FontFamily.GenericMonospace.Name & " 12 Italic", SelectedFont())
        p.Ui(Sub() f.KryptonButton33.PerformClick())
        Assert.Equal(FontFamily.GenericMonospace.Name & " 10 Italic", SelectedFont())
    End Sub

    Private Function SelectedFont() As String
        ' Name, size and style in one string, so one assertion checks all three; a combined style
        ' reads as its flag names, such as Bold, Italic.
        Return p.Ui(Function() f.rtBox.SelectionFont.Name & " " & f.rtBox.SelectionFont.Size & " " & f.rtBox.SelectionFont.Style.ToString())
    End Function

    <Fact>
    Public Sub FontSizeBelowTheLimitIsToldSo()
        p.Ui(Sub()
                 f.btnPoz10.PerformClick()
                 f.rtBox.Text = "tiny"
                 f.rtBox.SelectAll()
                 ' Size 2 is set directly, below what the size buttons would reach.
                 f.rtBox.SelectionFont = New Font(f.rtBox.Font.FontFamily, 2)
             End Sub)
        ' Pressing KryptonButton33 at that size is expected to open a message box, whose caption
        ' and text MessageOf returns for the check.
        Assert.Contains("Byl dosažen limit velikosti písma", p.MessageOf(Sub() f.KryptonButton33.PerformClick()))
    End Sub

    <Fact>
    Public Sub SizeBoxFontDialogAndColourButtonFormatTheSelection()
        p.Ui(Sub()
                 f.btnPoz10.PerformClick()
                 f.rtBox.Text = "colour me"
                 f.rtBox.SelectAll()
                 f.rtBox.SelectionFont = New Font(FontFamily.GenericMonospace, 10, FontStyle.Bold)
                 ' Setting the numeric box to 20 resizes the selection at once and keeps its
                 ' family and bold.
                 f.KryptonNumericUpDown2.Value = 20
             End Sub)
        Assert.Equal(FontFamily.GenericMonospace.Name & " 20 Bold", SelectedFont())
        Dim fonts As Form = p.Modal(Sub() f.KryptonButton21.PerformClick())
        ' The font dialog's size list is found as the first list box that holds 14; choosing it
        ' and pressing OK is expected to set 14.
        p.Ui(Sub() Program.AllControls(fonts).OfType(Of ListBox)().First(Function(l) l.Items.Contains("14")).SelectedItem = "14")
        p.Answer(fonts, DialogResult.OK)
        Assert.Equal(14, p.Ui(Function() f.rtBox.SelectionFont.Size))
        Dim picker As Form = p.Modal(Sub() f.KryptonColorButton1.PerformClick())
        Assert.Equal("Čekám na výběr barvy", Status())
        ' The picker's button named Blue is focused and then clicked, which is expected to close
        ' the picker; Closed also waits for KryptonColorButton1's click to return.
        p.Ui(Sub() picker.Controls("Blue").Select())
        p.Ui(Sub() CType(picker.Controls("Blue"), Button).PerformClick())
        p.Closed(picker)
        ' Compared by ToArgb because Color equality also compares how a colour was made: the known
        ' Color.Blue and the same ARGB from the box are not equal.
        Assert.Equal(Color.Blue.ToArgb(), p.Ui(Function() f.rtBox.SelectionColor.ToArgb()))
        Assert.Equal("Poznámka změněna", Status())
    End Sub

    <Fact>
    Public Sub ClipboardAndUndoWorkOnTheNote()
        p.Ui(Sub()
                 f.btnPoz4.PerformClick()
                 f.rtBox.Text = "abc def"
                 f.rtBox.Select(7, 0)
                 ' The "!" goes in at offset 7, the end of "abc def", and KryptonButton5 must undo
                 ' only that insertion.
                 f.rtBox.SelectedText = "!"
                 f.KryptonButton5.PerformClick()
             End Sub)
        Assert.Equal("abc def", NoteText())
        ' KryptonButton6 puts the "!" back.
        p.Ui(Sub() f.KryptonButton6.PerformClick())
        Assert.Equal("abc def!", NoteText())
        p.Ui(Sub()
                 f.rtBox.Text = "abc def"
                 f.rtBox.Select(0, 3)
                 ' KryptonButton3 copies abc and KryptonButton4 pastes it at offset 7: "abc def"
                 ' plus "abc".
                 f.KryptonButton3.PerformClick()
                 f.rtBox.Select(7, 0)
                 f.KryptonButton4.PerformClick()
             End Sub)
        Assert.Equal("abc defabc", NoteText())
        p.Ui(Sub()
                 ' Offsets 4 to 7 are "def"; KryptonButton2 cuts it, leaving "abc " plus "abc" and
                 ' "def" on the clipboard.
                 f.rtBox.Select(4, 3)
                 f.KryptonButton2.PerformClick()
             End Sub)
        Assert.Equal("abc abc", NoteText())
        Assert.Equal("def", p.Ui(Function() Clipboard.GetText()))
        ' KryptonButton1 is expected to leave the clipboard with no text.
        p.Ui(Sub() f.KryptonButton1.PerformClick())
        Assert.False(p.Ui(Function() Clipboard.ContainsText()))
    End Sub

    ''' <summary>Types into the note with key events, which go to the active window's focused control.</summary>
    Private Sub Type(ByVal keys As String)
        p.Ui(Sub() f.Activate())
        ' Activate may not take effect at once, so WaitFor polls for up to 10 seconds and then
        ' throws TimeoutException.
        Program.WaitFor(Function() p.Ui(Function() Form.ActiveForm Is f), 10)
        p.Ui(Sub()
                 f.rtBox.Focus()
                 SendKeys.SendWait(keys)
             End Sub)
    End Sub

    <Fact>
    Public Sub UndoAfterReopeningANoteKeepsItAndTakesBackOnlyWhatWasTypedSince()
        ' Runs the test below with openbox started around it and killed afterwards.
        WithWindowManager(AddressOf UndoAfterReopening)
    End Sub

    Private Sub UndoAfterReopening()
        p.Ui(Sub()
                 f.btnPoz1.PerformClick()
                 f.rtBox.Text = ""
             End Sub)
        ' Typed with keys rather than set through Text, so the box has real undo steps in both
        ' notes.
        Type("first words in white")
        p.Ui(Sub()
                 f.btnPoz7.PerformClick()
                 f.rtBox.Text = ""
             End Sub)
        Type("azure text")
        p.Ui(Sub()
                 f.btnPoz1.PerformClick()
                 ' Undo right after reopening white must change nothing: the loaded text is not an
                 ' undo step.
                 f.KryptonButton5.PerformClick()
             End Sub)
        Assert.Equal("first words in white", NoteText())
        Type(" more")
        Assert.Contains(" more", NoteText())
        ' Undo now takes back only " more", the one thing typed since reopening.
        p.Ui(Sub() f.KryptonButton5.PerformClick())
        Assert.Equal("first words in white", NoteText())
        ' Leaving for azur saves white, and the file holds the original words, since undo restored
        ' them.
        p.Ui(Sub() f.btnPoz7.PerformClick())
        Assert.Contains("first words in white", File.ReadAllText(Program.NoteFile("white")))
    End Sub

    <Fact>
    Public Sub UndoAfterOpeningAFileTakesBackOnlyWhatWasTypedSince()
        WithWindowManager(AddressOf UndoAfterOpeningAFile)
    End Sub

    Private Sub UndoAfterOpeningAFile()
        Dim external As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString() & ".rtf")
        ' A small RTF file with two paragraphs, x and y; the check below expects them as x, line
        ' feed, y in the box's Text.
        File.WriteAllText(external, "{\rtf1\ansi x\par y\par}")
        p.Ui(Sub() f.btnSouPra.PerformClick())
        ' Typing into the scratch note first makes KryptonButton18 show a question box before the
        ' file dialog.
        Type("scratch words")
        Dim box As Form = p.Modal(Sub() f.KryptonButton18.PerformClick())
        ' No on the question box opens the file dialog; Closed(box) then waits for the box and for
        ' KryptonButton18's click to finish.
        p.ChooseFile(p.Modal(Sub() Program.ButtonFor(box, DialogResult.No).PerformClick()), external)
        p.Closed(box)
        Assert.Equal("x" & vbLf & "y", p.Ui(Function() f.rtBox.Text))
        ' ^{END} moves the caret to the end of the text before typing, so " ext" lands after y.
        Type("^{END} ext")
        Assert.Equal("x" & vbLf & "y ext", p.Ui(Function() f.rtBox.Text))
        p.Ui(Sub() f.KryptonButton5.PerformClick())
        Assert.Equal("x" & vbLf & "y", p.Ui(Function() f.rtBox.Text))
    End Sub

    <Fact>
    Public Sub ContextMenuPastesCopiesAndCuts()
        p.Ui(Sub()
                 f.btnPoz4.PerformClick()
                 f.rtBox.Text = "one two"
                 f.rtBox.Select(0, 3)
                 ' "one two": copy 0 to 3 gives "one", pasting at 7 gives "one twoone", cutting 0
                 ' to 4 removes "one " and puts it on the clipboard.
                 f.KopírovatToolStripMenuItem.PerformClick()
                 f.rtBox.Select(7, 0)
                 f.VložitToolStripMenuItem.PerformClick()
                 f.rtBox.Select(0, 4)
                 f.VyjmoutToolStripMenuItem.PerformClick()
             End Sub)
        Assert.Equal("twoone", NoteText())
        Assert.Equal("one ", p.Ui(Function() Clipboard.GetText()))
    End Sub

    <Fact>
    Public Sub TimeAndDateGoToTheTopAndTheClipboardKeepsWhatItHeld()
        p.Ui(Sub()
                 f.btnPoz4.PerformClick()
                 f.rtBox.Text = "body"
                 Clipboard.SetText("held")
                 ' The clipboard holds "held" before KryptonButton7 puts the time at the top; the
                 ' checks after it expect the clipboard to hold the same text.
                 f.KryptonButton7.PerformClick()
             End Sub)
        ' TimeString is VB's text of the current time.
        Assert.StartsWith(TimeString, NoteText())
        Assert.EndsWith("body", NoteText())
        Assert.Equal("held", p.Ui(Function() Clipboard.GetText()))
        p.Ui(Sub() f.KryptonButton10.PerformClick())
        ' VB's CStr of a date with no time part gives only the date, so this checks that the note
        ' now starts with today's date.
        Assert.StartsWith(CStr(DateTime.Today), NoteText())
        p.Ui(Sub() f.KryptonButton8.PerformClick())
        Assert.StartsWith(Today.ToShortDateString(), NoteText())
        Assert.Equal("held", p.Ui(Function() Clipboard.GetText()))
    End Sub

    <Fact>
    Public Sub PrintPreviewPagesThroughTheWholeNote()
        Dim pages As New List(Of Boolean)
        p.Ui(Sub()
                 f.btnPoz6.PerformClick()
                 ' 200 numbered lines joined by line feeds, enough for at least two pages.
                 f.rtBox.Text = String.Join(vbLf, Enumerable.Range(1, 200).Select(Function(i) "line " & i))
                 ' Added after the text is set; each printed page records whether more pages
                 ' follow.
                 AddHandler f.PrintDocument1.PrintPage, Sub(s, e) pages.Add(e.HasMorePages)
             End Sub)
        Dim shown As Integer = PreviewPages()
        Assert.Equal(pages.Count, shown)
        Assert.True(pages.Count >= 2)
        ' Every page but the last must report more pages; the last page's value is not checked.
        Assert.All(pages.Take(pages.Count - 1), Sub(more) Assert.True(more))
    End Sub

    <Fact>
    Public Sub PageSetupOpensAndPrintGoesToTheChosenPrinter()
        ' KryptonButton9 opens page setup, dismissed with Cancel.
        p.Answer(p.Modal(Sub() f.KryptonButton9.PerformClick()), DialogResult.Cancel)
        Dim printed As Integer = 0
        ' EndPrint counts the print runs of this document that finish.
        p.Ui(Sub() AddHandler f.PrintDocument1.EndPrint, Sub(s, e) printed += 1)
        Dim print As Form = p.Modal(Sub() f.KryptonButton11.PerformClick())
        p.Answer(print, DialogResult.Cancel)
        ' Cancel in the print dialog must print nothing.
        Assert.Equal(0, printed)
        print = p.Modal(Sub() f.KryptonButton11.PerformClick())
        p.Answer(print, DialogResult.OK)
        ' WaitFor polls for up to 30 seconds until the count reaches 1.
        Program.WaitFor(Function() printed = 1)
        ' The printer chosen in the dialog is expected to be the one named PDF, kept in the
        ' document's settings.
        Assert.Equal("PDF", p.Ui(Function() f.PrintDocument1.PrinterSettings.PrinterName))
    End Sub

    ''' <summary>The jobs that CUPS has had, done or not.</summary>
    Private Shared Function PrintJobs() As String()
        Using lpstat As Process = Process.Start(New ProcessStartInfo("lpstat", "-W all -o") With {.UseShellExecute = False, .RedirectStandardOutput = True})
            ' lpstat -W all -o lists both done and waiting jobs; the first space-separated word of
            ' each line is the job name used to tell jobs apart.
            Return lpstat.StandardOutput.ReadToEnd().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Select(Function(l) l.Split(" "c)(0)).ToArray()
        End Using
    End Function

    ''' <summary>Opens the preview, waits for it to make its pages, closes it and returns how many it showed.</summary>
    Private Function PreviewPages() As Integer
        Dim preview As Form = p.Modal(Sub() f.KryptonButton12.PerformClick())
        ' page_infos is a private field of Mono's PrintPreviewControl; WaitFor polls until it is
        ' set, once the preview has made its pages.
        Dim pageInfos As Reflection.FieldInfo = GetType(PrintPreviewControl).GetField("page_infos", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim pages As Array = Program.WaitFor(Function() p.Ui(Function() CType(pageInfos.GetValue(f.PrintPreviewDialog1.PrintPreviewControl), Array)))
        p.Ui(Sub() preview.Close())
        ' Closed waits for the preview to go and for KryptonButton12's click to return.
        p.Closed(preview)
        Return pages.Length
    End Function

    <Fact>
    Public Sub PrintAfterPreviewGoesToThePrinterAndPreviewAfterPrintOnlyShowsThePage()
        p.Ui(Sub()
                 f.btnPoz6.PerformClick()
                 f.rtBox.Text = "printed note"
             End Sub)
        ' One short line makes one preview page.
        Assert.Equal(1, PreviewPages())
        Dim before As String() = PrintJobs()
        p.Answer(p.Modal(Sub() f.KryptonButton11.PerformClick()), DialogResult.OK)
        ' Except keeps only jobs added since before: printing after a preview must add exactly
        ' one, and a preview afterwards none.
        Assert.Single(PrintJobs().Except(before))
        before = PrintJobs()
        Assert.Equal(1, PreviewPages())
        Assert.Empty(PrintJobs().Except(before))
    End Sub

    <Fact>
    Public Sub SettingsPanelOpensAndCloses()
        ' KryptonButton13 shows panel5 and KryptonButton15 hides it again.
        p.Ui(Sub() f.KryptonButton13.PerformClick())
        Assert.True(p.Ui(Function() f.panel5.Visible))
        p.Ui(Sub() f.KryptonButton15.PerformClick())
        Assert.False(p.Ui(Function() f.panel5.Visible))
    End Sub

    <Fact>
    Public Sub UpdateButtonComparesTheServersVersionWith23()
        ' The folder the second server serves, with the aktual subfolder that the version file
        ' goes into.
        Dim www As String = Path.Combine(Path.GetTempPath(), "gmym-www")
        Directory.CreateDirectory(Path.Combine(www, "aktual"))
        p.Ui(Sub() f.panel5.Visible = True)
        ' The first server serves the www folder of the build; the message is expected to say that
        ' the program is the newest version.
        Using New UpdateServer(Program.UpdatePort, Path.Combine(Program.Dir, "www"))
            Assert.Contains("Používáte nejnovější verzi programu", p.MessageOf(Sub() f.KryptonButton20.PerformClick()))
        End Using
        ' 2.4 is written as the served version; the message is expected to name it, and No
        ' declines it.
        File.WriteAllText(Path.Combine(www, "aktual", "vergmym.txt"), "2.4")
        Using New UpdateServer(Program.UpdatePort, www)
            Assert.Contains("Byla nalezena novější verze 2.4", p.MessageOf(Sub() f.KryptonButton20.PerformClick(), DialogResult.No))
        End Using
        Assert.Equal("Kontrola aktualizací dokončena", Status())
        ' Both servers are gone while http_proxy still points at UpdatePort, so the check is
        ' expected to fail and the status to report an error.
        p.Ui(Sub() f.KryptonButton20.PerformClick())
        Assert.Equal("CHYBA: Kontrolu aktualizací nelze dokončit", Status())
        p.Ui(Sub() f.panel5.Visible = False)
    End Sub

    <Fact>
    Public Sub WebAndMailButtonsHandTheirAddressToTheDesktop()
        'No program here takes a web or mailto address: Mono's Process.Start says so.
        p.Ui(Sub() f.panel5.Visible = True)
        For Each button As Button In {f.KryptonButton26, f.KryptonButton25}
            ' Ui rethrows the click's failure; the test expects a Win32Exception from
            ' Process.Start one level inside it.
            Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() p.Ui(Sub() button.PerformClick()))
            Assert.IsType(Of System.ComponentModel.Win32Exception)(ex.InnerException)
        Next
        p.Ui(Sub() f.panel5.Visible = False)
    End Sub

    <Fact>
    Public Sub ThemeBlackRecoloursThePanels()
        p.Ui(Sub() f.KryptonRadioButton1.Checked = True)
        Assert.Equal(Color.FromArgb(118, 118, 118), p.Ui(Function() f.KryptonPanel1.BackColor))
        ' Switching back to motivBlue restores the other panel colour, so later tests see that
        ' theme again.
        p.Ui(Sub() f.motivBlue.Checked = True)
        Assert.Equal(Color.FromArgb(191, 219, 255), p.Ui(Function() f.KryptonPanel1.BackColor))
    End Sub

    <Fact>
    Public Sub TransparencyMenuSetsOpacityAndAlwaysOnTopTogglesAndIsKept()
        p.Ui(Sub() f.ToolStripMenuItem5.PerformClick())
        ' ToolStripMenuItem5 sets 0.7 and ToolStripMenuItem2 1.0; the comparison is to 2 decimal
        ' places because Opacity is a Double.
        Assert.Equal(0.7, p.Ui(Function() f.Opacity), 2)
        p.Ui(Sub() f.ToolStripMenuItem2.PerformClick())
        Assert.Equal(1.0, p.Ui(Function() f.Opacity), 2)
        p.Ui(Sub() f.VždyNahořeToolStripMenuItem.PerformClick())
        Assert.True(p.Ui(Function() f.TopMost And f.VždyNahořeToolStripMenuItem.Checked))
        ' Each toggle is written to set.ini at once, as Top=True and then Top=False.
        Assert.Contains("Top=True", File.ReadAllText(Program.Ini))
        p.Ui(Sub() f.VždyNahořeToolStripMenuItem.PerformClick())
        Assert.False(p.Ui(Function() f.TopMost Or f.VždyNahořeToolStripMenuItem.Checked))
        Assert.Contains("Top=False", File.ReadAllText(Program.Ini))
    End Sub

    <Fact>
    Public Sub MinimizingHidesToTheTrayWhenCheckedAndTheIconBringsTheWindowBack()
        WithWindowManager(AddressOf HideToTrayAndBack)
    End Sub

    ''' <summary>Minimizing, and keys that go to the active window, need a window manager: one runs for the test only.</summary>
    Private Shared Sub WithWindowManager(ByVal test As Action)
        ' Started afresh for each such test and killed in Finally even if the test fails; the
        ' two-second sleep gives it time to take over the windows.
        Using wm As Process = Process.Start("openbox")
            Threading.Thread.Sleep(2000)
            Try
                test()
            Finally
                wm.Kill()
            End Try
        End Using
    End Sub

    Private Sub HideToTrayAndBack()
        p.Ui(Sub()
                 f.chbAutoHide.Checked = False
                 f.WindowState = FormWindowState.Minimized
             End Sub)
        ' The state changes once the window manager acts on it, so it is polled for up to 10
        ' seconds.
        Program.WaitFor(Function() p.Ui(Function() f.WindowState = FormWindowState.Minimized), 10)
        ' With chbAutoHide off, minimizing must not show the tray icon.
        Assert.False(p.Ui(Function() f.NotifyIcon1.Visible))
        p.Ui(Sub() f.WindowState = FormWindowState.Normal)
        Program.WaitFor(Function() p.Ui(Function() f.WindowState = FormWindowState.Normal), 10)
        'set.ini names another note as the last one, as after an earlier run.
        Dim ini As New Gold__MyMemory_2.workIni.IniReader(Program.Ini)
        ini.Write("Settings", "Last", "white")
        p.Ui(Sub()
                 ' btnPozV1 opens a note other than the one named as Last, and the appended words
                 ' stay unsaved before minimizing with chbAutoHide on.
                 f.btnPozV1.PerformClick()
                 f.rtBox.AppendText(" unsaved words")
                 f.chbAutoHide.Checked = True
                 f.WindowState = FormWindowState.Minimized
             End Sub)
        Program.WaitFor(Function() p.Ui(Function() f.NotifyIcon1.Visible), 10)
        ' Hidden to the tray, the window also leaves the taskbar.
        Assert.False(p.Ui(Function() f.ShowInTaskbar))
        'A click on the tray icon, as the desktop reports it.
        p.Ui(Sub() GetType(NotifyIcon).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.NotifyIcon1, {EventArgs.Empty}))
        ' Restoring is expected to hide the icon, bring the window back normal and in the taskbar,
        ' and keep btnPozV1's note open with its unsaved text rather than load the note named as
        ' Last.
        Assert.False(p.Ui(Function() f.NotifyIcon1.Visible))
        Assert.Equal(FormWindowState.Normal, p.Ui(Function() f.WindowState))
        Assert.True(p.Ui(Function() f.ShowInTaskbar))
        Assert.True(p.Ui(Function() f.btnPozV1.Checked))
        Assert.EndsWith(" unsaved words", NoteText())
    End Sub
End Class
