<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Opzioni
    Inherits System.Windows.Forms.Form

    'Form esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.Label_TAGs = New System.Windows.Forms.Label
    Me.SuspendLayout()
    '
    'Label_TAGs
    '
    Me.Label_TAGs.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_TAGs.Location = New System.Drawing.Point(6, 6)
    Me.Label_TAGs.Name = "Label_TAGs"
    Me.Label_TAGs.Size = New System.Drawing.Size(308, 108)
    Me.Label_TAGs.TabIndex = 0
    Me.Label_TAGs.Text = "@COUNT@ = il numero della cartella (obbligatorio)" & vbCrLf & _
        "@09@ = una cifra a caso" & vbCrLf & _
        "@az@ = una lettera minuscola a caso" & vbCrLf & _
        "@AZ@ = una lettera maiuscola a caso" & vbCrLf & _
        "@$@ = un carattere speciale a caso" & vbCrLf & _
        "@LOL@ = uno dei quattro tipi qui sopra, a caso"
    '
    'Form_Opzioni
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.ClientSize = New System.Drawing.Size(320, 120)
    Me.Controls.Add(Me.Label_TAGs)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
    Me.Name = "Form_Opzioni"
    Me.Padding = New System.Windows.Forms.Padding(6)
    Me.ShowInTaskbar = False
    Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
    Me.Text = "Altri TAGs"
    Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label_TAGs As System.Windows.Forms.Label

End Class
