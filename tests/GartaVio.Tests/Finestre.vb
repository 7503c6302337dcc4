Imports System.IO
Imports System.Reflection
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Aiuti dei test: la finestra principale come la crea il programma, e le risposte alle finestre
''' modali (MsgBox, scelta della cartella) date da un Timer, come farebbe una persona.
''' </summary>
Friend Module Finestre
    Friend Const Privato As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance

    ''' <summary>Apre la finestra principale con OnCreateMainForm, esegue prova e chiude le finestre.</summary>
    Sub ConMain(prova As Action(Of Form_Main))
        GetType(My.MyApplication).GetMethod("OnCreateMainForm", Privato).Invoke(My.Application, Nothing)
        Dim f As Form_Main = GetType(My.MyApplication).GetProperty("MainForm", Privato).GetValue(My.Application)
        Try
            f.Show()
            Application.DoEvents()
            prova(f)
        Finally
            My.Forms.Form_Opzioni = Nothing
            f.Dispose()
        End Try
    End Sub

    ''' <summary>Fase 1: sceglie una cartella nuova nella finestra di dialogo e la rende.</summary>
    Function ScegliDestinazione(f As Form_Main) As String
        Dim cartella = Directory.CreateDirectory(Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())).FullName
        Rispondi(Sub() f.Btn_Sfoglia.PerformClick(), cartella)
        Return cartella
    End Function

    Sub Attendi(condizione As Func(Of Boolean), Optional secondi As Double = 20)
        Dim limite = Date.Now.AddSeconds(secondi)
        Do Until condizione() OrElse Date.Now > limite
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>Esegue azione, chiude la prima finestra modale che si apre e ne rende il testo.</summary>
    Function Rispondi(azione As Action, Optional cartella As String = Nothing) As String
        Dim testo As String = Nothing
        Dim orologio As New Timer With {.Interval = 50}
        AddHandler orologio.Tick,
            Sub()
                For Each finestra As Form In Application.OpenForms
                    If Not finestra.Modal Then Continue For
                    orologio.Stop()
                    Dim messaggio = finestra.GetType().GetField("msgbox_text", Privato)
                    testo = If(messaggio Is Nothing, finestra.Text, messaggio.GetValue(finestra))
                    Dim albero = finestra.Controls.OfType(Of TreeView).FirstOrDefault()
                    If cartella IsNot Nothing AndAlso albero IsNot Nothing Then
                        Dim dialogo As FolderBrowserDialog = albero.GetType().GetField("parentDialog", Privato).GetValue(albero)
                        dialogo.SelectedPath = cartella
                        finestra.AcceptButton.PerformClick()
                    Else
                        finestra.DialogResult = DialogResult.Cancel
                    End If
                    Exit For
                Next
            End Sub
        orologio.Start()
        azione()
        orologio.Dispose()
        Return testo
    End Function
End Module
