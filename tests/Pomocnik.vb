' Tests share one Mono registry and one window thread: they run one after another.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' What the tests share: a temporary Mono registry, a temporary copy of the add-in stand-in
''' registered in it, the window opened as the program opens it, and dialogs closed from a timer.
''' </summary>
Friend Module Pomocnik
    Friend ReadOnly Cp1250 As System.Text.Encoding = System.Text.Encoding.GetEncoding(1250)
    Friend Const Klucz As String = "HKEY_LOCAL_MACHINE\software\elronix"
    Private ReadOnly rejestr As String = NowyRejestr()

    Private Function NowyRejestr() As String
        Dim folder = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", folder)
        Return folder
    End Function

    ''' <summary>Copies stubs/addin to a temporary folder; with rejestruj, writes it into the registry.</summary>
    Friend Function Przygotuj(Optional ByVal rejestruj As Boolean = True) As String
        Dim zrodlo = AppDomain.CurrentDomain.BaseDirectory
        Do Until Directory.Exists(Path.Combine(zrodlo, "stubs", "addin"))
            zrodlo = Path.GetDirectoryName(zrodlo.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        zrodlo = Path.Combine(zrodlo, "stubs", "addin")
        Dim cel = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        For Each plik In Directory.GetFiles(zrodlo, "*", SearchOption.AllDirectories)
            Dim kopia = cel & plik.Substring(zrodlo.Length)
            Directory.CreateDirectory(Path.GetDirectoryName(kopia))
            File.Copy(plik, kopia)
        Next
        If rejestruj Then Microsoft.Win32.Registry.SetValue(Klucz, "path", cel)
        Return cel
    End Function

    Friend Function Pokaz(ByVal form As Calvolia.main_form) As Calvolia.main_form
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    Friend Function Kontrolka(Of T As Control)(ByVal form As Form, ByVal nazwa As String) As T
        Return CType(form.Controls.Find(nazwa, True)(0), T)
    End Function

    ''' <summary>Runs akcja while a timer closes each dialog that it opens; returns their titles.</summary>
    Friend Function ZamykajacDialogi(ByVal akcja As Action) As List(Of String)
        Dim tytuly As New List(Of String)
        Using zegar As New Timer With {.Interval = 300}
            AddHandler zegar.Tick, Sub()
                                       For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                           If Not TypeOf f Is Calvolia.main_form Then
                                               tytuly.Add(f.Text)
                                               f.Close()
                                           End If
                                       Next
                                   End Sub
            zegar.Start()
            akcja()
        End Using
        Return tytuly
    End Function
End Module
