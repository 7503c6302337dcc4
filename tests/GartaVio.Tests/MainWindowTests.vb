Imports System.ComponentModel

Public Class MainWindowTests
    <Fact>
    Public Sub LaFinestraPrincipaleHaTitoloFasiTestoEIcona()
        ConMain(Sub(f)
            Assert.Equal("GartaVio 2012", f.Text)
            Assert.Equal({"Fase 1 -Destinazione", "Fase 2 - Nome cartella", "Fase 3 - Quantità", "Fase 4 - START"},
                         f.TabControl1.TabPages.Cast(Of TabPage).Select(Function(p) p.Text))
            ' The expected text comes from the form's own resources, so only the presence of
            ' @COUNT@ is fixed here; the control must show exactly that resource.
            Dim testo = New ComponentResourceManager(GetType(Form_Main)).GetString("Label5.Text")
            Assert.Contains("@COUNT@", testo)
            Assert.Equal(testo, f.TabPage3.Controls("Label5").Text)
            Assert.NotNull(f.Icon)
        End Sub)
    End Sub
End Class
