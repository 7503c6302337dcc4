Imports System.IO

Public Class RegoleTests
    ''' <summary>
    ''' Calls the private FilterTags through reflection with a name and counter, returning the name
    ''' with its tags replaced.
    ''' </summary>
    Private Shared Function Filtra(f As Form_Main, nome As String, contatore As Integer) As String
        Return GetType(Form_Main).GetMethod("FilterTags", Privato).Invoke(f, {nome, contatore})
    End Function

    <Fact>
    Public Sub FilterTagsSostituisceOgniTagUnaVoltaPerVolta()
        ConMain(Sub(f)
            ' Each tag becomes one character of its class and both @COUNT@ become 7; @LOL@ may be
            ' any digit, letter or symbol.
            Assert.Matches("^7-[0-9]-[a-z]-[A-Z]-[!£$%&()=@#_-]-[0-9a-zA-Z!£$%&()=@#_-]-7$", Filtra(f, "@COUNT@-@09@-@az@-@AZ@-@$@-@LOL@-@COUNT@", 7))
            ' Each occurrence is drawn separately, so 3000 draws make all 26 letters appear and
            ' the full range is checked.
            Dim minuscole = Filtra(f, String.Concat(Enumerable.Repeat("@az@", 3000)), 1)
            Assert.Equal("abcdefghijklmnopqrstuvwxyz", String.Concat(minuscole.Distinct().OrderBy(Function(c) c)))
            Dim maiuscole = Filtra(f, String.Concat(Enumerable.Repeat("@AZ@", 3000)), 1)
            Assert.Equal("ABCDEFGHIJKLMNOPQRSTUVWXYZ", String.Concat(maiuscole.Distinct().OrderBy(Function(c) c)))
            Assert.Equal(10, Filtra(f, String.Concat(Enumerable.Repeat("@09@", 1000)), 1).Distinct().Count())
            ' The twelve symbols are those listed in the pattern above.
            Assert.Equal(12, Filtra(f, String.Concat(Enumerable.Repeat("@$@", 1000)), 1).Distinct().Count())
            Dim misti = Filtra(f, String.Concat(Enumerable.Repeat("@LOL@", 1000)), 1)
            Assert.True(misti.Any(AddressOf Char.IsDigit) And misti.Any(AddressOf Char.IsLower) And misti.Any(AddressOf Char.IsUpper) And misti.Any(Function(c) Not Char.IsLetterOrDigit(c)))
        End Sub)
    End Sub

    <Fact>
    Public Sub ToolMkdirCreaAGruppiDiDieciSenzaBuchiNeRipetizioni()
        ConMain(Sub(f)
            Dim cartella = ScegliDestinazione(f)
            f.TXT_NomeCartella.Text = "@COUNT@ @09@@09@@09@@09@@09@"
            f.Numeric_EndDir.Value = 25
            f.TabControl1.SelectedIndex = 3
            Dim gruppi As New List(Of String)
            ' Records "counter:folder count" after the first click and after each timer tick.
            Dim conta = Sub() gruppi.Add(f.Label_Contatore.Text & ":" & Directory.GetDirectories(cartella).Length)
            AddHandler f.Timer.Tick, Sub() conta()
            Rispondi(Sub()
                         f.btn_start.PerformClick()
                         conta()
                         Attendi(Function() Not f.Btn_Stop.Enabled)
                     End Sub)
            ' One group of at most ten per step: the click makes 10, the first tick 20, and the
            ' second only five more, ending at 25.
            Assert.Equal({"11:10", "21:20", "25:25"}, gruppi)
            Dim numeri = Directory.GetDirectories(cartella).Select(Function(d) CInt(Path.GetFileName(d).Split(" "c)(0)))
            ' The leading numbers are exactly 1 to 25, so no number is skipped or repeated.
            Assert.Equal(Enumerable.Range(1, 25), numeri.OrderBy(Function(n) n))
        End Sub)
    End Sub
End Class
