''' <summary>
''' Opens the form the way the application starts it, by calling OnCreateMainForm on the generated
''' MyApplication through reflection, and checks that the controls show values from the registered
''' copy's settings.dat.
''' </summary>
Public Class StartTesty
    <Fact>
    Public Sub Aplikacja_otwiera_main_form_wypelnione_z_settings_dat()
        Dim folder = Przygotuj()
        Dim typ = GetType(Calvolia.main_form).Assembly.GetType("Calvolia.My.MyApplication")
        Dim aplikacja = Activator.CreateInstance(typ, True)
        typ.GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(aplikacja, Nothing)
        Dim form = Pokaz(CType(typ.GetProperty("MainForm", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(aplikacja), Calvolia.main_form))

        Assert.Equal(folder, Kontrolka(Of TextBox)(form, "elronix_path_textbox").Text)
        Assert.Equal("Ściany", Kontrolka(Of TextBox)(form, "warstwa_0").Text)
        ' Widths are stored with a dot in settings.dat and pass through the loader's dot-to-comma
        ' swap before reaching Value.
        Assert.Equal(0.05D, Kontrolka(Of NumericUpDown)(form, "szer_linii_warstwy_0").Value)
        Assert.Equal(0.35D, Kontrolka(Of NumericUpDown)(form, "szer_linii_warstwy_1").Value)
        ' Unchecked means slot 98 holds the number 0.
        Assert.Equal(CheckState.Unchecked, Kontrolka(Of CheckBox)(form, "gripblockacad").CheckState)
        Assert.Equal("ISOCP", Kontrolka(Of TextBox)(form, "domyslny_styl_tekstu").Text)
        form.Close()
    End Sub
End Class
