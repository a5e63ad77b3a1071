Partial Public Class Constantes
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader4 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader5 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader6 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader7 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader8 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader9 As System.Windows.Forms.ColumnHeader
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu

    Private Sub InitializeComponent()
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem47 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem48 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem49 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem50 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem51 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem31 = New System.Windows.Forms.ListViewItem
        ListViewItem32 = New System.Windows.Forms.ListViewItem
        ListViewItem33 = New System.Windows.Forms.ListViewItem
        ListViewItem34 = New System.Windows.Forms.ListViewItem
        ListViewItem35 = New System.Windows.Forms.ListViewItem
        ListViewItem36 = New System.Windows.Forms.ListViewItem
        ListViewItem37 = New System.Windows.Forms.ListViewItem
        ListViewItem38 = New System.Windows.Forms.ListViewItem
        ListViewItem39 = New System.Windows.Forms.ListViewItem
        ListViewItem40 = New System.Windows.Forms.ListViewItem
        ListViewItem42 = New System.Windows.Forms.ListViewItem
        ListViewItem43 = New System.Windows.Forms.ListViewItem
        ListViewItem44 = New System.Windows.Forms.ListViewItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader3 = New System.Windows.Forms.ColumnHeader
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.ColumnHeader4 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader5 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader6 = New System.Windows.Forms.ColumnHeader
        Me.Button1 = New System.Windows.Forms.Button
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.ColumnHeader7 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader8 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader9 = New System.Windows.Forms.ColumnHeader
        Me.ListView1.Columns.Add(Me.ColumnHeader1)
        Me.ListView1.Columns.Add(Me.ColumnHeader2)
        Me.ListView1.Columns.Add(Me.ColumnHeader3)
        ListViewItem30.SubItems.Add("140 +/- 40")
        ListViewItem30.SubItems.Add("40-60")
        ListViewItem30.Text = "PREMA"
        ListViewItem41.SubItems.Add("-")
        ListViewItem41.SubItems.Add("30 - 50")
        ListViewItem41.Text = "TERME"
        ListViewItem45.SubItems.Add("110 +/- 40")
        ListViewItem45.SubItems.Add("22 - 26")
        ListViewItem45.Text = "1 an"
        ListViewItem46.SubItems.Add("105 +/- 40")
        ListViewItem46.SubItems.Add("20 - 24")
        ListViewItem46.Text = "3 ans"
        ListViewItem47.SubItems.Add("-")
        ListViewItem47.SubItems.Add("18 - 22")
        ListViewItem47.Text = "5 ans"
        ListViewItem48.SubItems.Add("95 +/- 30")
        ListViewItem48.SubItems.Add("16 - 20")
        ListViewItem48.Text = "8 ans"
        ListViewItem49.SubItems.Add("-")
        ListViewItem49.SubItems.Add("14 - 18")
        ListViewItem49.Text = "12 ans"
        ListViewItem50.SubItems.Add("80 +/- 20")
        ListViewItem50.SubItems.Add("12 - 16")
        ListViewItem50.Text = "15 ans"
        Me.ListView1.Items.Add(ListViewItem30)
        Me.ListView1.Items.Add(ListViewItem41)
        Me.ListView1.Items.Add(ListViewItem45)
        Me.ListView1.Items.Add(ListViewItem46)
        Me.ListView1.Items.Add(ListViewItem47)
        Me.ListView1.Items.Add(ListViewItem48)
        Me.ListView1.Items.Add(ListViewItem49)
        Me.ListView1.Items.Add(ListViewItem50)
        Me.ListView1.Location = New System.Drawing.Point(0, 0)
        Me.ListView1.Size = New System.Drawing.Size(240, 95)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Text = "Age"
        Me.ColumnHeader1.Width = 61
        Me.ColumnHeader2.Text = "FC"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 87
        Me.ColumnHeader3.Text = "F. Respi"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 67
        Me.ListView2.Columns.Add(Me.ColumnHeader4)
        Me.ListView2.Columns.Add(Me.ColumnHeader5)
        Me.ListView2.Columns.Add(Me.ColumnHeader6)
        ListViewItem42.SubItems.Add("50/30")
        ListViewItem42.SubItems.Add("95ml/k / 18")
        ListViewItem42.Text = "PREMA"
        ListViewItem43.SubItems.Add("60/35")
        ListViewItem43.SubItems.Add("90ml/k / 16-21")
        ListViewItem43.Text = "TERME"
        ListViewItem44.SubItems.Add("80/45")
        ListViewItem44.SubItems.Add("80ml/k / 10-13")
        ListViewItem44.Text = "6 mois"
        ListViewItem51.SubItems.Add("95/65")
        ListViewItem51.SubItems.Add("-")
        ListViewItem51.Text = "1 an"
        ListViewItem35.SubItems.Add("100/60")
        ListViewItem35.SubItems.Add("75ml/k / 12-13")
        ListViewItem35.Text = "3 ans"
        ListViewItem36.SubItems.Add("-")
        ListViewItem36.SubItems.Add("70ml/k / 12-13")
        ListViewItem36.Text = "5 ans"
        ListViewItem37.SubItems.Add("110/60")
        ListViewItem37.SubItems.Add("70ml/k / 14")
        ListViewItem37.Text = "8 ans"
        ListViewItem38.SubItems.Add("120/60")
        ListViewItem38.SubItems.Add("-")
        ListViewItem38.Text = "12 ans"
        ListViewItem39.SubItems.Add("130/75")
        ListViewItem39.SubItems.Add("-")
        ListViewItem39.Text = "15 ans"
        ListViewItem40.Text = ""
        Me.ListView2.Items.Add(ListViewItem42)
        Me.ListView2.Items.Add(ListViewItem43)
        Me.ListView2.Items.Add(ListViewItem44)
        Me.ListView2.Items.Add(ListViewItem51)
        Me.ListView2.Items.Add(ListViewItem35)
        Me.ListView2.Items.Add(ListViewItem36)
        Me.ListView2.Items.Add(ListViewItem37)
        Me.ListView2.Items.Add(ListViewItem38)
        Me.ListView2.Items.Add(ListViewItem39)
        Me.ListView2.Items.Add(ListViewItem40)
        Me.ListView2.Location = New System.Drawing.Point(0, 101)
        Me.ListView2.Size = New System.Drawing.Size(240, 96)
        Me.ListView2.View = System.Windows.Forms.View.Details
        Me.ColumnHeader4.Text = "Age"
        Me.ColumnHeader4.Width = 51
        Me.ColumnHeader5.Text = "PAS/PAD"
        Me.ColumnHeader5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader5.Width = 63
        Me.ColumnHeader6.Text = "Volémie/Hb"
        Me.ColumnHeader6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader6.Width = 101
        Me.Button1.Location = New System.Drawing.Point(3, 297)
        Me.Button1.Size = New System.Drawing.Size(72, 20)
        Me.Button1.Text = "Retour"
        Me.ListView3.Columns.Add(Me.ColumnHeader7)
        Me.ListView3.Columns.Add(Me.ColumnHeader8)
        Me.ListView3.Columns.Add(Me.ColumnHeader9)
        ListViewItem31.SubItems.Add("21 ; 7")
        ListViewItem31.SubItems.Add("40")
        ListViewItem31.Text = "N-né"
        ListViewItem32.SubItems.Add("78 ; 8")
        ListViewItem32.SubItems.Add("25")
        ListViewItem32.Text = "1 an"
        ListViewItem33.SubItems.Add("180 ; 7")
        ListViewItem33.SubItems.Add("18")
        ListViewItem33.Text = "8 ans"
        ListViewItem34.SubItems.Add("500 ; 7")
        ListViewItem34.SubItems.Add("12")
        ListViewItem34.Text = "Adulte"
        Me.ListView3.Items.Add(ListViewItem31)
        Me.ListView3.Items.Add(ListViewItem32)
        Me.ListView3.Items.Add(ListViewItem33)
        Me.ListView3.Items.Add(ListViewItem34)
        Me.ListView3.Location = New System.Drawing.Point(0, 203)
        Me.ListView3.Size = New System.Drawing.Size(240, 88)
        Me.ListView3.View = System.Windows.Forms.View.Details
        Me.ColumnHeader7.Text = "Age"
        Me.ColumnHeader7.Width = 51
        Me.ColumnHeader8.Text = "Vt (ml ; ml/kg)"
        Me.ColumnHeader8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader8.Width = 101
        Me.ColumnHeader9.Text = "FR"
        Me.ColumnHeader9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader9.Width = 63
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.ListView3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView2)
        Me.Controls.Add(Me.ListView1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Text = "Constantes pédiatriques"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub
End Class
