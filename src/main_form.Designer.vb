Partial Class main_form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main_form))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ustaw_button = New System.Windows.Forms.Button()
        Me.Przeglądaj = New System.Windows.Forms.Button()
        Me.elronix_path_textbox = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.autostart_5 = New System.Windows.Forms.CheckBox()
        Me.autostart_7 = New System.Windows.Forms.CheckBox()
        Me.autostart_6 = New System.Windows.Forms.CheckBox()
        Me.autostart_4 = New System.Windows.Forms.CheckBox()
        Me.autostart_3 = New System.Windows.Forms.CheckBox()
        Me.autostart_1 = New System.Windows.Forms.CheckBox()
        Me.autostart_2 = New System.Windows.Forms.CheckBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.autostart_0 = New System.Windows.Forms.CheckBox()
        Me.warstwy_tab = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Warstwa_z_rzutniami_niedrukowalna = New System.Windows.Forms.CheckBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.warstwa_z_rzutniami = New System.Windows.Forms.TextBox()
        Me.Warstwa_z_kreskowaniami = New System.Windows.Forms.TextBox()
        Me.Warstwa_z_wymiarami = New System.Windows.Forms.TextBox()
        Me.kolor_warstwy_z_rzutniami = New System.Windows.Forms.ComboBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.szer_linii_warstwy_7 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_3 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_5 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_1 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_6 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_2 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_4 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_0 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_8 = New System.Windows.Forms.NumericUpDown()
        Me.szer_linii_warstwy_9 = New System.Windows.Forms.NumericUpDown()
        Me.kolor_warstwy_9 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_8 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_7 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_6 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_5 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_4 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_3 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_2 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_1 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_9 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_8 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_7 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_6 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_5 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_4 = New System.Windows.Forms.ComboBox()
        Me.kolor_warstwy_0 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_3 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_2 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_1 = New System.Windows.Forms.ComboBox()
        Me.rodzaj_linii_warstwy_0 = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.warstwa_9 = New System.Windows.Forms.TextBox()
        Me.warstwa_8 = New System.Windows.Forms.TextBox()
        Me.warstwa_7 = New System.Windows.Forms.TextBox()
        Me.warstwa_6 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.warstwa_5 = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.warstwa_4 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.warstwa_3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.warstwa_2 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.warstwa_1 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.warstwa_0 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.tekst_tab = New System.Windows.Forms.TabPage()
        Me.domyslny_styl_tekstu = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.wysokosc_tekstu_duzego = New System.Windows.Forms.NumericUpDown()
        Me.wysokosc_tekstu_sredniego = New System.Windows.Forms.NumericUpDown()
        Me.Wysokosc_tekstu_zwyklego = New System.Windows.Forms.NumericUpDown()
        Me.rozmiar_maski_tekstu = New System.Windows.Forms.NumericUpDown()
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow = New System.Windows.Forms.CheckBox()
        Me.automatyczna_zmiana_na_duze_litery = New System.Windows.Forms.CheckBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.label26 = New System.Windows.Forms.Label()
        Me.wymiary_tab = New System.Windows.Forms.TabPage()
        Me.nazwa_bloku_kota = New System.Windows.Forms.TextBox()
        Me.nazwa_bloku_do_spadku_w_prawo = New System.Windows.Forms.TextBox()
        Me.nazwa_bloku_do_spadku_w_lewo = New System.Windows.Forms.TextBox()
        Me.kolor_tekstu_linii_odniesienia = New System.Windows.Forms.NumericUpDown()
        Me.wysokosc_wzgledna = New System.Windows.Forms.NumericUpDown()
        Me.dokladnosc_nachylenia = New System.Windows.Forms.NumericUpDown()
        Me.dokladnosc_spadku = New System.Windows.Forms.NumericUpDown()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.inne_tab = New System.Windows.Forms.TabPage()
        Me.skala_rodzaju_linii_w_szacher_macher = New System.Windows.Forms.NumericUpDown()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.luprecacad = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.edgemodeacad = New System.Windows.Forms.CheckBox()
        Me.gripblockacad = New System.Windows.Forms.CheckBox()
        Me.skaluj_w_jednostkach_obszaru_papieru = New System.Windows.Forms.CheckBox()
        Me.szacher_macher = New System.Windows.Forms.CheckBox()
        Me.mirrtextacad = New System.Windows.Forms.CheckBox()
        Me.repair_tab = New System.Windows.Forms.TabPage()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.repair_5 = New System.Windows.Forms.CheckBox()
        Me.repair_7 = New System.Windows.Forms.CheckBox()
        Me.repair_6 = New System.Windows.Forms.CheckBox()
        Me.repair_4 = New System.Windows.Forms.CheckBox()
        Me.repair_3 = New System.Windows.Forms.CheckBox()
        Me.repair_1 = New System.Windows.Forms.CheckBox()
        Me.repair_2 = New System.Windows.Forms.CheckBox()
        Me.o_programie_tab = New System.Windows.Forms.TabPage()
        Me.rodzaj_wersji = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.zapisz = New System.Windows.Forms.Button()
        Me.anuluj = New System.Windows.Forms.Button()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.creditlabel = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.warstwy_tab.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.szer_linii_warstwy_7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.szer_linii_warstwy_9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tekst_tab.SuspendLayout()
        CType(Me.wysokosc_tekstu_duzego, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wysokosc_tekstu_sredniego, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Wysokosc_tekstu_zwyklego, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rozmiar_maski_tekstu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.wymiary_tab.SuspendLayout()
        CType(Me.kolor_tekstu_linii_odniesienia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.wysokosc_wzgledna, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dokladnosc_nachylenia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dokladnosc_spadku, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.inne_tab.SuspendLayout()
        CType(Me.skala_rodzaju_linii_w_szacher_macher, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.luprecacad, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.repair_tab.SuspendLayout()
        Me.o_programie_tab.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.warstwy_tab)
        Me.TabControl1.Controls.Add(Me.tekst_tab)
        Me.TabControl1.Controls.Add(Me.wymiary_tab)
        Me.TabControl1.Controls.Add(Me.inne_tab)
        Me.TabControl1.Controls.Add(Me.repair_tab)
        Me.TabControl1.Controls.Add(Me.o_programie_tab)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(794, 569)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.ustaw_button)
        Me.TabPage1.Controls.Add(Me.Przeglądaj)
        Me.TabPage1.Controls.Add(Me.elronix_path_textbox)
        Me.TabPage1.Controls.Add(Me.GroupBox3)
        Me.TabPage1.Controls.Add(Me.GroupBox4)
        Me.TabPage1.Location = New System.Drawing.Point(4, 27)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Size = New System.Drawing.Size(786, 538)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "Autostart"
        '
        'ustaw_button
        '
        Me.ustaw_button.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.ustaw_button.Location = New System.Drawing.Point(647, 29)
        Me.ustaw_button.Name = "ustaw_button"
        Me.ustaw_button.Size = New System.Drawing.Size(118, 30)
        Me.ustaw_button.TabIndex = 3
        Me.ustaw_button.Text = "Ustaw"
        Me.ustaw_button.UseVisualStyleBackColor = True
        '
        'Przeglądaj
        '
        Me.Przeglądaj.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Przeglądaj.Location = New System.Drawing.Point(523, 29)
        Me.Przeglądaj.Name = "Przeglądaj"
        Me.Przeglądaj.Size = New System.Drawing.Size(118, 30)
        Me.Przeglądaj.TabIndex = 2
        Me.Przeglądaj.Text = "Przeglądaj..."
        Me.Przeglądaj.UseVisualStyleBackColor = True
        '
        'elronix_path_textbox
        '
        Me.elronix_path_textbox.BackColor = System.Drawing.SystemColors.Window
        Me.elronix_path_textbox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.elronix_path_textbox.Location = New System.Drawing.Point(18, 31)
        Me.elronix_path_textbox.Name = "elronix_path_textbox"
        Me.elronix_path_textbox.Size = New System.Drawing.Size(499, 26)
        Me.elronix_path_textbox.TabIndex = 1
        Me.elronix_path_textbox.Text = "sciezka"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.autostart_5)
        Me.GroupBox3.Controls.Add(Me.autostart_7)
        Me.GroupBox3.Controls.Add(Me.autostart_6)
        Me.GroupBox3.Controls.Add(Me.autostart_4)
        Me.GroupBox3.Controls.Add(Me.autostart_3)
        Me.GroupBox3.Controls.Add(Me.autostart_1)
        Me.GroupBox3.Controls.Add(Me.autostart_2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 101)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(772, 278)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Autostart"
        '
        'autostart_5
        '
        Me.autostart_5.AutoSize = True
        Me.autostart_5.Location = New System.Drawing.Point(12, 171)
        Me.autostart_5.MinimumSize = New System.Drawing.Size(0, 30)
        Me.autostart_5.Name = "autostart_5"
        Me.autostart_5.Size = New System.Drawing.Size(587, 30)
        Me.autostart_5.TabIndex = 21
        Me.autostart_5.Text = "Ustaw maski tła we wszystkich stylach wymiarowania (i przesuń wymiary na wierzch)" & _
            ""
        Me.autostart_5.UseVisualStyleBackColor = True
        '
        'autostart_7
        '
        Me.autostart_7.AutoSize = True
        Me.autostart_7.Location = New System.Drawing.Point(12, 243)
        Me.autostart_7.MinimumSize = New System.Drawing.Size(0, 30)
        Me.autostart_7.Name = "autostart_7"
        Me.autostart_7.Size = New System.Drawing.Size(528, 30)
        Me.autostart_7.TabIndex = 23
        Me.autostart_7.Text = "Sprawdź czy istnieją bloki na warstwie Defpoints i przenieś je na warstwe ""0"""
        Me.autostart_7.UseVisualStyleBackColor = True
        '
        'autostart_6
        '
        Me.autostart_6.AutoSize = True
        Me.autostart_6.Location = New System.Drawing.Point(12, 207)
        Me.autostart_6.MinimumSize = New System.Drawing.Size(0, 30)
        Me.autostart_6.Name = "autostart_6"
        Me.autostart_6.Size = New System.Drawing.Size(484, 30)
        Me.autostart_6.TabIndex = 22
        Me.autostart_6.Text = "Ustaw maski tła we wszystkich tekstach (i przesuń teksty na wierzch)"
        Me.autostart_6.UseVisualStyleBackColor = True
        '
        'autostart_4
        '
        Me.autostart_4.AutoSize = True
        Me.autostart_4.Location = New System.Drawing.Point(12, 135)
        Me.autostart_4.MinimumSize = New System.Drawing.Size(0, 30)
        Me.autostart_4.Name = "autostart_4"
        Me.autostart_4.Size = New System.Drawing.Size(357, 30)
        Me.autostart_4.TabIndex = 20
        Me.autostart_4.Text = "Stwórz brakujące style wymiarowania ElroNixa"
        Me.autostart_4.UseVisualStyleBackColor = True
        '
        'autostart_3
        '
        Me.autostart_3.AutoSize = True
        Me.autostart_3.Location = New System.Drawing.Point(12, 99)
        Me.autostart_3.MinimumSize = New System.Drawing.Size(0, 30)
        Me.autostart_3.Name = "autostart_3"
        Me.autostart_3.Size = New System.Drawing.Size(260, 30)
        Me.autostart_3.TabIndex = 19
        Me.autostart_3.Text = "Stwórz brakujące bloki ElroNixa"
        Me.autostart_3.UseVisualStyleBackColor = True
        '
        'autostart_1
        '
        Me.autostart_1.AutoSize = True
        Me.autostart_1.Location = New System.Drawing.Point(12, 27)
        Me.autostart_1.MinimumSize = New System.Drawing.Size(0, 30)
        Me.autostart_1.Name = "autostart_1"
        Me.autostart_1.Size = New System.Drawing.Size(348, 30)
        Me.autostart_1.TabIndex = 17
        Me.autostart_1.Text = "Właściwości wszystkich obiektów - JakWarstwa"
        Me.autostart_1.UseVisualStyleBackColor = True
        '
        'autostart_2
        '
        Me.autostart_2.AutoSize = True
        Me.autostart_2.Location = New System.Drawing.Point(12, 63)
        Me.autostart_2.MinimumSize = New System.Drawing.Size(0, 30)
        Me.autostart_2.Name = "autostart_2"
        Me.autostart_2.Size = New System.Drawing.Size(490, 30)
        Me.autostart_2.TabIndex = 18
        Me.autostart_2.Text = "Stwórz lub popraw brakujące warstwy (takie jak w zakładce 'Warstwy')"
        Me.autostart_2.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.autostart_0)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(772, 89)
        Me.GroupBox4.TabIndex = 5
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Ścieżka do ElroNixa:"
        '
        'autostart_0
        '
        Me.autostart_0.AutoSize = True
        Me.autostart_0.Location = New System.Drawing.Point(12, 57)
        Me.autostart_0.Name = "autostart_0"
        Me.autostart_0.Size = New System.Drawing.Size(329, 22)
        Me.autostart_0.TabIndex = 4
        Me.autostart_0.Text = "Uruchamiaj ElroNixa razem z AutoCADem"
        Me.autostart_0.UseVisualStyleBackColor = True
        '
        'warstwy_tab
        '
        Me.warstwy_tab.BackColor = System.Drawing.SystemColors.Control
        Me.warstwy_tab.Controls.Add(Me.GroupBox2)
        Me.warstwy_tab.Controls.Add(Me.GroupBox1)
        Me.warstwy_tab.Location = New System.Drawing.Point(4, 27)
        Me.warstwy_tab.Name = "warstwy_tab"
        Me.warstwy_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.warstwy_tab.Size = New System.Drawing.Size(786, 538)
        Me.warstwy_tab.TabIndex = 0
        Me.warstwy_tab.Text = "Warstwy"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Warstwa_z_rzutniami_niedrukowalna)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Label25)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.warstwa_z_rzutniami)
        Me.GroupBox2.Controls.Add(Me.Warstwa_z_kreskowaniami)
        Me.GroupBox2.Controls.Add(Me.Warstwa_z_wymiarami)
        Me.GroupBox2.Controls.Add(Me.kolor_warstwy_z_rzutniami)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(6, 394)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(772, 138)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Inne"
        '
        'Warstwa_z_rzutniami_niedrukowalna
        '
        Me.Warstwa_z_rzutniami_niedrukowalna.AutoSize = True
        Me.Warstwa_z_rzutniami_niedrukowalna.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Warstwa_z_rzutniami_niedrukowalna.Location = New System.Drawing.Point(534, 93)
        Me.Warstwa_z_rzutniami_niedrukowalna.Name = "Warstwa_z_rzutniami_niedrukowalna"
        Me.Warstwa_z_rzutniami_niedrukowalna.Size = New System.Drawing.Size(130, 24)
        Me.Warstwa_z_rzutniami_niedrukowalna.TabIndex = 105
        Me.Warstwa_z_rzutniami_niedrukowalna.Text = "niedrukowalna"
        Me.Warstwa_z_rzutniami_niedrukowalna.UseVisualStyleBackColor = True
        Me.Warstwa_z_rzutniami_niedrukowalna.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label39.Location = New System.Drawing.Point(6, 89)
        Me.Label39.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(147, 30)
        Me.Label39.TabIndex = 0
        Me.Label39.Text = "Warstwa z rzutniami:"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label39.Visible = False
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label25.Location = New System.Drawing.Point(6, 57)
        Me.Label25.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(187, 30)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Warstwa z kreskowaniami:"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label24.Location = New System.Drawing.Point(6, 25)
        Me.Label24.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(158, 30)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Warstwa z wymiarami:"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'warstwa_z_rzutniami
        '
        Me.warstwa_z_rzutniami.Location = New System.Drawing.Point(197, 91)
        Me.warstwa_z_rzutniami.Name = "warstwa_z_rzutniami"
        Me.warstwa_z_rzutniami.Size = New System.Drawing.Size(190, 26)
        Me.warstwa_z_rzutniami.TabIndex = 103
        Me.warstwa_z_rzutniami.Text = "0"
        Me.warstwa_z_rzutniami.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.warstwa_z_rzutniami.Visible = False
        '
        'Warstwa_z_kreskowaniami
        '
        Me.Warstwa_z_kreskowaniami.Location = New System.Drawing.Point(197, 59)
        Me.Warstwa_z_kreskowaniami.Name = "Warstwa_z_kreskowaniami"
        Me.Warstwa_z_kreskowaniami.Size = New System.Drawing.Size(190, 26)
        Me.Warstwa_z_kreskowaniami.TabIndex = 102
        Me.Warstwa_z_kreskowaniami.Text = "0"
        Me.Warstwa_z_kreskowaniami.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Warstwa_z_wymiarami
        '
        Me.Warstwa_z_wymiarami.AutoCompleteCustomSource.AddRange(New String() {"sdfg", "dfsg", "dfg"})
        Me.Warstwa_z_wymiarami.Location = New System.Drawing.Point(197, 27)
        Me.Warstwa_z_wymiarami.Name = "Warstwa_z_wymiarami"
        Me.Warstwa_z_wymiarami.Size = New System.Drawing.Size(190, 26)
        Me.Warstwa_z_wymiarami.TabIndex = 101
        Me.Warstwa_z_wymiarami.Text = "0"
        Me.Warstwa_z_wymiarami.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kolor_warstwy_z_rzutniami
        '
        Me.kolor_warstwy_z_rzutniami.FormattingEnabled = True
        Me.kolor_warstwy_z_rzutniami.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_z_rzutniami.Location = New System.Drawing.Point(394, 89)
        Me.kolor_warstwy_z_rzutniami.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_z_rzutniami.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_z_rzutniami.Name = "kolor_warstwy_z_rzutniami"
        Me.kolor_warstwy_z_rzutniami.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_z_rzutniami.TabIndex = 104
        Me.kolor_warstwy_z_rzutniami.Tag = ""
        Me.kolor_warstwy_z_rzutniami.Text = "7 - biały"
        Me.kolor_warstwy_z_rzutniami.Visible = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_7)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_3)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_5)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_1)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_6)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_2)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_4)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_0)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_8)
        Me.GroupBox1.Controls.Add(Me.szer_linii_warstwy_9)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_9)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_8)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_7)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_6)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_5)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_4)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_3)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_2)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_1)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_9)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_8)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_7)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_6)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_5)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_4)
        Me.GroupBox1.Controls.Add(Me.kolor_warstwy_0)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_3)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_2)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_1)
        Me.GroupBox1.Controls.Add(Me.rodzaj_linii_warstwy_0)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Controls.Add(Me.warstwa_9)
        Me.GroupBox1.Controls.Add(Me.warstwa_8)
        Me.GroupBox1.Controls.Add(Me.warstwa_7)
        Me.GroupBox1.Controls.Add(Me.warstwa_6)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.warstwa_5)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.warstwa_4)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.warstwa_3)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.warstwa_2)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.warstwa_1)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.warstwa_0)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(772, 371)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Ogólne"
        '
        'szer_linii_warstwy_7
        '
        Me.szer_linii_warstwy_7.DecimalPlaces = 2
        Me.szer_linii_warstwy_7.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_7.Location = New System.Drawing.Point(635, 269)
        Me.szer_linii_warstwy_7.Name = "szer_linii_warstwy_7"
        Me.szer_linii_warstwy_7.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_7.TabIndex = 74
        Me.szer_linii_warstwy_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_3
        '
        Me.szer_linii_warstwy_3.DecimalPlaces = 2
        Me.szer_linii_warstwy_3.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_3.Location = New System.Drawing.Point(635, 141)
        Me.szer_linii_warstwy_3.Name = "szer_linii_warstwy_3"
        Me.szer_linii_warstwy_3.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_3.TabIndex = 34
        Me.szer_linii_warstwy_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_5
        '
        Me.szer_linii_warstwy_5.DecimalPlaces = 2
        Me.szer_linii_warstwy_5.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_5.Location = New System.Drawing.Point(635, 205)
        Me.szer_linii_warstwy_5.Name = "szer_linii_warstwy_5"
        Me.szer_linii_warstwy_5.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_5.TabIndex = 54
        Me.szer_linii_warstwy_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_1
        '
        Me.szer_linii_warstwy_1.DecimalPlaces = 2
        Me.szer_linii_warstwy_1.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_1.Location = New System.Drawing.Point(635, 77)
        Me.szer_linii_warstwy_1.Name = "szer_linii_warstwy_1"
        Me.szer_linii_warstwy_1.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_1.TabIndex = 14
        Me.szer_linii_warstwy_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_6
        '
        Me.szer_linii_warstwy_6.DecimalPlaces = 2
        Me.szer_linii_warstwy_6.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_6.Location = New System.Drawing.Point(635, 237)
        Me.szer_linii_warstwy_6.Name = "szer_linii_warstwy_6"
        Me.szer_linii_warstwy_6.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_6.TabIndex = 64
        Me.szer_linii_warstwy_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_2
        '
        Me.szer_linii_warstwy_2.DecimalPlaces = 2
        Me.szer_linii_warstwy_2.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_2.Location = New System.Drawing.Point(635, 109)
        Me.szer_linii_warstwy_2.Name = "szer_linii_warstwy_2"
        Me.szer_linii_warstwy_2.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_2.TabIndex = 24
        Me.szer_linii_warstwy_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_4
        '
        Me.szer_linii_warstwy_4.DecimalPlaces = 2
        Me.szer_linii_warstwy_4.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_4.Location = New System.Drawing.Point(635, 173)
        Me.szer_linii_warstwy_4.Name = "szer_linii_warstwy_4"
        Me.szer_linii_warstwy_4.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_4.TabIndex = 44
        Me.szer_linii_warstwy_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_0
        '
        Me.szer_linii_warstwy_0.DecimalPlaces = 2
        Me.szer_linii_warstwy_0.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_0.Location = New System.Drawing.Point(635, 45)
        Me.szer_linii_warstwy_0.Name = "szer_linii_warstwy_0"
        Me.szer_linii_warstwy_0.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_0.TabIndex = 4
        Me.szer_linii_warstwy_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_8
        '
        Me.szer_linii_warstwy_8.DecimalPlaces = 2
        Me.szer_linii_warstwy_8.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_8.Location = New System.Drawing.Point(635, 301)
        Me.szer_linii_warstwy_8.Name = "szer_linii_warstwy_8"
        Me.szer_linii_warstwy_8.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_8.TabIndex = 84
        Me.szer_linii_warstwy_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'szer_linii_warstwy_9
        '
        Me.szer_linii_warstwy_9.DecimalPlaces = 2
        Me.szer_linii_warstwy_9.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.szer_linii_warstwy_9.Location = New System.Drawing.Point(635, 333)
        Me.szer_linii_warstwy_9.Name = "szer_linii_warstwy_9"
        Me.szer_linii_warstwy_9.Size = New System.Drawing.Size(93, 26)
        Me.szer_linii_warstwy_9.TabIndex = 94
        Me.szer_linii_warstwy_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kolor_warstwy_9
        '
        Me.kolor_warstwy_9.FormattingEnabled = True
        Me.kolor_warstwy_9.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_9.Location = New System.Drawing.Point(345, 333)
        Me.kolor_warstwy_9.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_9.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_9.Name = "kolor_warstwy_9"
        Me.kolor_warstwy_9.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_9.TabIndex = 92
        Me.kolor_warstwy_9.Tag = ""
        Me.kolor_warstwy_9.Text = "7 - biały"
        '
        'kolor_warstwy_8
        '
        Me.kolor_warstwy_8.FormattingEnabled = True
        Me.kolor_warstwy_8.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_8.Location = New System.Drawing.Point(345, 301)
        Me.kolor_warstwy_8.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_8.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_8.Name = "kolor_warstwy_8"
        Me.kolor_warstwy_8.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_8.TabIndex = 82
        Me.kolor_warstwy_8.Tag = ""
        Me.kolor_warstwy_8.Text = "7 - biały"
        '
        'kolor_warstwy_7
        '
        Me.kolor_warstwy_7.FormattingEnabled = True
        Me.kolor_warstwy_7.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_7.Location = New System.Drawing.Point(345, 269)
        Me.kolor_warstwy_7.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_7.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_7.Name = "kolor_warstwy_7"
        Me.kolor_warstwy_7.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_7.TabIndex = 72
        Me.kolor_warstwy_7.Tag = ""
        Me.kolor_warstwy_7.Text = "7 - biały"
        '
        'kolor_warstwy_6
        '
        Me.kolor_warstwy_6.FormattingEnabled = True
        Me.kolor_warstwy_6.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_6.Location = New System.Drawing.Point(345, 237)
        Me.kolor_warstwy_6.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_6.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_6.Name = "kolor_warstwy_6"
        Me.kolor_warstwy_6.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_6.TabIndex = 62
        Me.kolor_warstwy_6.Tag = ""
        Me.kolor_warstwy_6.Text = "7 - biały"
        '
        'kolor_warstwy_5
        '
        Me.kolor_warstwy_5.FormattingEnabled = True
        Me.kolor_warstwy_5.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_5.Location = New System.Drawing.Point(345, 205)
        Me.kolor_warstwy_5.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_5.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_5.Name = "kolor_warstwy_5"
        Me.kolor_warstwy_5.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_5.TabIndex = 52
        Me.kolor_warstwy_5.Tag = ""
        Me.kolor_warstwy_5.Text = "7 - biały"
        '
        'kolor_warstwy_4
        '
        Me.kolor_warstwy_4.FormattingEnabled = True
        Me.kolor_warstwy_4.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_4.Location = New System.Drawing.Point(345, 173)
        Me.kolor_warstwy_4.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_4.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_4.Name = "kolor_warstwy_4"
        Me.kolor_warstwy_4.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_4.TabIndex = 42
        Me.kolor_warstwy_4.Tag = ""
        Me.kolor_warstwy_4.Text = "7 - biały"
        '
        'kolor_warstwy_3
        '
        Me.kolor_warstwy_3.FormattingEnabled = True
        Me.kolor_warstwy_3.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_3.Location = New System.Drawing.Point(345, 141)
        Me.kolor_warstwy_3.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_3.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_3.Name = "kolor_warstwy_3"
        Me.kolor_warstwy_3.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_3.TabIndex = 32
        Me.kolor_warstwy_3.Tag = ""
        Me.kolor_warstwy_3.Text = "7 - biały"
        '
        'kolor_warstwy_2
        '
        Me.kolor_warstwy_2.FormattingEnabled = True
        Me.kolor_warstwy_2.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_2.Location = New System.Drawing.Point(345, 109)
        Me.kolor_warstwy_2.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_2.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_2.Name = "kolor_warstwy_2"
        Me.kolor_warstwy_2.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_2.TabIndex = 22
        Me.kolor_warstwy_2.Tag = ""
        Me.kolor_warstwy_2.Text = "7 - biały"
        '
        'kolor_warstwy_1
        '
        Me.kolor_warstwy_1.FormattingEnabled = True
        Me.kolor_warstwy_1.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_1.Location = New System.Drawing.Point(345, 77)
        Me.kolor_warstwy_1.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_1.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_1.Name = "kolor_warstwy_1"
        Me.kolor_warstwy_1.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_1.TabIndex = 12
        Me.kolor_warstwy_1.Tag = ""
        Me.kolor_warstwy_1.Text = "7 - biały"
        '
        'rodzaj_linii_warstwy_9
        '
        Me.rodzaj_linii_warstwy_9.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_9.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_9.Location = New System.Drawing.Point(484, 333)
        Me.rodzaj_linii_warstwy_9.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_9.Name = "rodzaj_linii_warstwy_9"
        Me.rodzaj_linii_warstwy_9.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_9.TabIndex = 93
        Me.rodzaj_linii_warstwy_9.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_8
        '
        Me.rodzaj_linii_warstwy_8.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_8.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_8.Location = New System.Drawing.Point(484, 301)
        Me.rodzaj_linii_warstwy_8.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_8.Name = "rodzaj_linii_warstwy_8"
        Me.rodzaj_linii_warstwy_8.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_8.TabIndex = 83
        Me.rodzaj_linii_warstwy_8.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_7
        '
        Me.rodzaj_linii_warstwy_7.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_7.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_7.Location = New System.Drawing.Point(484, 269)
        Me.rodzaj_linii_warstwy_7.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_7.Name = "rodzaj_linii_warstwy_7"
        Me.rodzaj_linii_warstwy_7.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_7.TabIndex = 73
        Me.rodzaj_linii_warstwy_7.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_6
        '
        Me.rodzaj_linii_warstwy_6.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_6.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_6.Location = New System.Drawing.Point(484, 237)
        Me.rodzaj_linii_warstwy_6.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_6.Name = "rodzaj_linii_warstwy_6"
        Me.rodzaj_linii_warstwy_6.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_6.TabIndex = 63
        Me.rodzaj_linii_warstwy_6.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_5
        '
        Me.rodzaj_linii_warstwy_5.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_5.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_5.Location = New System.Drawing.Point(484, 205)
        Me.rodzaj_linii_warstwy_5.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_5.Name = "rodzaj_linii_warstwy_5"
        Me.rodzaj_linii_warstwy_5.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_5.TabIndex = 53
        Me.rodzaj_linii_warstwy_5.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_4
        '
        Me.rodzaj_linii_warstwy_4.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_4.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_4.Location = New System.Drawing.Point(484, 173)
        Me.rodzaj_linii_warstwy_4.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_4.Name = "rodzaj_linii_warstwy_4"
        Me.rodzaj_linii_warstwy_4.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_4.TabIndex = 43
        Me.rodzaj_linii_warstwy_4.Text = "Continuous"
        '
        'kolor_warstwy_0
        '
        Me.kolor_warstwy_0.FormattingEnabled = True
        Me.kolor_warstwy_0.Items.AddRange(New Object() {"1 - czerwony", "2 - żółty", "3 - zielony", "4 - błękitny", "5 - niebieski", "6 - fioletowy", "7 - biały", "8 - ciemnoszary", "9 - jasnoszary"})
        Me.kolor_warstwy_0.Location = New System.Drawing.Point(345, 45)
        Me.kolor_warstwy_0.Margin = New System.Windows.Forms.Padding(2)
        Me.kolor_warstwy_0.MinimumSize = New System.Drawing.Size(135, 0)
        Me.kolor_warstwy_0.Name = "kolor_warstwy_0"
        Me.kolor_warstwy_0.Size = New System.Drawing.Size(135, 28)
        Me.kolor_warstwy_0.TabIndex = 2
        Me.kolor_warstwy_0.Tag = ""
        Me.kolor_warstwy_0.Text = "7 - biały"
        '
        'rodzaj_linii_warstwy_3
        '
        Me.rodzaj_linii_warstwy_3.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_3.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_3.Location = New System.Drawing.Point(484, 141)
        Me.rodzaj_linii_warstwy_3.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_3.Name = "rodzaj_linii_warstwy_3"
        Me.rodzaj_linii_warstwy_3.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_3.TabIndex = 33
        Me.rodzaj_linii_warstwy_3.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_2
        '
        Me.rodzaj_linii_warstwy_2.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_2.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_2.Location = New System.Drawing.Point(484, 109)
        Me.rodzaj_linii_warstwy_2.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_2.Name = "rodzaj_linii_warstwy_2"
        Me.rodzaj_linii_warstwy_2.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_2.TabIndex = 23
        Me.rodzaj_linii_warstwy_2.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_1
        '
        Me.rodzaj_linii_warstwy_1.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_1.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_1.Location = New System.Drawing.Point(484, 77)
        Me.rodzaj_linii_warstwy_1.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_1.Name = "rodzaj_linii_warstwy_1"
        Me.rodzaj_linii_warstwy_1.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_1.TabIndex = 13
        Me.rodzaj_linii_warstwy_1.Text = "Continuous"
        '
        'rodzaj_linii_warstwy_0
        '
        Me.rodzaj_linii_warstwy_0.FormattingEnabled = True
        Me.rodzaj_linii_warstwy_0.Items.AddRange(New Object() {"Continuous", "DASHED", "CENTERX2", "HIDDEN", "ACAD_ISO12W100"})
        Me.rodzaj_linii_warstwy_0.Location = New System.Drawing.Point(484, 45)
        Me.rodzaj_linii_warstwy_0.Margin = New System.Windows.Forms.Padding(2)
        Me.rodzaj_linii_warstwy_0.Name = "rodzaj_linii_warstwy_0"
        Me.rodzaj_linii_warstwy_0.Size = New System.Drawing.Size(130, 28)
        Me.rodzaj_linii_warstwy_0.TabIndex = 3
        Me.rodzaj_linii_warstwy_0.Text = "Continuous"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 43)
        Me.Label12.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(168, 30)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "Warstwa 0 (klawisz ""0""):"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label1.Location = New System.Drawing.Point(6, 75)
        Me.Label1.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 30)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Warstwa 1 (klawisz ""1""):"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label2.Location = New System.Drawing.Point(237, 26)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 16)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Nazwa:"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label31.Location = New System.Drawing.Point(391, 26)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(42, 16)
        Me.Label31.TabIndex = 0
        Me.Label31.Text = "Kolor:"
        '
        'warstwa_9
        '
        Me.warstwa_9.Location = New System.Drawing.Point(180, 333)
        Me.warstwa_9.Name = "warstwa_9"
        Me.warstwa_9.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_9.TabIndex = 91
        Me.warstwa_9.Tag = ""
        Me.warstwa_9.Text = "0"
        Me.warstwa_9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'warstwa_8
        '
        Me.warstwa_8.Location = New System.Drawing.Point(180, 301)
        Me.warstwa_8.Name = "warstwa_8"
        Me.warstwa_8.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_8.TabIndex = 81
        Me.warstwa_8.Tag = ""
        Me.warstwa_8.Text = "0"
        Me.warstwa_8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'warstwa_7
        '
        Me.warstwa_7.Location = New System.Drawing.Point(180, 269)
        Me.warstwa_7.Name = "warstwa_7"
        Me.warstwa_7.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_7.TabIndex = 71
        Me.warstwa_7.Tag = ""
        Me.warstwa_7.Text = "0"
        Me.warstwa_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'warstwa_6
        '
        Me.warstwa_6.Location = New System.Drawing.Point(180, 237)
        Me.warstwa_6.Name = "warstwa_6"
        Me.warstwa_6.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_6.TabIndex = 61
        Me.warstwa_6.Tag = ""
        Me.warstwa_6.Text = "0"
        Me.warstwa_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label22.Location = New System.Drawing.Point(734, 339)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(30, 16)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "mm"
        '
        'warstwa_5
        '
        Me.warstwa_5.Location = New System.Drawing.Point(180, 205)
        Me.warstwa_5.Name = "warstwa_5"
        Me.warstwa_5.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_5.TabIndex = 51
        Me.warstwa_5.Tag = ""
        Me.warstwa_5.Text = "0"
        Me.warstwa_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label17.Location = New System.Drawing.Point(734, 307)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(30, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "mm"
        '
        'warstwa_4
        '
        Me.warstwa_4.Location = New System.Drawing.Point(180, 173)
        Me.warstwa_4.Name = "warstwa_4"
        Me.warstwa_4.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_4.TabIndex = 41
        Me.warstwa_4.Tag = ""
        Me.warstwa_4.Text = "0"
        Me.warstwa_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label16.Location = New System.Drawing.Point(734, 275)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(30, 16)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "mm"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label3.Location = New System.Drawing.Point(505, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(80, 16)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Rodzaj Linii:"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label15.Location = New System.Drawing.Point(734, 243)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(30, 16)
        Me.Label15.TabIndex = 0
        Me.Label15.Text = "mm"
        '
        'warstwa_3
        '
        Me.warstwa_3.Location = New System.Drawing.Point(180, 141)
        Me.warstwa_3.Name = "warstwa_3"
        Me.warstwa_3.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_3.TabIndex = 31
        Me.warstwa_3.Tag = ""
        Me.warstwa_3.Text = "0"
        Me.warstwa_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label14.Location = New System.Drawing.Point(734, 211)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(30, 16)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "mm"
        '
        'warstwa_2
        '
        Me.warstwa_2.Location = New System.Drawing.Point(180, 109)
        Me.warstwa_2.Name = "warstwa_2"
        Me.warstwa_2.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_2.TabIndex = 21
        Me.warstwa_2.Tag = ""
        Me.warstwa_2.Text = "0"
        Me.warstwa_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label10.Location = New System.Drawing.Point(734, 179)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 16)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "mm"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label9.Location = New System.Drawing.Point(734, 147)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 16)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "mm"
        '
        'warstwa_1
        '
        Me.warstwa_1.Location = New System.Drawing.Point(180, 77)
        Me.warstwa_1.Name = "warstwa_1"
        Me.warstwa_1.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_1.TabIndex = 11
        Me.warstwa_1.Tag = ""
        Me.warstwa_1.Text = "0"
        Me.warstwa_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label7.Location = New System.Drawing.Point(734, 115)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 16)
        Me.Label7.TabIndex = 0
        Me.Label7.Text = "mm"
        '
        'warstwa_0
        '
        Me.warstwa_0.Location = New System.Drawing.Point(180, 45)
        Me.warstwa_0.Name = "warstwa_0"
        Me.warstwa_0.Size = New System.Drawing.Size(160, 26)
        Me.warstwa_0.TabIndex = 1
        Me.warstwa_0.Tag = ""
        Me.warstwa_0.Text = "0"
        Me.warstwa_0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label4.Location = New System.Drawing.Point(734, 83)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 16)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "mm"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label6.Location = New System.Drawing.Point(632, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(101, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Szerokość Linii:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label13.Location = New System.Drawing.Point(734, 51)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(30, 16)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "mm"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 107)
        Me.Label5.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(168, 30)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "Warstwa 2 (klawisz ""2""):"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label23.Location = New System.Drawing.Point(6, 331)
        Me.Label23.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(168, 30)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Warstwa 9 (klawisz ""9""):"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label21.Location = New System.Drawing.Point(6, 299)
        Me.Label21.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(168, 30)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Warstwa 8 (klawisz ""8""):"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label20.Location = New System.Drawing.Point(6, 267)
        Me.Label20.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(168, 30)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Warstwa 7 (klawisz ""7""):"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label19.Location = New System.Drawing.Point(6, 235)
        Me.Label19.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(168, 30)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "Warstwa 6 (klawisz ""6""):"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 203)
        Me.Label18.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(168, 30)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "Warstwa 5 (klawisz ""5""):"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 171)
        Me.Label11.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(168, 30)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Warstwa 4 (klawisz ""4""):"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label8.Location = New System.Drawing.Point(6, 139)
        Me.Label8.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(168, 30)
        Me.Label8.TabIndex = 0
        Me.Label8.Text = "Warstwa 3 (klawisz ""3""):"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'tekst_tab
        '
        Me.tekst_tab.BackColor = System.Drawing.SystemColors.Control
        Me.tekst_tab.Controls.Add(Me.domyslny_styl_tekstu)
        Me.tekst_tab.Controls.Add(Me.Label44)
        Me.tekst_tab.Controls.Add(Me.wysokosc_tekstu_duzego)
        Me.tekst_tab.Controls.Add(Me.wysokosc_tekstu_sredniego)
        Me.tekst_tab.Controls.Add(Me.Wysokosc_tekstu_zwyklego)
        Me.tekst_tab.Controls.Add(Me.rozmiar_maski_tekstu)
        Me.tekst_tab.Controls.Add(Me.Automatyczne_dodawanie_maski_tla_do_tekstow)
        Me.tekst_tab.Controls.Add(Me.automatyczna_zmiana_na_duze_litery)
        Me.tekst_tab.Controls.Add(Me.Label37)
        Me.tekst_tab.Controls.Add(Me.Label28)
        Me.tekst_tab.Controls.Add(Me.Label27)
        Me.tekst_tab.Controls.Add(Me.label26)
        Me.tekst_tab.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.tekst_tab.Location = New System.Drawing.Point(4, 27)
        Me.tekst_tab.Name = "tekst_tab"
        Me.tekst_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.tekst_tab.Size = New System.Drawing.Size(786, 538)
        Me.tekst_tab.TabIndex = 1
        Me.tekst_tab.Text = "Tekst"
        '
        'domyslny_styl_tekstu
        '
        Me.domyslny_styl_tekstu.Location = New System.Drawing.Point(30, 230)
        Me.domyslny_styl_tekstu.Name = "domyslny_styl_tekstu"
        Me.domyslny_styl_tekstu.Size = New System.Drawing.Size(237, 24)
        Me.domyslny_styl_tekstu.TabIndex = 71
        Me.domyslny_styl_tekstu.Text = "Standard"
        Me.domyslny_styl_tekstu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label44.Location = New System.Drawing.Point(273, 227)
        Me.Label44.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(318, 30)
        Me.Label44.TabIndex = 70
        Me.Label44.Text = "- Domyślny styl tekstu w REGEN_WSZYSTKO"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wysokosc_tekstu_duzego
        '
        Me.wysokosc_tekstu_duzego.DecimalPlaces = 1
        Me.wysokosc_tekstu_duzego.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.wysokosc_tekstu_duzego.Location = New System.Drawing.Point(30, 96)
        Me.wysokosc_tekstu_duzego.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.wysokosc_tekstu_duzego.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.wysokosc_tekstu_duzego.Name = "wysokosc_tekstu_duzego"
        Me.wysokosc_tekstu_duzego.Size = New System.Drawing.Size(49, 24)
        Me.wysokosc_tekstu_duzego.TabIndex = 62
        Me.wysokosc_tekstu_duzego.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.wysokosc_tekstu_duzego.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'wysokosc_tekstu_sredniego
        '
        Me.wysokosc_tekstu_sredniego.DecimalPlaces = 1
        Me.wysokosc_tekstu_sredniego.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.wysokosc_tekstu_sredniego.Location = New System.Drawing.Point(30, 64)
        Me.wysokosc_tekstu_sredniego.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.wysokosc_tekstu_sredniego.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.wysokosc_tekstu_sredniego.Name = "wysokosc_tekstu_sredniego"
        Me.wysokosc_tekstu_sredniego.Size = New System.Drawing.Size(49, 24)
        Me.wysokosc_tekstu_sredniego.TabIndex = 61
        Me.wysokosc_tekstu_sredniego.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.wysokosc_tekstu_sredniego.Value = New Decimal(New Integer() {4, 0, 0, 0})
        '
        'Wysokosc_tekstu_zwyklego
        '
        Me.Wysokosc_tekstu_zwyklego.DecimalPlaces = 1
        Me.Wysokosc_tekstu_zwyklego.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.Wysokosc_tekstu_zwyklego.Location = New System.Drawing.Point(30, 32)
        Me.Wysokosc_tekstu_zwyklego.Maximum = New Decimal(New Integer() {999, 0, 0, 65536})
        Me.Wysokosc_tekstu_zwyklego.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.Wysokosc_tekstu_zwyklego.Name = "Wysokosc_tekstu_zwyklego"
        Me.Wysokosc_tekstu_zwyklego.Size = New System.Drawing.Size(49, 24)
        Me.Wysokosc_tekstu_zwyklego.TabIndex = 60
        Me.Wysokosc_tekstu_zwyklego.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.Wysokosc_tekstu_zwyklego.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'rozmiar_maski_tekstu
        '
        Me.rozmiar_maski_tekstu.DecimalPlaces = 1
        Me.rozmiar_maski_tekstu.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.rozmiar_maski_tekstu.Location = New System.Drawing.Point(30, 200)
        Me.rozmiar_maski_tekstu.Maximum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.rozmiar_maski_tekstu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.rozmiar_maski_tekstu.Name = "rozmiar_maski_tekstu"
        Me.rozmiar_maski_tekstu.Size = New System.Drawing.Size(49, 24)
        Me.rozmiar_maski_tekstu.TabIndex = 65
        Me.rozmiar_maski_tekstu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.rozmiar_maski_tekstu.Value = New Decimal(New Integer() {11, 0, 0, 65536})
        '
        'Automatyczne_dodawanie_maski_tla_do_tekstow
        '
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.AutoSize = True
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.Location = New System.Drawing.Point(43, 162)
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.Name = "Automatyczne_dodawanie_maski_tla_do_tekstow"
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.Size = New System.Drawing.Size(373, 30)
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.TabIndex = 64
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.Text = "       - Automatyczne dodawanie maski tła do tekstów"
        Me.Automatyczne_dodawanie_maski_tla_do_tekstow.UseVisualStyleBackColor = True
        '
        'automatyczna_zmiana_na_duze_litery
        '
        Me.automatyczna_zmiana_na_duze_litery.AutoSize = True
        Me.automatyczna_zmiana_na_duze_litery.Location = New System.Drawing.Point(43, 126)
        Me.automatyczna_zmiana_na_duze_litery.MinimumSize = New System.Drawing.Size(0, 30)
        Me.automatyczna_zmiana_na_duze_litery.Name = "automatyczna_zmiana_na_duze_litery"
        Me.automatyczna_zmiana_na_duze_litery.Size = New System.Drawing.Size(401, 30)
        Me.automatyczna_zmiana_na_duze_litery.TabIndex = 63
        Me.automatyczna_zmiana_na_duze_litery.Text = "       - Automatyczna zamiana na duże litery [AUTOCAPS]"
        Me.automatyczna_zmiana_na_duze_litery.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label37.Location = New System.Drawing.Point(85, 196)
        Me.Label37.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(118, 30)
        Me.Label37.TabIndex = 30
        Me.Label37.Text = "- Rozmiar maski"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label28.Location = New System.Drawing.Point(85, 92)
        Me.Label28.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(261, 30)
        Me.Label28.TabIndex = 30
        Me.Label28.Text = "- Wysokość tekstu dużego (4a) w mm"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label27.Location = New System.Drawing.Point(85, 60)
        Me.Label27.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(277, 30)
        Me.Label27.TabIndex = 2
        Me.Label27.Text = "- Wysokość tekstu średniego (2a) w mm"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'label26
        '
        Me.label26.AutoSize = True
        Me.label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.label26.Location = New System.Drawing.Point(85, 28)
        Me.label26.MinimumSize = New System.Drawing.Size(0, 30)
        Me.label26.Name = "label26"
        Me.label26.Size = New System.Drawing.Size(266, 30)
        Me.label26.TabIndex = 2
        Me.label26.Text = "- Wysokość tekstu zwykłego (a) w mm"
        Me.label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'wymiary_tab
        '
        Me.wymiary_tab.BackColor = System.Drawing.SystemColors.Control
        Me.wymiary_tab.Controls.Add(Me.nazwa_bloku_kota)
        Me.wymiary_tab.Controls.Add(Me.nazwa_bloku_do_spadku_w_prawo)
        Me.wymiary_tab.Controls.Add(Me.nazwa_bloku_do_spadku_w_lewo)
        Me.wymiary_tab.Controls.Add(Me.kolor_tekstu_linii_odniesienia)
        Me.wymiary_tab.Controls.Add(Me.wysokosc_wzgledna)
        Me.wymiary_tab.Controls.Add(Me.dokladnosc_nachylenia)
        Me.wymiary_tab.Controls.Add(Me.dokladnosc_spadku)
        Me.wymiary_tab.Controls.Add(Me.Label43)
        Me.wymiary_tab.Controls.Add(Me.Label42)
        Me.wymiary_tab.Controls.Add(Me.Label41)
        Me.wymiary_tab.Controls.Add(Me.Label30)
        Me.wymiary_tab.Controls.Add(Me.Label29)
        Me.wymiary_tab.Controls.Add(Me.Label35)
        Me.wymiary_tab.Controls.Add(Me.Label34)
        Me.wymiary_tab.Location = New System.Drawing.Point(4, 27)
        Me.wymiary_tab.Name = "wymiary_tab"
        Me.wymiary_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.wymiary_tab.Size = New System.Drawing.Size(786, 538)
        Me.wymiary_tab.TabIndex = 2
        Me.wymiary_tab.Text = "Wymiary"
        '
        'nazwa_bloku_kota
        '
        Me.nazwa_bloku_kota.Location = New System.Drawing.Point(30, 185)
        Me.nazwa_bloku_kota.Name = "nazwa_bloku_kota"
        Me.nazwa_bloku_kota.Size = New System.Drawing.Size(237, 24)
        Me.nazwa_bloku_kota.TabIndex = 53
        Me.nazwa_bloku_kota.Text = "ElroNix_kota"
        Me.nazwa_bloku_kota.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'nazwa_bloku_do_spadku_w_prawo
        '
        Me.nazwa_bloku_do_spadku_w_prawo.Location = New System.Drawing.Point(30, 298)
        Me.nazwa_bloku_do_spadku_w_prawo.Name = "nazwa_bloku_do_spadku_w_prawo"
        Me.nazwa_bloku_do_spadku_w_prawo.Size = New System.Drawing.Size(237, 24)
        Me.nazwa_bloku_do_spadku_w_prawo.TabIndex = 51
        Me.nazwa_bloku_do_spadku_w_prawo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.nazwa_bloku_do_spadku_w_prawo.Visible = False
        '
        'nazwa_bloku_do_spadku_w_lewo
        '
        Me.nazwa_bloku_do_spadku_w_lewo.Location = New System.Drawing.Point(30, 152)
        Me.nazwa_bloku_do_spadku_w_lewo.Name = "nazwa_bloku_do_spadku_w_lewo"
        Me.nazwa_bloku_do_spadku_w_lewo.Size = New System.Drawing.Size(237, 24)
        Me.nazwa_bloku_do_spadku_w_lewo.TabIndex = 50
        Me.nazwa_bloku_do_spadku_w_lewo.Text = "ElroNix_spadek"
        Me.nazwa_bloku_do_spadku_w_lewo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'kolor_tekstu_linii_odniesienia
        '
        Me.kolor_tekstu_linii_odniesienia.Location = New System.Drawing.Point(30, 122)
        Me.kolor_tekstu_linii_odniesienia.Maximum = New Decimal(New Integer() {256, 0, 0, 0})
        Me.kolor_tekstu_linii_odniesienia.Name = "kolor_tekstu_linii_odniesienia"
        Me.kolor_tekstu_linii_odniesienia.Size = New System.Drawing.Size(49, 24)
        Me.kolor_tekstu_linii_odniesienia.TabIndex = 48
        Me.kolor_tekstu_linii_odniesienia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.kolor_tekstu_linii_odniesienia.Value = New Decimal(New Integer() {2, 0, 0, 0})
        '
        'wysokosc_wzgledna
        '
        Me.wysokosc_wzgledna.Location = New System.Drawing.Point(30, 92)
        Me.wysokosc_wzgledna.Maximum = New Decimal(New Integer() {1215752192, 23, 0, 0})
        Me.wysokosc_wzgledna.Minimum = New Decimal(New Integer() {1215752192, 23, 0, -2147483648})
        Me.wysokosc_wzgledna.Name = "wysokosc_wzgledna"
        Me.wysokosc_wzgledna.Size = New System.Drawing.Size(49, 24)
        Me.wysokosc_wzgledna.TabIndex = 47
        Me.wysokosc_wzgledna.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.wysokosc_wzgledna.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'dokladnosc_nachylenia
        '
        Me.dokladnosc_nachylenia.Location = New System.Drawing.Point(30, 62)
        Me.dokladnosc_nachylenia.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.dokladnosc_nachylenia.Name = "dokladnosc_nachylenia"
        Me.dokladnosc_nachylenia.Size = New System.Drawing.Size(49, 24)
        Me.dokladnosc_nachylenia.TabIndex = 46
        Me.dokladnosc_nachylenia.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dokladnosc_nachylenia.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'dokladnosc_spadku
        '
        Me.dokladnosc_spadku.Location = New System.Drawing.Point(30, 32)
        Me.dokladnosc_spadku.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.dokladnosc_spadku.Name = "dokladnosc_spadku"
        Me.dokladnosc_spadku.Size = New System.Drawing.Size(49, 24)
        Me.dokladnosc_spadku.TabIndex = 45
        Me.dokladnosc_spadku.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.dokladnosc_spadku.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label43.Location = New System.Drawing.Point(273, 182)
        Me.Label43.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(231, 30)
        Me.Label43.TabIndex = 4
        Me.Label43.Text = "- Nazwa bloku do rzędnych (kota)"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label42.Location = New System.Drawing.Point(274, 295)
        Me.Label42.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(236, 30)
        Me.Label42.TabIndex = 4
        Me.Label42.Text = "- Nazwa bloku do spadku w prawo"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label42.Visible = False
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label41.Location = New System.Drawing.Point(273, 149)
        Me.Label41.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(226, 30)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "- Nazwa bloku do spadku w lewo"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label30.Location = New System.Drawing.Point(85, 118)
        Me.Label30.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(422, 30)
        Me.Label30.TabIndex = 4
        Me.Label30.Text = "- Kolor tekstu w linii odniesienia (256-jak warstwa z wymiarami)"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label29.Location = New System.Drawing.Point(85, 88)
        Me.Label29.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(618, 30)
        Me.Label29.TabIndex = 4
        Me.Label29.Text = "- Wysokość w [m] ponad LUW powyżej której współrzędne traktowane sa jako bezwzglę" & _
            "dne"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label35.Location = New System.Drawing.Point(85, 58)
        Me.Label35.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(332, 30)
        Me.Label35.TabIndex = 4
        Me.Label35.Text = "- Dokładność nachylenia (ilość cyfr po przecinku)"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label34.Location = New System.Drawing.Point(85, 28)
        Me.Label34.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(311, 30)
        Me.Label34.TabIndex = 4
        Me.Label34.Text = "- Dokładność spadku (ilość cyfr po przecinku)"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'inne_tab
        '
        Me.inne_tab.BackColor = System.Drawing.SystemColors.Control
        Me.inne_tab.Controls.Add(Me.skala_rodzaju_linii_w_szacher_macher)
        Me.inne_tab.Controls.Add(Me.Label38)
        Me.inne_tab.Controls.Add(Me.luprecacad)
        Me.inne_tab.Controls.Add(Me.Label32)
        Me.inne_tab.Controls.Add(Me.edgemodeacad)
        Me.inne_tab.Controls.Add(Me.gripblockacad)
        Me.inne_tab.Controls.Add(Me.skaluj_w_jednostkach_obszaru_papieru)
        Me.inne_tab.Controls.Add(Me.szacher_macher)
        Me.inne_tab.Controls.Add(Me.mirrtextacad)
        Me.inne_tab.Location = New System.Drawing.Point(4, 27)
        Me.inne_tab.Name = "inne_tab"
        Me.inne_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.inne_tab.Size = New System.Drawing.Size(786, 538)
        Me.inne_tab.TabIndex = 4
        Me.inne_tab.Text = "Inne"
        '
        'skala_rodzaju_linii_w_szacher_macher
        '
        Me.skala_rodzaju_linii_w_szacher_macher.DecimalPlaces = 2
        Me.skala_rodzaju_linii_w_szacher_macher.Increment = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.skala_rodzaju_linii_w_szacher_macher.Location = New System.Drawing.Point(21, 106)
        Me.skala_rodzaju_linii_w_szacher_macher.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.skala_rodzaju_linii_w_szacher_macher.Minimum = New Decimal(New Integer() {1, 0, 0, 131072})
        Me.skala_rodzaju_linii_w_szacher_macher.Name = "skala_rodzaju_linii_w_szacher_macher"
        Me.skala_rodzaju_linii_w_szacher_macher.Size = New System.Drawing.Size(58, 24)
        Me.skala_rodzaju_linii_w_szacher_macher.TabIndex = 41
        Me.skala_rodzaju_linii_w_szacher_macher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.skala_rodzaju_linii_w_szacher_macher.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label38.Location = New System.Drawing.Point(85, 102)
        Me.Label38.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(400, 30)
        Me.Label38.TabIndex = 43
        Me.Label38.Text = "- Skala rodzaju linii w obszarze papieru (w szacher macher)"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'luprecacad
        '
        Me.luprecacad.Location = New System.Drawing.Point(30, 140)
        Me.luprecacad.Maximum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.luprecacad.Name = "luprecacad"
        Me.luprecacad.Size = New System.Drawing.Size(49, 24)
        Me.luprecacad.TabIndex = 42
        Me.luprecacad.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.luprecacad.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.Label32.Location = New System.Drawing.Point(85, 136)
        Me.Label32.MinimumSize = New System.Drawing.Size(0, 30)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(327, 30)
        Me.Label32.TabIndex = 43
        Me.Label32.Text = "- Dokładność jednostek (ilość cyfr po przecinku)"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'edgemodeacad
        '
        Me.edgemodeacad.AutoSize = True
        Me.edgemodeacad.Location = New System.Drawing.Point(43, 208)
        Me.edgemodeacad.MinimumSize = New System.Drawing.Size(0, 30)
        Me.edgemodeacad.Name = "edgemodeacad"
        Me.edgemodeacad.Size = New System.Drawing.Size(440, 30)
        Me.edgemodeacad.TabIndex = 44
        Me.edgemodeacad.Text = "       - Ucinaj/Wydłużaj również do przedłużeń krawędzi tnących"
        Me.edgemodeacad.UseVisualStyleBackColor = True
        '
        'gripblockacad
        '
        Me.gripblockacad.AutoSize = True
        Me.gripblockacad.Checked = True
        Me.gripblockacad.CheckState = System.Windows.Forms.CheckState.Checked
        Me.gripblockacad.Location = New System.Drawing.Point(43, 172)
        Me.gripblockacad.MinimumSize = New System.Drawing.Size(0, 30)
        Me.gripblockacad.Name = "gripblockacad"
        Me.gripblockacad.Size = New System.Drawing.Size(315, 30)
        Me.gripblockacad.TabIndex = 43
        Me.gripblockacad.Text = "       - Pokazuj wszystkie uchwyty w blokach" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.gripblockacad.UseVisualStyleBackColor = True
        '
        'skaluj_w_jednostkach_obszaru_papieru
        '
        Me.skaluj_w_jednostkach_obszaru_papieru.AutoSize = True
        Me.skaluj_w_jednostkach_obszaru_papieru.Location = New System.Drawing.Point(43, 28)
        Me.skaluj_w_jednostkach_obszaru_papieru.MinimumSize = New System.Drawing.Size(0, 30)
        Me.skaluj_w_jednostkach_obszaru_papieru.Name = "skaluj_w_jednostkach_obszaru_papieru"
        Me.skaluj_w_jednostkach_obszaru_papieru.Size = New System.Drawing.Size(342, 30)
        Me.skaluj_w_jednostkach_obszaru_papieru.TabIndex = 40
        Me.skaluj_w_jednostkach_obszaru_papieru.Text = "       - Skaluj linie w jednostkach obszaru papieru"
        Me.skaluj_w_jednostkach_obszaru_papieru.UseVisualStyleBackColor = True
        '
        'szacher_macher
        '
        Me.szacher_macher.AutoSize = True
        Me.szacher_macher.Location = New System.Drawing.Point(43, 64)
        Me.szacher_macher.MinimumSize = New System.Drawing.Size(0, 30)
        Me.szacher_macher.Name = "szacher_macher"
        Me.szacher_macher.Size = New System.Drawing.Size(405, 30)
        Me.szacher_macher.TabIndex = 40
        Me.szacher_macher.Text = "       - Szacher macher ze skalami linii w obszarze papieru"
        Me.szacher_macher.UseVisualStyleBackColor = True
        '
        'mirrtextacad
        '
        Me.mirrtextacad.AutoSize = True
        Me.mirrtextacad.Location = New System.Drawing.Point(43, 244)
        Me.mirrtextacad.MinimumSize = New System.Drawing.Size(0, 30)
        Me.mirrtextacad.Name = "mirrtextacad"
        Me.mirrtextacad.Size = New System.Drawing.Size(449, 30)
        Me.mirrtextacad.TabIndex = 45
        Me.mirrtextacad.Text = "       - Twórz lustrzane odbicie tekstów przy poleceniu [LUSTRO]"
        Me.mirrtextacad.UseVisualStyleBackColor = True
        '
        'repair_tab
        '
        Me.repair_tab.BackColor = System.Drawing.SystemColors.Control
        Me.repair_tab.Controls.Add(Me.Label40)
        Me.repair_tab.Controls.Add(Me.repair_5)
        Me.repair_tab.Controls.Add(Me.repair_7)
        Me.repair_tab.Controls.Add(Me.repair_6)
        Me.repair_tab.Controls.Add(Me.repair_4)
        Me.repair_tab.Controls.Add(Me.repair_3)
        Me.repair_tab.Controls.Add(Me.repair_1)
        Me.repair_tab.Controls.Add(Me.repair_2)
        Me.repair_tab.Location = New System.Drawing.Point(4, 27)
        Me.repair_tab.Name = "repair_tab"
        Me.repair_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.repair_tab.Size = New System.Drawing.Size(786, 538)
        Me.repair_tab.TabIndex = 5
        Me.repair_tab.Text = "Repair"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(43, 294)
        Me.Label40.MaximumSize = New System.Drawing.Size(750, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(504, 36)
        Me.Label40.TabIndex = 17
        Me.Label40.Text = "Uwaga: Aby zmiany odniosły skutek, uruchom polecenie ElroNix Repair " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "             z menu" & _
            " ElroNix Main \ Narzędzia \"
        '
        'repair_5
        '
        Me.repair_5.AutoSize = True
        Me.repair_5.Location = New System.Drawing.Point(43, 172)
        Me.repair_5.MinimumSize = New System.Drawing.Size(0, 30)
        Me.repair_5.Name = "repair_5"
        Me.repair_5.Size = New System.Drawing.Size(587, 30)
        Me.repair_5.TabIndex = 14
        Me.repair_5.Text = "Ustaw maski tła we wszystkich stylach wymiarowania (i przesuń wymiary na wierzch)" & _
            ""
        Me.repair_5.UseVisualStyleBackColor = True
        '
        'repair_7
        '
        Me.repair_7.AutoSize = True
        Me.repair_7.Location = New System.Drawing.Point(43, 244)
        Me.repair_7.MinimumSize = New System.Drawing.Size(0, 30)
        Me.repair_7.Name = "repair_7"
        Me.repair_7.Size = New System.Drawing.Size(596, 30)
        Me.repair_7.TabIndex = 16
        Me.repair_7.Text = "Sprawdzanie czy istnieją bloki na warstwie Defpoints i przenoszenie ich na warstw" & _
            "e ""0"""
        Me.repair_7.UseVisualStyleBackColor = True
        '
        'repair_6
        '
        Me.repair_6.AutoSize = True
        Me.repair_6.Location = New System.Drawing.Point(43, 208)
        Me.repair_6.MinimumSize = New System.Drawing.Size(0, 30)
        Me.repair_6.Name = "repair_6"
        Me.repair_6.Size = New System.Drawing.Size(484, 30)
        Me.repair_6.TabIndex = 15
        Me.repair_6.Text = "Ustaw maski tła we wszystkich tekstach (i przesuń teksty na wierzch)"
        Me.repair_6.UseVisualStyleBackColor = True
        '
        'repair_4
        '
        Me.repair_4.AutoSize = True
        Me.repair_4.Location = New System.Drawing.Point(43, 136)
        Me.repair_4.MinimumSize = New System.Drawing.Size(0, 30)
        Me.repair_4.Name = "repair_4"
        Me.repair_4.Size = New System.Drawing.Size(357, 30)
        Me.repair_4.TabIndex = 13
        Me.repair_4.Text = "Stwórz brakujące style wymiarowania ElroNixa"
        Me.repair_4.UseVisualStyleBackColor = True
        '
        'repair_3
        '
        Me.repair_3.AutoSize = True
        Me.repair_3.Location = New System.Drawing.Point(43, 100)
        Me.repair_3.MinimumSize = New System.Drawing.Size(0, 30)
        Me.repair_3.Name = "repair_3"
        Me.repair_3.Size = New System.Drawing.Size(260, 30)
        Me.repair_3.TabIndex = 12
        Me.repair_3.Text = "Stwórz brakujące bloki ElroNixa"
        Me.repair_3.UseVisualStyleBackColor = True
        '
        'repair_1
        '
        Me.repair_1.AutoSize = True
        Me.repair_1.Location = New System.Drawing.Point(43, 28)
        Me.repair_1.MinimumSize = New System.Drawing.Size(0, 30)
        Me.repair_1.Name = "repair_1"
        Me.repair_1.Size = New System.Drawing.Size(348, 30)
        Me.repair_1.TabIndex = 10
        Me.repair_1.Text = "Właściwości wszystkich obiektów - JakWarstwa"
        Me.repair_1.UseVisualStyleBackColor = True
        '
        'repair_2
        '
        Me.repair_2.AutoSize = True
        Me.repair_2.Location = New System.Drawing.Point(43, 64)
        Me.repair_2.MinimumSize = New System.Drawing.Size(0, 30)
        Me.repair_2.Name = "repair_2"
        Me.repair_2.Size = New System.Drawing.Size(490, 30)
        Me.repair_2.TabIndex = 11
        Me.repair_2.Text = "Stwórz lub popraw brakujące warstwy (takie jak w zakładce 'Warstwy')"
        Me.repair_2.UseVisualStyleBackColor = True
        '
        'o_programie_tab
        '
        Me.o_programie_tab.BackColor = System.Drawing.SystemColors.Control
        Me.o_programie_tab.Controls.Add(Me.rodzaj_wersji)
        Me.o_programie_tab.Controls.Add(Me.Label36)
        Me.o_programie_tab.Controls.Add(Me.LinkLabel1)
        Me.o_programie_tab.Controls.Add(Me.Label33)
        Me.o_programie_tab.Controls.Add(Me.PictureBox1)
        Me.o_programie_tab.Location = New System.Drawing.Point(4, 27)
        Me.o_programie_tab.Name = "o_programie_tab"
        Me.o_programie_tab.Padding = New System.Windows.Forms.Padding(3)
        Me.o_programie_tab.Size = New System.Drawing.Size(786, 538)
        Me.o_programie_tab.TabIndex = 3
        Me.o_programie_tab.Text = "O programie"
        '
        'rodzaj_wersji
        '
        Me.rodzaj_wersji.AutoSize = True
        Me.rodzaj_wersji.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.rodzaj_wersji.Location = New System.Drawing.Point(255, 29)
        Me.rodzaj_wersji.MinimumSize = New System.Drawing.Size(450, 30)
        Me.rodzaj_wersji.Name = "rodzaj_wersji"
        Me.rodzaj_wersji.Size = New System.Drawing.Size(450, 30)
        Me.rodzaj_wersji.TabIndex = 104
        Me.rodzaj_wersji.Text = "wersja_full"
        Me.rodzaj_wersji.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rodzaj_wersji.Visible = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(217, 343)
        Me.Label36.MinimumSize = New System.Drawing.Size(0, 20)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 20)
        Me.Label36.TabIndex = 4
        Me.Label36.Text = "Adam Nowicki"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(217, 361)
        Me.LinkLabel1.MinimumSize = New System.Drawing.Size(0, 20)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(103, 36)
        Me.LinkLabel1.TabIndex = 102
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "elronix url" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "elronix mail"
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(217, 59)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(545, 242)
        Me.Label33.TabIndex = 2
        Me.Label33.Text = resources.GetString("Label33.Text")
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(195, 526)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label45)
        Me.TabPage2.Location = New System.Drawing.Point(4, 27)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Size = New System.Drawing.Size(786, 538)
        Me.TabPage2.TabIndex = 7
        Me.TabPage2.Text = "Pomoc"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(121, 148)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(545, 242)
        Me.Label45.TabIndex = 3
        Me.Label45.Text = "Pomoc jest dostępna w Menu Start/ElroNix/ElroNix Help" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "lub na www.cad-tools.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'zapisz
        '
        Me.zapisz.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.zapisz.Location = New System.Drawing.Point(600, 587)
        Me.zapisz.Name = "zapisz"
        Me.zapisz.Size = New System.Drawing.Size(100, 30)
        Me.zapisz.TabIndex = 1
        Me.zapisz.Text = "Zapisz"
        Me.zapisz.UseVisualStyleBackColor = True
        '
        'anuluj
        '
        Me.anuluj.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.anuluj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(238, Byte))
        Me.anuluj.Location = New System.Drawing.Point(706, 587)
        Me.anuluj.Name = "anuluj"
        Me.anuluj.Size = New System.Drawing.Size(100, 30)
        Me.anuluj.TabIndex = 1
        Me.anuluj.Text = "Anuluj"
        Me.anuluj.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 5000
        Me.ToolTip1.InitialDelay = 10
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ToolTipIcon = System.Windows.Forms.ToolTipIcon.Info
        '
        'creditlabel
        '
        Me.creditlabel.AutoSize = True
        Me.creditlabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.creditlabel.ForeColor = System.Drawing.SystemColors.ButtonShadow
        Me.creditlabel.Location = New System.Drawing.Point(685, 1)
        Me.creditlabel.Name = "creditlabel"
        Me.creditlabel.Size = New System.Drawing.Size(136, 13)
        Me.creditlabel.TabIndex = 6
        Me.creditlabel.Text = "(c) Adam Nowicki 2007-2008 "
        '
        'main_form
        '
        Me.AcceptButton = Me.zapisz
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.anuluj
        Me.ClientSize = New System.Drawing.Size(816, 629)
        Me.Controls.Add(Me.creditlabel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.anuluj)
        Me.Controls.Add(Me.zapisz)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "main_form"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ElroNix - Ustawienia"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.warstwy_tab.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.szer_linii_warstwy_7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.szer_linii_warstwy_9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tekst_tab.ResumeLayout(False)
        Me.tekst_tab.PerformLayout()
        CType(Me.wysokosc_tekstu_duzego, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wysokosc_tekstu_sredniego, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Wysokosc_tekstu_zwyklego, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rozmiar_maski_tekstu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.wymiary_tab.ResumeLayout(False)
        Me.wymiary_tab.PerformLayout()
        CType(Me.kolor_tekstu_linii_odniesienia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.wysokosc_wzgledna, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dokladnosc_nachylenia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dokladnosc_spadku, System.ComponentModel.ISupportInitialize).EndInit()
        Me.inne_tab.ResumeLayout(False)
        Me.inne_tab.PerformLayout()
        CType(Me.skala_rodzaju_linii_w_szacher_macher, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.luprecacad, System.ComponentModel.ISupportInitialize).EndInit()
        Me.repair_tab.ResumeLayout(False)
        Me.repair_tab.PerformLayout()
        Me.o_programie_tab.ResumeLayout(False)
        Me.o_programie_tab.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
