' Event handlers for a settings form. Saving joins the ustawienia array into settings.dat, then
' rewrites the layer entries of elronix.mnu from that same array, in both the menu body and the
' help-strings section. Both files are read and written in Windows-1250. The other handlers enable
' dependent controls, pick a folder, store the chosen path in the registry, restore placeholder
' text in the path box and show a notice when leaving the repair tab.
Partial Public Class main_form
    Inherits System.Windows.Forms.Form

    Private Sub zapisz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zapisz.Click
        Dim linia As String
        Dim i As Integer

        zapis_tablicy_z_textboxow()
        file = Join(ustawienia, vbNewLine)
        My.Computer.FileSystem.WriteAllText(elronix_path + "\support\settings.dat", file, False, System.Text.Encoding.GetEncoding(1250))

        'uaktualnienie listy aktualnyc warstw rysunkowych w menu guziczkowym w pliku mnu

        file = My.Computer.FileSystem.ReadAllText(elronix_path + "\support\acadmenu\elronix.mnu", System.Text.Encoding.GetEncoding(1250))
        ' The menu file must contain "***HELPSTRINGS", otherwise index 1 does not exist; part 0 is
        ' the menu body and part 1 the help strings.
        elronix_menu_all = Split(file, "***HELPSTRINGS")
        elronix_menu_1 = Split(elronix_menu_all(0), vbNewLine)
        elronix_menu_2 = Split(elronix_menu_all(1), vbNewLine)


        i = 0
        ' j walks every fifth setting: 14, 19, 24 … 59, then 64 exceeds 60 and wraps to 14, so ten
        ' consecutive layer entries map to ten settings before the cycle repeats.
        Dim j As Integer = 14
        For Each linia In elronix_menu_1
            Dim nr_warstwy As String
            If linia.Contains("ID_warstwa") Then
                ' The two characters after the ten-character "ID_warstwa" are the layer number
                ' (e.g. "ID_warstwa03 …" gives "03"), which assumes the tag starts the line.
                nr_warstwy = linia.Substring(10, 2)
                ' In the menu macro, ^C^C cancels any running command before _warstwaNN starts.
                elronix_menu_1(i) = "ID_warstwa" + nr_warstwy + " [&Warstwa: " + ustawienia(j) + " ]^C^C_warstwa" + nr_warstwy
                j = j + 5
            End If

            If j > 60 Then j = 14

            i = i + 1
        Next

        i = 0
        ' j2 follows the same sequence as j, so the nth layer help string gets the same setting as
        ' the nth layer menu entry.
        Dim j2 As Integer = 14
        For Each linia In elronix_menu_2
            Dim nr_warstwy As String
            If linia.Contains("ID_warstwa") Then
                nr_warstwy = linia.Substring(10, 2)
                elronix_menu_2(i) = "ID_warstwa" + nr_warstwy + " [&Warstwa: " + ustawienia(j2) + " ]"
                j2 = j2 + 5
            End If

            If j2 > 60 Then j2 = 14

            i = i + 1
        Next

        ' The split marker is reinserted between the two halves so the file keeps its structure.
        file = Join(elronix_menu_1, vbNewLine) + "***HELPSTRINGS" + Join(elronix_menu_2, vbNewLine)
        My.Computer.FileSystem.WriteAllText(elronix_path + "\support\acadmenu\elronix.mnu", file, False, System.Text.Encoding.GetEncoding(1250))

        MessageBox.Show("ElroNix: Zapisano ustawienia do pliku." + vbNewLine + vbNewLine + "Aby zmiany odniosły skutek, uruchom ponownie ElroNixa.", "ElroNix", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Me.Close()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start(elronix_url)
    End Sub

    Private Sub Automatyczne_dodawanie_maski_tla_do_tekstow_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Automatyczne_dodawanie_maski_tla_do_tekstow.CheckedChanged
        If Automatyczne_dodawanie_maski_tla_do_tekstow.CheckState = CheckState.Checked Then
            rozmiar_maski_tekstu.Enabled = True
        Else
            rozmiar_maski_tekstu.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Either checkbox triggers this, but only szacher_macher's state decides.
    ''' </summary>
    Private Sub szacher_macher_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles szacher_macher.CheckedChanged, skaluj_w_jednostkach_obszaru_papieru.CheckedChanged
        If szacher_macher.CheckState = CheckState.Checked Then
            skala_rodzaju_linii_w_szacher_macher.Enabled = True
        Else
            skala_rodzaju_linii_w_szacher_macher.Enabled = False
        End If
    End Sub

    Private Sub Przeglądaj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Przeglądaj.Click
        If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then
            elronix_path_textbox.Text = FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub ustaw_button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ustaw_button.Click
        ' Trailing backslashes are trimmed because callers append paths that start with "\".
        My.Computer.Registry.SetValue("HKEY_LOCAL_MACHINE\software\elronix", "path", elronix_path_textbox.Text.TrimEnd("\"))
        MessageBox.Show("Dopisano poprawnie ścieżkę do rejestru", "ElroNix", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub elronix_path_textbox_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles elronix_path_textbox.LostFocus
        If elronix_path_textbox.Text.Trim(" ") = "" Then
            elronix_path_textbox.Text = "Podaj ścieżkę do plików ElroNixa"
        End If
    End Sub

    Private Sub repair_tab_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles repair_tab.Leave
        ' Shown every time focus leaves the tab, whether or not anything changed.
        MessageBox.Show("Uwaga: Aby zmiany odniosły skutek, uruchom polecenie ElroNix Repair z menu ElroNix Main\Narzędzia", "ElroNix", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

End Class
