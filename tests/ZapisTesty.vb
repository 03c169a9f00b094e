''' <summary>
''' Checks what the Zapisz and Anuluj buttons leave on disk, comparing settings.dat and elronix.mnu
''' in a registered copy before and after the click.
''' </summary>
Public Class ZapisTesty
    <Fact>
    Public Sub Zapisz_zapisuje_kontrolki_do_settings_dat_i_warstwy_do_menu()
        Dim folder = Przygotuj()
        Dim ustawienia = Path.Combine(folder, "support", "settings.dat")
        Dim menu = Path.Combine(folder, "support", "acadmenu", "elronix.mnu")
        Dim przed = File.ReadAllText(ustawienia, Cp1250).Split({vbCrLf}, StringSplitOptions.None)
        Dim form = Pokaz(New Calvolia.main_form())
        Kontrolka(Of TextBox)(form, "warstwa_1").Text = "Ścianki działowe"
        Kontrolka(Of NumericUpDown)(form, "szer_linii_warstwy_2").Value = 0.7D
        Kontrolka(Of CheckBox)(form, "mirrtextacad").Checked = True

        ' Zapisz writes both files, shows one message box, which the timer dismisses, and then
        ' closes the form.
        Dim dialogi = ZamykajacDialogi(Sub() Kontrolka(Of Button)(form, "zapisz").PerformClick())

        Assert.Equal({"ElroNix"}, dialogi)
        Assert.True(form.IsDisposed)
        Dim po = File.ReadAllText(ustawienia, Cp1250).Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal(przed.Length, po.Length)
        ' Slot 11 is taken from the path text box, which the load filled from the registry, so it
        ' holds the folder even if the file had something else there.
        Assert.Equal(folder, po(11))
        Assert.Equal("Ścianki działowe", po(19))
        ' Slot 27 is layer 2's width, at 14 + 5 × 2 + 3, written back with a dot.
        Assert.Equal("0.7", po(27))
        Assert.Equal("1", po(102))
        ' Layer 0's width is written back as it was read.
        Assert.Equal("0.05", po(17))
        For i = 0 To przed.Length - 1
            ' Every slot the test did not change must come back unchanged, so the save neither
            ' adds nor drops lines.
            If i <> 11 AndAlso i <> 19 AndAlso i <> 27 AndAlso i <> 102 Then Assert.Equal(przed(i), po(i))
        Next
        Dim sekcje = File.ReadAllText(menu, Cp1250).Split({"***HELPSTRINGS"}, StringSplitOptions.None)
        For n = 0 To 9
            Dim nazwa = po(14 + 5 * n)
            ' Names are assigned by position, so this holds when each section of the copy's menu
            ' lists ID_warstwa00 to 09 in order; the macro appears only before the marker.
            Assert.Contains(String.Format("ID_warstwa{0:00} [&Warstwa: {1} ]^C^C_warstwa{0:00}" & vbCrLf, n, nazwa), sekcje(0))
            Assert.Contains(String.Format(vbCrLf & "ID_warstwa{0:00} [&Warstwa: {1} ]" & vbCrLf, n, nazwa), sekcje(1))
        Next
    End Sub

    <Fact>
    Public Sub Anuluj_zamyka_okno_i_nie_zapisuje_niczego()
        Dim folder = Przygotuj()
        Dim pliki = {Path.Combine(folder, "support", "settings.dat"), Path.Combine(folder, "support", "acadmenu", "elronix.mnu")}
        Dim przed = pliki.Select(Function(p) File.ReadAllBytes(p)).ToList()
        Dim form = Pokaz(New Calvolia.main_form())
        Kontrolka(Of TextBox)(form, "warstwa_1").Text = "Ścianki działowe"

        Kontrolka(Of Button)(form, "anuluj").PerformClick()

        Assert.True(form.IsDisposed)
        ' Comparing raw bytes shows that neither file was rewritten after the edit.
        Assert.Equal(przed, pliki.Select(Function(p) File.ReadAllBytes(p)).ToList())
    End Sub
End Class
