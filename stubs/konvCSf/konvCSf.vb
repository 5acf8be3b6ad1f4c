' Stand-in for konvCSf.exe, the separate command-line converter that konvCS's window runs, which is
' not here. It does the converter's work for the formats that Form1 offers:
'     konvCSf <in> <out> <input file> <output file> [-notag]
' and reports what it did, or what went wrong, in konvCS_hlasani.txt in the working directory.
Module konvCSf

    ' The only characters that are converted, as Form1's Label1_Click lists them: each with its MK form
    ' (as in Form1's MKpriklad) and its TeX form. Their ASCII form is the MK form's letter; the three
    ' marks have none.
    Private ReadOnly Znaky(,) As String = {
        {"Á", "A'", "\'A"}, {"Ä", "A`", "\""A"}, {"Č", "C^", "\v{C}"}, {"Ď", "D^", "\v{D}"},
        {"É", "E'", "\'E"}, {"Ě", "E^", "\v{E}"}, {"Í", "I'", "\'I"}, {"Ĺ", "L'", "\'L"},
        {"Ľ", "L^", "\v{L}"}, {"Ň", "N^", "\v{N}"}, {"Ó", "O'", "\'O"}, {"Ö", "O`", "\""O"},
        {"Ô", "O^", "\^O"}, {"Ŕ", "R'", "\'R"}, {"Ř", "R^", "\v{R}"}, {"Š", "S^", "\v{S}"},
        {"Ť", "T^", "\v{T}"}, {"Ú", "U'", "\'U"}, {"Ů", "U^", "\r{U}"}, {"Ü", "U`", "\""U"},
        {"Ý", "Y'", "\'Y"}, {"Ž", "Z^", "\v{Z}"},
        {"á", "a'", "\'a"}, {"ä", "a`", "\""a"}, {"č", "c^", "\v{c}"}, {"ď", "d^", "\v{d}"},
        {"é", "e'", "\'e"}, {"ě", "e^", "\v{e}"}, {"í", "i'", "\'{\i}"}, {"ĺ", "l'", "\'l"},
        {"ľ", "l^", "\v{l}"}, {"ň", "n^", "\v{n}"}, {"ó", "o'", "\'o"}, {"ö", "o`", "\""o"},
        {"ô", "o^", "\^o"}, {"ŕ", "r'", "\'r"}, {"ř", "r^", "\v{r}"}, {"š", "s^", "\v{s}"},
        {"ť", "t^", "\v{t}"}, {"ú", "u'", "\'u"}, {"ů", "u^", "\r{u}"}, {"ü", "u`", "\""u"},
        {"ý", "y'", "\'y"}, {"ž", "z^", "\v{z}"},
        {"ˇ", "|^", "\v{}"}, {"´", "|'", "\'{}"}, {"°", """^", "\r{}"}}

    ' The bytes of those characters in the two code pages that .NET does not know; -1 where one lacks
    ' it. KOI-8 ČS2 has the ring mark (0xAA) for °.
    Private ReadOnly Koi8cs() As Integer = {
        &HE1, &HF1, &HE3, &HE4, &HF7, &HE5, &HE9, &HEB, &HEC, &HEE, &HEF, &HED, &HF0, &HE6, &HF2, &HF3,
        &HF4, &HF5, &HEA, &HE8, &HF9, &HFA,
        &HC1, &HD1, &HC3, &HC4, &HD7, &HC5, &HC9, &HCB, &HCC, &HCE, &HCF, &HCD, &HD0, &HC6, &HD2, &HD3,
        &HD4, &HD5, &HCA, &HC8, &HD9, &HDA,
        &HAF, &HA2, &HAA}
    Private ReadOnly Kamenicky() As Integer = {
        &H8F, &H8E, &H80, &H85, &H90, &H89, &H8B, &H8A, &H9C, &HA5, &H95, &H99, &HA7, &HAB, &H9E, &H9B,
        &H86, &H97, &HA6, &H9A, &H9D, &H92,
        &HA0, &H84, &H87, &H83, &H82, &H88, &HA1, &H8D, &H8C, &HA4, &HA2, &H94, &H93, &HAA, &HA9, &HA8,
        &H9F, &HA3, &H96, &H81, &H98, &H91,
        -1, -1, &HF8}

    ' The format codes of Form1's combo boxes, the charset names of its encName and the .NET code
    ' pages, in the same order; 0 where .NET has none. The last three are output formats only.
    Private ReadOnly Formaty() As String = {"mk", "1250", "iso2", "utf16", "852", "mac", "koi8cs", "kam", "iso1", "ascii", "html", "tex"}
    Private ReadOnly Charsety() As String = {"US-ASCII", "windows-1250", "ISO-8859-2", "UTF-16", "CP852", "x-mac-ce", "KOI-8_CS2", "x-kam-cs", "ISO-8859-1", "US-ASCII", "US-ASCII", "US-ASCII"}
    Private ReadOnly KodoveStranky() As Integer = {20127, 1250, 28592, 1200, 852, 10029, 0, 0, 28591, 20127, 20127, 20127}
    Private Const MK As Integer = 0, UTF16 As Integer = 3, ASCII As Integer = 9, HTML As Integer = 10, TEX As Integer = 11

    Function Main(ByVal args() As String) As Integer
        System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance)
        Try
            If args.Length < 4 OrElse args.Length > 5 OrElse (args.Length = 5 AndAlso args(4) <> "-notag") Then
                Throw New ArgumentException("Chybné parametry. Použití: konvCSf <vstupní formát> <výstupní formát> <vstupní soubor> <výstupní soubor> [-notag]")
            End If
            Dim vstup As Integer = Format(args(0))
            Dim vystup As Integer = Format(args(1))
            If vstup >= ASCII Then Throw New ArgumentException("Formát " & args(0) & " může být jen výstupní.")

            Dim polozky As List(Of Integer)
            Try
                polozky = Nacti(args(2), vstup)
            Catch ex As System.IO.IOException
                Throw New ArgumentException("Vstupní soubor " & args(2) & " nelze přečíst.")
            End Try
            If args.Length = 4 Then PrepisCharset(polozky, Charsety(vystup))
            Zapis(args(3), vystup, polozky, vstup)

            Hlaseni("Konverze proběhla.", "Vstupní formát: " & args(0) & ", výstupní formát: " & args(1),
                    "Vstupní soubor: " & args(2), "Výstupní soubor: " & args(3),
                    "Převedeno znaků: " & polozky.FindAll(Function(p) p < 0).Count)
            Return 0
        Catch ex As Exception
            Hlaseni("Konverze neproběhla: " & ex.Message)
            Return 1
        End Try
    End Function

    Private Function Format(ByVal kod As String) As Integer
        Dim i As Integer = Array.IndexOf(Formaty, LCase(kod))
        If i < 0 Then Throw New ArgumentException("Neznámý formát " & kod & ".")
        Return i
    End Function

    ' The file as a list of items: -k-1 for the k-th of the 47 characters, else the byte (of an 8-bit
    ' or MK file) or the character (of a UTF-16 file) as it stands.
    Private Function Nacti(ByVal soubor As String, ByVal format As Integer) As List(Of Integer)
        Dim polozky As New List(Of Integer)
        If format = UTF16 Then
            For Each c As Char In System.IO.File.ReadAllText(soubor, System.Text.Encoding.Unicode)
                Dim k As Integer = Index(c, 0)
                polozky.Add(If(k >= 0, -k - 1, AscW(c)))
            Next
            Return polozky
        End If
        Dim b() As Byte = System.IO.File.ReadAllBytes(soubor)
        Dim tabulka() As Integer = Bajty(format)
        Dim i As Integer = 0
        Do While i < b.Length
            Dim k As Integer = -1
            If format = MK Then
                If i + 1 < b.Length Then
                    ' \' \` \^ are the plain marks; else a letter or | or " with its mark is one of the 47.
                    If b(i) = 92 AndAlso "'`^".IndexOf(ChrW(b(i + 1))) >= 0 Then
                        polozky.Add(b(i + 1))
                        i += 2
                        Continue Do
                    End If
                    k = Index(ChrW(b(i)) & ChrW(b(i + 1)), 1)
                End If
                If k >= 0 Then i += 1
            ElseIf b(i) >= 128 Then
                k = Array.IndexOf(tabulka, CInt(b(i)))
            End If
            polozky.Add(If(k >= 0, -k - 1, b(i)))
            i += 1
        Loop
        Return polozky
    End Function

    Private Sub Zapis(ByVal soubor As String, ByVal format As Integer, ByVal polozky As List(Of Integer), ByVal vstup As Integer)
        Dim enc As System.Text.Encoding = Kodovani(format)
        If format = UTF16 Then
            Dim text As New System.Text.StringBuilder
            Dim vstupEnc As System.Text.Encoding = Kodovani(vstup)
            For Each p As Integer In polozky
                If p < 0 Then
                    text.Append(Znaky(-p - 1, 0))
                ElseIf vstup = UTF16 OrElse p < 128 Then
                    text.Append(ChrW(p))
                ElseIf vstupEnc Is Nothing Then
                    text.Append("?")
                Else
                    text.Append(vstupEnc.GetString(New Byte() {CByte(p)}))
                End If
            Next
            System.IO.File.WriteAllText(soubor, text.ToString(), enc)
            Return
        End If

        Dim tabulka() As Integer = Bajty(format)
        Dim vysledek As New List(Of Byte)
        For Each p As Integer In polozky
            Dim zapis As String
            If p < 0 Then
                Dim k As Integer = -p - 1
                Select Case format
                    Case MK : zapis = Znaky(k, 1)
                    Case HTML : zapis = "&#" & AscW(Znaky(k, 0)) & ";"
                    Case TEX : zapis = Znaky(k, 2)
                    Case Else
                        If tabulka(k) >= 0 Then
                            vysledek.Add(CByte(tabulka(k)))
                            Continue For
                        End If
                        ' ASCII, and an 8-bit code page that lacks the character: the bare letter.
                        zapis = If(k < 44, Left(Znaky(k, 1), 1), "")
                End Select
            ElseIf vstup <> UTF16 OrElse p < 128 Then
                ' A byte of an 8-bit input, or plain ASCII, stays the same byte; MK marks it if it is a mark.
                If format = MK AndAlso "'`^".IndexOf(ChrW(p)) >= 0 Then vysledek.Add(92)
                vysledek.Add(CByte(p))
                Continue For
            Else
                ' A character of a UTF-16 input: its byte in the output's code page, else ?.
                Dim b As Integer = If(enc Is Nothing, -1, Bajt(enc, ChrW(p)))
                vysledek.Add(CByte(If(b >= 0, b, 63)))
                Continue For
            End If
            For Each c As Char In zapis
                vysledek.Add(CByte(AscW(c)))
            Next
        Next
        System.IO.File.WriteAllBytes(soubor, vysledek.ToArray())
    End Sub

    ' Sets the value after charset= inside every <META ...> tag to the output's charset name.
    Private Sub PrepisCharset(ByVal polozky As List(Of Integer), ByVal charset As String)
        Dim text As New System.Text.StringBuilder
        For Each p As Integer In polozky
            text.Append(If(p >= 0 AndAlso p < 128, ChrW(p), ChrW(0)))
        Next
        Dim s As String = text.ToString().ToLowerInvariant()
        Dim meta As Integer = s.IndexOf("<meta")
        Do While meta >= 0
            Dim konec As Integer = s.IndexOf(">", meta)
            If konec < 0 Then Exit Do
            Dim zacatek As Integer = s.IndexOf("charset=", meta, konec - meta)
            If zacatek >= 0 Then
                zacatek += 8
                If s(zacatek) = """"c OrElse s(zacatek) = "'"c Then zacatek += 1
                Dim delka As Integer = 0
                Do While (" ;""'>" & vbTab & vbCr & vbLf).IndexOf(s(zacatek + delka)) < 0
                    delka += 1
                Loop
                polozky.RemoveRange(zacatek, delka)
                polozky.InsertRange(zacatek, Array.ConvertAll(charset.ToCharArray(), Function(c) AscW(c)))
                s = s.Remove(zacatek, delka).Insert(zacatek, charset.ToLowerInvariant())
                konec += charset.Length - delka
            End If
            meta = s.IndexOf("<meta", konec)
        Loop
    End Sub

    ' The .NET encoding of a format; Nothing for KOI-8 ČS2 and Kamenický.
    Private Function Kodovani(ByVal format As Integer) As System.Text.Encoding
        If KodoveStranky(format) = 0 Then Return Nothing
        Return System.Text.Encoding.GetEncoding(KodoveStranky(format))
    End Function

    ' The byte of each of the 47 characters in a format's code page; -1 where it lacks one.
    Private Function Bajty(ByVal format As Integer) As Integer()
        If format = 6 Then Return Koi8cs
        If format = 7 Then Return Kamenicky
        Dim enc As System.Text.Encoding = Kodovani(format)
        Dim vysledek(46) As Integer
        For k As Integer = 0 To 46
            vysledek(k) = Bajt(enc, Znaky(k, 0))
        Next
        Return vysledek
    End Function

    ' The single byte that stands for the character in the encoding, -1 where it has none.
    Private Function Bajt(ByVal enc As System.Text.Encoding, ByVal znak As String) As Integer
        Dim b() As Byte = enc.GetBytes(znak)
        If b.Length = 1 AndAlso enc.GetString(b) = znak Then Return b(0)
        Return -1
    End Function

    ' The k of the 47 whose form in column sloupec (0 the character, 1 MK) is the text; -1 if none.
    Private Function Index(ByVal text As String, ByVal sloupec As Integer) As Integer
        For k As Integer = 0 To 46
            If Znaky(k, sloupec) = text Then Return k
        Next
        Return -1
    End Function

    ' Writes the report with Visual Basic's PrintLine, in the code page that Form1 reads it with.
    Private Sub Hlaseni(ByVal ParamArray radky() As String)
        FileOpen(1, "konvCS_hlasani.txt", OpenMode.Output)
        For Each radek As String In radky
            PrintLine(1, radek)
        Next
        FileClose(1)
    End Sub

End Module
