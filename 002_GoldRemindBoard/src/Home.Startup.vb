Imports System.ComponentModel
Imports System.Windows.Forms.Keys
Imports Microsoft.Win32
Imports Microsoft.WindowsAPICodePack.Taskbar
Imports ComponentFactory.Krypton.Toolkit
Partial Public Class Home
    Inherits KryptonForm

    Sub KontrolaAktualizace()
        Try
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn.txt") = True Then My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            My.Computer.Network.DownloadFile("http://remindboard.example/aktual/vergrb.txt", My.Application.Info.DirectoryPath & "\dwn", Nothing, Nothing, False, 99999, True)
            If My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\dwn") = True Then My.Computer.FileSystem.RenameFile(My.Application.Info.DirectoryPath & "\dwn", "dwn.txt")
            Try
                FileOpen(1, My.Application.Info.DirectoryPath & "\dwn.txt", OpenMode.Input)
                netverze = LineInput(1)
                FileClose(1)
            Catch ex As Exception
                FileClose(1)
                netverze = "0.01"
                Invoke(Sub() HbtnAktualNelze.Visible = True)
            End Try
        Catch ex As Exception
            netverze = "0.01"
            Try
                My.Computer.FileSystem.DeleteFile(My.Application.Info.DirectoryPath & "\dwn.txt")
            Catch ex1 As Exception
            End Try
        End Try
    End Sub

    Sub KontrolaAktivace()
        Dim str As String = ini.ReadString("Activate", "Key", "0100-1000-0000-1111")
        Try
            str = str.Replace("-", "")
            str = Int(str.Remove(0, 2)) / Int(str.Substring(0, 2))
            If str.Length = 11 Then
                str = "0" & str
            ElseIf str.Length = 10 Then
                str = "00" & str
            ElseIf str.Length = 9 Then
                str = "000" & str
            End If
            str = str.Substring(8, 4)
            If str = oznaceniprogramu Or str = "9999" Then
                aktivováno = True
            Else
                aktivováno = False
            End If
        Catch ex As Exception
            aktivováno = False
        End Try
    End Sub

    Private Sub KryptonButton2_Click(sender As Object, e As EventArgs)
        HbtnAktivace.Style = PaletteButtonStyle.FormClose
    End Sub

    Private Sub KryptonButton5_Click(sender As Object, e As EventArgs)
        ProgramForm.ShowDialog()
    End Sub

    Private Sub HbtnAktualizace_Click(sender As Object, e As EventArgs) Handles HbtnAktualizace.Click
        If KryptonMessageBox.Show("Novější verze je k dispozici. Chcete ji stáhnout?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Dim webBrowser1 As New WebBrowser()
            webBrowser1.Url = New System.Uri("http://remindboard.example/download/grb.exe")
        End If
    End Sub

    Private Sub bgwAktualizaceAktivac_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bgwAktualizaceAktivac.DoWork
        KontrolaAktualizace()
        KontrolaAktivace()
    End Sub

    Private Sub bgwAktualizaceAktivac_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles bgwAktualizaceAktivac.RunWorkerCompleted
        If netverze > pcverze Then
            HbtnAktualizace.Visible = True
        ElseIf netverze = "0.01" Then
            HbtnAktualNelze.Visible = True
        End If

        ProgramForm.lblNejnovějšíVerze.Text = "Nejnovější verze: " & netverze
        If Not aktivováno Then
            timNeaktivováno.Enabled = True
            ProgramForm.HbtnAktivaceOnline.Visible = True
            ProgramForm.gbOnlineAktivace.Enabled = True
            ProgramForm.gbOfflineAktivace.Enabled = True
            ProgramForm.lblAktivováno.Visible = False
        Else
            HbtnAktivace.Visible = False
            ProgramForm.gbOnlineAktivace.Enabled = False
            ProgramForm.gbOfflineAktivace.Enabled = False
            ProgramForm.lblAktivováno.Visible = True
        End If
    End Sub

    Private Sub HbtnAktivace_Click(sender As Object, e As EventArgs) Handles HbtnAktivace.Click
        InternCommand = "Aktivace"
        ProgramForm.ShowDialog()
    End Sub

    Private Sub HbtnAktualNelze_Click(sender As Object, e As EventArgs) Handles HbtnAktualNelze.Click
        If KryptonMessageBox.Show("Nepodařilo se zkontrolovat aktualizaci." & vbNewLine & "Chcete přejít na web a ověřit aktuálnost tohoto programu?", Me.Text, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
            Try
                System.Diagnostics.Process.Start("http://remindboard.example")
            Catch ex As Exception
            End Try
        End If
    End Sub

    Private Sub niNotify_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles niNotify.MouseDoubleClick
        niNotify.Visible = False
        Me.Show()
        If ini.ReadString("General", "OnTask", "True") Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    Private Sub niNotify_Click(sender As Object, e As EventArgs) Handles niNotify.Click
        niNotify.Visible = False
        Me.Show()
        If ini.ReadString("General", "OnTask", "True") Then Me.ShowInTaskbar = True
        Me.WindowState = FormWindowState.Normal
    End Sub

    ''' <summary>
    ''' Once Home shows: the board is built, the jump list filled, the update and activation checks
    ''' start, and the jump list's "actme" opens the activation.
    ''' </summary>
    Private Sub Home_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        ReminderBoardCreator()
        zápsiJumplistu()
        bgwAktualizaceAktivac.RunWorkerAsync()
        If CommandInputArg = "actme" Then HbtnAktivace_Click(Nothing, Nothing)
    End Sub

    'Vytvoření tabule upomínek
    ''' <summary>
    ''' Lists every section of data.ini on the board, one panel a reminder in date order. The sorted
    ''' templistbox1 orders them by a "yyyyMMdd " prefix; with [General] Sep an item of today's date
    ''' alone stands before today's reminders. Panels left over are hidden.
    ''' </summary>
    Public Sub ReminderBoardCreator()
        templistbox1.Items.Clear()
        For Each název As String In iniRemind.GetSectionNames
            Dim datum As Date = Date.MaxValue
            Try
                datum = iniRemind.ReadString(název, "Date", "")
            Catch ex As Exception
            End Try
            templistbox1.Items.Add(datum.ToString("yyyyMMdd") & " " & název)
        Next
        KryptonHeaderGroup1.ValuesSecondary.Heading = "Počet aktivních upomínek: " & templistbox1.Items.Count
        If ini.ReadBoolean("General", "Sep", True) Then templistbox1.Items.Add(Today.ToString("yyyyMMdd") & " ")

        Dim panely As Panel() = {gp001, Panel1, Panel2, Panel3, Panel4, Panel5, Panel6, Panel7, Panel8, Panel9, Panel10, Panel11, Panel12, Panel13, Panel14, Panel15, Panel16, Panel17, Panel18, Panel19, Panel20, Panel21, Panel22, Panel23, Panel24}
        For i As Integer = 0 To panely.Length - 1
            Dim panel As Panel = panely(i)
            panel.Controls.Clear()
            RemoveHandler panel.Click, AddressOf Panel_Click
            panel.Visible = i < templistbox1.Items.Count
            If Not panel.Visible Then Continue For
            Dim název As String = templistbox1.Items(i).ToString.Remove(0, 9)
            panel.Tag = název
            panel.BackgroundImage = Nothing
            Dim lblNázev As New KryptonLabel With {.Dock = DockStyle.Fill, .AutoSize = False, .Text = název, .TextAlign = ContentAlignment.MiddleLeft, .ImageAlign = ContentAlignment.MiddleLeft, .BackColor = Color.Transparent}
            Dim lblDatum As New KryptonLabel With {.Dock = DockStyle.Right, .AutoSize = False, .Width = 90, .TextAlign = ContentAlignment.MiddleRight, .BackColor = Color.Transparent}
            If název = "" Then
                'Oddělovač s dnešním datem
                lblDatum.Text = Today.ToShortDateString
            Else
                lblDatum.Text = iniRemind.ReadString(název, "Date", "")
                lblNázev.Image = PrioritaIkona(iniRemind.ReadString(název, "Priority", ""))
                lblNázev.Padding = New Padding(20, 0, 0, 0)
                Dim progress As String = iniRemind.ReadString(název, "Progress", "")
                If progress <> "" Then panel.BackgroundImage = My.Resources.ResourceManager.GetObject("_2_" & progress)
                If templistbox1.Items(i).ToString.StartsWith(Today.ToString("yyyyMMdd")) Then
                    'Ikona dnešní upomínky zvolená ve form2: no1 … no4 je iko_dnes1 … iko_dnes4
                    Dim dnes As New PictureBox With {.Dock = DockStyle.Left, .Width = 24, .SizeMode = PictureBoxSizeMode.CenterImage, .BackColor = Color.Transparent}
                    dnes.Name = "iko_dnes" & ini.ReadString("General", "Ico", "no1").Substring(2)
                    dnes.Image = My.Resources.ResourceManager.GetObject(dnes.Name)
                    panel.Controls.Add(dnes)
                    AddHandler dnes.Click, AddressOf Panel_Click
                End If
                AddHandler panel.Click, AddressOf Panel_Click
                AddHandler lblNázev.Click, AddressOf Panel_Click
                AddHandler lblDatum.Click, AddressOf Panel_Click
            End If
            panel.Controls.Add(lblDatum)
            panel.Controls.Add(lblNázev)
            lblNázev.BringToFront()
        Next
    End Sub

    ''' <summary>The priority icon of a reminder, as the desktop widget shows it.</summary>
    Private Function PrioritaIkona(ByVal priorita As String) As Image
        Select Case priorita
            Case "Nízká" : Return My.Resources.iko_niz
            Case "Normální" : Return My.Resources.iko_nor
            Case "Vysoká" : Return My.Resources.iko_vys
            Case "Nejvyšší" : Return My.Resources.iko_nej
            Case "Žádná" : Return My.Resources.iko_zad
            Case Else : Return My.Resources.iko_nen
        End Select
    End Function

    ''' <summary>Picks the reminder of the panel clicked; lblUpomínka_TextChanged fills its details.</summary>
    Private Sub Panel_Click(sender As Object, e As EventArgs)
        Dim ovladač As Control = sender
        While TypeOf ovladač.Tag IsNot String
            ovladač = ovladač.Parent
        End While
        lblUpomínka.Text = ovladač.Tag
    End Sub

End Class
