''' <summary>
''' A Windows Forms front end for an external text-encoding converter. The constructor restores the
''' last settings from konvCS.gui.ini, or applies defaults, and pushes them into the controls.
''' Control event handlers then keep the private fields in step with the UI. Button1_Click builds a
''' command line from those fields and runs the converter, staging window text through
''' TemporaryInput.txt and TemporaryOutput.txt. It then shows the converter's message file and
''' output. Form1_Closed writes the fields back to the ini file in the same order that the
''' constructor reads them.
''' </summary>
Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Shared Sub Main()
        ' Registering the code-pages provider lets Encoding.GetEncoding resolve code-page
        ' encodings beyond the built-in ones, which FileToTxtBox and TxtBoxToFile request by name
        ' from encName.
        System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance)
        System.Windows.Forms.Application.Run(New Form1())
    End Sub 'Main

    Private Function ExtractValue(ByVal InputStr As String) As String
        ' Mid is 1-based and LastIndexOf is 0-based, so adding 2 starts just past the last tab.
        ' For "frmtIn<TAB>1250" the tab is at index 6, so Mid starts at 8 and returns "1250". A
        ' line with no tab gives -1 + 2 = 1, which returns the whole line.
        ExtractValue = Mid(InputStr, InputStr.LastIndexOf(vbTab) + 2)
    End Function


    Private fso As Object
    Private frmtIn As String
    Private frmtOut As String
    Private fileIn As String
    Private fileOut As String
    Private oknoIn As Boolean
    Private oknoOut As Boolean
    Private METAcharsetCheck As Boolean
    Private NotepadChecked As Boolean


    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
        Const filename As String = "konvCS.gui.ini"

        ' Late-bound scripting object, used here for FileExists and later in Button1_Click for
        ' GetParentFolderName.
        fso = CreateObject("Scripting.FileSystemObject")

        If fso.FileExists(filename) Then
            FileOpen(1, filename, OpenMode.Input, OpenAccess.Read)
            ' The two header lines written by Form1_Closed are skipped. The next eight lines must
            ' follow exactly the order in which Form1_Closed prints them. A short file makes
            ' LineInput fail, and a non-boolean value makes CBool throw; neither is caught here.
            LineInput(1)
            LineInput(1)

            frmtIn = ExtractValue(LineInput(1))
            frmtOut = ExtractValue(LineInput(1))
            METAcharsetCheck = CBool(ExtractValue(LineInput(1)))
            oknoIn = CBool(ExtractValue(LineInput(1)))
            oknoOut = CBool(ExtractValue(LineInput(1)))
            fileIn = ExtractValue(LineInput(1))
            fileOut = ExtractValue(LineInput(1))
            TextBox1.Text = fileIn
            TextBox2.Text = fileOut
            NotepadChecked = CBool(ExtractValue(LineInput(1)))

            FileClose()
        Else
            'default values
            oknoIn = True
            oknoOut = True

            frmtIn = "1250"
            frmtOut = "iso2"

            METAcharsetCheck = True
            NotepadChecked = False
        End If

        ' Assigning the selections raises the SelectedIndexChanged and CheckedChanged handlers,
        ' which write the same values back into the fields.
        ComboBox1.SelectedItem = frmtIn
        ComboBox2.SelectedItem = frmtOut

        CheckBox1.Checked = METAcharsetCheck
        CheckBox2.Checked = NotepadChecked

        ' oknoIn True means input comes from the text window, shown by RadioButton2. oknoOut True
        ' means output goes to the window, shown by RadioButton3.
        If oknoIn Then
            RadioButton2.Checked = True
        Else
            RadioButton1.Checked = True
        End If

        If oknoOut Then
            RadioButton3.Checked = True
        Else
            RadioButton4.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Loads a sample text and presets the options to match it: window in, window out, input "MK",
    ''' output "1250", META tag on. Pressing Button1 then converts the sample in place.
    ''' </summary>
    Private Sub MKpriklad()
        Me.RadioButton2.Checked = True
        Me.RadioButton3.Checked = True
        Me.ComboBox1.SelectedItem = "MK"
        Me.ComboBox2.SelectedItem = "1250"
        Me.CheckBox1.Checked = True
        Me.TextBox3.Text = "<META http-equiv=""Content-Type"" content=""text/html; charset=..."">" + vbCrLf + vbCrLf + "Toto je pr^i'klad vstupni'ho textu zapsane'ho ve" _
        + " forma'tu MK. Po stisknuti' tlac^i'tka \'Proved^ konverzi\' (pokud nezme^ni'te po" _
        + "c^a'tec^ni' volby nahor^e), se zde objevi' tento text pr^evedeny' do ko'dova'ni'" _
        + " windows-1250" + vbCrLf + vbCrLf + "konvCS konvertuje pouze 47 znaku^, zapsany'ch v MK forma'tu" _
        + " takto:" + vbCrLf + "      A'A`C^D^E'E^I'L'L^N^O'O`O^R'R^S^T^U'U^U`Y'Z^      a'a`c^d^e'" _
        + "e^i'l'l^n^o'o`o^r'r^s^t^u'u^u`y'z^   |^ |' ""^" + vbCrLf + vbCrLf + "Vstupni' soubor (na" _
        + " disku) musi' by't textovy' soubor (.txt). Forma't vstupni'ho textu vlevo nahor" _
        + "^e musi' by't spra'vne^ nastaven manua'lne^ (konvCS ho neni' schopen detekovat)." _
        + vbCrLf + "Vstup a vy'stup mu^z^e by't z (do) souboru na disku nebo z (do) tohoto " _
        + "okna v libovolne' kombinaci." + vbCrLf + vbCrLf + "Vi'ce informaci' o c^innosti programu konvCS najdete kliknuti'm na \'konvCS\' v Na'pove" _
        + "^de^ vpravo nahor^e." + vbCrLf + vbCrLf + vbTab + vbTab + vbTab + vbTab + "Petr Svoboda, 2004"
    End Sub


    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            fileIn = OpenFileDialog1.FileName
            TextBox1.Text = fileIn
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            fileOut = SaveFileDialog1.FileName
            TextBox2.Text = fileOut
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' This also fires when code sets TextBox1.Text, so fileIn tracks both dialog picks and
        ' typed paths.
        fileIn = TextBox1.Text
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        fileOut = TextBox2.Text
    End Sub

    Protected Sub LinkLabel1_LinkClicked(ByVal Sender As Object, ByVal e As System.EventArgs) Handles LinkLabel1.Click
        LinkLabel1.LinkVisited = True
        System.Diagnostics.Process.Start("http://software.example/konvCS/index.html")
    End Sub
    Protected Sub LinkLabel2_LinkClicked(ByVal Sender As Object, ByVal e As System.EventArgs) Handles LinkLabel2.Click
        LinkLabel2.LinkVisited = True
        System.Diagnostics.Process.Start("MKhelp.html")
    End Sub
    Protected Sub LinkLabel3_LinkClicked(ByVal Sender As Object, ByVal e As System.EventArgs) Handles LinkLabel3.Click
        LinkLabel3.LinkVisited = True
        System.Diagnostics.Process.Start("konvCShelp.html")
    End Sub
    Protected Sub LinkLabel4_LinkClicked(ByVal Sender As Object, ByVal e As System.EventArgs) Handles LinkLabel4.Click
        LinkLabel4.LinkVisited = True
        Call MKpriklad()
    End Sub

    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click
        TextBox4.Text = "Konvertováno je jen následujících 47 znaků:" + vbNewLine + vbNewLine + _
        "  Á Ä Č Ď É Ě Í Ĺ Ľ Ň Ó Ö Ô Ŕ Ř Š Ť Ú Ů Ü Ý Ž   á ä č ď é ě í ĺ ľ ň ó" + _
        " ö ô ŕ ř š ť ú ů ü ý ž   ˇ ´ °" + vbNewLine + vbNewLine + _
        "Petr Svoboda, 2004"
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        Me.frmtIn = ComboBox1.SelectedItem
    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        Me.frmtOut = ComboBox2.SelectedItem
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        Me.METAcharsetCheck = CheckBox1.Checked
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' Only this button of the input pair is wired. It re-reads RadioButton2 on every change,
        ' so oknoIn is True exactly when RadioButton2 is the checked one.
        oknoIn = RadioButton2.Checked
    End Sub

    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        oknoOut = RadioButton3.Checked
    End Sub

    ''' <summary>
    ''' Indexed by a combo box's SelectedIndex, so the entries must stay in the same order as the
    ''' items of ComboBox1 and ComboBox2.
    ''' </summary>
    Private encName() As String = {"US-ASCII", "windows-1250", "ISO-8859-2", "UTF-16", "CP852", "x-mac-ce", "KOI-8_CS2", "x-kam-cs", "ISO-8859-1", "US-ASCII", "US-ASCII", "US-ASCII"}

    Private Sub FileToTxtBox(ByVal filename As String, ByVal TextBoxName As Object, ByVal TxBx3 As Boolean)
        TextBoxName.Text = ""
        Dim text As String = ""
        ' The encoding-aware reader is used only for the converter's output file (TxBx3 True). It
        ' applies when the output index is 3, or when Notepad is unchecked and the index is 1 to 5
        ' or 8. For example, index 4 with Notepad unchecked decodes with encName(4). Every other
        ' case, including the message file, uses the runtime's FileOpen and LineInput path.
        If ((ComboBox2.SelectedIndex = 3) Or (Not NotepadChecked And ((ComboBox2.SelectedIndex > 0 And ComboBox2.SelectedIndex < 6) Or (ComboBox2.SelectedIndex = 8)))) _
            And TxBx3 Then
            Dim fstream As New System.IO.FileStream(filename, IO.FileMode.Open, IO.FileAccess.Read)
            'vytvor textovy stream pro cteni
            Dim reader As New System.IO.StreamReader(fstream, System.Text.Encoding.GetEncoding(encName(ComboBox2.SelectedIndex)))

            Do While reader.Peek() <> -1
                ' Each line is re-terminated with CRLF, so the text box gets Windows line breaks
                ' whatever the file used.
                text += reader.ReadLine() + vbCrLf
            Loop

            reader.Close()
        Else
            FileOpen(1, filename, OpenMode.Input, OpenAccess.Read, OpenShare.LockRead)
            Do Until EOF(1)
                text += LineInput(1) & vbCr & vbLf
            Loop
            FileClose(1)
        End If
        TextBoxName.Text = text

    End Sub

    Private Sub TxtBoxToFile(ByVal filename As String)
        Dim fstream As New System.IO.FileStream(filename, System.IO.FileMode.Create, System.IO.FileAccess.Write)
        'vytvor textovy stream pro zapis
        Dim writer As New System.IO.StreamWriter(fstream, System.Text.Encoding.GetEncoding(encName(ComboBox1.SelectedIndex)))
        'write it
        writer.Write(TextBox3.Text)
        writer.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Arguments are built as "in out inputfile outputfile [-notag]". For example, settings
        ' "1250", "iso2", window input and file output C:\x\o.txt give: 1250 iso2
        ' TemporaryInput.txt "C:\x\o.txt". User paths are quoted; the temporary names contain no
        ' spaces.
        Dim opt As String = Me.frmtIn + " " + frmtOut + " "

        If oknoIn Then
            ' Input indexes 6 and 7 are rejected when reading from the window, and the routine
            ' stops before anything is written or run.
            If ComboBox1.SelectedIndex = 6 Or ComboBox1.SelectedIndex = 7 Then
                TextBox4.Text = vbCrLf & _
                "Pro zvolené vstupní kódování nelze načítat vstupní text z horního okna!!!"
                Exit Sub
            End If
            opt = opt + "TemporaryInput.txt"
            TxtBoxToFile("TemporaryInput.txt")
        Else
            opt = opt + """" + fileIn + """"
        End If

        If oknoOut Then
            opt = opt + " TemporaryOutput.txt"
        Else
            ' Only the output folder's existence is checked; the converter itself creates the
            ' file.
            Dim dirout As String = fso.GetParentFolderName(fileOut)

            If System.IO.Directory.Exists(dirout) Then
                opt = opt + " """ + fileOut + """"
            Else
                TextBox4.Text = vbCrLf & "Chyba: Adresář " & dirout & " neexistuje!!!"
                Exit Sub
            End If
        End If

        If Not METAcharsetCheck Then
            opt = opt + " -notag"
        End If

        ' From here on, any error jumps to chyba0, which shows the error number and description in
        ' TextBox4 instead of the converter's messages.
        On Error GoTo chyba0
        ' Wait True with timeout -1 blocks until the converter exits, so its message and output
        ' files are complete before they are read below.
        Shell("konvCSf.exe " + opt, AppWinStyle.Hide, True, -1)

        ' The message file is read with TxBx3 False, so it always takes the FileOpen path
        ' regardless of the chosen output encoding.
        Call FileToTxtBox("konvCS_hlasani.txt", TextBox4, False)
        If oknoOut Then
            Call FileToTxtBox("TemporaryOutput.txt", TextBox3, True)
        End If
        Exit Sub

chyba0:
        TextBox4.Text = "Konverze neproběhla: Chyba č. " & CType(Err.Number, String) _
        & ": " & Err.Description
    End Sub


    Private Sub Form1_Closed(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Closed
        ' Any failure while saving settings jumps to konec and is silently ignored, leaving
        ' whatever was written so far.
        On Error GoTo konec
        FileOpen(1, "konvCS.gui.ini", OpenMode.Output, OpenAccess.Write, OpenShare.LockWrite)

        PrintLine(1, "Poslední použité parametry:")
        PrintLine(1, "")

        ' Each value is written as key, tab, value, which ExtractValue splits on the last tab when
        ' the constructor reads it back.
        PrintLine(1, "frmtIn" + vbTab + frmtIn)
        PrintLine(1, "frmtOut" + vbTab + frmtOut)
        PrintLine(1, "charset" + vbTab + CType(METAcharsetCheck, String))
        PrintLine(1, "oknoIn" + vbTab + CType(oknoIn, String))
        PrintLine(1, "oknoOut" + vbTab + CType(oknoOut, String))
        PrintLine(1, "fileIn" + vbTab + fileIn)
        PrintLine(1, "fileOut" + vbTab + fileOut)
        PrintLine(1, "Notepad" + vbTab + CType(NotepadChecked, String))

        FileClose(1)
konec:
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        Me.NotepadChecked = CheckBox2.Checked
    End Sub

End Class
