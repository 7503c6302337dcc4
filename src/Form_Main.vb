' Creates a range of folders under a destination picked with a folder dialog, naming each one from
' the template in TXT_NomeCartella, where tags are swapped for the counter or for random digits,
' letters and symbols. Start reads the bounds and calls ToolMkdir, which makes one batch and then
' lets the Timer call it again until the end bound is reached. StartDir, EndDir and Percorso are
' shared between those calls, so Start must set them before the first batch. Stop halts the timer,
' and finishing resets the form.
Imports VB = Microsoft.VisualBasic

Public Class Form_Main

    ''' <summary>
    ''' Next counter to create; ToolMkdir moves it forward after each batch.
    ''' </summary>
    Dim StartDir As Integer
    Dim EndDir As Integer
    Dim Percorso As String
    ''' <summary>
    ''' Batch width; each timer-driven pass creates DirPerCiclo + 1 folders, because both For bounds
    ''' are inclusive.
    ''' </summary>
    Dim DirPerCiclo As Integer = 9
    Private Sub Ri_comincia()
        Btn_Sfoglia.Text = "Cambia Destinazione"
    End Sub
    Private Sub frm_Main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        VB.Randomize()
    End Sub
    Private Function RND_char() As String
        Dim ListaChar() As Char = {"a", "b", "c", "d", "e", "f", "g", "h", "i", "j", "k", "l", "m", "n", "o", "p", "q", "r", "s", "t", "u", "v", "w", "x", "y", "z"}
        ' Rnd is in [0, 1), so Int(26 * Rnd + 1) falls in 1..26, and subtracting 1 gives an index
        ' from 0 to 25.
        Return ListaChar(VB.Int((ListaChar.Length) * Rnd() + 1) - 1)
    End Function
    Private Function RND_num() As String
        Return VB.Int(10 * Rnd())
    End Function
    Private Function RND_spec() As String
        Dim ListaSpec() As Char = {"!", "£", "$", "%", "&", "(", ")", "=", "@", "#", "-", "_"}
        Return ListaSpec(VB.Int(ListaSpec.Length * Rnd() + 1) - 1)
    End Function
    ''' <summary>
    ''' Each random tag is replaced one occurrence at a time (count 1), so every occurrence gets its
    ''' own fresh character rather than all sharing one value.
    ''' </summary>
    Private Function FilterTags(ByVal original, ByVal contatore) As String
        original = original.Replace("@COUNT@", contatore)
        Do While InStr(original, "@09@") > 0
            original = Replace(original, "@09@", RND_num, , 1)
        Loop
        Do While InStr(original, "@az@") > 0
            original = Replace(original, "@az@", RND_char, , 1)
        Loop
        Do While InStr(original, "@AZ@") > 0
            original = Replace(original, "@AZ@", UCase(RND_char), , 1)
        Loop
        Do While InStr(original, "@$@") > 0
            original = Replace(original, "@$@", RND_spec, , 1)
        Loop
        Do While InStr(original, "@LOL@") > 0
            ' Picks 1 to 4 with equal chance, choosing a digit, a lowercase letter, an uppercase
            ' letter or a symbol for this single occurrence.
            Select Case VB.Int(4 * Rnd() + 1)
                Case 1
                    original = Replace(original, "@LOL@", RND_num, , 1)
                Case 2
                    original = Replace(original, "@LOL@", RND_char, , 1)
                Case 3
                    original = Replace(original, "@LOL@", UCase(RND_char), , 1)
                Case 4
                    original = Replace(original, "@LOL@", RND_spec, , 1)
            End Select
        Loop
        Return original
    End Function
    Private Sub ToolMkdir()
        ' Stops the timer so no tick can start another batch while this one runs; it is restarted
        ' only when more folders remain.
        Timer.Stop()
        Dim Formato = TXT_NomeCartella.Text
        Dim i As Integer
        Dim Dir As String
        ' With StartDir 0, EndDir 25 and DirPerCiclo 9, the passes create 0..9, then 10..19, and
        ' since 20 + 9 is not below 25 the last pass creates 20..25 and finishes.
        If StartDir + DirPerCiclo < EndDir Then
            For i = StartDir To StartDir + DirPerCiclo
                Dir = FilterTags(Formato, i)
                My.Computer.FileSystem.CreateDirectory(Percorso & Dir)
            Next
            ' After the For loop, i is one past the last created counter, so the next batch starts
            ' without repeating or skipping a number.
            StartDir = i
            Label_Contatore.Text = StartDir
            Timer.Start()
        Else
            For i = StartDir To EndDir
                Dir = FilterTags(Formato, i)
                My.Computer.FileSystem.CreateDirectory(Percorso & Dir)
            Next
            ' Finishing restores the progress bar, full opacity on both forms and the browse
            ' button caption before telling the user.
            Label_Contatore.Text = EndDir
            Btn_Stop.Enabled = False
            ProgressBar_Marquee.Style = ProgressBarStyle.Blocks
            Label_Destinazione.Text = ""
            Me.Opacity = 1
            Ri_comincia()
            Form_Opzioni.Opacity = 1
            MsgBox("Finito! Torna alla Fase 1!", MsgBoxStyle.Information, Text)
        End If
    End Sub
    Private Sub btnSfogliaDir(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Sfoglia.Click
        Dim result As DialogResult
        Dim ShowSfoglia As New FolderBrowserDialog
        ShowSfoglia.Description = "Scegli la destinazione."
        ShowSfoglia.ShowNewFolderButton = True
        result = ShowSfoglia.ShowDialog()    'Si apre la finestrella!
        If result = DialogResult.OK Then
            ' The trailing backslash lets ToolMkdir build each path by plain concatenation with
            ' the generated name.
            Percorso = ShowSfoglia.SelectedPath & "\"
            Label_Destinazione.Text = "Destinazione scelta: """ & Percorso & """"
            btn_start.Enabled = True
            TabControl1.SelectedIndex = 1
        End If
    End Sub

    Private Sub btnStart(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_start.Click
        ' Starting requires the @COUNT@ tag; otherwise it jumps to the name tab, focuses the box
        ' and warns instead.
        If InStr(TXT_NomeCartella.Text, "@COUNT@") > 0 Then
            ProgressBar_Marquee.Style = ProgressBarStyle.Marquee    'Fa cominciare la progressbar!
            btn_start.Enabled = False
            Btn_Stop.Enabled = True
            StartDir = Numeric_StartDir.Value ' Il valore iniziale è impostato!
            EndDir = Numeric_EndDir.Value 'Anche il valore finale è impostato!
            ToolMkdir()
        Else
            TabControl1.SelectedIndex = 1
            TXT_NomeCartella.Focus()
            MsgBox("@COUNT@ nel Nome Cartella è obbligatorio... Non scordarlo!", MsgBoxStyle.Exclamation, Text)
        End If
    End Sub

    Private Sub btnSTOP(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_Stop.Click
        Timer.Stop()
        Btn_Stop.Enabled = False
        ProgressBar_Marquee.Style = ProgressBarStyle.Blocks
        Label_Destinazione.Text = ""
        Me.Opacity = 1
        Form_Opzioni.Opacity = 1
        TabControl1.SelectedIndex = 0
        Ri_comincia()
        MsgBox("Creazione interrotta! Ricomincia dalla Fase 1.", MsgBoxStyle.Information, Text)
    End Sub
    Private Sub Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer.Tick
        ' Each tick runs the next batch; ToolMkdir itself decides whether to schedule another.
        ToolMkdir()
    End Sub
    Private Sub TrackBar_opacity_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar_opacity.Scroll
        ' The slider value is a percentage, so 80 becomes 0.8, applied to this form and
        ' Form_Opzioni alike.
        Me.Opacity = TrackBar_opacity.Value / 100
        Form_Opzioni.Opacity = TrackBar_opacity.Value / 100
    End Sub
    Private Sub btn_ScopriTAGs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn_ScopriTAGs.Click
        ' Places Form_Opzioni right next to this form's right edge, aligned with its top.
        Form_Opzioni.Top = Me.Top
        Form_Opzioni.Left = Me.Left + Me.Width
        Form_Opzioni.Show()
    End Sub
    Private Sub num_StartDir_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Numeric_StartDir.ValueChanged, Numeric_EndDir.ValueChanged
        ' Shared by both numeric boxes, so the end bound is raised to match whenever it falls
        ' below the start.
        If Numeric_EndDir.Value < Numeric_StartDir.Value Then
            Numeric_EndDir.Value = Numeric_StartDir.Value
        End If
    End Sub

    Private Sub txt_nomecartella_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TXT_NomeCartella.TextChanged
        Dim i As Integer
        ' These are the characters Windows forbids in folder names, stripped from the template as
        ' it is typed.
        Dim al As Char() = {"/", "\", ":", "*", "?", """", "<", ">", "|"}
        For i = 0 To al.Length - 1
            TXT_NomeCartella.Text = VB.Replace(TXT_NomeCartella.Text, al(i), "")
        Next
        TXT_NomeCartella.Text = VB.Replace(TXT_NomeCartella.Text, al, "")
    End Sub
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("http://journal.example")
    End Sub
    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        System.Diagnostics.Process.Start("http://homepage.example")
    End Sub
    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        ' Selects the third tab.
        TabControl1.SelectedIndex = 2
    End Sub
End Class
