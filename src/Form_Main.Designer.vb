<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Main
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

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.
    'Non modificarla mediante l'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container
    Dim GroupBox3 As System.Windows.Forms.GroupBox
    Dim Label1 As System.Windows.Forms.Label
    Dim Label4 As System.Windows.Forms.Label
    Dim Label8 As System.Windows.Forms.Label
    Dim Label6 As System.Windows.Forms.Label
    Dim Label5 As System.Windows.Forms.Label
    Dim Label3 As System.Windows.Forms.Label
    Dim GroupBox1 As System.Windows.Forms.GroupBox
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_Main))
    Me.TrackBar_opacity = New System.Windows.Forms.TrackBar
    Me.Label_Contatore = New System.Windows.Forms.Label
    Me.ProgressBar_Marquee = New System.Windows.Forms.ProgressBar
    Me.Btn_Stop = New System.Windows.Forms.Button
    Me.btn_start = New System.Windows.Forms.Button
    Me.Btn_Sfoglia = New System.Windows.Forms.Button
    Me.Timer = New System.Windows.Forms.Timer(Me.components)
    Me.TabControl1 = New System.Windows.Forms.TabControl
    Me.TabPage1 = New System.Windows.Forms.TabPage
    Me.Label_Destinazione = New System.Windows.Forms.Label
    Me.Label2 = New System.Windows.Forms.Label
    Me.TabPage2 = New System.Windows.Forms.TabPage
    Me.Btn_ScopriTAGs = New System.Windows.Forms.Button
    Me.TXT_NomeCartella = New System.Windows.Forms.TextBox
    Me.TabPage3 = New System.Windows.Forms.TabPage
    Me.Numeric_EndDir = New System.Windows.Forms.NumericUpDown
    Me.Numeric_StartDir = New System.Windows.Forms.NumericUpDown
    Me.TabPage4 = New System.Windows.Forms.TabPage
    Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
    Me.LinkLabel2 = New System.Windows.Forms.LinkLabel
    Me.Label9 = New System.Windows.Forms.Label
    Me.Label10 = New System.Windows.Forms.Label
    Me.Label7 = New System.Windows.Forms.Label
    Label1 = New System.Windows.Forms.Label
    Label4 = New System.Windows.Forms.Label
    Label8 = New System.Windows.Forms.Label
    Label6 = New System.Windows.Forms.Label
    Label5 = New System.Windows.Forms.Label
    Label3 = New System.Windows.Forms.Label
    GroupBox3 = New System.Windows.Forms.GroupBox
    GroupBox1 = New System.Windows.Forms.GroupBox
    GroupBox3.SuspendLayout()
    CType(Me.TrackBar_opacity, System.ComponentModel.ISupportInitialize).BeginInit()
    GroupBox1.SuspendLayout()
    Me.TabControl1.SuspendLayout()
    Me.TabPage1.SuspendLayout()
    Me.TabPage2.SuspendLayout()
    Me.TabPage3.SuspendLayout()
    CType(Me.Numeric_EndDir, System.ComponentModel.ISupportInitialize).BeginInit()
    CType(Me.Numeric_StartDir, System.ComponentModel.ISupportInitialize).BeginInit()
    Me.TabPage4.SuspendLayout()
    Me.SuspendLayout()
    '
    'Label1
    '
    Label1.Dock = System.Windows.Forms.DockStyle.Bottom
    Label1.Location = New System.Drawing.Point(3, 87)
    Label1.Name = "Label1"
    Label1.Size = New System.Drawing.Size(618, 16)
    Label1.TabIndex = 9
    Label1.Text = "Scegli la Destinazione e passa alla Fase 2."
    '
    'Label4
    '
    Label4.Dock = System.Windows.Forms.DockStyle.Bottom
    Label4.Location = New System.Drawing.Point(3, 84)
    Label4.Name = "Label4"
    Label4.Size = New System.Drawing.Size(618, 19)
    Label4.TabIndex = 1
    Label4.Text = "Scegli il Nome cartella e passa alla Fase 3."
    '
    'Label8
    '
    Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label8.Location = New System.Drawing.Point(292, 9)
    Label8.Name = "Label8"
    Label8.Size = New System.Drawing.Size(123, 23)
    Label8.TabIndex = 3
    Label8.Text = "e arriva fino a"
    '
    'Label6
    '
    Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Label6.Location = New System.Drawing.Point(3, 9)
    Label6.Name = "Label6"
    Label6.Size = New System.Drawing.Size(144, 23)
    Label6.TabIndex = 3
    Label6.Text = "Parti dalla numero"
    '
    'Label5
    '
    Label5.Dock = System.Windows.Forms.DockStyle.Bottom
    Label5.Location = New System.Drawing.Point(3, 63)
    Label5.Name = "Label5"
    Label5.Size = New System.Drawing.Size(618, 40)
    Label5.TabIndex = 2
    Label5.Text = resources.GetString("Label5.Text")
    '
    'Label3
    '
    Label3.AutoEllipsis = True
    Label3.Dock = System.Windows.Forms.DockStyle.Bottom
    Label3.Location = New System.Drawing.Point(3, 86)
    Label3.Name = "Label3"
    Label3.Size = New System.Drawing.Size(618, 17)
    Label3.TabIndex = 1
    Label3.Text = "Hai completato le varie Fasi? Inizia!"
    '
    'GroupBox3
    '
    GroupBox3.Controls.Add(Me.TrackBar_opacity)
    GroupBox3.Location = New System.Drawing.Point(12, 150)
    GroupBox3.Name = "GroupBox3"
    GroupBox3.Size = New System.Drawing.Size(86, 73)
    GroupBox3.TabIndex = 9
    GroupBox3.TabStop = False
    GroupBox3.Text = "Anti-sgamo"
    '
    'TrackBar_opacity
    '
    Me.TrackBar_opacity.Cursor = System.Windows.Forms.Cursors.Default
    Me.TrackBar_opacity.Dock = System.Windows.Forms.DockStyle.Fill
    Me.TrackBar_opacity.LargeChange = 20
    Me.TrackBar_opacity.Location = New System.Drawing.Point(3, 16)
    Me.TrackBar_opacity.Maximum = 100
    Me.TrackBar_opacity.Minimum = 5
    Me.TrackBar_opacity.Name = "TrackBar_opacity"
    Me.TrackBar_opacity.Size = New System.Drawing.Size(80, 45)
    Me.TrackBar_opacity.SmallChange = 20
    Me.TrackBar_opacity.TabIndex = 20
    Me.TrackBar_opacity.TickFrequency = 20
    Me.TrackBar_opacity.Value = 100
    '
    'GroupBox1
    '
    GroupBox1.Controls.Add(Me.Label_Contatore)
    GroupBox1.Location = New System.Drawing.Point(104, 150)
    GroupBox1.Name = "GroupBox1"
    GroupBox1.Size = New System.Drawing.Size(229, 73)
    GroupBox1.TabIndex = 13
    GroupBox1.TabStop = False
    GroupBox1.Text = "Contatore"
    '
    'Label_Contatore
    '
    Me.Label_Contatore.Dock = System.Windows.Forms.DockStyle.Fill
    Me.Label_Contatore.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.Label_Contatore.Location = New System.Drawing.Point(3, 16)
    Me.Label_Contatore.Name = "Label_Contatore"
    Me.Label_Contatore.Size = New System.Drawing.Size(223, 54)
    Me.Label_Contatore.TabIndex = 4
    Me.Label_Contatore.Text = "0"
    Me.Label_Contatore.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
    '
    'ProgressBar_Marquee
    '
    Me.ProgressBar_Marquee.Location = New System.Drawing.Point(339, 158)
    Me.ProgressBar_Marquee.MarqueeAnimationSpeed = 10
    Me.ProgressBar_Marquee.Name = "ProgressBar_Marquee"
    Me.ProgressBar_Marquee.Size = New System.Drawing.Size(203, 62)
    Me.ProgressBar_Marquee.TabIndex = 1
    '
    'Btn_Stop
    '
    Me.Btn_Stop.DialogResult = System.Windows.Forms.DialogResult.Cancel
    Me.Btn_Stop.Enabled = False
    Me.Btn_Stop.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold)
    Me.Btn_Stop.Location = New System.Drawing.Point(548, 156)
    Me.Btn_Stop.Name = "Btn_Stop"
    Me.Btn_Stop.Size = New System.Drawing.Size(96, 68)
    Me.Btn_Stop.TabIndex = 0
    Me.Btn_Stop.Text = "STOP!"
    Me.Btn_Stop.UseVisualStyleBackColor = True
    '
    'btn_start
    '
    Me.btn_start.Enabled = False
    Me.btn_start.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.btn_start.Location = New System.Drawing.Point(6, 15)
    Me.btn_start.Name = "btn_start"
    Me.btn_start.Size = New System.Drawing.Size(221, 51)
    Me.btn_start.TabIndex = 0
    Me.btn_start.Text = "Crea!"
    Me.btn_start.UseVisualStyleBackColor = True
    '
    'Btn_Sfoglia
    '
    Me.Btn_Sfoglia.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
    Me.Btn_Sfoglia.Location = New System.Drawing.Point(3, 3)
    Me.Btn_Sfoglia.Name = "Btn_Sfoglia"
    Me.Btn_Sfoglia.Size = New System.Drawing.Size(223, 70)
    Me.Btn_Sfoglia.TabIndex = 8
    Me.Btn_Sfoglia.Text = "Scegli Destinazione"
    Me.Btn_Sfoglia.UseVisualStyleBackColor = True
    '
    'Timer
    '
    Me.Timer.Interval = 6
    '
    'TabControl1
    '
    Me.TabControl1.Controls.Add(Me.TabPage1)
    Me.TabControl1.Controls.Add(Me.TabPage2)
    Me.TabControl1.Controls.Add(Me.TabPage3)
    Me.TabControl1.Controls.Add(Me.TabPage4)
    Me.TabControl1.Location = New System.Drawing.Point(12, 12)
    Me.TabControl1.Name = "TabControl1"
    Me.TabControl1.SelectedIndex = 0
    Me.TabControl1.Size = New System.Drawing.Size(632, 132)
    Me.TabControl1.TabIndex = 12
    '
    'TabPage1
    '
    Me.TabPage1.Controls.Add(Label1)
    Me.TabPage1.Controls.Add(Me.Label_Destinazione)
    Me.TabPage1.Controls.Add(Me.Label2)
    Me.TabPage1.Controls.Add(Me.Btn_Sfoglia)
    Me.TabPage1.Location = New System.Drawing.Point(4, 22)
    Me.TabPage1.Name = "TabPage1"
    Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage1.Size = New System.Drawing.Size(624, 106)
    Me.TabPage1.TabIndex = 0
    Me.TabPage1.Text = "Fase 1 -Destinazione"
    Me.TabPage1.UseVisualStyleBackColor = True
    '
    'Label_Destinazione
    '
    Me.Label_Destinazione.Location = New System.Drawing.Point(232, 3)
    Me.Label_Destinazione.Name = "Label_Destinazione"
    Me.Label_Destinazione.Size = New System.Drawing.Size(386, 70)
    Me.Label_Destinazione.TabIndex = 11
    Me.Label_Destinazione.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
    '
    'Label2
    '
    Me.Label2.AutoSize = True
    Me.Label2.Location = New System.Drawing.Point(3, 53)
    Me.Label2.Name = "Label2"
    Me.Label2.Size = New System.Drawing.Size(0, 13)
    Me.Label2.TabIndex = 10
    '
    'TabPage2
    '
    Me.TabPage2.Controls.Add(Me.Btn_ScopriTAGs)
    Me.TabPage2.Controls.Add(Label4)
    Me.TabPage2.Controls.Add(Me.TXT_NomeCartella)
    Me.TabPage2.Location = New System.Drawing.Point(4, 22)
    Me.TabPage2.Name = "TabPage2"
    Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage2.Size = New System.Drawing.Size(624, 106)
    Me.TabPage2.TabIndex = 1
    Me.TabPage2.Text = "Fase 2 - Nome cartella"
    Me.TabPage2.UseVisualStyleBackColor = True
    '
    'Btn_ScopriTAGs
    '
    Me.Btn_ScopriTAGs.Location = New System.Drawing.Point(570, 36)
    Me.Btn_ScopriTAGs.Name = "Btn_ScopriTAGs"
    Me.Btn_ScopriTAGs.Size = New System.Drawing.Size(48, 52)
    Me.Btn_ScopriTAGs.TabIndex = 2
    Me.Btn_ScopriTAGs.Text = "Altri TAGs"
    Me.Btn_ScopriTAGs.UseVisualStyleBackColor = True
    '
    'TXT_NomeCartella
    '
    Me.TXT_NomeCartella.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    Me.TXT_NomeCartella.Location = New System.Drawing.Point(3, 6)
    Me.TXT_NomeCartella.MaxLength = 200
    Me.TXT_NomeCartella.Name = "TXT_NomeCartella"
    Me.TXT_NomeCartella.ScrollBars = System.Windows.Forms.ScrollBars.Horizontal
    Me.TXT_NomeCartella.Size = New System.Drawing.Size(615, 24)
    Me.TXT_NomeCartella.TabIndex = 0
    Me.TXT_NomeCartella.Text = "Nome cartella @COUNT@"
    '
    'TabPage3
    '
    Me.TabPage3.Controls.Add(Me.Numeric_EndDir)
    Me.TabPage3.Controls.Add(Me.Numeric_StartDir)
    Me.TabPage3.Controls.Add(Label8)
    Me.TabPage3.Controls.Add(Label6)
    Me.TabPage3.Controls.Add(Label5)
    Me.TabPage3.Location = New System.Drawing.Point(4, 22)
    Me.TabPage3.Name = "TabPage3"
    Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage3.Size = New System.Drawing.Size(624, 106)
    Me.TabPage3.TabIndex = 2
    Me.TabPage3.Text = "Fase 3 - Quantità"
    Me.TabPage3.UseVisualStyleBackColor = True
    '
    'Numeric_EndDir
    '
    Me.Numeric_EndDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
    Me.Numeric_EndDir.Location = New System.Drawing.Point(401, 9)
    Me.Numeric_EndDir.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
    Me.Numeric_EndDir.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.Numeric_EndDir.Name = "Numeric_EndDir"
    Me.Numeric_EndDir.Size = New System.Drawing.Size(159, 24)
    Me.Numeric_EndDir.TabIndex = 0
    Me.Numeric_EndDir.ThousandsSeparator = True
    Me.Numeric_EndDir.Value = New Decimal(New Integer() {500, 0, 0, 0})
    '
    'Numeric_StartDir
    '
    Me.Numeric_StartDir.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!)
    Me.Numeric_StartDir.Location = New System.Drawing.Point(146, 7)
    Me.Numeric_StartDir.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
    Me.Numeric_StartDir.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
    Me.Numeric_StartDir.Name = "Numeric_StartDir"
    Me.Numeric_StartDir.Size = New System.Drawing.Size(141, 24)
    Me.Numeric_StartDir.TabIndex = 0
    Me.Numeric_StartDir.ThousandsSeparator = True
    Me.Numeric_StartDir.Value = New Decimal(New Integer() {1, 0, 0, 0})
    '
    'TabPage4
    '
    Me.TabPage4.Controls.Add(Label3)
    Me.TabPage4.Controls.Add(Me.btn_start)
    Me.TabPage4.Location = New System.Drawing.Point(4, 22)
    Me.TabPage4.Name = "TabPage4"
    Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
    Me.TabPage4.Size = New System.Drawing.Size(624, 106)
    Me.TabPage4.TabIndex = 3
    Me.TabPage4.Text = "Fase 4 - START"
    Me.TabPage4.UseVisualStyleBackColor = True
    '
    'LinkLabel1
    '
    Me.LinkLabel1.AutoSize = True
    Me.LinkLabel1.Location = New System.Drawing.Point(509, 249)
    Me.LinkLabel1.Name = "LinkLabel1"
    Me.LinkLabel1.Size = New System.Drawing.Size(67, 13)
    Me.LinkLabel1.TabIndex = 15
    Me.LinkLabel1.TabStop = True
    Me.LinkLabel1.Text = "Landaza Blog"
    '
    'LinkLabel2
    '
    Me.LinkLabel2.AutoSize = True
    Me.LinkLabel2.Location = New System.Drawing.Point(583, 249)
    Me.LinkLabel2.Name = "LinkLabel2"
    Me.LinkLabel2.Size = New System.Drawing.Size(61, 13)
    Me.LinkLabel2.TabIndex = 16
    Me.LinkLabel2.TabStop = True
    Me.LinkLabel2.Text = "Landaza.net"
    '
    'Label9
    '
    Me.Label9.AutoSize = True
    Me.Label9.Location = New System.Drawing.Point(9, 249)
    Me.Label9.Name = "Label9"
    Me.Label9.Size = New System.Drawing.Size(154, 13)
    Me.Label9.TabIndex = 17
    Me.Label9.Text = "GartaVio 2012"
    '
    'Label10
    '
    Me.Label10.AutoSize = True
    Me.Label10.Location = New System.Drawing.Point(574, 249)
    Me.Label10.Name = "Label10"
    Me.Label10.Size = New System.Drawing.Size(12, 13)
    Me.Label10.TabIndex = 17
    Me.Label10.Text = "/"
    '
    'Label7
    '
    Me.Label7.AutoSize = True
    Me.Label7.Location = New System.Drawing.Point(449, 249)
    Me.Label7.Name = "Label7"
    Me.Label7.Size = New System.Drawing.Size(63, 13)
    Me.Label7.TabIndex = 17
    Me.Label7.Text = "Un progetto"
    '
    'Form_Main
    '
    Me.AcceptButton = Me.Btn_Sfoglia
    Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.CancelButton = Me.Btn_Stop
    Me.ClientSize = New System.Drawing.Size(649, 270)
    Me.Controls.Add(Me.ProgressBar_Marquee)
    Me.Controls.Add(Me.LinkLabel1)
    Me.Controls.Add(Me.Label10)
    Me.Controls.Add(Me.Label7)
    Me.Controls.Add(Me.Label9)
    Me.Controls.Add(Me.Btn_Stop)
    Me.Controls.Add(GroupBox1)
    Me.Controls.Add(Me.TabControl1)
    Me.Controls.Add(GroupBox3)
    Me.Controls.Add(Me.LinkLabel2)
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.MaximizeBox = False
    Me.Name = "Form_Main"
    Me.ShowInTaskbar = False
    Me.Text = "GartaVio 2012"
    GroupBox3.ResumeLayout(False)
    GroupBox3.PerformLayout()
    CType(Me.TrackBar_opacity, System.ComponentModel.ISupportInitialize).EndInit()
    GroupBox1.ResumeLayout(False)
    Me.TabControl1.ResumeLayout(False)
    Me.TabPage1.ResumeLayout(False)
    Me.TabPage1.PerformLayout()
    Me.TabPage2.ResumeLayout(False)
    Me.TabPage2.PerformLayout()
    Me.TabPage3.ResumeLayout(False)
    CType(Me.Numeric_EndDir, System.ComponentModel.ISupportInitialize).EndInit()
    CType(Me.Numeric_StartDir, System.ComponentModel.ISupportInitialize).EndInit()
    Me.TabPage4.ResumeLayout(False)
    Me.ResumeLayout(False)
    Me.PerformLayout()

    End Sub
    Friend WithEvents Timer As System.Windows.Forms.Timer
    Friend WithEvents btn_start As System.Windows.Forms.Button
    Friend WithEvents Btn_Stop As System.Windows.Forms.Button
    Friend WithEvents ProgressBar_Marquee As System.Windows.Forms.ProgressBar
    Friend WithEvents Label_Contatore As System.Windows.Forms.Label
    Friend WithEvents Btn_Sfoglia As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label_Destinazione As System.Windows.Forms.Label
    Friend WithEvents Btn_ScopriTAGs As System.Windows.Forms.Button
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Numeric_StartDir As System.Windows.Forms.NumericUpDown
    Friend WithEvents Numeric_EndDir As System.Windows.Forms.NumericUpDown
    Friend WithEvents TrackBar_opacity As System.Windows.Forms.TrackBar
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TXT_NomeCartella As System.Windows.Forms.TextBox

End Class
