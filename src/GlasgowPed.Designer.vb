Partial Class GlasgowPed
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem11 = New System.Windows.Forms.ListViewItem
        ListViewItem12 = New System.Windows.Forms.ListViewItem
        ListViewItem13 = New System.Windows.Forms.ListViewItem
        ListViewItem14 = New System.Windows.Forms.ListViewItem
        Me.MainMenu1 = New System.Windows.Forms.MainMenu
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ColumnHeader1 = New System.Windows.Forms.ColumnHeader
        Me.ColumnHeader2 = New System.Windows.Forms.ColumnHeader
        Me.Button1 = New System.Windows.Forms.Button
        Me.ListView1.Columns.Add(Me.ColumnHeader1)
        Me.ListView1.Columns.Add(Me.ColumnHeader2)
        Me.ListView1.Font = New System.Drawing.Font("Tahoma", 7.0!, System.Drawing.FontStyle.Regular)
        ListViewItem1.Text = "             OUVERTURE DES YEUX"
        ListViewItem2.Text = "Spontanément"
        ListViewItem2.SubItems.Add("4")
        ListViewItem3.Text = "A la demande"
        ListViewItem3.SubItems.Add("3")
        ListViewItem4.Text = "A la douleur"
        ListViewItem4.SubItems.Add("2")
        ListViewItem5.Text = "Aucune"
        ListViewItem5.SubItems.Add("1")
        ListViewItem6.Text = "             REPONSE VERBALE (<5ans)"
        ListViewItem7.Text = "Orientée"
        ListViewItem7.SubItems.Add("5")
        ListViewItem8.Text = "Mots"
        ListViewItem8.SubItems.Add("4")
        ListViewItem9.Text = "Sons"
        ListViewItem9.SubItems.Add("3")
        ListViewItem11.Text = "Cris"
        ListViewItem11.SubItems.Add("2")
        ListViewItem12.Text = "Aucune"
        ListViewItem12.SubItems.Add("1")
        ListViewItem13.Text = "         MEILLEURE REPONSE MOTRICE"
        ListViewItem14.Text = "Obeit a la demande verbale"
        ListViewItem14.SubItems.Add("6")
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem15.Text = "Orientée à la douleur"
        ListViewItem15.SubItems.Add("5")
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem16.Text = "Evitement non adapté"
        ListViewItem16.SubItems.Add("4")
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem17.Text = "Décortication"
        ListViewItem17.SubItems.Add("3")
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem18.Text = "Décérébration"

        ListViewItem18.SubItems.Add("2")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem
        ListViewItem10.Text = "Aucune"

        ListViewItem10.SubItems.Add("1")
        Me.ListView1.Items.Add(ListViewItem1)
        Me.ListView1.Items.Add(ListViewItem2)
        Me.ListView1.Items.Add(ListViewItem3)
        Me.ListView1.Items.Add(ListViewItem4)
        Me.ListView1.Items.Add(ListViewItem5)
        Me.ListView1.Items.Add(ListViewItem6)
        Me.ListView1.Items.Add(ListViewItem7)
        Me.ListView1.Items.Add(ListViewItem8)
        Me.ListView1.Items.Add(ListViewItem9)
        Me.ListView1.Items.Add(ListViewItem11)
        Me.ListView1.Items.Add(ListViewItem12)
        Me.ListView1.Items.Add(ListViewItem13)
        Me.ListView1.Items.Add(ListViewItem14)
        Me.ListView1.Items.Add(ListViewItem15)
        Me.ListView1.Items.Add(ListViewItem16)
        Me.ListView1.Items.Add(ListViewItem17)
        Me.ListView1.Items.Add(ListViewItem18)
        Me.ListView1.Items.Add(ListViewItem10)
        Me.ListView1.Location = New System.Drawing.Point(0, 20)
        Me.ListView1.Size = New System.Drawing.Size(240, 249)
        Me.ListView1.View = System.Windows.Forms.View.Details
        Me.ColumnHeader1.Text = "ITEM"
        Me.ColumnHeader1.Width = 192
        Me.ColumnHeader2.Text = "Score"
        Me.ColumnHeader2.Width = 39
        Me.Button1.Location = New System.Drawing.Point(3, 297)
        Me.Button1.Size = New System.Drawing.Size(72, 20)
        Me.Button1.Text = "Retour"
        Me.BackColor = System.Drawing.Color.Green
        Me.ClientSize = New System.Drawing.Size(240, 320)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ListView1)
        Me.Location = New System.Drawing.Point(0, 0)
        Me.Text = "Glasgow Pédiatrique"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized

    End Sub

#End Region

End Class
