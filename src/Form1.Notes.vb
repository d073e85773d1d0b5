Imports ComponentFactory.Krypton.Toolkit
Imports System.IO

Partial Public Class Form1
    Inherits ComponentFactory.Krypton.Toolkit.KryptonForm

    ''' <summary>
    ''' Loads the note named by colorka into rtBox. Callers must first save the old note with
    ''' UložitZměny and then set colorka and the tint. The two shared keys use files in the program
    ''' folder, and every other key uses appath plus the key plus ".rtf". A missing file is created
    ''' by saving the empty box, so the path exists afterwards and velikostpoznamky can read it. The
    ''' save and open buttons are disabled because colour notes have fixed files.
    ''' </summary>
    Private Sub OtevřítPoznámku()
        KryptonButton17.Enabled = False
        KryptonButton18.Enabled = False
        rtBox.ReadOnly = False
        ' The box is emptied first, so when the file is missing, the empty text is what gets saved
        ' as the new note.
        rtBox.Text = ""
        tslZpráva.Text = "Otevření poznámky"

        If colorka = "publblack" Then
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\publblack.rtf") Then
                rtBox.LoadFile(My.Application.Info.DirectoryPath & "\publblack.rtf", RichTextBoxStreamType.RichText)
            Else
                rtBox.SaveFile(My.Application.Info.DirectoryPath & "\publblack.rtf", RichTextBoxStreamType.RichText)
            End If
            cestapoznámky = My.Application.Info.DirectoryPath & "\publblack.rtf"
        ElseIf colorka = "publwhite" Then
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\publwhite.rtf") Then
                rtBox.LoadFile(My.Application.Info.DirectoryPath & "\publwhite.rtf", RichTextBoxStreamType.RichText)
            Else
                rtBox.SaveFile(My.Application.Info.DirectoryPath & "\publwhite.rtf", RichTextBoxStreamType.RichText)
            End If
            cestapoznámky = My.Application.Info.DirectoryPath & "\publwhite.rtf"
        Else
            If My.Computer.FileSystem.FileExists(appath & colorka & ".rtf") Then
                rtBox.LoadFile(appath & colorka & ".rtf", RichTextBoxStreamType.RichText)
            Else
                ' Creating the folder when it already exists is not an error. The one-argument
                ' SaveFile also writes RTF, like the calls above.
                My.Computer.FileSystem.CreateDirectory(appath)
                rtBox.Text = ""
                rtBox.SaveFile(appath & colorka & ".rtf")
            End If
            cestapoznámky = appath & colorka & ".rtf"
        End If

        ' Loading the file fired TextChanged and may have advanced the autosave counter, so the
        ' counter and bar start again from 0.
        početzměn = 0
        tslZpráva.Text = "Poznámka otevřena"
        ToolStripProgressBar1.Value = 0
        Dim název As String = ini.ReadString("NazevPozn", colorka, "Bez názvu")
        KryptonHeader1.Values.Heading = název
        ToolStripTextBox1.Text = název
        ' Runs after the file is certain to exist, so the header size text refers to the newly
        ' opened note.
        velikostpoznamky()
        LoadNoteNames()
        'Mono keeps the undo history when a note is loaded, where Windows empties it, and adds all typing to its
        'last typing step: Zpět would take what was typed in other notes away from this one.
        rtBox.ClearUndo()
    End Sub

    ''' <summary>
    ''' Saves the open note to cestapoznámky, and is called before anything changes that path. A
    ''' read-only box is never saved. With no file ("nothing") and some text, the user is asked and
    ''' can choose a path. With no file and no text, nothing happens. Otherwise the file is
    ''' overwritten without a prompt. The size text is refreshed in every case.
    ''' </summary>
    Sub UložitZměny()
        If rtBox.ReadOnly = False Then
            If cestapoznámky = "nothing" And rtBox.Text <> "" Then
                If MsgBox("Chcete poznámku uložit?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                        cestapoznámky = SaveFileDialog1.FileName
                        KryptonHeader1.Values.Heading = "Externí soubor"
                        btnSouPra.Checked = True
                        rtBox.BackColor = Color.White
                        tslZpráva.Text = "Poznámka uložena: " & cestapoznámky
                        rtBox.SaveFile(cestapoznámky, RichTextBoxStreamType.RichText)
                    Else
                        tslZpráva.Text = "Poznámka nebyla uložena"
                    End If
                End If
            ElseIf cestapoznámky <> "nothing" Then
                rtBox.SaveFile(cestapoznámky, RichTextBoxStreamType.RichText)
                tslZpráva.Text = "Poznámka uložena"
            End If
        End If
        velikostpoznamky()
    End Sub

    ''' <summary>
    ''' Formats the size of the file at cestapoznámky into velikostsouboru. Select Case takes the
    ''' first matching range: 1024 bytes stays "1024 bajtů", and 1048576 falls in the kB range as
    ''' 1024 kB. The value is cut, not rounded, to two decimals: 1600 bytes gives 1.5625, then
    ''' 156.25, Int 156, so 1.56 kB. When no file can be read, for example with the sentinel
    ''' "nothing", Catch shows "?" in the header and velikostsouboru keeps its old text.
    ''' </summary>
    Sub velikostpoznamky()
        Try
            Dim f As System.IO.FileInfo
            f = My.Computer.FileSystem.GetFileInfo(cestapoznámky)
            Dim vel As Single, jednotka As String
            Select Case f.Length
                Case 0 To 1024
                    vel = f.Length
                    jednotka = " bajtů"
                Case 1025 To 1048576
                    vel = f.Length / 1024
                    jednotka = " kB"
                Case 1048576 To 1073741824
                    vel = f.Length / 1048576
                    jednotka = " MB"
            End Select
            vel = vel * 100
            vel = Int(vel) / 100
            velikostsouboru = vel & jednotka

        Catch ex As Exception
            KryptonHeader1.Values.Description = "Počet znaků: " & rtBox.Text.Length & "; Velikost souboru: ?"
        End Try
    End Sub

    Private Sub Form1_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Saves the note first, which may ask for a path for a blank note, then records which note
        ' and window state to restore.
        UložitZměny()
        ini.Write("Settings", "Last", colorka)
        ini.Write("Settings", "Opa", Me.Opacity)
        ' Location and size are written every time. The SaveLoc and SaveSiz flags only decide
        ' whether Form1_Load applies them.
        ini.Write("Settings", "LocX", Me.Location.X)
        ini.Write("Settings", "LocY", Me.Location.Y)
        If chbSaveLoc.Checked = True Then
            ini.Write("Settings", "SaveLoc", "True")
        Else
            ini.Write("Settings", "SaveLoc", "False")
        End If
        ini.Write("Settings", "SizX", Me.Size.Width)
        ini.Write("Settings", "SizY", Me.Size.Height)

        If chbSaveSize.Checked = True Then
            ini.Write("Settings", "SaveSiz", "True")
        Else
            ini.Write("Settings", "SaveSiz", "False")
        End If

        If chbOpenLast.Checked = True Then
            ini.Write("Settings", "Conti", "True")
        Else
            ini.Write("Settings", "Conti", "False")
        End If

        ' When neither silver nor blue is checked, the theme is stored as Black, which matches the
        ' else branch in Form1_Load.
        If motivSilver.Checked = True Then
            ini.Write("Settings", "Motiv", "Silver")
        ElseIf motivBlue.Checked = True Then
            ini.Write("Settings", "Motiv", "Blue")
        Else
            ini.Write("Settings", "Motiv", "Black")
        End If

        If chbAutoHide.Checked = True Then
            ini.Write("Settings", "AutoHide", "True")
        Else
            ini.Write("Settings", "AutoHide", "False")
        End If

        If chbAutoUpdate.Checked = True Then
            ini.Write("Settings", "AutoUpdate", "True")
        Else
            ini.Write("Settings", "AutoUpdate", "False")
        End If

        If chbAutoSave.Checked = True Then
            ini.Write("Settings", "AutoSave", "True")
        Else
            ini.Write("Settings", "Autosave", "False")
        End If
    End Sub

    Private Sub Form1_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        ' Checking a theme button runs its CheckedChanged handler, which applies the palette, so
        ' the load and the apply stay in one place.
        If ini.ReadString("Settings", "Motiv", "Blue") = "Blue" Then
            motivBlue.Checked = True
        ElseIf ini.ReadString("Settings", "Motiv", "Blue") = "Silver" Then
            motivSilver.Checked = True
        Else
            KryptonRadioButton1.Checked = True
        End If
        If ini.ReadString("Settings", "Top", "False") = "True" Then VždyNahořeToolStripMenuItem.Checked = True
        If ini.ReadString("Settings", "AutoHide", "True") = "True" Then chbAutoHide.Checked = True Else chbAutoHide.Checked = False
        ' The opacity is read as text and converted to a number by the assignment, with 1 as the
        ' default.
        Me.Opacity = ini.ReadString("Settings", "Opa", 1)
        If ini.ReadString("Settings", "AutoSave", "True") = "True" Then chbAutoSave.Checked = True Else chbAutoSave.Checked = False
        If ini.ReadString("Settings", "SaveLoc", "True") = "True" Then
            chbSaveLoc.Checked = True
            ' The stored position and size are applied only when their flags are True. Missing
            ' values fall back to 0,0 and to 788x638.
            If chbSaveLoc.Checked = True Then Me.Location = New Point(ini.ReadInteger("Settings", "LocX", 0), ini.ReadInteger("Settings", "LocY", 0))
        End If
        If ini.ReadString("Settings", "SaveSiz", "True") = "True" Then
            chbSaveSize.Checked = True
            If chbSaveSize.Checked = True Then Me.Size = New Point(ini.ReadInteger("Settings", "SizX", 788), ini.ReadInteger("Settings", "SizY", 638))
        End If
        If ini.ReadString("Settings", "Conti", "True") = "True" Then
            chbOpenLast.Checked = True
            Try
                ' Restores the last note with the same key and tint pairs as the click handlers.
                ' It sets Checked instead of clicking and skips UložitZměny, because no note is
                ' open yet. "nothing" opens no note. Any failure while loading is swallowed so
                ' startup continues.
                colorka = ini.ReadString("Settings", "Last", "nothing")
                Select Case colorka

                    Case "nothing"

                    Case "white"
                        rtBox.BackColor = Color.FromArgb(255, 224, 224)
                        btnPoz1.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz1.Values.Image
                    Case "yellow"
                        rtBox.BackColor = Color.FromArgb(255, 231, 224)
                        btnPoz2.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz2.Values.Image
                    Case "orange"
                        rtBox.BackColor = Color.FromArgb(255, 242, 224)
                        btnPoz3.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz3.Values.Image
                    Case "red"
                        rtBox.BackColor = Color.FromArgb(254, 255, 224)
                        btnPoz4.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz4.Values.Image

                    Case "pink"
                        rtBox.BackColor = Color.FromArgb(240, 255, 224)
                        btnPoz5.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz5.Values.Image

                    Case "violet"
                        rtBox.BackColor = Color.FromArgb(224, 255, 230)
                        btnPoz6.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz6.Values.Image

                    Case "azur"
                        rtBox.BackColor = Color.FromArgb(224, 255, 253)
                        btnPoz7.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz7.Values.Image

                    Case "blue"
                        rtBox.BackColor = Color.FromArgb(224, 242, 255)
                        btnPoz8.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz8.Values.Image

                    Case "lightgr"
                        rtBox.BackColor = Color.FromArgb(224, 226, 255)
                        btnPoz9.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz9.Values.Image

                    Case "green"
                        rtBox.BackColor = Color.FromArgb(247, 222, 255)
                        btnPoz10.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPoz10.Values.Image

                    Case "publwhite"
                        rtBox.BackColor = Color.FromArgb(255, 252, 255)
                        btnPozV1.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPozV1.Values.Image

                    Case "publblack"
                        rtBox.BackColor = Color.FromArgb(242, 242, 242)
                        btnPozV2.Checked = True
                        OtevřítPoznámku()
                        KryptonHeader1.Values.Image = btnPozV2.Values.Image
                End Select
            Catch ex As Exception

            End Try
        Else
            chbOpenLast.Checked = False
        End If

        If ini.ReadString("Settings", "AutoUpdate", "True") = True Then
            chbAutoUpdate.Checked = True
        Else
            chbAutoUpdate.Checked = False
        End If

        ' Runs at the end so the captions are filled even when no note was restored.
        ' OtevřítPoznámku also calls it when a note is opened.
        LoadNoteNames()
    End Sub


    ''' <summary>
    ''' Background form of the manual update check, run by the KontrolaNoveVerze worker. It takes
    ''' the same download, first-line read and Version comparison steps, but says nothing when the
    ''' installed version is current. Any failure closes file 1 and shows the error text in the
    ''' status bar.
    ''' </summary>
    Private Sub Kontrolanovéverze()
        Try
            My.Computer.Network.DownloadFile("http://updates.example/aktual/vergmym.txt", My.Application.Info.DirectoryPath & "/dwn.txt", Nothing, Nothing, False, 999999, True)
            FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
            Dim radek As String = LineInput(1)
            FileClose(1)
            If New Version(radek) > New Version(verzeprogramu) Then
                If MsgBox("Byla nalezena novější verze " & radek & vbNewLine & "Chcete jí stáhnout a nainstalovat?", MsgBoxStyle.YesNo, "Kontrola aktualizací") = MsgBoxResult.Yes Then
                    My.Computer.Network.DownloadFile("http://updates.example/download/gmym.exe", My.Application.Info.DirectoryPath & "\gmym.exe", Nothing, Nothing, True, 999999, True)


                    Process.Start(My.Application.Info.DirectoryPath & "\gmym.exe")
                End If
            End If

            tslZpráva.Text = "Kontrola aktualizací dokončena"
        Catch ex As Exception
            FileClose(1)
            tslZpráva.Text = "CHYBA: Kontrolu aktualizací nelze dokončit"
        End Try
    End Sub

    Private Sub btnPoz1_Click(sender As Object, e As System.EventArgs) Handles btnPoz1.Click
        ' Same order as the other colour buttons: save the current note while its path is still
        ' set, then change the tint and the key, then open.
        UložitZměny()

        rtBox.BackColor = Color.FromArgb(255, 224, 224)
        colorka = "white"
        OtevřítPoznámku()
        KryptonHeader1.Values.Image = btnPoz1.Values.Image

    End Sub

    Private Sub btnPoz2_Click(sender As Object, e As System.EventArgs) Handles btnPoz2.Click
        ' Same order as btnPoz1. "yellow" is the key for the file, the stored name and
        ' Form1_Load's restore case.
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(255, 231, 224)
        colorka = "yellow"
        OtevřítPoznámku()
        KryptonHeader1.Values.Image = btnPoz2.Values.Image

    End Sub

    Private Sub btnPoz3_Click(sender As Object, e As System.EventArgs) Handles btnPoz3.Click
        ' Same order as btnPoz1, with the key "orange".
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(255, 242, 224)
        colorka = "orange"
        OtevřítPoznámku()
        KryptonHeader1.Values.Image = btnPoz3.Values.Image

    End Sub

    Private Sub btnPoz4_Click(sender As Object, e As System.EventArgs) Handles btnPoz4.Click
        ' Same order as btnPoz1, with the key "red". Its tint must match the "red" case in
        ' Form1_Load.
        UložitZměny()
        rtBox.BackColor = Color.FromArgb(254, 255, 224)
        colorka = "red"
        OtevřítPoznámku()
        KryptonHeader1.Values.Image = btnPoz4.Values.Image

    End Sub

End Class
