' Form1 as the program runs it: each test in a working directory of its own, with konvCSf.exe and
' its libraries copied there from the folder of konvCS.exe.
Public Class Form1Tests
    Implements IDisposable

    ''' <summary>
    ''' Kept so that Dispose can switch the process back to the working directory it had before the
    ''' test.
    ''' </summary>
    Private ReadOnly puvodni As String = Environment.CurrentDirectory
    ''' <summary>
    ''' Each test instance gets a new folder, named with a GUID in N format (32 hex digits), so the
    ''' settings file and the converter's report from one test are never seen by another.
    ''' </summary>
    Private ReadOnly adresar As String = Path.Combine(Path.GetTempPath(), "konvCS-" & Guid.NewGuid().ToString("N"))
    ''' <summary>
    ''' Writes the HTML input of the charset test as Windows-1250 bytes, the window's default input
    ''' format.
    ''' </summary>
    Private ReadOnly cp1250 As Encoding = Encoding.GetEncoding(1250)

    Public Sub New()
        ' The converter is copied next to the test files so that Form1 finds it from this working
        ' directory.
        Directory.CreateDirectory(adresar)
        ' Only konvCSf.exe and files whose names begin with "System." are copied; everything else
        ' stays in the base directory.
        For Each soubor As String In Directory.GetFiles(AppDomain.CurrentDomain.BaseDirectory)
            Dim jmeno As String = Path.GetFileName(soubor)
            If jmeno = "konvCSf.exe" OrElse jmeno.StartsWith("System.") Then File.Copy(soubor, Path.Combine(adresar, jmeno))
        Next
        ' Form1 and the converter use relative names such as konvCS.gui.ini and
        ' konvCS_hlasani.txt, and the tests check those same relative names, so all of them
        ' resolve inside this folder.
        Environment.CurrentDirectory = adresar
    End Sub

    ''' <summary>
    ''' The working directory is restored before the delete so that the folder being removed is not
    ''' the process's current one. The recursive delete also removes the settings, report and
    ''' converted files that the test left behind.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Environment.CurrentDirectory = puvodni
        Directory.Delete(adresar, True)
    End Sub

    ''' <summary>
    ''' Show raises the form's Load event, so the form has already read its saved settings when it
    ''' is returned.
    ''' </summary>
    Private Function Otevri() As Form1
        Dim okno As New Form1()
        okno.Show()
        Return okno
    End Function

    ''' <summary>
    ''' Label and LinkLabel have no PerformClick, so the protected Control.OnClick is called through
    ''' reflection, which raises Click as a mouse click would.
    ''' </summary>
    Private Sub Klikni(ByVal ovladac As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(ovladac, New Object() {EventArgs.Empty})
    End Sub

    <Fact>
    Public Sub BezIniOknoUkazeVychoziNastaveni()
        ' In a fresh folder there is no konvCS.gui.ini, so these are the defaults Form1 uses
        ' without one.
        Dim okno As Form1 = Otevri()
        Assert.Equal("1250", okno.ComboBox1.SelectedItem)
        Assert.Equal("iso2", okno.ComboBox2.SelectedItem)
        Assert.True(okno.CheckBox1.Checked)
        Assert.False(okno.CheckBox2.Checked)
        Assert.True(okno.RadioButton2.Checked)
        Assert.True(okno.RadioButton3.Checked)
        okno.Close()
    End Sub

    <Fact>
    Public Sub NastaveniSeUloziPriZavreniADalsiOknoJeUkaze()
        Dim okno As Form1 = Otevri()
        okno.ComboBox1.SelectedItem = "852"
        okno.ComboBox2.SelectedItem = "tex"
        okno.CheckBox1.Checked = False
        okno.CheckBox2.Checked = True
        okno.RadioButton1.Checked = True
        okno.TextBox1.Text = "vstupní soubor.txt"
        okno.RadioButton4.Checked = True
        okno.TextBox2.Text = "/tmp/výstup.txt"
        ' Closing the form writes the settings file, and the next form opened in the same folder
        ' reads it back.
        okno.Close()
        Assert.True(File.Exists("konvCS.gui.ini"))

        Dim dalsi As Form1 = Otevri()
        Assert.Equal("852", dalsi.ComboBox1.SelectedItem)
        Assert.Equal("tex", dalsi.ComboBox2.SelectedItem)
        Assert.False(dalsi.CheckBox1.Checked)
        Assert.True(dalsi.CheckBox2.Checked)
        Assert.True(dalsi.RadioButton1.Checked)
        Assert.Equal("vstupní soubor.txt", dalsi.TextBox1.Text)
        Assert.True(dalsi.RadioButton4.Checked)
        Assert.Equal("/tmp/výstup.txt", dalsi.TextBox2.Text)
        dalsi.Close()
    End Sub

    <Fact>
    Public Sub KlikNaLabel1VypiseZnaky()
        Dim okno As Form1 = Otevri()
        Klikni(okno.Label1)
        ' The three groups (capitals, small letters, marks) are separated by three spaces.
        Assert.Contains("Á Ä Č Ď É Ě Í Ĺ Ľ Ň Ó Ö Ô Ŕ Ř Š Ť Ú Ů Ü Ý Ž   á ä č ď é ě í ĺ ľ ň ó ö ô ŕ ř š ť ú ů ü ý ž   ˇ ´ °", okno.TextBox4.Text)
        okno.Close()
    End Sub

    <Fact>
    Public Sub KonverzeZOknaDoOkna()
        Dim okno As Form1 = Otevri()
        okno.ComboBox1.SelectedItem = "MK"
        okno.ComboBox2.SelectedItem = "1250"
        ' Twelve pairs are converted: r^ i' s^ z^ t^ c^ y' u^ n^ u' e^ |^. Each \' becomes a plain
        ' apostrophe and is not counted.
        okno.TextBox3.Text = "Pr^i'lis^ z^lut^ouc^ky' ku^n^ \'u'pe^l\' |^"
        okno.Button1.PerformClick()
        Assert.Equal("Příliš žluťoučký kůň 'úpěl' ˇ" & vbCrLf, okno.TextBox3.Text)
        Assert.Contains("Převedeno znaků: 12", okno.TextBox4.Text)

        ' UTF-16 output is read as UTF-16 even with the Notepad box checked.
        okno.ComboBox1.SelectedItem = "1250"
        okno.ComboBox2.SelectedItem = "utf16"
        okno.CheckBox2.Checked = True
        okno.Button1.PerformClick()
        Assert.Equal("Příliš žluťoučký kůň 'úpěl' ˇ" & vbCrLf, okno.TextBox3.Text)
        okno.Close()
    End Sub

    <Fact>
    Public Sub KonverzeZeSouboruDoSouboruPrepiseCharsetJenSeZaskrtnutim()
        ' The input and output formats are the defaults (1250 to iso2), and CheckBox1 is still
        ' checked, so the charset= value in the META tag is replaced with ISO-8859-2.
        Dim text As String = "<meta http-equiv=""Content-Type"" content=""text/html; charset=windows-1250"">" & vbCrLf & "Žluťoučký kůň"
        File.WriteAllBytes("vstup.txt", cp1250.GetBytes(text))
        Dim vystup As String = Path.Combine(adresar, "výstup.txt")
        Dim okno As Form1 = Otevri()
        okno.RadioButton1.Checked = True
        okno.TextBox1.Text = "vstup.txt"
        okno.RadioButton4.Checked = True
        okno.TextBox2.Text = vystup
        okno.Button1.PerformClick()
        Assert.Equal(Encoding.GetEncoding(28592).GetBytes(text.Replace("windows-1250", "ISO-8859-2")), File.ReadAllBytes(vystup))

        ' With the box unchecked, the tag keeps windows-1250 and only the bytes are converted.
        okno.CheckBox1.Checked = False
        okno.Button1.PerformClick()
        Assert.Equal(Encoding.GetEncoding(28592).GetBytes(text), File.ReadAllBytes(vystup))
        okno.Close()
    End Sub

    <Fact>
    Public Sub KonverzeZOknaDoSouboruAZeSouboruDoOkna()
        Dim vystup As String = Path.Combine(adresar, "výstup.txt")
        Dim okno As Form1 = Otevri()
        okno.ComboBox2.SelectedItem = "852"
        okno.TextBox3.Text = "Ďábelské ódy"
        okno.RadioButton4.Checked = True
        okno.TextBox2.Text = vystup
        okno.Button1.PerformClick()
        Assert.Equal(Encoding.GetEncoding(852).GetBytes("Ďábelské ódy"), File.ReadAllBytes(vystup))

        okno.ComboBox1.SelectedItem = "852"
        okno.ComboBox2.SelectedItem = "iso1"
        okno.RadioButton1.Checked = True
        okno.TextBox1.Text = vystup
        ' ISO-8859-1 has á, é and ó but not Ď, so Ď is written as its bare letter D.
        okno.RadioButton3.Checked = True
        okno.TextBox3.Text = ""
        okno.Button1.PerformClick()
        Assert.Equal("Dábelské ódy" & vbCrLf, okno.TextBox3.Text)

        ' A file of 1000 lines reaches the window in seconds, whichever way it is read.
        File.WriteAllBytes("dlouhy.txt", Encoding.GetEncoding(852).GetBytes(String.Concat(Enumerable.Repeat("Ďábelské ódy" & vbCrLf, 1000))))
        okno.TextBox1.Text = "dlouhy.txt"
        ' Each pair is an output format and its expected line. For tex, Ď becomes \v{D} and á
        ' becomes \'a.
        For Each vysledek As String() In {New String() {"iso1", "Dábelské ódy"}, New String() {"tex", "\v{D}\'abelsk\'e \'ody"}}
            okno.ComboBox2.SelectedItem = vysledek(0)
            Dim hodiny As Stopwatch = Stopwatch.StartNew()
            okno.Button1.PerformClick()
            Assert.InRange(hodiny.Elapsed.TotalSeconds, 0, 5)
            Assert.Equal(String.Concat(Enumerable.Repeat(vysledek(1) & vbCrLf, 1000)), okno.TextBox3.Text)
        Next
        okno.Close()
    End Sub

    <Fact>
    Public Sub ChybyHlasiTextBox4()
        Dim okno As Form1 = Otevri()
        ' KOI-8 ČS2 and Kamenický can't be read from the window: no converter runs.
        okno.ComboBox1.SelectedItem = "koi8cs"
        okno.Button1.PerformClick()
        Assert.Contains("Pro zvolené vstupní kódování nelze načítat vstupní text z horního okna", okno.TextBox4.Text)
        ' The window refuses before running the converter, so no temporary input file is written.
        Assert.False(File.Exists("TemporaryInput.txt"))

        okno.ComboBox1.SelectedItem = "1250"
        okno.RadioButton4.Checked = True
        ' The folder named here does not exist. The window reports this itself, so the converter
        ' never runs and no report file appears.
        okno.TextBox2.Text = Path.Combine(adresar, "není", "výstup.txt")
        okno.Button1.PerformClick()
        Assert.Contains("Adresář " & Path.Combine(adresar, "není") & " neexistuje", okno.TextBox4.Text)
        Assert.False(File.Exists("konvCS_hlasani.txt"))

        ' The converter's own message.
        okno.RadioButton1.Checked = True
        ' The converter turns the IOException from the missing file into its own message and stops
        ' before writing any output.
        okno.TextBox1.Text = "není.txt"
        okno.TextBox2.Text = Path.Combine(adresar, "výstup.txt")
        okno.Button1.PerformClick()
        Assert.Contains("Vstupní soubor není.txt nelze přečíst", okno.TextBox4.Text)
        Assert.False(File.Exists(okno.TextBox2.Text))
        okno.Close()
    End Sub

    <Fact>
    Public Sub PrikladMKSePrevedeDo1250()
        Dim okno As Form1 = Otevri()
        ' This click prepares the MK example that Button1 then converts. The result is expected to
        ' open with a windows-1250 META tag and contain Czech letters.
        Klikni(okno.LinkLabel4)
        okno.Button1.PerformClick()
        Assert.StartsWith("<META http-equiv=""Content-Type"" content=""text/html; charset=windows-1250"">", okno.TextBox3.Text)
        Assert.Contains("Toto je příklad vstupního textu zapsaného ve formátu MK. Po stisknutí tlačítka 'Proveď konverzi'", okno.TextBox3.Text)
        okno.Close()
    End Sub

End Class
