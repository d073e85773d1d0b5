Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Switching notes follows a fixed order: first save the note being left while cestapoznámky
    ''' still points at it, then set the tint and the colorka key, then call OtevřítPoznámku, which
    ''' builds the file path and the stored name from colorka. If colorka were changed before
    ''' UložitZměny, the old text would be written into the new note's file. The header image is set
    ''' last because OtevřítPoznámku changes only the heading.
    ''' </summary>
    Private Sub btnPoz5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoz5.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(240, 255, 224)
        colorka = "pink"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPoz5.Values.Image
    End Sub

    ''' <summary>
    ''' Same save, tint, key, open order as btnPoz5. The key "violet" is also the file name and the
    ''' NazevPozn entry, and Form1_Load pairs it with the same tint, so a restored session looks
    ''' identical.
    ''' </summary>
    Private Sub btnPoz6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoz6.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(224, 255, 230)
        colorka = "violet"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPoz6.Values.Image
    End Sub

    ''' <summary>
    ''' Same order as btnPoz5. The key "azur" must match the one LoadNoteNames reads for btnPoz7's
    ''' caption.
    ''' </summary>
    Private Sub btnPoz7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoz7.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(224, 255, 253)
        colorka = "azur"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPoz7.Values.Image
    End Sub

    ''' <summary>
    ''' Same order as btnPoz5. The key "blue" and this tint are repeated in Form1_Load's restore
    ''' case and must be changed together.
    ''' </summary>
    Private Sub btnPoz8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoz8.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(224, 242, 255)
        colorka = "blue"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPoz8.Values.Image
    End Sub

    ''' <summary>
    ''' Same order as btnPoz5. The key "lightgr" names the file lightgr.rtf under appath.
    ''' </summary>
    Private Sub btnPoz9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoz9.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(224, 226, 255)
        colorka = "lightgr"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPoz9.Values.Image
    End Sub

    ''' <summary>
    ''' Same order as btnPoz5. The key "green" is paired with this tint both here and in Form1_Load.
    ''' </summary>
    Private Sub btnPoz10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPoz10.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(247, 222, 255)
        colorka = "green"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPoz10.Values.Image
    End Sub
    ''' <summary>
    ''' The key "publwhite" sends OtevřítPoznámku to a file in the program folder rather than under
    ''' appath, which is why the status text below calls this note shared.
    ''' </summary>
    Private Sub btnPozV1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPozV1.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(255, 252, 255)
        colorka = "publwhite"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPozV1.Values.Image
        ' Set after OtevřítPoznámku, which would otherwise leave its own "Poznámka otevřena"
        ' message in the status bar.
        tslZpráva.Text = "Tato poznámka je shodná pro všechny uživatele tohoto počítače"
    End Sub

    ''' <summary>
    ''' Second shared note. OtevřítPoznámku matches "publblack" by name and uses publblack.rtf in
    ''' the program folder.
    ''' </summary>
    Private Sub btnPozV2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPozV2.Click
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(242, 242, 242)
        colorka = "publblack"
        OtevřítPoznámku()
        'temporary for disable Welcome back text-replace the image only
        KryptonHeader1.Values.Image = btnPozV2.Values.Image
        tslZpráva.Text = "Tato poznámka je shodná pro všechny uživatele tohoto počítače"
    End Sub

    ''' <summary>
    ''' Starts a blank note with no file. OtevřítPoznámku still loads the file for the current
    ''' colorka and enables editing. The lines after it then discard that file: they set
    ''' cestapoznámky to the sentinel "nothing" and empty the text. UložitZměny, KryptonButton17 and
    ''' autosave all read that sentinel as "no file yet". The open and save-as buttons are
    ''' re-enabled because OtevřítPoznámku disables them for the colour notes.
    ''' </summary>
    Private Sub btnSouPra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSouPra.Click
        UložitZměny()
        rtBox.BackColor = Color.White
        OtevřítPoznámku()
        cestapoznámky = "nothing"
        KryptonHeader1.Values.Heading = "Prázdná poznámka- neuložena"
        rtBox.Text = ""
        KryptonButton17.Enabled = True
        KryptonButton18.Enabled = True
    End Sub

    Private Sub KryptonButton28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton28.Click
        ' The text is emptied first and then UložitZměny runs, so the empty text overwrites the
        ' current note file. On a blank note (cestapoznámky "nothing"), the empty text makes
        ' UložitZměny skip saving.
        If MsgBox("Opravdu chcete nenávratně odstranit data ze zvolené poznámky?", MsgBoxStyle.YesNo, "Vyčištění poznámky") = MsgBoxResult.Yes Then
            rtBox.Text = ""
            UložitZměny()
            ToolStripLabel1.Text = "Poznámka vyčištěna"
            ToolStripProgressBar1.Value = 0
        End If

    End Sub

    ''' <summary>
    ''' Button captions come from section NazevPozn, keyed by the same strings the click handlers
    ''' put in colorka. ToolStripTextBox1_TextChanged writes to these keys. A key that is missing
    ''' gives "Bez názvu".
    ''' </summary>
    Private Sub LoadNoteNames()
        btnPoz1.Text = ini.ReadString("NazevPozn", "white", "Bez názvu")
        btnPoz2.Text = ini.ReadString("NazevPozn", "yellow", "Bez názvu")
        btnPoz3.Text = ini.ReadString("NazevPozn", "orange", "Bez názvu")
        btnPoz4.Text = ini.ReadString("NazevPozn", "red", "Bez názvu")
        btnPoz5.Text = ini.ReadString("NazevPozn", "pink", "Bez názvu")
        btnPoz6.Text = ini.ReadString("NazevPozn", "violet", "Bez názvu")
        btnPoz7.Text = ini.ReadString("NazevPozn", "azur", "Bez názvu")
        btnPoz8.Text = ini.ReadString("NazevPozn", "blue", "Bez názvu")
        btnPoz9.Text = ini.ReadString("NazevPozn", "lightgr", "Bez názvu")
        btnPoz10.Text = ini.ReadString("NazevPozn", "green", "Bez názvu")
        btnPozV1.Text = ini.ReadString("NazevPozn", "publwhite", "Bez názvu")
        btnPozV2.Text = ini.ReadString("NazevPozn", "publblack", "Bez názvu")
    End Sub

    ''' <summary>
    ''' SelectionFont is Nothing when the selection mixes fonts, so the click then does nothing.
    ''' Only the Bold flag changes and the other flags are kept: for example, Italic Or Bold gives
    ''' Bold plus Italic, and And Not Bold removes just Bold. If the Font constructor rejects a
    ''' style the family lacks, the exception is swallowed and the text stays as it was.
    ''' </summary>
    Private Sub KryptonButton29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton29.Click
        Dim fontnow As Font, fsNewStyle As FontStyle

        Try
            If rtBox.SelectionFont IsNot Nothing Then

                fontnow = rtBox.SelectionFont

                If Not rtBox.SelectionFont.Bold Then
                    fsNewStyle = fontnow.Style Or FontStyle.Bold
                Else
                    fsNewStyle = fontnow.Style And Not FontStyle.Bold
                End If
                rtBox.SelectionFont = New Font(fontnow.FontFamily, fontnow.Size, fsNewStyle)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same toggle as the bold button, applied to the Italic flag, with family and size kept.
    ''' </summary>
    Private Sub KryptonButton32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton32.Click
        Dim fontnow As Font, fsNewStyle As FontStyle

        Try
            If rtBox.SelectionFont IsNot Nothing Then
                fontnow = rtBox.SelectionFont
                If Not rtBox.SelectionFont.Italic Then
                    fsNewStyle = fontnow.Style Or FontStyle.Italic
                Else
                    fsNewStyle = fontnow.Style And Not FontStyle.Italic
                End If
                rtBox.SelectionFont = New Font(fontnow.FontFamily, fontnow.Size, fsNewStyle)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same toggle as the bold button, applied to the Underline flag.
    ''' </summary>
    Private Sub KryptonButton31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton31.Click
        Dim fontnow As Font, fsNewStyle As FontStyle

        Try
            If rtBox.SelectionFont IsNot Nothing Then
                fontnow = rtBox.SelectionFont
                If Not rtBox.SelectionFont.Underline Then
                    fsNewStyle = fontnow.Style Or FontStyle.Underline
                Else
                    fsNewStyle = fontnow.Style And Not FontStyle.Underline
                End If
                rtBox.SelectionFont = New Font(fontnow.FontFamily, fontnow.Size, fsNewStyle)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Resets the selection to plain text. fsNewStyle is never assigned, so it keeps the default 0,
    ''' which is FontStyle.Regular. Family and size stay, every style flag is dropped, and the
    ''' colour goes back to black even when the selection mixes fonts.
    ''' </summary>
    Private Sub KryptonButton30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton30.Click
        Dim fontnow As Font, fsNewStyle As FontStyle

        Try
            If rtBox.SelectionFont IsNot Nothing Then
                fontnow = rtBox.SelectionFont
                rtBox.SelectionFont = New Font(fontnow.FontFamily, fontnow.Size, fsNewStyle)
            End If
            rtBox.SelectionColor = Color.Black
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Grows the selection by 2 points, for example 10 to 12. When the Font constructor rejects the
    ''' new size, the exception is caught and the size-limit message is shown instead.
    ''' </summary>
    Private Sub KryptonButton36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton36.Click
        Try
            Dim fontnow As Font = rtBox.SelectionFont
            If fontnow IsNot Nothing Then rtBox.SelectionFont = New Font(fontnow.FontFamily, fontnow.Size + 2, fontnow.Style)
        Catch ex As Exception
            MsgBox("Byl dosažen limit velikosti písma")
        End Try
    End Sub

    ''' <summary>
    ''' Shrinks by 2 points. At size 2 the new size would be 0, which the Font constructor rejects,
    ''' so the limit message appears and the font is left unchanged.
    ''' </summary>
    Private Sub KryptonButton33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton33.Click
        Try
            Dim fontnow As Font = rtBox.SelectionFont
            If fontnow IsNot Nothing Then rtBox.SelectionFont = New Font(fontnow.FontFamily, fontnow.Size - 2, fontnow.Style)
        Catch ex As Exception
            MsgBox("Byl dosažen limit velikosti písma")
        End Try
    End Sub

    Private Sub VložitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VložitToolStripMenuItem.Click
        rtBox.Paste()
    End Sub

    Private Sub KopírovatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KopírovatToolStripMenuItem.Click
        rtBox.Copy()
    End Sub

    ''' <summary>
    ''' One handler serves both the toolbar cut button and the Cut menu item.
    ''' </summary>
    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click, VyjmoutToolStripMenuItem.Click
        rtBox.Cut()
    End Sub

    ''' <summary>
    ''' Unlike the Paste menu item, the toolbar paste swallows any exception from Paste.
    ''' </summary>
    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        Try
            rtBox.Paste()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        rtBox.Copy()
    End Sub

    ''' <summary>
    ''' Clears the system clipboard, not only this program's copy, so other applications lose what
    ''' was copied as well.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        My.Computer.Clipboard.Clear()
    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        rtBox.Undo()
    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        rtBox.Redo()
    End Sub

    ''' <summary>
    ''' Inserts the current time at the very top of the note. The time reaches the text box only
    ''' through Paste, so the clipboard is borrowed: its content is saved, replaced by the stamp
    ''' plus four line breaks, pasted at position 0, then put back. If reading the clipboard fails,
    ''' iData stays Nothing and the restore sits inside its own Try.
    ''' </summary>
    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject
        Catch ex As Exception
        End Try
        rtBox.Select(0, 0)
        Clipboard.SetText(TimeString + vbNewLine + vbNewLine + vbNewLine + vbNewLine)
        rtBox.Paste()
        Try
            Clipboard.SetDataObject(iData)
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Same clipboard borrow and restore as KryptonButton7, with today's date instead of the time.
    ''' </summary>
    Private Sub KryptonButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton10.Click
        Dim iData As Object

        Try
            iData = Clipboard.GetDataObject
        Catch ex As Exception
        End Try
        rtBox.Select(0, 0)
        Clipboard.SetText(DateTime.Today + vbNewLine + vbNewLine + vbNewLine + vbNewLine)
        rtBox.Paste()
        Try
            Clipboard.SetDataObject(iData)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same clipboard borrow and restore as KryptonButton7, with the current date and time.
    ''' </summary>
    Private Sub KryptonButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton8.Click
        Dim iData As Object
        Try
            iData = Clipboard.GetDataObject
        Catch ex As Exception
        End Try
        rtBox.Select(0, 0)
        Clipboard.SetText(Now + vbNewLine + vbNewLine + vbNewLine + vbNewLine)
        rtBox.Paste()
        Try

            Clipboard.SetDataObject(iData)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The font chosen in the dialog replaces the whole selection font, including family, size and
    ''' style.
    ''' </summary>
    Private Sub KryptonButton21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton21.Click
        If FontDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rtBox.SelectionFont = FontDialog1.Font
        End If
    End Sub

    ''' <summary>
    ''' If() falls back to the control's base font when SelectionFont is Nothing, which happens on a
    ''' mixed selection. The new size comes from the spinner value, and the family and style are
    ''' kept.
    ''' </summary>
    Private Sub KryptonNumericUpDown2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonNumericUpDown2.ValueChanged
        Dim fontnow As Font = If(rtBox.SelectionFont, rtBox.Font)
        rtBox.SelectionFont = New Font(fontnow.FontFamily, KryptonNumericUpDown2.Value, fontnow.Style)
    End Sub

    Private Sub KryptonCheckButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Stores the auto-save choice at once as the text True or False, under the same key that
    ''' Form1_Load compares with "True".
    ''' </summary>
    Private Sub ChBAutomatickeUkladani_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If chbAutoSave.Checked = True Then
            ini.Write("Settings", "AutoSave", "True")
        Else
            ini.Write("Settings", "AutoSave", "False")
        End If
    End Sub

    Private Sub KryptonButton26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton26.Click
        Process.Start("http://notes.example")
    End Sub

    Private Sub KryptonButton25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton25.Click
        Process.Start("mailto:support@notes.example")
    End Sub

    ''' <summary>
    ''' Alignment applies to each paragraph the selection touches. The center and right buttons
    ''' below work the same way.
    ''' </summary>
    Private Sub KryptonButton22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton22.Click
        rtBox.SelectionAlignment = HorizontalAlignment.Left
    End Sub

    Private Sub KryptonButton24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton24.Click
        rtBox.SelectionAlignment = HorizontalAlignment.Center
    End Sub

    Private Sub KryptonButton23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton23.Click
        rtBox.SelectionAlignment = HorizontalAlignment.Right

    End Sub

    ''' <summary>
    ''' Page settings are kept on PrintDocument1, so preview and print both use them.
    ''' </summary>
    Private Sub KryptonButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton9.Click
        PageSetupDialog1.Document = PrintDocument1
        PageSetupDialog1.ShowDialog()
    End Sub

    Private Sub KryptonButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton12.Click
        PrintPreviewDialog1.Document = PrintDocument1
        PrintPreviewDialog1.ShowDialog()
    End Sub

    Private Sub KryptonButton11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton11.Click
        PrintDialog1.Document = PrintDocument1
        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            'Mono's preview leaves its own controller on PrintDocument1 and keeps a printer one that it finds there.
            PrintDocument1.PrintController = New Printing.StandardPrintController
            ' Print raises BeginPrint once and then PrintPage for each page until HasMorePages is
            ' False.
            PrintDocument1.Print()
        End If
    End Sub

    ''' <summary>
    ''' checkPrint holds the index of the first character not yet printed. Each page passes it to
    ''' rtBox.Print and stores the returned index as the start of the next page. For example, with
    ''' 5000 characters, if page one returns 2100, page two starts at 2100, and printing stops once
    ''' the index reaches TextLength.
    ''' </summary>
    Private Sub PrintDocument1_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        checkPrint = rtBox.Print(checkPrint, rtBox.TextLength, e)
        If checkPrint < rtBox.TextLength Then
            e.HasMorePages = True
        Else
            e.HasMorePages = False
        End If
    End Sub

    Private Sub PrintDocument1_BeginPrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles PrintDocument1.BeginPrint
        ' Without this reset, printing after a preview would start at the end of the text and
        ' produce an empty page.
        checkPrint = 0
    End Sub

    Private Sub ReaktivaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReaktivaceToolStripMenuItem.Click
        AktivacniDialog.ShowDialog()

    End Sub


    ''' <summary>
    ''' Manual update check. It downloads a version text file and reads its first line through file
    ''' number 1. New Version compares component by component, so 1.10 counts as newer than 1.9,
    ''' which a plain string comparison would get wrong. Any failure, whether a network error, an
    ''' empty file or text that is not a version, lands in Catch. There file 1 is closed and the
    ''' error message is shown.
    ''' </summary>
    Private Sub KryptonButton20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton20.Click
        Try
            My.Computer.Network.DownloadFile("http://notes.example/aktual/vergmym.txt", My.Application.Info.DirectoryPath & "/dwn.txt", Nothing, Nothing, False, 999999, True)
            FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
            Dim radek As String = LineInput(1)
            FileClose(1)
            ' Unlike Kontrolanovéverze, this check also tells the user when no newer version
            ' exists.
            If New Version(radek) > New Version(verzeprogramu) Then
                If MsgBox("Byla nalezena novější verze " & radek & vbCrLf & "Chcete jí stáhnout a nainstalovat?", MsgBoxStyle.YesNo, "Kontrola aktualizací") = MsgBoxResult.Yes Then
                    My.Computer.Network.DownloadFile("http://notes.example/download/gmym.exe", My.Application.Info.DirectoryPath & "\gmym.exe", Nothing, Nothing, True, 999999, True)
                    Process.Start(My.Application.Info.DirectoryPath & "\gmym.exe")
                End If
            Else
                MsgBox("Používáte nejnovější verzi programu")
            End If
            tslZpráva.Text = "Kontrola aktualizací dokončena"
        Catch ex As Exception
            FileClose(1)
            tslZpráva.Text = "CHYBA: Kontrolu aktualizací nelze dokončit"
        End Try
    End Sub

    Private Sub Form1_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        'Mono's tool strip sizes the name box to its text, at first empty, and not to its designed width: hold it there.
        ToolStripTextBox1.TextBox.MinimumSize = New Size(75, 0)
        ToolStripTextBox1.TextBox.MaximumSize = New Size(75, 0)
        ' The activation check runs only after the form is shown, so any activation dialog opens
        ' over a visible window. PerformExecute raises KontrolaAktivace.Execute, which is handled
        ' below.
        KontrolaAktivace.PerformExecute()

    End Sub

    ''' <summary>
    ''' Saves the current note first, then loads the chosen file as RTF. Storing its path in
    ''' cestapoznámky makes later saves and autosave write back to that file.
    ''' </summary>
    Private Sub KryptonButton18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton18.Click
        UložitZměny()
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            rtBox.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
            tslZpráva.Text = "Externí soubor otevřen"
            cestapoznámky = OpenFileDialog1.FileName
            KryptonHeader1.Values.Heading = cestapoznámky
        End If
    End Sub

    ''' <summary>
    ''' On a blank note (sentinel "nothing"), asks for a path. Exit Sub skips the "not saved"
    ''' message that would otherwise follow a confirmed save. On any other note it overwrites the
    ''' current file without asking.
    ''' </summary>
    Private Sub KryptonButton17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton17.Click
        If cestapoznámky = "nothing" Then
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                cestapoznámky = SaveFileDialog1.FileName
                KryptonHeader1.Values.Heading = "Externí soubor"
                tslZpráva.Text = "Poznámka uložena: " & cestapoznámky
                rtBox.SaveFile(cestapoznámky, RichTextBoxStreamType.RichText)
                Exit Sub
            End If
            tslZpráva.Text = "Poznámka nebyla uložena"
        Else
            rtBox.SaveFile(cestapoznámky, RichTextBoxStreamType.RichText)
            tslZpráva.Text = "Poznámka uložena"
        End If
    End Sub

    ''' <summary>
    ''' Save As writes the current note to its own file first, then to the new path. The selector
    ''' switches to btnSouPra and the background to white, so no colour note appears active while
    ''' the text now belongs to the external file.
    ''' </summary>
    Private Sub KryptonButton16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton16.Click
        UložitZměny()
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            cestapoznámky = SaveFileDialog1.FileName
            KryptonHeader1.Values.Heading = "Externí soubor"
            btnSouPra.Checked = True
            rtBox.BackColor = Color.White

            tslZpráva.Text = "Poznámka uložena: " & cestapoznámky
            rtBox.SaveFile(cestapoznámky, RichTextBoxStreamType.RichText)
        Else
            tslZpráva.Text = "Poznámka nebyla uložena"
            Exit Sub
        End If
    End Sub



    ''' <summary>
    ''' One-shot timer: it disables itself on the first tick, so the automatic check runs at most
    ''' once per start. The check runs on the KontrolaNoveVerze worker so the download does not
    ''' freeze the window.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        If chbAutoUpdate.Checked = True Then
            KontrolaNoveVerze.RunWorkerAsync()
        End If
    End Sub

    Private Sub KryptonColorButton1_SelectedColorChanged(ByVal sender As Object, ByVal e As ComponentFactory.Krypton.Toolkit.ColorEventArgs) Handles KryptonColorButton1.SelectedColorChanged
        ' The colour is applied only while the marker text set by the DropDown handler is showing.
        ' rtBox_SelectionChanged also assigns SelectedColor, which raises this event, and the
        ' marker stops those assignments from recolouring text. After one pick the status changes,
        ' which disarms the handler again.
        If tslZpráva.Text = "Čekám na výběr barvy" Then
            rtBox.SelectionColor = KryptonColorButton1.SelectedColor
            tslZpráva.Text = "Poznámka změněna"
        End If
    End Sub

    Private Sub KryptonColorButton1_DropDown(ByVal sender As Object, ByVal e As ComponentFactory.Krypton.Toolkit.ContextPositionMenuArgs) Handles KryptonColorButton1.DropDown
        tslZpráva.Text = "Čekám na výběr barvy"
    End Sub

    Private Sub rtBox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        tslZpráva.Text = "Poznámka změněna"

    End Sub

    Private Sub KryptonButton15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton15.Click
        panel5.Visible = False
    End Sub

    Private Sub KryptonButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton13.Click
        'VYSUNOUT-ZASUNOUT PANELY- TLAČÍTKO OBSAHU POZNÁMEK
        If panel5.Visible = False Then
            panel5.Visible = True
            ' Centres the panel on the text box, then shifts it 100 px right and down. For
            ' example, with a 600x400 box and a 200x100 panel, the location is (300-100+100,
            ' 200-50+100) = (300, 250).
            panel5.Location = New System.Drawing.Point(((rtBox.Size.Width / 2) - (panel5.Size.Width / 2)) + 100, ((rtBox.Size.Height / 2) - (panel5.Size.Height / 2)) + 100)
        Else
            panel5.Visible = False
        End If
    End Sub


    ''' <summary>
    ''' Each TextChanged counts as one change, so a whole paste counts once. When autosave is on and
    ''' the note is editable, the 50th change saves the note, or warns if it is blank, and the
    ''' counter restarts. Loading a note also fires this event, but OtevřítPoznámku resets the
    ''' counter and progress bar afterwards.
    ''' </summary>
    Private Sub rtBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtBox.TextChanged
        tslZpráva.Text = "Poznámka změněna"

        If chbAutoSave.Checked = True And rtBox.ReadOnly = False Then
            početzměn += 1
            If početzměn = 50 Then
                If cestapoznámky = "nothing" Then
                    tslZpráva.Text = "Poznámku nelze automaticky uložit -nejprve zvolte ""Uložit"" nebo ""Uložit jako"""
                    početzměn = 0
                Else
                    UložitZměny()
                    tslZpráva.Text = "Poznámka automaticky uložena"
                    početzměn = 0
                End If
            End If
            ToolStripProgressBar1.Value = početzměn
        End If

        ' velikostsouboru holds the text from the last velikostpoznamky run, so the shown size is
        ' that of the file on disk, not of the unsaved text.
        KryptonHeader1.Values.Description = "Počet znaků: " & rtBox.Text.Length & "; " & "Velikost souboru: " & velikostsouboru
        cursorposition = rtBox.SelectionStart
    End Sub


    Private Sub rtBox_SelectionChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rtBox.SelectionChanged
        Try
            ' Keeps the colour button in step with the caret. The assignment raises
            ' SelectedColorChanged, which ignores it unless a drop-down pick is pending.
            KryptonColorButton1.SelectedColor = rtBox.SelectionColor
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The menu item forwards to the toolbar handler, with the button as sender, so both use the
    ''' same toggle. The italic, underline and plain items below do the same.
    ''' </summary>
    Private Sub BoldToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KryptonButton29_Click(KryptonButton29, e)
    End Sub

    Private Sub ItalicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KryptonButton32_Click(KryptonButton32, e)
    End Sub

    Private Sub UderlineToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KryptonButton31_Click(KryptonButton31, e)
    End Sub

    Private Sub KlasicToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        KryptonButton30_Click(KryptonButton30, e)
    End Sub

    Private Sub ToolStripTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripTextBox1.TextChanged
        ' The name is stored under the key of whichever note colorka points at. OtevřítPoznámku
        ' sets this box, which fires this handler and writes the same name back.
        ini.Write("NazevPozn", colorka, ToolStripTextBox1.Text)
        KryptonHeader1.Values.Heading = ToolStripTextBox1.Text
    End Sub

    Private Sub Form1_Activated(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        ' Each time the window is activated, focus goes back to the editor so typing continues at
        ' once.
        rtBox.Focus()
    End Sub

    Private Sub motivBlue_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles motivBlue.CheckedChanged
        ' Form1_FormClosing saves the theme by checking which of the three buttons is checked.
        ' Form1_Load checks one of them, which runs its handler and applies the palette.
        KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Blue
    End Sub

    Private Sub motivSilver_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles motivSilver.CheckedChanged
        KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Silver
    End Sub

    Private Sub KontrolaNoveVerze_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles KontrolaNoveVerze.DoWork
        ' Runs on the BackgroundWorker thread started by Timer1_Tick.
        Kontrolanovéverze()
    End Sub

    ''' <summary>
    ''' Hides the window from the taskbar and shows the tray icon. NotifyIcon1_Click undoes both.
    ''' </summary>
    Private Sub SkrýtDoOznamovacíOblasti(ByVal sender As System.Object, ByVal e As System.EventArgs)
        NotifyIcon1.Visible = True
        Me.ShowInTaskbar = False

    End Sub

    Private Sub KryptonRadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonRadioButton1.CheckedChanged
        KryptonManager1.GlobalPaletteMode = ComponentFactory.Krypton.Toolkit.PaletteModeManager.Office2007Black
    End Sub

    Private Sub Průhlednost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click, ToolStripMenuItem3.Click, ToolStripMenuItem4.Click, ToolStripMenuItem5.Click, ToolStripMenuItem1.Click, ToolStripMenuItem6.Click, ToolStripMenuItem10.Click, ToolStripMenuItem7.Click, ToolStripMenuItem8.Click, ToolStripMenuItem9.Click
        ' Ten menu items share this handler. Val reads the leading number of the clicked caption
        ' as a percent of transparency: "30 %" gives 30, so Opacity becomes 0.7. A caption with no
        ' leading digits gives 0, so the window is fully opaque.
        Me.Opacity = 1 - Val(sender.Text) / 100
    End Sub

    Private Sub VždyNahořeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VždyNahořeToolStripMenuItem.Click
        ' Only flips Checked. The CheckedChanged handler then applies TopMost and stores the
        ' setting, so Form1_Load can set Checked and get the same effect.
        VždyNahořeToolStripMenuItem.Checked = Not VždyNahořeToolStripMenuItem.Checked
    End Sub

    Private Sub VždyNahořeToolStripMenuItem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VždyNahořeToolStripMenuItem.CheckedChanged
        Me.TopMost = VždyNahořeToolStripMenuItem.Checked
        ' Stores the Boolean that Form1_Load later compares with the text "True".
        ini.Write("Settings", "Top", VždyNahořeToolStripMenuItem.Checked)
    End Sub

    Private Sub Form1_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        ' Goes to the tray only when the window is minimized and the auto-hide option is on.
        If Me.WindowState = FormWindowState.Minimized And chbAutoHide.Checked = True Then SkrýtDoOznamovacíOblasti(sender, e)
    End Sub

    Private Sub NotifyIcon1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon1.Click
        Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
        NotifyIcon1.Visible = False
    End Sub

    Private Sub KontrolaAktivace_Execute(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KontrolaAktivace.Execute
        'Aktivováno je jen to, co zapíše úspěšná aktivace v AktivacniDialog.
        If iniAct.ReadString("Gold! MyMemory", "verze", "") = verzeprogramu And (iniAct.ReadString("ActDate", "1321-0391-1518", "") = "0237291588" Or iniAct.ReadString("ActDate", "0024-0012-2009", "") = "1515881515") Then
            stavaktivace = "Program je aktivován"
        Else
            stavaktivace = "Program není aktivován"
            'Dialog jen při kontrole po startu, ne při pozdějším dotazu na stav.
            If kontrolastavuaktivace = False Then AktivacniDialog.ShowDialog()
        End If
        ' Set after the first run, so later calls from StavAktivaceToolStripMenuItem update the
        ' status text without opening the dialog.
        kontrolastavuaktivace = True
    End Sub

    Private Sub StavAktivaceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StavAktivaceToolStripMenuItem.Click
        ' Runs the check again before showing the status, so the message reflects the current file
        ' contents.
        KontrolaAktivace.PerformExecute()
        MsgBox(stavaktivace, MsgBoxStyle.Information, "Stav aktivace")
    End Sub


End Class
