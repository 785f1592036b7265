<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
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
        CheckBox1 = New CheckBox()
        CheckBox2 = New CheckBox()
        CheckBox3 = New CheckBox()
        CheckBox4 = New CheckBox()
        Label1 = New Label()
        Button1 = New Button()
        CheckBox5 = New CheckBox()
        SuspendLayout()
        ' 
        ' CheckBox1
        ' 
        CheckBox1.AutoSize = True
        CheckBox1.Location = New Point(12, 28)
        CheckBox1.Name = "CheckBox1"
        CheckBox1.Size = New Size(95, 19)
        CheckBox1.TabIndex = 0
        CheckBox1.Text = "Codice Civile"
        CheckBox1.UseVisualStyleBackColor = True
        ' 
        ' CheckBox2
        ' 
        CheckBox2.AutoSize = True
        CheckBox2.Location = New Point(12, 53)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New Size(101, 19)
        CheckBox2.TabIndex = 1
        CheckBox2.Text = "Codice Penale"
        CheckBox2.UseVisualStyleBackColor = True
        ' 
        ' CheckBox3
        ' 
        CheckBox3.AutoSize = True
        CheckBox3.Location = New Point(12, 78)
        CheckBox3.Name = "CheckBox3"
        CheckBox3.Size = New Size(240, 19)
        CheckBox3.TabIndex = 2
        CheckBox3.Text = "Codice delle Comunicazioni Elettroniche"
        CheckBox3.UseVisualStyleBackColor = True
        ' 
        ' CheckBox4
        ' 
        CheckBox4.AutoSize = True
        CheckBox4.Location = New Point(12, 103)
        CheckBox4.Name = "CheckBox4"
        CheckBox4.Size = New Size(218, 19)
        CheckBox4.TabIndex = 3
        CheckBox4.Text = "Codice dell'amministrazione digitale"
        CheckBox4.UseVisualStyleBackColor = True
        ' 
        ' Label1
        ' 
        Label1.AutoSize = True
        Label1.Location = New Point(12, 145)
        Label1.Name = "Label1"
        Label1.Size = New Size(16, 15)
        Label1.TabIndex = 4
        Label1.Text = "..."
        ' 
        ' Button1
        ' 
        Button1.Location = New Point(176, 172)
        Button1.Name = "Button1"
        Button1.Size = New Size(81, 40)
        Button1.TabIndex = 5
        Button1.Text = "Salva e Chiudi"
        Button1.UseVisualStyleBackColor = True
        ' 
        ' CheckBox5
        ' 
        CheckBox5.AutoSize = True
        CheckBox5.Location = New Point(12, 128)
        CheckBox5.Name = "CheckBox5"
        CheckBox5.Size = New Size(124, 19)
        CheckBox5.TabIndex = 6
        CheckBox5.Text = "Direttiva Aziendale"
        CheckBox5.UseVisualStyleBackColor = True
        ' 
        ' Form4
        ' 
        AutoScaleDimensions = New SizeF(7F, 15F)
        AutoScaleMode = AutoScaleMode.Font
        BackColor = SystemColors.Info
        ClientSize = New Size(269, 243)
        Controls.Add(CheckBox5)
        Controls.Add(Button1)
        Controls.Add(Label1)
        Controls.Add(CheckBox4)
        Controls.Add(CheckBox3)
        Controls.Add(CheckBox2)
        Controls.Add(CheckBox1)
        ForeColor = SystemColors.ControlText
        FormBorderStyle = FormBorderStyle.FixedToolWindow
        Name = "Form4"
        ShowIcon = False
        ShowInTaskbar = False
        StartPosition = FormStartPosition.CenterScreen
        Text = "Normative di Interesse"
        TopMost = True
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents CheckBox3 As CheckBox
    Friend WithEvents CheckBox4 As CheckBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents CheckBox5 As CheckBox
End Class
