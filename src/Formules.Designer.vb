<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Formules
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button7 = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.NumericUpDown2 = New System.Windows.Forms.NumericUpDown
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(3, 297)
        Me.Button7.Size = New System.Drawing.Size(72, 20)
        Me.Button7.Text = "Retour"
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(152, 17)
        Me.NumericUpDown1.Size = New System.Drawing.Size(53, 22)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Size = New System.Drawing.Size(134, 20)
        Me.Label1.Text = "Poids de l'enfant :"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(211, 21)
        Me.Label2.Size = New System.Drawing.Size(24, 20)
        Me.Label2.Text = "Kg"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(29, 96)
        Me.Label3.Size = New System.Drawing.Size(109, 30)
        Me.Label3.Text = "Objectif de PAM (mmHg +/- 10) :"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.Yellow
        Me.Label4.Location = New System.Drawing.Point(5, 146)
        Me.Label4.Size = New System.Drawing.Size(132, 20)
        Me.Label4.Text = "Systolique théorique :"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.Yellow
        Me.Label5.Location = New System.Drawing.Point(33, 181)
        Me.Label5.Size = New System.Drawing.Size(103, 20)
        Me.Label5.Text = "Poids théorique :"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label6.ForeColor = System.Drawing.Color.Yellow
        Me.Label6.Location = New System.Drawing.Point(18, 217)
        Me.Label6.Size = New System.Drawing.Size(139, 20)
        Me.Label6.Text = "Surface corporelle :"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Highlight
        Me.Button1.Location = New System.Drawing.Point(80, 248)
        Me.Button1.Size = New System.Drawing.Size(82, 20)
        Me.Button1.Text = "Calculer"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(143, 97)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Size = New System.Drawing.Size(44, 21)
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(143, 145)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Size = New System.Drawing.Size(44, 21)
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(143, 181)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Size = New System.Drawing.Size(44, 21)
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(143, 216)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Size = New System.Drawing.Size(44, 21)
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(210, 57)
        Me.Label7.Size = New System.Drawing.Size(30, 20)
        Me.Label7.Text = "Ans"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline)
        Me.Label8.Location = New System.Drawing.Point(21, 54)
        Me.Label8.Size = New System.Drawing.Size(128, 20)
        Me.Label8.Text = "Age de l'enfant :"
        '
        'NumericUpDown2
        '
        Me.NumericUpDown2.Location = New System.Drawing.Point(152, 54)
        Me.NumericUpDown2.Size = New System.Drawing.Size(53, 22)
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(210, 97)
        Me.Button2.Size = New System.Drawing.Size(24, 20)
        Me.Button2.Text = "?"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(210, 146)
        Me.Button4.Size = New System.Drawing.Size(24, 20)
        Me.Button4.Text = "?"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(210, 181)
        Me.Button5.Size = New System.Drawing.Size(24, 20)
        Me.Button5.Text = "?"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(210, 216)
        Me.Button6.Size = New System.Drawing.Size(24, 20)
        Me.Button6.Text = "?"
        '
        'Formules
        '
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.NumericUpDown2)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button7)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.MinimizeBox = False
        Me.Text = "FORMULES DE CALCUL"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NumericUpDown2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
End Class
