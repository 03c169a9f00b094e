''' <summary>
''' Checks the path controls and the form's reactions through real clicks and focus changes on a
''' shown form. Each test registers a fresh copy of the add-in folder with Przygotuj, opens the form
''' so main_form_Load reads that copy, and clicks buttons while ZamykajacDialogi closes any box they
''' open.
''' </summary>
Public Class SciezkaTesty
    Private Const Zacheta As String = "Podaj ścieżkę do plików ElroNixa"

    <Fact>
    Public Sub Ustaw_wpisuje_sciezke_bez_ukosnikow_na_koncu_a_nowe_okno_czyta_z_niej()
        Przygotuj()
        ' This copy is not registered, so the first form still loads from the earlier one, and
        ' only the button click can point the registry here.
        Dim nowy = Przygotuj(rejestruj:=False)
        Dim ustawienia = Path.Combine(nowy, "support", "settings.dat")
        Dim linie = File.ReadAllText(ustawienia, Cp1250).Split({vbCrLf}, StringSplitOptions.None)
        linie(14) = "Ogrodzenia"
        File.WriteAllText(ustawienia, String.Join(vbCrLf, linie), Cp1250)
        Dim form = Pokaz(New Calvolia.main_form())
        ' VB strings have no escapes, so this appends two backslashes; TrimEnd removes every
        ' trailing one and leaves exactly nowy.
        Kontrolka(Of TextBox)(form, "elronix_path_textbox").Text = nowy & "\\"

        Dim dialogi = ZamykajacDialogi(Sub() Kontrolka(Of Button)(form, "ustaw_button").PerformClick())
        form.Close()

        Assert.Equal({"ElroNix"}, dialogi)
        Assert.Equal(nowy, Microsoft.Win32.Registry.GetValue(Klucz, "path", Nothing))
        form = Pokaz(New Calvolia.main_form())
        Assert.Equal(nowy, Kontrolka(Of TextBox)(form, "elronix_path_textbox").Text)
        ' Layer 0 shows the edited name only if the new form read settings.dat from the path just
        ' written.
        Assert.Equal("Ogrodzenia", Kontrolka(Of TextBox)(form, "warstwa_0").Text)

        Kontrolka(Of TextBox)(form, "elronix_path_textbox").Text = "\\serwer\elronix\"
        ZamykajacDialogi(Sub() Kontrolka(Of Button)(form, "ustaw_button").PerformClick())
        form.Close()

        ' Only trailing backslashes are trimmed; the leading pair of a network path stays.
        Assert.Equal("\\serwer\elronix", Microsoft.Win32.Registry.GetValue(Klucz, "path", Nothing))
    End Sub

    <Fact>
    Public Sub Przegladaj_anulowane_zostawia_sciezke()
        Dim folder = Przygotuj()
        Dim form = Pokaz(New Calvolia.main_form())

        ' The timer closes the folder dialog, so ShowDialog does not return OK and the text box
        ' keeps the path loaded at start.
        Dim dialogi = ZamykajacDialogi(Sub() Kontrolka(Of Button)(form, "Przeglądaj").PerformClick())

        Assert.Single(dialogi)
        Assert.Equal(folder, Kontrolka(Of TextBox)(form, "elronix_path_textbox").Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub Puste_pole_sciezki_po_utracie_fokusu_dostaje_zachete()
        Przygotuj()
        Dim form = Pokaz(New Calvolia.main_form())
        Dim pole = Kontrolka(Of TextBox)(form, "elronix_path_textbox")
        pole.Focus()
        pole.Text = "   "

        ' Moving focus to the button raises LostFocus; text made only of spaces trims to empty and
        ' is replaced by the prompt.
        Kontrolka(Of Button)(form, "ustaw_button").Focus()
        Application.DoEvents()

        Assert.Equal(Zacheta, pole.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub Pola_zalezne_sa_dostepne_tylko_przy_zaznaczonym_polu()
        Przygotuj()
        Dim form = Pokaz(New Calvolia.main_form())
        Dim pary = {({"Automatyczne_dodawanie_maski_tla_do_tekstow", "rozmiar_maski_tekstu"}),
                    ({"szacher_macher", "skala_rodzaju_linii_w_szacher_macher"})}
        For Each para In pary
            Dim pole = Kontrolka(Of CheckBox)(form, para(0))
            Dim zalezne = Kontrolka(Of NumericUpDown)(form, para(1))
            pole.Checked = False
            Assert.False(zalezne.Enabled, para(1))
            pole.Checked = True
            Assert.True(zalezne.Enabled, para(1))
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub Opuszczenie_zakladki_Repair_pokazuje_przypomnienie()
        Przygotuj()
        Dim form = Pokaz(New Calvolia.main_form())
        Dim zakladki = Kontrolka(Of TabControl)(form, "TabControl1")
        zakladki.SelectedTab = Kontrolka(Of TabPage)(form, "repair_tab")
        Application.DoEvents()

        ' Leaving the Repair tab raises its Leave event, which shows exactly one reminder box.
        Dim dialogi = ZamykajacDialogi(Sub() zakladki.SelectedTab = Kontrolka(Of TabPage)(form, "inne_tab"))

        Assert.Equal({"ElroNix"}, dialogi)
        form.Close()
    End Sub
End Class
