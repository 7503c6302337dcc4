''' <summary>
''' Checks the tag window, which the tag button shows at the main form's top and right edge, listing
''' all six tags, and shows again after being closed. Setting the slider's Value alone does not
''' raise Scroll, so OnScroll is invoked by reflection; the opacity then applies to both windows.
''' </summary>
Public Class TagsWindowTests
    <Fact>
    Public Sub AltriTAGsApreLaFinestraDeiTagAccantoEDopoLaChiusura()
        ConMain(Sub(f)
            f.TabControl1.SelectedIndex = 1
            f.Btn_ScopriTAGs.PerformClick()
            Dim tags = My.Forms.Form_Opzioni
            Assert.True(tags.Visible)
            Assert.Equal(f.Top, tags.Top)
            Assert.Equal(f.Left + f.Width, tags.Left)
            For Each tag In {"@COUNT@", "@09@", "@az@", "@AZ@", "@$@", "@LOL@"}
                Assert.Contains(tag, tags.Label_TAGs.Text)
            Next
            tags.Close()
            f.Btn_ScopriTAGs.PerformClick()
            Assert.True(My.Forms.Form_Opzioni.Visible)
        End Sub)
    End Sub

    <Fact>
    Public Sub AntiSgamoCambiaLOpacitaDelleDueFinestre()
        ConMain(Sub(f)
            f.TrackBar_opacity.Value = 40
            GetType(TrackBar).GetMethod("OnScroll", Privato).Invoke(f.TrackBar_opacity, {EventArgs.Empty})
            Assert.Equal(0.4, f.Opacity, 2)
            Assert.Equal(0.4, My.Forms.Form_Opzioni.Opacity, 2)
        End Sub)
    End Sub
End Class
