Public Class AktivacniDialog

    Dim pořadí As Integer = 1
    Dim pin As String
    Public intProgressBar As Integer = 1 'do 200
    Dim booOdejít As Boolean = False
    ''' <summary>
    ''' The settings file lives in the Windows system folder. The same path is built again in
    ''' KryptonButton2_Click, so both places must change together.
    ''' </summary>
    Dim ini As New workIni.IniReader(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\" & "myGold.ini") 'MQ

    Dim SprávnéÚdaje As Boolean = False


    ''' <summary>
    ''' Closing is refused while the bar is below 200 unless booOdejít was set by the skip button or
    ''' a successful activation. Every close attempt below 200, refused or not, also sets the bar
    ''' back to 1, so the whole wait starts over.
    ''' </summary>
    Private Sub AktivacniDialog_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If intProgressBar < 200 Then 'zatím není zobrazeno tlačítko přeskočit
            If booOdejít = False Then   'nesmí odejít bez přeskočení
                e.Cancel = True
            End If
            intProgressBar = 1
        End If
    End Sub

    ''' <summary>
    ''' intProgressBar is an Integer, so += 0.8 is rounded back to a whole number. For example, 1 +
    ''' 0.8 = 1.8 becomes 2, so the bar grows by one pixel per tick. At 75 ms per tick, going from 1
    ''' past 200 takes about 200 ticks, roughly 15 seconds. The last width matches the 200-pixel
    ''' design width of KryptonPanel6.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        If intProgressBar > 200 Then
            Timer1.Enabled = False
            KryptonPanel6.Visible = False
            KryptonButton3.Visible = True
        Else
            intProgressBar += 0.8
            KryptonPanel6.Size = New System.Drawing.Size(intProgressBar, KryptonPanel6.Size.Height)
        End If
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("mailto:aktivace@mail.example")
    End Sub

    ''' <summary>
    ''' This clears every slot and the pin, so entry starts again from the first slot.
    ''' </summary>
    Private Sub KryptonButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton1.Click
        pin = "" : pořadí = 1
        PictureBox1.Image = Nothing
        PictureBox2.Image = Nothing
        PictureBox3.Image = Nothing
        PictureBox4.Image = Nothing
        PictureBox5.Image = Nothing
    End Sub

    Private Sub KryptonButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton2.Click
        Dim strNazevProgramu As String = "Gold! MyMemory"
        Dim strVerze As String = "2.3"
        ' The key is compared with its dashes included, so the mask literals must stay part of
        ' Text. The pin must hold the five codes in exact click order. An empty or partial pin
        ' never matches.
        If označeníprogramu.Text = "1321-0391-1518" And pin = "0237291588" Then
            SprávnéÚdaje = True
        ElseIf označeníprogramu.Text = "0024-0012-2009" And pin = "1515881515" Then
            SprávnéÚdaje = True
        End If
        If SprávnéÚdaje = True Then

            Try
                ' The file is created with placeholder text when missing, before any INI entry is
                ' written. Writing to the system folder can be refused without administrator
                ' rights. That failure lands in the Catch below, which shows the same message as a
                ' failed read-back.
                If My.Computer.FileSystem.FileExists(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\" & "myGold.ini") = False Then 'MQ
                    My.Computer.FileSystem.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.System) & "\" & "myGold.ini", "fileCreated", False) 'MQ for ex.
                End If
                ini.Write(strNazevProgramu, "verze", strVerze)
                ini.Write(strNazevProgramu, "path", My.Application.Info.DirectoryPath)
                ini.Write("ActDate", označeníprogramu.Text, pin) 'pin je hodnota - označení programu je název klíče
                ' Only a read-back equal to pin counts as success. Only success sets booOdejít and
                ' lets Close get past the FormClosing check.
                If ini.ReadString("ActDate", označeníprogramu.Text, "") = pin Then
                    MsgBox("Aktivace úspěšně dokončena. Děkuji")
                    booOdejít = True
                    Me.Close()
                Else
                    MsgBox("Pokus o zápis aktivačnícha dat selhal")
                    ' The form's design height is under 500, so this grows it once to reveal the
                    ' help panel, which sits below the visible area at y 315. Moving the window up
                    ' by 160 keeps the taller window on screen. A second failure leaves size and
                    ' position alone.
                    If Me.Size.Height < 500 Then
                        Me.Location = New System.Drawing.Point(Me.Location.X, Me.Location.Y - 160)
                        Me.Size = New System.Drawing.Size(501, 577)
                    End If
                End If
            Catch ex As Exception
                MsgBox("Pokus o zápis aktivačnícha dat selhal")
                If Me.Size.Height < 500 Then
                    Me.Location = New System.Drawing.Point(Me.Location.X, Me.Location.Y - 160)
                    Me.Size = New System.Drawing.Size(501, 577)
                End If
            End Try


        Else
            MsgBox("Zadané údaje nejsou správné. Zkuste to prosím znovu")
        End If
    End Sub

    Private Sub KryptonButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton3.Click
        booOdejít = True
        Me.Close()
    End Sub

    Private Sub KryptonButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton4.Click
        ' pořadí is the next free slot, 1 to 5. Each symbol button fills that slot and appends its
        ' own two-digit code to pin. Five clicks therefore give a 10-character pin. Once pořadí
        ' reaches 6, further clicks do nothing until KryptonButton1 resets it.
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton4.Values.Image
            pořadí += 1
            pin += "29"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton4.Values.Image
            pořadí += 1
            pin += "29"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton4.Values.Image
            pořadí += 1
            pin += "29"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton4.Values.Image
            pořadí += 1
            pin += "29"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton4.Values.Image
            pořadí += 1
            pin += "29"
        End If
    End Sub

    Private Sub KryptonButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton5.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton5.Values.Image
            pořadí += 1
            pin += "88"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton5.Values.Image
            pořadí += 1
            pin += "88"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton5.Values.Image
            pořadí += 1
            pin += "88"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton5.Values.Image
            pořadí += 1
            pin += "88"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton5.Values.Image
            pořadí += 1
            pin += "88"
        End If
    End Sub

    Private Sub KryptonButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton6.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton6.Values.Image
            pořadí += 1
            pin += "02"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton6.Values.Image
            pořadí += 1
            pin += "02"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton6.Values.Image
            pořadí += 1
            pin += "02"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton6.Values.Image
            pořadí += 1
            pin += "02"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton6.Values.Image
            pořadí += 1
            pin += "02"
        End If
    End Sub

    Private Sub KryptonButton7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton7.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton7.Values.Image
            pořadí += 1
            pin += "46"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton7.Values.Image
            pořadí += 1
            pin += "46"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton7.Values.Image
            pořadí += 1
            pin += "46"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton7.Values.Image
            pořadí += 1
            pin += "46"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton7.Values.Image
            pořadí += 1
            pin += "46"
        End If
    End Sub

    Private Sub KryptonButton8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton8.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton8.Values.Image
            pořadí += 1
            pin += "37"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton8.Values.Image
            pořadí += 1
            pin += "37"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton8.Values.Image
            pořadí += 1
            pin += "37"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton8.Values.Image
            pořadí += 1
            pin += "37"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton8.Values.Image
            pořadí += 1
            pin += "37"
        End If
    End Sub

    Private Sub KryptonButton9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton9.Click
        If pořadí = 1 Then
            PictureBox1.Image = KryptonButton9.Values.Image
            pořadí += 1
            pin += "15"
        ElseIf pořadí = 2 Then
            PictureBox2.Image = KryptonButton9.Values.Image
            pořadí += 1
            pin += "15"
        ElseIf pořadí = 3 Then
            PictureBox3.Image = KryptonButton9.Values.Image
            pořadí += 1
            pin += "15"
        ElseIf pořadí = 4 Then
            PictureBox4.Image = KryptonButton9.Values.Image
            pořadí += 1
            pin += "15"
        ElseIf pořadí = 5 Then
            PictureBox5.Image = KryptonButton9.Values.Image
            pořadí += 1
            pin += "15"
        End If
    End Sub

    Private Sub KryptonLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.EventArgs) Handles KryptonLinkLabel1.LinkClicked
        Try
            ' Process.Start throws when no program is associated with mailto. The message is shown
            ' instead of an unhandled error.
            System.Diagnostics.Process.Start("mailto:aktivace@mail.example")
        Catch ex As Exception
            MsgBox("Nepodařilo se spustit asociovaného emailového klienta")
        End Try

    End Sub

    Private Sub AktivacniDialog_GiveFeedback(ByVal sender As Object, ByVal e As System.Windows.Forms.GiveFeedbackEventArgs) Handles Me.GiveFeedback

    End Sub

    Private Sub AktivacniDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' DoWork is empty, so the worker ends at once and does not take part in the wait.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub

    Private Sub Panel5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub


    Private Sub KryptonButton10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonButton10.Click
        ' This is the same one-time enlargement as after a failed write, but to 494 by 561. The
        ' height check makes repeated clicks do nothing.
        If Me.Size.Height < 500 Then
            Me.Location = New System.Drawing.Point(Me.Location.X, Me.Location.Y - 160)
            Me.Size = New System.Drawing.Size(494, 561)
        End If
    End Sub

    Private Sub AktivacniDialog_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork

    End Sub

    Private Sub Panel3_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs)

    End Sub
End Class
