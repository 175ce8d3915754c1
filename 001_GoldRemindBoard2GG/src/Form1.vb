' Shows the current user's reminders for today on a small board and alternates a caption with the
' next birthday or name day entry. Timer1_Tick drives it: when the day changes or data.ini in the
' user's folder gets a newer write time, ReminderBoardCreator refills templistbox1 with today's
' data.ini sections and then calls Timer1_Tick again, which paints up to five headers from that
' list and sizes the window. Each tick also reads the numbered SN entries of dataS.ini, sorts them
' together with today's MMDD key and shows the entry at or after today in KryptonHeader8.
' Form1_Load restores position, width, opacity and palette from set.ini, and FormClosing writes
' position and width back. A context menu item starts the main program from the same folder.
Imports System.IO

Public Class Form1
    ''' <summary>
    ''' Day for which templistbox1 was last built; Timer1_Tick rebuilds when Today differs, so the
    ''' list rolls over at midnight without a restart.
    ''' </summary>
    Dim tempdate As Date
    ''' <summary>
    ''' Write time of data.ini seen at the last build; any different value on a tick means the file
    ''' was saved again, and the list is rebuilt.
    ''' </summary>
    Dim posledníZápis As Date
    Dim zobrazeno As Integer

    'Ini o upomínkách
    Dim iniRemind As New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini")
    ''' <summary>
    ''' Settings in the program folder: GeneralGG holds this window's position, width, opacity,
    ''' OnTop, OnTask and UAC values, and General holds the palette style name.
    ''' </summary>
    Public ini As New workIni.IniReader(My.Application.Info.DirectoryPath & "\set.ini")
    ''' <summary>
    ''' Per-user file whose SN section holds entries under the keys no0, no1 and so on, read in
    ''' order until the first missing key.
    ''' </summary>
    Dim iniS As New workIni.IniReader(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\dataS.ini")


    'Subrutina kontroly seznamu upomínek
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Called by the timer, by Form1_Load and at the end of ReminderBoardCreator. A rebuild
        ' goes through ReminderBoardCreator, which calls back here with both markers already
        ' matching, so the nested call takes the Else branch and paints the headers; the sizing
        ' and caption code below then runs in the nested call and again in this one.
        Dim text As String

        'Nový den? - Provést znova seznam upomínek?
        If tempdate <> Today Or posledníZápis <> My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini").LastWriteTime Then
            ' Both markers are stored before the rebuild; if they were set afterwards, the nested
            ' call from ReminderBoardCreator would still see a mismatch, and the two methods would
            ' keep calling each other.
            tempdate = Today
            posledníZápis = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini").LastWriteTime
            ReminderBoardCreator()
        Else
            ' Headers 1 to 5 show items 0 to 4 of templistbox1, one item per header; a header with
            ' no item is cleared, given the iko_nen icon and hidden.
            If templistbox1.Items.Count > 0 Then
                KryptonHeader1.Text = templistbox1.Items(0)
                Try
                    ' The heading is the data.ini section name, and that section's Priority value
                    ' picks the icon and the second back colour. Any other value, including the
                    ' empty default, gets iko_nen and grey (230, 230, 230). An exception from the
                    ' read or the assignments is swallowed, and the header is shown anyway.
                    text = iniRemind.ReadString(KryptonHeader1.Values.Heading, "Priority", "")
                    If text = "Nízká" Then
                        KryptonHeader1.Values.Image = My.Resources.iko_niz
                        KryptonHeader1.StateCommon.Back.Color2 = Color.FromArgb(198, 218, 255)
                    ElseIf text = "Normální" Then
                        KryptonHeader1.Values.Image = My.Resources.iko_nor
                        KryptonHeader1.StateCommon.Back.Color2 = Color.FromArgb(199, 189, 255)
                    ElseIf text = "Vysoká" Then
                        KryptonHeader1.Values.Image = My.Resources.iko_vys
                        KryptonHeader1.StateCommon.Back.Color2 = Color.FromArgb(225, 176, 255)
                    ElseIf text = "Nejvyšší" Then
                        KryptonHeader1.Values.Image = My.Resources.iko_nej
                        KryptonHeader1.StateCommon.Back.Color2 = Color.FromArgb(255, 166, 255)
                    ElseIf text = "Žádná" Then
                        KryptonHeader1.Values.Image = My.Resources.iko_zad
                        KryptonHeader1.StateCommon.Back.Color2 = Color.FromArgb(209, 246, 255)
                    Else
                        KryptonHeader1.Values.Image = My.Resources.iko_nen
                        KryptonHeader1.StateCommon.Back.Color2 = Color.FromArgb(230, 230, 230)
                    End If
                Catch ex As Exception
                End Try
                KryptonHeader1.Visible = True
            Else
                KryptonHeader1.Text = ""
                KryptonHeader1.Values.Image = My.Resources.iko_nen
                KryptonHeader1.Visible = False
            End If

            ' The blocks for headers 2 to 5 repeat the first one with the next index, so a change
            ' to the priority names, icons or colours has to be made in all five.
            If templistbox1.Items.Count > 1 Then
                KryptonHeader2.Text = templistbox1.Items(1)
                Try
                    text = iniRemind.ReadString(KryptonHeader2.Values.Heading, "Priority", "")
                    If text = "Nízká" Then
                        KryptonHeader2.Values.Image = My.Resources.iko_niz
                        KryptonHeader2.StateCommon.Back.Color2 = Color.FromArgb(198, 218, 255)
                    ElseIf text = "Normální" Then
                        KryptonHeader2.Values.Image = My.Resources.iko_nor
                        KryptonHeader2.StateCommon.Back.Color2 = Color.FromArgb(199, 189, 255)
                    ElseIf text = "Vysoká" Then
                        KryptonHeader2.Values.Image = My.Resources.iko_vys
                        KryptonHeader2.StateCommon.Back.Color2 = Color.FromArgb(225, 176, 255)
                    ElseIf text = "Nejvyšší" Then
                        KryptonHeader2.Values.Image = My.Resources.iko_nej
                        KryptonHeader2.StateCommon.Back.Color2 = Color.FromArgb(255, 166, 255)
                    ElseIf text = "Žádná" Then
                        KryptonHeader2.Values.Image = My.Resources.iko_zad
                        KryptonHeader2.StateCommon.Back.Color2 = Color.FromArgb(209, 246, 255)
                    Else
                        KryptonHeader2.Values.Image = My.Resources.iko_nen
                        KryptonHeader2.StateCommon.Back.Color2 = Color.FromArgb(230, 230, 230)
                    End If
                Catch ex As Exception

                End Try
                KryptonHeader2.Visible = True
            Else
                KryptonHeader2.Text = ""
                KryptonHeader2.Values.Image = My.Resources.iko_nen
                KryptonHeader2.Visible = False
            End If

            If templistbox1.Items.Count > 2 Then
                KryptonHeader3.Text = templistbox1.Items(2)
                Try
                    text = iniRemind.ReadString(KryptonHeader3.Values.Heading, "Priority", "")
                    If text = "Nízká" Then
                        KryptonHeader3.Values.Image = My.Resources.iko_niz
                        KryptonHeader3.StateCommon.Back.Color2 = Color.FromArgb(198, 218, 255)
                    ElseIf text = "Normální" Then
                        KryptonHeader3.Values.Image = My.Resources.iko_nor
                        KryptonHeader3.StateCommon.Back.Color2 = Color.FromArgb(199, 189, 255)
                    ElseIf text = "Vysoká" Then
                        KryptonHeader3.Values.Image = My.Resources.iko_vys
                        KryptonHeader3.StateCommon.Back.Color2 = Color.FromArgb(225, 176, 255)
                    ElseIf text = "Nejvyšší" Then
                        KryptonHeader3.Values.Image = My.Resources.iko_nej
                        KryptonHeader3.StateCommon.Back.Color2 = Color.FromArgb(255, 166, 255)
                    ElseIf text = "Žádná" Then
                        KryptonHeader3.Values.Image = My.Resources.iko_zad
                        KryptonHeader3.StateCommon.Back.Color2 = Color.FromArgb(209, 246, 255)
                    Else
                        KryptonHeader3.Values.Image = My.Resources.iko_nen
                        KryptonHeader3.StateCommon.Back.Color2 = Color.FromArgb(230, 230, 230)
                    End If
                Catch ex As Exception
                End Try
                KryptonHeader3.Visible = True
            Else
                KryptonHeader3.Text = ""
                KryptonHeader3.Values.Image = My.Resources.iko_nen
                KryptonHeader3.Visible = False
            End If

            If templistbox1.Items.Count > 3 Then
                KryptonHeader4.Text = templistbox1.Items(3)
                Try
                    text = iniRemind.ReadString(KryptonHeader4.Values.Heading, "Priority", "")
                    If text = "Nízká" Then
                        KryptonHeader4.Values.Image = My.Resources.iko_niz
                        KryptonHeader4.StateCommon.Back.Color2 = Color.FromArgb(198, 218, 255)
                    ElseIf text = "Normální" Then
                        KryptonHeader4.Values.Image = My.Resources.iko_nor
                        KryptonHeader4.StateCommon.Back.Color2 = Color.FromArgb(199, 189, 255)
                    ElseIf text = "Vysoká" Then
                        KryptonHeader4.Values.Image = My.Resources.iko_vys
                        KryptonHeader4.StateCommon.Back.Color2 = Color.FromArgb(225, 176, 255)
                    ElseIf text = "Nejvyšší" Then
                        KryptonHeader4.Values.Image = My.Resources.iko_nej
                        KryptonHeader4.StateCommon.Back.Color2 = Color.FromArgb(255, 166, 255)
                    ElseIf text = "Žádná" Then
                        KryptonHeader4.Values.Image = My.Resources.iko_zad
                        KryptonHeader4.StateCommon.Back.Color2 = Color.FromArgb(209, 246, 255)
                    Else
                        KryptonHeader4.Values.Image = My.Resources.iko_nen
                        KryptonHeader4.StateCommon.Back.Color2 = Color.FromArgb(230, 230, 230)
                    End If
                Catch ex As Exception
                End Try
                KryptonHeader4.Visible = True
            Else
                KryptonHeader4.Text = ""
                KryptonHeader4.Values.Image = My.Resources.iko_nen
                KryptonHeader4.Visible = False
            End If

            If templistbox1.Items.Count > 4 Then
                KryptonHeader5.Text = templistbox1.Items(4)
                Try
                    text = iniRemind.ReadString(KryptonHeader5.Values.Heading, "Priority", "")
                    If text = "Nízká" Then
                        KryptonHeader5.Values.Image = My.Resources.iko_niz
                        KryptonHeader5.StateCommon.Back.Color2 = Color.FromArgb(198, 218, 255)
                    ElseIf text = "Normální" Then
                        KryptonHeader5.Values.Image = My.Resources.iko_nor
                        KryptonHeader5.StateCommon.Back.Color2 = Color.FromArgb(199, 189, 255)
                    ElseIf text = "Vysoká" Then
                        KryptonHeader5.Values.Image = My.Resources.iko_vys
                        KryptonHeader5.StateCommon.Back.Color2 = Color.FromArgb(225, 176, 255)
                    ElseIf text = "Nejvyšší" Then
                        KryptonHeader5.Values.Image = My.Resources.iko_nej
                        KryptonHeader5.StateCommon.Back.Color2 = Color.FromArgb(255, 166, 255)
                    ElseIf text = "Žádná" Then
                        KryptonHeader5.Values.Image = My.Resources.iko_zad
                        KryptonHeader5.StateCommon.Back.Color2 = Color.FromArgb(209, 246, 255)
                    Else
                        KryptonHeader5.Values.Image = My.Resources.iko_nen
                        KryptonHeader5.StateCommon.Back.Color2 = Color.FromArgb(230, 230, 230)
                    End If
                Catch ex As Exception
                End Try
                KryptonHeader5.Visible = True
            Else
                KryptonHeader5.Text = ""
                KryptonHeader5.Values.Image = My.Resources.iko_nen
                KryptonHeader5.Visible = False
            End If

            If templistbox1.Items.Count > 5 Then
                ' KryptonHeader6 gets no text here; it only appears when there are more than five
                ' items, and then it sets the tallest height below.
                KryptonHeader6.Visible = True
            Else
                KryptonHeader6.Visible = False
            End If
        End If
        'Pozice headeru u maximalní velikosti
        If KryptonHeader6.Visible = True Then
            ' Height grows by 32 pixels per visible header, from 92 with one header or none to 252
            ' with KryptonHeader6. The checks go from the bottom header up, so the lowest visible
            ' one decides; with three items, header 3 is the lowest shown and the limit is 156.
            Me.MaximumSize = New Size(260, 252)
        ElseIf KryptonHeader5.Visible = True Then
            Me.MaximumSize = New Size(260, 220)
        ElseIf KryptonHeader4.Visible = True Then
            Me.MaximumSize = New Size(260, 188)
        ElseIf KryptonHeader3.Visible = True Then
            Me.MaximumSize = New Size(260, 156)
        ElseIf KryptonHeader2.Visible = True Then
            Me.MaximumSize = New Size(260, 124)
        ElseIf KryptonHeader1.Visible = True Then
            Me.MaximumSize = New Size(260, 92)
        ElseIf KryptonHeader1.Visible = False Then
            Me.MaximumSize = New Size(260, 92)
        End If

        ' Minimum and maximum heights are equal, so the user can only change the width, between
        ' 120 and 260 pixels.
        Me.MinimumSize = New Size(120, Me.MaximumSize.Height)

        'Zobrazit svátek
        Dim svátky As New ListBox
        ' dateday becomes today's key in MMDD form. For 5 March, month 3 is below 10 and becomes
        ' "03", and day 5 adds "05", giving "0305". The zero padding keeps the key comparable as
        ' text with the entries, and the comparisons with 10 convert the string back to a number.
        Dim dateday As String
        dateday = Today.Month

        If dateday < 10 Then
            dateday = "0" & Today.Month
        Else
            dateday = Today.Month
        End If
        If Today.Day < 10 Then
            dateday = dateday & "0" & Today.Day
        Else
            dateday = dateday & Today.Day
        End If

        ' The key goes in among the entries so that, after sorting, its position marks today in
        ' calendar order.
        svátky.Items.Add(dateday)

        Dim i As Integer
        ' Reads no0 up to no999; the default text marks a missing key, so the first gap or read
        ' error ends the list and any higher numbers are never read.
        For i = 0 To 999
            Try
                text = iniS.ReadString("SN", "no" & i.ToString, "EscapeFromThis")
                If text = "EscapeFromThis" Then
                    Exit For
                Else
                    svátky.Items.Add(text)
                End If
            Catch ex As Exception
                Exit For
            End Try
        Next

        ' Setting Sorted after adding sorts the items as text. The entries begin with MMDD, so
        ' this gives calendar order within a year, and the bare four-character key sorts before
        ' any entry of the same day.
        svátky.Sorted = True

        ' volano marks the wrap to the start of the list, so the loop ends even when reading that
        ' first entry throws.
        Dim volano As Boolean = False
        For i = 0 To svátky.Items.Count - 1
            Try
                ' svátky is sorted and holds today's key "MMDD" among the entries. After the key is
                ' removed, the item now at its index is the first entry dated today or later.
                If svátky.Items(i) = dateday Then
                    svátky.Items.RemoveAt(i)
                    ' If the key was the last item, no entry falls later in the year, so i goes
                    ' back to 0 and the year's earliest entry is shown. When the key was the only
                    ' item, the list is now empty, Items(0) throws and the exception is swallowed.
                    If i = svátky.Items.Count Then
                        i = 0
                        volano = True
                    End If
                    ' The caption alternates: a pass that finds "Dnešní upomínky:" replaces it
                    ' with the entry, and the next pass puts that caption back. When a rebuild
                    ' makes this code run twice in one tick, the caption flips twice.
                    If KryptonHeader8.Text = "Dnešní upomínky:" Then
                        ' Characters 2–3 are the day and 0–1 the month, followed by " má " and the
                        ' text from index 7 on. For an entry starting "0305" with the name Jan
                        ' from index 7, this gives "05.03. má Jan". The letter at index 5 then
                        ' picks the ending.
                        KryptonHeader8.Text = svátky.Items(i).ToString.Substring(2, 2) & "." & svátky.Items(i).ToString.Substring(0, 2) & ". má " & svátky.Items(i).ToString.Remove(0, 7)
                        If svátky.Items(i).ToString.Substring(5, 1) = "N" Then
                            KryptonHeader8.Text = KryptonHeader8.Text & " narozeniny"
                        ElseIf svátky.Items(i).ToString.Substring(5, 1) = "S" Then
                            KryptonHeader8.Text = KryptonHeader8.Text & " svátek"
                        Else
                            ' Removing three characters at index 6 drops " má", so "05.03. má Jan"
                            ' becomes "05.03. Jan".
                            KryptonHeader8.Text = KryptonHeader8.Text.Remove(6, 3)
                        End If
                    Else
                        KryptonHeader8.Text = "Dnešní upomínky:"
                    End If
                    Exit For
                End If
            Catch ex As Exception

            End Try

            ' Only reached after an exception, since a matched key leaves through Exit For; with
            ' volano set, no further items are tried.
            If volano = True Then Exit For
        Next
    End Sub

    ''' <summary>
    ''' Opacity is stored as a percentage, so 80 gives 0.8. OnTop and OnTask are strings that Visual
    ''' Basic converts to Boolean, and width is read back while the height is left to Timer1_Tick's
    ''' limits.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Pozice
        Me.Location = New Point(ini.ReadInteger("GeneralGG", "LocX", 150), ini.ReadInteger("GeneralGG", "LocY", 150))
        ' Only the top-left corner is checked, against the working area's width and height; a
        ' corner outside that range puts the window at (100, 300).
        If Me.Location.X < 0 Or Me.Location.X > My.Computer.Screen.WorkingArea.Width Or Me.Location.Y < 0 Or Me.Location.Y > My.Computer.Screen.WorkingArea.Height Then
            Me.Location = New Point(100, 300)
        End If
        'Průhlednost
        Me.Opacity = ini.ReadInteger("GeneralGG", "Opac", 100) / 100
        'OnTop
        Me.TopMost = ini.ReadString("GeneralGG", "OnTop", "False")
        'OnTask
        Me.ShowInTaskbar = ini.ReadString("GeneralGG", "OnTask", "False")
        'Šířka
        Me.Size = New Size(ini.ReadInteger("GeneralGG", "Wid", 260), Me.Size.Height)

        'Styl KryptonPalette1
        Dim Styl As String
        ' The style name comes from the General section rather than GeneralGG; "2003 Office" maps
        ' to ProfessionalSystem and "System" to Global, and a name not listed leaves the palette
        ' as set in the designer.
        Styl = ini.ReadString("General", "GrStyle", "2010 Blue")
        If Styl = "2007 Blue" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Blue
        ElseIf Styl = "2007 Silver" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Silver
        ElseIf Styl = "2007 Black" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2007Black
        ElseIf Styl = "2010 Blue" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Blue
        ElseIf Styl = "2010 Silver" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Silver
        ElseIf Styl = "2010 Black" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Office2010Black
        ElseIf Styl = "2003 Office" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.ProfessionalSystem
        ElseIf Styl = "SparkleBlue" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.SparkleBlue
        ElseIf Styl = "System" Then
            KryptonPalette1.BasePaletteMode = ComponentFactory.Krypton.Toolkit.PaletteMode.Global
        End If

        'Vytvoření složky pro čtení dat
        Try
            ' The per-user folder holds data.ini and dataS.ini and is created before either is
            ' read; errors are ignored.
            My.Computer.FileSystem.CreateDirectory(My.Application.Info.DirectoryPath & "\" & My.User.Name)
        Catch ex As Exception
        End Try

        'Upomínky
        ReminderBoardCreator()
        ' tempdate still holds its default while ReminderBoardCreator runs above, so the tick it
        ' calls rebuilds once more and stores both markers itself; these lines store the same
        ' values again.
        tempdate = Today
        posledníZápis = My.Computer.FileSystem.GetFileInfo(My.Application.Info.DirectoryPath & "\" & My.User.Name & "\data.ini").LastWriteTime

        ' A last pass paints the headers, window size and caption from the finished list.
        Timer1_Tick(Nothing, Nothing)

    End Sub
    'Vytvoření upomínek kalendáře
    Public Sub ReminderBoardCreator()
        ' The list is emptied first, so each build lists only the sections stored now.
        templistbox1.Items.Clear()

        ' Fills templistbox1 with the name of each data.ini section whose Date value equals today,
        ' in the order GetSectionNames returns them, which is the order the headers show them. It
        ' ends by calling Timer1_Tick, which finds the markers already stored and paints from the
        ' new list.
        Dim měsícDen As String() = New String(1) {}
        Dim datum As Date

        For i As Integer = 0 To iniRemind.GetSectionNames.Count - 1
            If iniRemind.GetSectionNames.Count = 0 Then Exit Sub
            Try
                ' A section whose Date does not convert is skipped; the later sections are still
                ' listed.
                datum = iniRemind.ReadString(iniRemind.GetSectionNames(i), "Date", Nothing)
            Catch ex As Exception
                Continue For
            End Try
            ' The converted value must equal today at midnight, so a Date value that carries a
            ' time of day does not match.
            If datum = Today Then
                If datum.Month < 10 Then
                    měsícDen(0) = "0" & datum.Month
                Else
                    měsícDen(0) = datum.Month
                End If
                If datum.Day < 10 Then
                    měsícDen(1) = "0" & datum.Day
                Else
                    měsícDen(1) = datum.Day
                End If

                templistbox1.Items.Add(iniRemind.GetSectionNames(i))
            End If
        Next
        ' Timer1_Tick must have stored its markers before calling here, or this call would start
        ' another rebuild.
        Timer1_Tick(Nothing, Nothing)

    End Sub

    Private Sub ButtonSpecAny4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    Private Sub ButtonSpecAny6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub ButtonSpecAny5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny5.Click

    End Sub

    ''' <summary>
    ''' Saves the values Form1_Load reads back: position and width under GeneralGG. Opacity and the
    ''' OnTop and OnTask flags are only read, never written here.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ini.Write("GeneralGG", "LocX", Me.Location.X)
        ini.Write("GeneralGG", "LocY", Me.Location.Y)
        ini.Write("GeneralGG", "Wid", Me.Size.Width)
    End Sub
    ''' <summary>
    ''' Closing goes through FormClosing, so the position and width are saved.
    ''' </summary>
    Private Sub KryptonContextMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem1.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Reuses the header button's handler, so both ways start the main program with the same UAC
    ''' choice.
    ''' </summary>
    Private Sub KryptonContextMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KryptonContextMenuItem2.Click
        ButtonSpecAny6_Click_1(Nothing, Nothing)
    End Sub
    Private Sub ButtonSpecAny6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonSpecAny6.Click
        Try
            ' The stored UAC string is converted to Boolean for the comparison with True; a value
            ' that does not convert throws and ends in the message box below, as does a failed
            ' start of either executable.
            If ini.ReadString("GeneralGG", "UAC", "False") = True Then
                Process.Start(My.Application.Info.DirectoryPath & "\Gold! RemindBoard_UAC.exe")
            Else
                Process.Start(My.Application.Info.DirectoryPath & "\Gold! RemindBoard.exe")
            End If

        Catch ex As Exception
            ' The message shows the exception text, with the form's caption as the title.
            ComponentFactory.Krypton.Toolkit.KryptonMessageBox.Show("Vyskytl se problém při spouštění hlavního programu: " & ex.Message, Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Builds the same list as Timer1_Tick, finds today's key and shows the entry that follows it
    ''' in a message box.
    ''' </summary>
    Private Sub timLoadSvátky_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles timLoadSvátky.Tick
        Dim svátky As New ListBox
        ' Sorted is set before any item is added here, so each item is inserted in its place and
        ' the order matches the list in Timer1_Tick.
        svátky.Sorted = True
        svátky.Items.Clear()

        Dim dateday As String
        dateday = Today.Month

        If dateday < 10 Then
            dateday = "0" & Today.Month
        Else
            dateday = Today.Month
        End If
        If Today.Day < 10 Then
            dateday = dateday & "0" & Today.Day
        Else
            dateday = dateday & Today.Day
        End If

        svátky.Items.Add(dateday)
        Dim i As Integer
        Dim text As String
        For i = 0 To 999
            Try
                text = iniS.ReadString("SN", "no" & i.ToString, "EscapeFromThis")
                If text = "EscapeFromThis" Then
                    Exit For
                Else
                    svátky.Items.Add(text)
                End If
            Catch ex As Exception
                Exit For
            End Try

        Next
        Dim mazat As Integer

        For i = 0 To svátky.Items.Count - 1
            If svátky.Items(i) = dateday Then
                mazat = i
                svátky.Items.RemoveAt(i)
                ' After RemoveAt, index i holds the entry that followed the key; there is no wrap
                ' to the first item, unlike Timer1_Tick.
                MsgBox(svátky.Items(i))
                Exit For
            End If
        Next

    End Sub

    Private Sub KryptonHeader8_Click(sender As Object, e As EventArgs) Handles KryptonHeader8.Click

    End Sub
End Class
