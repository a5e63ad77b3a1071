Partial Class Materiel
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.Button1 = New System.Windows.Forms.Button
        Me.ListView1.Columns.Add(Me.ColumnHeader1)
        Me.ListView1.Columns.Add(Me.ColumnHeader2)
        Me.ListView1.Columns.Add(Me.ColumnHeader3)
        Me.ListView1.Columns.Add(Me.ColumnHeader4)
        ListViewItem1.Text = "PREMA"
        ListViewItem1.SubItems.Add("2/2,5")
        ListViewItem1.SubItems.Add("0 droite")
        ListViewItem1.SubItems.Add("000")
        ListViewItem2.Text = "TERME"
        ListViewItem2.SubItems.Add("3")
        ListViewItem2.SubItems.Add("0 droite")
        ListViewItem2.SubItems.Add("00")
        ListViewItem3.Text = "3 mois"
        ListViewItem3.SubItems.Add("3,5")
        ListViewItem3.SubItems.Add("1")
        ListViewItem3.SubItems.Add("0")
        ListViewItem4.Text = "6 mois"
        ListViewItem4.SubItems.Add("3,5/4")
        ListViewItem4.SubItems.Add("-")
        ListViewItem4.SubItems.Add("-")
        ListViewItem5.Text = "9 mois"
        ListViewItem5.SubItems.Add("4")
        ListViewItem5.SubItems.Add("-")
        ListViewItem5.SubItems.Add("-")
        ListViewItem6.Text = "1 an"
        ListViewItem6.SubItems.Add("4")
        ListViewItem6.SubItems.Add("-")
        ListViewItem6.SubItems.Add("1")
        ListViewItem7.Text = "2 ans"
        ListViewItem7.SubItems.Add("4")
        ListViewItem7.SubItems.Add("-")
        ListViewItem7.SubItems.Add("-")
        ListViewItem8.Text = "3 ans"
        ListViewItem8.SubItems.Add("4/4,5")
        ListViewItem8.SubItems.Add("2")
        ListViewItem8.SubItems.Add("-")
        ListViewItem9.Text = "4 ans"
        ListViewItem9.SubItems.Add("4,5")
        ListViewItem9.SubItems.Add("-")
        ListViewItem9.SubItems.Add("-")
        ListViewItem10.Text = "5 ans"
        ListViewItem10.SubItems.Add("5/5,5")
        ListViewItem10.SubItems.Add("-")
        ListViewItem10.SubItems.Add("2")
        ListViewItem11.Text = "6 ans"
        ListViewItem11.SubItems.Add("5,5/6")
        ListViewItem11.SubItems.Add("-")
        ListViewItem11.SubItems.Add("-")
        ListViewItem12.Text = "8 ans"
        ListViewItem12.SubItems.Add("6/6,5")
        ListViewItem12.SubItems.Add("3")
        ListViewItem12.SubItems.Add("-")
        ListViewItem13.Text = "10 ans"
        ListViewItem13.SubItems.Add("6,5")
        ListViewItem13.SubItems.Add("-")
        ListViewItem13.SubItems.Add("3")
        ListViewItem14.Text = "12 ans"
        ListViewItem14.SubItems.Add("6,5")
        ListViewItem14.SubItems.Add("-")
        ListViewItem14.SubItems.Add("-")
        ListViewItem15.Text = "15 ans"
        ListViewItem15.SubItems.Add("7")
        ListViewItem15.SubItems.Add("-")
        ListViewItem15.SubItems.Add("-")
        Me.ListView1.Items.Add(ListViewItem1)
        Me.ListView1.Items.Add(ListViewItem2)
        Me.ListView1.Items.Add(ListViewItem3)
        Me.ListView1.Items.Add(ListViewItem4)
        Me.ListView1.Items.Add(ListViewItem5)
        Me.ListView1.Items.Add(ListViewItem6)
        Me.ListView1.Items.Add(ListViewItem7)
        Me.ListView1.Items.Add(ListViewItem8)
        Me.ListView1.Items.Add(ListViewItem9)
        Me.ListView1.Items.Add(ListViewItem10)
        Me.ListView1.Items.Add(ListViewItem11)
        Me.ListView1.Items.Add(ListViewItem12)
        Me.ListView1.Items.Add(ListViewItem13)
        Me.ListView1.Items.Add(ListViewItem14)
        Me.ListView1.Items.Add(ListViewItem15)
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Size = New System.Drawing.Size(240, 186)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Text = "Age"
        Me.ColumnHeader1.Width = 49
        Me.ColumnHeader2.Text = "Sonde"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 59
        Me.ColumnHeader3.Text = "Lame"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 60
        Me.ColumnHeader4.Text = "Guedel"
        Me.ColumnHeader4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader4.Width = 50
        Me.ListView2.Columns.Add(Me.ColumnHeader5)
        Me.ListView2.Columns.Add(Me.ColumnHeader6)
        ListViewItem16.Text = "< 6,5 Kg"
        ListViewItem16.SubItems.Add("1")
        ListViewItem17.Text = "6,6 - 20 Kg"
        ListViewItem17.SubItems.Add("2")
        ListViewItem18.Text = "20 - 30 Kg"
        ListViewItem18.SubItems.Add("2,5")
        ListViewItem19.Text = "30 - 70 Kg"
        ListViewItem19.SubItems.Add("3")
        ListViewItem20.Text = "> 70 kg"
        ListViewItem20.SubItems.Add("4")
        Me.ListView2.Items.Add(ListViewItem16)
        Me.ListView2.Items.Add(ListViewItem17)
        Me.ListView2.Items.Add(ListViewItem18)
        Me.ListView2.Items.Add(ListViewItem19)
        Me.ListView2.Items.Add(ListViewItem20)
        Me.ListView2.Location = New System.Drawing.Point(0, 192)
        Me.ListView2.Size = New System.Drawing.Size(240, 99)
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ColumnHeader5.Text = "Poids"
        Me.ColumnHeader5.Width = 108
        Me.ColumnHeader6.Text = "Masque Laryngé"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 103
        Me.Button1.Location = New System.Drawing.Point(3, 297)
        Me.Button1.Size = New System.Drawing.Size(72, 20)
        Me.Button1.Text = "Retour"
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.ListView1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Text = "Materiel d'intubation"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

End Class
