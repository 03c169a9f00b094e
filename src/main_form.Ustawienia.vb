' Loads a line-based settings file into a string array and moves values between fixed array slots
' and the form's controls. main_form_Load finds the folder from the registry, reads the file as
' code page 1250, splits it on CRLF into ustawienia and then calls ustawianie_textboxow_z_tablicy,
' so the array must be filled before that call. zapis_tablicy_z_textboxow does the reverse,
' writing each control back to the slot it was read from. Decimal values use a dot in the array
' and a comma in the controls. Check boxes are stored as the number of their CheckState.
Partial Public Class main_form
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' The tooltip is set again on every hover, but SetToolTip replaces any earlier text for the
    ''' same control, so repeated hovers do not stack entries.
    ''' </summary>
    Private Sub creditlabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles creditlabel.MouseEnter
        ToolTip1.SetToolTip(creditlabel, "Kliknij aby przejść na stronę www.cadtools.example")

    End Sub
    Private Sub creditlabel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles creditlabel.Click
        ' Process.Start with a bare http address hands it to the shell, which opens it in the
        ' user's default browser.
        Process.Start("http://www.cadtools.example")
    End Sub

    ''' <summary>
    ''' Each layer block takes five slots starting at 14 + 5 × n, and the first four are read: name,
    ''' colour, line type and width. For layer 3 that gives 14 + 15 = 29, so slots 29 to 32 are read
    ''' and slot 33 is left alone. The highest slot read is 170, so the array needs at least 171
    ''' elements or the indexing throws IndexOutOfRangeException.
    ''' </summary>
    Public Sub ustawianie_textboxow_z_tablicy()
        warstwa_0.Text = ustawienia(14)
        kolor_warstwy_0.Text = ustawienia(15)
        rodzaj_linii_warstwy_0.Text = ustawienia(16)
        ' Widths are stored with a dot. Swapping in a comma before the implicit string-to-Decimal
        ' conversion lets "0.25" become 0,25 under a culture whose decimal separator is a comma.
        szer_linii_warstwy_0.Value = Replace(ustawienia(17), ".", ",")
        warstwa_1.Text = ustawienia(19)
        kolor_warstwy_1.Text = ustawienia(20)
        rodzaj_linii_warstwy_1.Text = ustawienia(21)
        szer_linii_warstwy_1.Value = Replace(ustawienia(22), ".", ",")
        warstwa_2.Text = ustawienia(24)
        kolor_warstwy_2.Text = ustawienia(25)
        rodzaj_linii_warstwy_2.Text = ustawienia(26)
        szer_linii_warstwy_2.Value = Replace(ustawienia(27), ".", ",")
        warstwa_3.Text = ustawienia(29)
        kolor_warstwy_3.Text = ustawienia(30)
        rodzaj_linii_warstwy_3.Text = ustawienia(31)
        szer_linii_warstwy_3.Value = Replace(ustawienia(32), ".", ",")
        warstwa_4.Text = ustawienia(34)
        kolor_warstwy_4.Text = ustawienia(35)
        rodzaj_linii_warstwy_4.Text = ustawienia(36)
        szer_linii_warstwy_4.Value = Replace(ustawienia(37), ".", ",")
        warstwa_5.Text = ustawienia(39)
        kolor_warstwy_5.Text = ustawienia(40)
        rodzaj_linii_warstwy_5.Text = ustawienia(41)
        szer_linii_warstwy_5.Value = Replace(ustawienia(42), ".", ",")
        warstwa_6.Text = ustawienia(44)
        kolor_warstwy_6.Text = ustawienia(45)
        rodzaj_linii_warstwy_6.Text = ustawienia(46)
        szer_linii_warstwy_6.Value = Replace(ustawienia(47), ".", ",")
        warstwa_7.Text = ustawienia(49)
        kolor_warstwy_7.Text = ustawienia(50)
        rodzaj_linii_warstwy_7.Text = ustawienia(51)
        szer_linii_warstwy_7.Value = Replace(ustawienia(52), ".", ",")
        warstwa_8.Text = ustawienia(54)
        kolor_warstwy_8.Text = ustawienia(55)
        rodzaj_linii_warstwy_8.Text = ustawienia(56)
        szer_linii_warstwy_8.Value = Replace(ustawienia(57), ".", ",")
        warstwa_9.Text = ustawienia(59)
        kolor_warstwy_9.Text = ustawienia(60)
        rodzaj_linii_warstwy_9.Text = ustawienia(61)
        szer_linii_warstwy_9.Value = Replace(ustawienia(62), ".", ",")
        Warstwa_z_wymiarami.Text = ustawienia(65)
        Warstwa_z_kreskowaniami.Text = ustawienia(66)
        Wysokosc_tekstu_zwyklego.Value = Replace(ustawienia(69), ".", ",")
        wysokosc_tekstu_sredniego.Value = Replace(ustawienia(70), ".", ",")
        wysokosc_tekstu_duzego.Value = Replace(ustawienia(71), ".", ",")
        ' CInt maps the stored text onto CheckState: "0" is Unchecked, "1" is Checked and "2" is
        ' Indeterminate. Non-numeric text raises InvalidCastException, and no later assignment in
        ' this method runs.
        automatyczna_zmiana_na_duze_litery.CheckState = CInt(ustawienia(87))
        Automatyczne_dodawanie_maski_tla_do_tekstow.CheckState = CInt(ustawienia(105))

        rozmiar_maski_tekstu.Value = Replace(ustawienia(107), ".", ",")
        dokladnosc_spadku.Value = Replace(ustawienia(80), ".", ",")
        dokladnosc_nachylenia.Value = Replace(ustawienia(81), ".", ",")
        wysokosc_wzgledna.Value = Replace(ustawienia(77), ".", ",")
        kolor_tekstu_linii_odniesienia.Value = Replace(ustawienia(84), ".", ",")
        skaluj_w_jednostkach_obszaru_papieru.CheckState = CInt(ustawienia(109))
        szacher_macher.CheckState = CInt(ustawienia(93))
        skala_rodzaju_linii_w_szacher_macher.Value = Replace(ustawienia(74), ".", ",")
        luprecacad.Value = Replace(ustawienia(96), ".", ",")
        gripblockacad.CheckState = CInt(ustawienia(98))
        edgemodeacad.CheckState = CInt(ustawienia(100))
        mirrtextacad.CheckState = CInt(ustawienia(102))
        repair_1.CheckState = CInt(ustawienia(112))
        repair_2.CheckState = CInt(ustawienia(114))
        repair_3.CheckState = CInt(ustawienia(116))
        repair_4.CheckState = CInt(ustawienia(118))
        repair_5.CheckState = CInt(ustawienia(120))
        repair_6.CheckState = CInt(ustawienia(122))
        repair_7.CheckState = CInt(ustawienia(124))

        ' autostart_0 sits at slot 142, while autostart_1 to autostart_7 follow at 156 to 168 in
        ' steps of two. The writer below must use the same slots.
        autostart_0.CheckState = CInt(ustawienia(142))
        warstwa_z_rzutniami.Text = ustawienia(144)
        Warstwa_z_rzutniami_niedrukowalna.CheckState = CInt(ustawienia(146))
        kolor_warstwy_z_rzutniami.Text = ustawienia(148)
        nazwa_bloku_do_spadku_w_lewo.Text = ustawienia(150)
        nazwa_bloku_do_spadku_w_prawo.Text = ustawienia(152)
        nazwa_bloku_kota.Text = ustawienia(154)
        autostart_1.CheckState = CInt(ustawienia(156))
        autostart_2.CheckState = CInt(ustawienia(158))
        autostart_3.CheckState = CInt(ustawienia(160))
        autostart_4.CheckState = CInt(ustawienia(162))
        autostart_5.CheckState = CInt(ustawienia(164))
        autostart_6.CheckState = CInt(ustawienia(166))
        autostart_7.CheckState = CInt(ustawienia(168))
        domyslny_styl_tekstu.Text = ustawienia(170)

    End Sub
    ''' <summary>
    ''' Mirrors ustawianie_textboxow_z_tablicy slot for slot. A slot added to one method must be
    ''' added to the other, or its value will not survive a round trip. This method changes only the
    ''' array and does not write the file.
    ''' </summary>
    Public Sub zapis_tablicy_z_textboxow()
        ' Slot 11 is filled from the path textbox. main_form_Load sets that textbox from the registry,
        ' not from this slot.
        ustawienia(11) = elronix_path_textbox.Text
        ustawienia(14) = warstwa_0.Text
        ustawienia(15) = kolor_warstwy_0.Text
        ustawienia(16) = rodzaj_linii_warstwy_0.Text
        ' Reverses the load conversion. Under a comma culture a width of 0,25 gives CStr "0,25",
        ' which is stored as "0.25" and keeps the file's dot format.
        ustawienia(17) = Replace(CStr(szer_linii_warstwy_0.Value), ",", ".")
        ustawienia(19) = warstwa_1.Text
        ustawienia(20) = kolor_warstwy_1.Text
        ustawienia(21) = rodzaj_linii_warstwy_1.Text
        ustawienia(22) = Replace(CStr(szer_linii_warstwy_1.Value), ",", ".")
        ustawienia(24) = warstwa_2.Text
        ustawienia(25) = kolor_warstwy_2.Text
        ustawienia(26) = rodzaj_linii_warstwy_2.Text
        ustawienia(27) = Replace(CStr(szer_linii_warstwy_2.Value), ",", ".")
        ustawienia(29) = warstwa_3.Text
        ustawienia(30) = kolor_warstwy_3.Text
        ustawienia(31) = rodzaj_linii_warstwy_3.Text
        ustawienia(32) = Replace(CStr(szer_linii_warstwy_3.Value), ",", ".")
        ustawienia(34) = warstwa_4.Text
        ustawienia(35) = kolor_warstwy_4.Text
        ustawienia(36) = rodzaj_linii_warstwy_4.Text
        ustawienia(37) = Replace(CStr(szer_linii_warstwy_4.Value), ",", ".")
        ustawienia(39) = warstwa_5.Text
        ustawienia(40) = kolor_warstwy_5.Text
        ustawienia(41) = rodzaj_linii_warstwy_5.Text
        ustawienia(42) = Replace(CStr(szer_linii_warstwy_5.Value), ",", ".")
        ustawienia(44) = warstwa_6.Text
        ustawienia(45) = kolor_warstwy_6.Text
        ustawienia(46) = rodzaj_linii_warstwy_6.Text
        ustawienia(47) = Replace(CStr(szer_linii_warstwy_6.Value), ",", ".")
        ustawienia(49) = warstwa_7.Text
        ustawienia(50) = kolor_warstwy_7.Text
        ustawienia(51) = rodzaj_linii_warstwy_7.Text
        ustawienia(52) = Replace(CStr(szer_linii_warstwy_7.Value), ",", ".")
        ustawienia(54) = warstwa_8.Text
        ustawienia(55) = kolor_warstwy_8.Text
        ustawienia(56) = rodzaj_linii_warstwy_8.Text
        ustawienia(57) = Replace(CStr(szer_linii_warstwy_8.Value), ",", ".")
        ustawienia(59) = warstwa_9.Text
        ustawienia(60) = kolor_warstwy_9.Text
        ustawienia(61) = rodzaj_linii_warstwy_9.Text
        ustawienia(62) = Replace(CStr(szer_linii_warstwy_9.Value), ",", ".")
        ustawienia(65) = Warstwa_z_wymiarami.Text
        ustawienia(66) = Warstwa_z_kreskowaniami.Text
        ustawienia(69) = Replace(CStr(Wysokosc_tekstu_zwyklego.Value), ",", ".")
        ustawienia(70) = Replace(CStr(wysokosc_tekstu_sredniego.Value), ",", ".")
        ustawienia(71) = Replace(CStr(wysokosc_tekstu_duzego.Value), ",", ".")
        ' CStr on the CheckState enum gives its number, so Checked becomes "1". That is the form
        ' CInt expects when the array is read back.
        ustawienia(87) = CStr(automatyczna_zmiana_na_duze_litery.CheckState)
        ustawienia(105) = CStr(Automatyczne_dodawanie_maski_tla_do_tekstow.CheckState)
        ustawienia(107) = Replace(CStr(rozmiar_maski_tekstu.Value), ",", ".")
        ustawienia(80) = Replace(CStr(dokladnosc_spadku.Value), ",", ".")
        ustawienia(81) = Replace(CStr(dokladnosc_nachylenia.Value), ",", ".")
        ustawienia(77) = Replace(CStr(wysokosc_wzgledna.Value), ",", ".")
        ustawienia(84) = Replace(CStr(kolor_tekstu_linii_odniesienia.Value), ",", ".")
        ustawienia(109) = CStr(skaluj_w_jednostkach_obszaru_papieru.CheckState)
        ustawienia(93) = CStr(szacher_macher.CheckState)
        ustawienia(74) = Replace(CStr(skala_rodzaju_linii_w_szacher_macher.Value), ",", ".")
        ustawienia(96) = Replace(CStr(luprecacad.Value), ",", ".")
        ustawienia(98) = CStr(gripblockacad.CheckState)
        ustawienia(100) = CStr(edgemodeacad.CheckState)
        ustawienia(102) = CStr(mirrtextacad.CheckState)
        ustawienia(112) = CStr(repair_1.CheckState)
        ustawienia(114) = CStr(repair_2.CheckState)
        ustawienia(116) = CStr(repair_3.CheckState)
        ustawienia(118) = CStr(repair_4.CheckState)
        ustawienia(120) = CStr(repair_5.CheckState)
        ustawienia(122) = CStr(repair_6.CheckState)
        ustawienia(124) = CStr(repair_7.CheckState)
        ustawienia(142) = CStr(autostart_0.CheckState)
        ustawienia(144) = warstwa_z_rzutniami.Text
        ustawienia(146) = CStr(Warstwa_z_rzutniami_niedrukowalna.CheckState)
        ustawienia(148) = kolor_warstwy_z_rzutniami.Text
        ustawienia(150) = nazwa_bloku_do_spadku_w_lewo.Text
        ustawienia(152) = nazwa_bloku_do_spadku_w_prawo.Text
        ustawienia(154) = nazwa_bloku_kota.Text
        ustawienia(156) = CStr(autostart_1.CheckState)
        ustawienia(158) = CStr(autostart_2.CheckState)
        ustawienia(160) = CStr(autostart_3.CheckState)
        ustawienia(162) = CStr(autostart_4.CheckState)
        ustawienia(164) = CStr(autostart_5.CheckState)
        ustawienia(166) = CStr(autostart_6.CheckState)
        ustawienia(168) = CStr(autostart_7.CheckState)
        ustawienia(170) = domyslny_styl_tekstu.Text

    End Sub

    ''' <summary>
    ''' Runs once when the form loads. The order matters because ustawienia must hold the split file
    ''' before ustawianie_textboxow_z_tablicy indexes into it.
    ''' </summary>
    Private Sub main_form_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' GetValue returns Nothing when the key or value is missing, and Nothing = "" is True in
        ' VB. Both cases therefore show the prompt text and leave elronix_path unchanged.
        If My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\software\elronix", "path", Nothing) = "" Then
            elronix_path_textbox.Text = "Podaj ścieżkę do plików ElroNixa"
        Else
            ' The registry value is read again instead of being kept from the test above. The
            ' textbox text then becomes the folder path.
            elronix_path_textbox.Text = My.Computer.Registry.GetValue("HKEY_LOCAL_MACHINE\software\elronix", "path", Nothing)
            elronix_path = elronix_path_textbox.Text
        End If
        ' The file is decoded as Windows code page 1250 so Central European characters in names
        ' come through intact. A missing file makes ReadAllText throw before any control is
        ' filled.
        file = My.Computer.FileSystem.ReadAllText(elronix_path & "\support\settings.dat", System.Text.Encoding.GetEncoding(1250))
        ' Splitting on CRLF gives one element per line, so each slot number equals a zero-based
        ' line number. A file that uses bare LF line ends comes back as a single element.
        ustawienia = Split(file, vbCrLf)  ' Rozdzielenie ciągu.
        elronix_url = "www.cadtools.example"
        LinkLabel1.Text = elronix_url & vbCrLf & "<kontakt@cadtools.example>"
        ' Fills the controls only after ustawienia holds the file's lines.
        ustawianie_textboxow_z_tablicy()

    End Sub

    ''' <summary>
    ''' Closes without calling zapis_tablicy_z_textboxow, so edits made in the controls are not
    ''' copied into ustawienia.
    ''' </summary>
    Private Sub anuluj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles anuluj.Click
        Close()
    End Sub

End Class
