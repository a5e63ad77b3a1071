<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class pharmaco
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'The Windows Form Designer requires the following procedure
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button5 = New System.Windows.Forms.Button
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Button6 = New System.Windows.Forms.Button
        Me.ComboBox5 = New System.Windows.Forms.ComboBox
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.Red
        Me.ComboBox1.Items.Add("Atracurium")
        Me.ComboBox1.Items.Add("Cisatracurium")
        Me.ComboBox1.Items.Add("Mivacurium")
        Me.ComboBox1.Items.Add("Pancuronium")
        Me.ComboBox1.Items.Add("Rocuronium")
        Me.ComboBox1.Items.Add("Succinylcholine")
        Me.ComboBox1.Items.Add("Vecuronium")
        Me.ComboBox1.Location = New System.Drawing.Point(92, 4)
        Me.ComboBox1.Size = New System.Drawing.Size(100, 22)
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.Color.DodgerBlue
        Me.ComboBox2.Items.Add("Alfentanil")
        Me.ComboBox2.Items.Add("Fentanyl")
        Me.ComboBox2.Items.Add("Rémifentanil")
        Me.ComboBox2.Items.Add("Sufentanil")
        Me.ComboBox2.Location = New System.Drawing.Point(92, 32)
        Me.ComboBox2.Size = New System.Drawing.Size(100, 22)
        '
        'ComboBox3
        '
        Me.ComboBox3.BackColor = System.Drawing.Color.Yellow
        Me.ComboBox3.Items.Add("Etomidate")
        Me.ComboBox3.Items.Add("Ketamine")
        Me.ComboBox3.Items.Add("Propofol")
        Me.ComboBox3.Items.Add("Thiopental")
        Me.ComboBox3.Location = New System.Drawing.Point(92, 60)
        Me.ComboBox3.Size = New System.Drawing.Size(100, 22)
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(15, 6)
        Me.Label1.Size = New System.Drawing.Size(67, 20)
        Me.Label1.Text = "Curares"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(198, 6)
        Me.Button1.Size = New System.Drawing.Size(35, 20)
        Me.Button1.Text = "OK"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(198, 34)
        Me.Button2.Size = New System.Drawing.Size(35, 20)
        Me.Button2.Text = "OK"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(198, 62)
        Me.Button3.Size = New System.Drawing.Size(35, 20)
        Me.Button3.Text = "OK"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(2, 34)
        Me.Label2.Size = New System.Drawing.Size(86, 20)
        Me.Label2.Text = "Morphiniques"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.Yellow
        Me.Label3.Location = New System.Drawing.Point(2, 60)
        Me.Label3.Size = New System.Drawing.Size(86, 20)
        Me.Label3.Text = "Hypnotiques"
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold)
        Me.TextBox1.Location = New System.Drawing.Point(0, 144)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Size = New System.Drawing.Size(240, 147)
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(2, 297)
        Me.Button4.Size = New System.Drawing.Size(72, 20)
        Me.Button4.Text = "Retour"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(2, 91)
        Me.Label4.Size = New System.Drawing.Size(86, 20)
        Me.Label4.Text = "Halogénés"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(198, 116)
        Me.Button5.Size = New System.Drawing.Size(35, 20)
        Me.Button5.Text = "OK"
        '
        'ComboBox4
        '
        Me.ComboBox4.BackColor = System.Drawing.Color.LimeGreen
        Me.ComboBox4.Items.Add("Atropine")
        Me.ComboBox4.Items.Add("Midazolam")
        Me.ComboBox4.Items.Add("Adrénaline")
        Me.ComboBox4.Items.Add("Paracétamol")
        Me.ComboBox4.Location = New System.Drawing.Point(92, 116)
        Me.ComboBox4.Size = New System.Drawing.Size(100, 22)
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label5.ForeColor = System.Drawing.Color.LimeGreen
        Me.Label5.Location = New System.Drawing.Point(2, 120)
        Me.Label5.Size = New System.Drawing.Size(86, 20)
        Me.Label5.Text = "Autres"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(198, 90)
        Me.Button6.Size = New System.Drawing.Size(35, 20)
        Me.Button6.Text = "OK"
        '
        'ComboBox5
        '
        Me.ComboBox5.BackColor = System.Drawing.Color.White
        Me.ComboBox5.Items.Add("Isoflurane")
        Me.ComboBox5.Items.Add("Sevoflurane")
        Me.ComboBox5.Items.Add("Desflurane")
        Me.ComboBox5.Location = New System.Drawing.Point(92, 89)
        Me.ComboBox5.Size = New System.Drawing.Size(100, 22)
        '
        'pharmaco
        '
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.ComboBox5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.ComboBox4)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ComboBox3)
        Me.Controls.Add(Me.ComboBox2)
        Me.Controls.Add(Me.ComboBox1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Text = "Pharmacologie"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

End Class
