Imports System.IO

''' <summary>
''' Each test opens a fresh main window through ConMain and works through the four tabs the way a
''' user would.
''' </summary>
Public Class FasiTests
    <Fact>
    Public Sub Fase1SceglieLaDestinazioneSoloConOK()
        ConMain(Sub(f)
            ' With no folder passed, Rispondi cancels the folder dialog, so no destination is set,
            ' start stays disabled and the form stays on the first tab.
            Rispondi(Sub() f.Btn_Sfoglia.PerformClick())
            Assert.Equal("", f.Label_Destinazione.Text)
            Assert.False(f.btn_start.Enabled)
            Assert.Equal(0, f.TabControl1.SelectedIndex)

            ' Accepting a new temporary folder sets the label to the path with a trailing
            ' backslash, enables start and moves to the name tab.
            Dim cartella = ScegliDestinazione(f)
            Assert.Equal("Destinazione scelta: """ & cartella & "\""", f.Label_Destinazione.Text)
            Assert.True(f.btn_start.Enabled)
            Assert.Equal(1, f.TabControl1.SelectedIndex)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fase2TogieICaratteriVietatiDalNome()
        ConMain(Sub(f)
            ' Every forbidden path character is stripped as soon as the text changes, while spaces
            ' and the @ of the tags survive.
            f.TXT_NomeCartella.Text = "a/b\c:d*e?f""g<h>i|j @COUNT@"
            Assert.Equal("abcdefghij @COUNT@", f.TXT_NomeCartella.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fase3TieneLUltimoNumeroAlmenoPariAlPrimo()
        ConMain(Sub(f)
            ' Raising the start number pushes the end up to it, and lowering the end below the
            ' start is undone, so end is never less than start.
            f.Numeric_StartDir.Value = 700
            Assert.Equal(700, f.Numeric_EndDir.Value)
            f.Numeric_EndDir.Value = 650
            Assert.Equal(700, f.Numeric_EndDir.Value)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fase4CreaUnaCartellaPerNumeroEPoiFinito()
        ConMain(Sub(f)
            Dim cartella = ScegliDestinazione(f)
            ' With numbers 3 to 5 this yields C3, C4 and C5, each followed by four random digits,
            ' which sort in number order.
            f.TXT_NomeCartella.Text = "C@COUNT@ @09@@09@@09@@09@"
            f.Numeric_EndDir.Value = 5
            f.Numeric_StartDir.Value = 3
            ' Opacity is lowered here so the end of the run can be seen to restore it to 1.
            f.Opacity = 0.4
            f.TabControl1.SelectedIndex = 3
            ' Rispondi closes the closing message box and returns its text.
            Dim avviso = Rispondi(Sub() f.btn_start.PerformClick())
            Dim nomi = Directory.GetDirectories(cartella).Select(Function(d) Path.GetFileName(d)).OrderBy(Function(n) n).ToArray()
            Assert.Equal(3, nomi.Length)
            For i = 0 To 2
                Assert.Matches("^C" & (i + 3) & " [0-9]{4}$", nomi(i))
            Next
            Assert.StartsWith("Finito!", avviso)
            Assert.Equal("5", f.Label_Contatore.Text)
            Assert.False(f.Btn_Stop.Enabled)
            Assert.Equal(1.0, f.Opacity)
            Assert.Equal("Cambia Destinazione", f.Btn_Sfoglia.Text)
        End Sub)
    End Sub

    <Fact>
    Public Sub Fase4SenzaCOUNTAvvisaENonCreaNulla()
        ConMain(Sub(f)
            Dim cartella = ScegliDestinazione(f)
            f.TXT_NomeCartella.Text = "Senza contatore"
            f.TabControl1.SelectedIndex = 3
            ' Without @COUNT@ a warning appears, the form goes back to the name tab and no folder
            ' is created.
            Dim avviso = Rispondi(Sub() f.btn_start.PerformClick())
            Assert.StartsWith("@COUNT@ nel Nome Cartella è obbligatorio", avviso)
            Assert.Equal(1, f.TabControl1.SelectedIndex)
            Assert.Empty(Directory.GetDirectories(cartella))
        End Sub)
    End Sub

    <Fact>
    Public Sub StopInterrompeLaCreazioneTraUnGruppoELAltro()
        ConMain(Sub(f)
            Dim cartella = ScegliDestinazione(f)
            f.TabControl1.SelectedIndex = 3
            ' With the default name and numbers, the click creates only the first group of ten,
            ' and the counter already shows the next number, 11.
            f.btn_start.PerformClick()
            Assert.True(f.Btn_Stop.Enabled)
            Assert.Equal("11", f.Label_Contatore.Text)
            Dim avviso = Rispondi(Sub() f.Btn_Stop.PerformClick())
            ' Pumping messages for half a second lets any pending timer tick run, proving Stop
            ' halted creation at ten folders.
            Attendi(Function() False, 0.5)
            Assert.StartsWith("Creazione interrotta!", avviso)
            Assert.Equal(0, f.TabControl1.SelectedIndex)
            Assert.Equal(10, Directory.GetDirectories(cartella).Length)
        End Sub)
    End Sub
End Class
