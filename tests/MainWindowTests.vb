Imports System.IO
Imports DevComponents.DotNetBar

<Collection("App")>
Public Class MainWindowTests

    <Fact>
    Public Sub StartRestoresTheSettingsAndNamesTheFreewareInTheTitle()
        Run(Sub()
                ' The title joins the product name, V, the version and the FREEWARE mark, with
                ' three spaces on each side of the dash.
                Assert.Equal("QR-Code Creator V" & Application.ProductVersion & "   -   FREEWARE", Main.Text)
                ' Start restores the size choice from QRGroesse and the style from Aussehen, which
                ' is stored as the eStyle number.
                Assert.Equal(Settings.QRGroesse, Main.ComboBoxEx3.SelectedIndex)
                Assert.Equal(CType(Settings.Aussehen, eStyle), Main.StyleManager1.ManagerStyle)
                Assert.True(Main.ButtonItem42.Checked)
                ' Both currency lists hold the same number of entries, with EUR and USD first,
                ' which the PayPal indexes 0 and 1 rely on.
                Assert.Equal(New String() {"EUR", "USD"}, Main.comWaehrung.Items.Cast(Of String)().Take(2).ToArray())
                Assert.Equal(Main.comWaehrung.Items.Count, Main.comPPSWaehrung.Items.Count)
            End Sub)
    End Sub

    <Fact>
    Public Sub TypedTextIsEncoded()
        Dim decoded = Run(Function()
                              ' Setting the text alone regenerates the code; no button is pressed.
                              Main.TextBoxX1.Text = "Hallo Welt"
                              Return Decode(Main.QrCodeImgControl1.Image)
                          End Function)
        Assert.Equal("Hallo Welt", decoded)
    End Sub

    <Fact>
    Public Sub TemplatePutsItsPrefixAndHelpInPlace()
        Run(Sub()
                Assert.Equal(23, Main.ComboBoxEx4.Items.Count)
                Main.ComboBoxEx4.SelectedIndex = 1
                Assert.Equal("tel:", Main.TextBoxX1.Text)
                Assert.False(Main.btnCheck.Enabled)
                Main.ComboBoxEx4.SelectedIndex = 5
                Assert.Equal("https://", Main.TextBoxX1.Text)
                Assert.Contains("<b>https://</b>", Main.lblBeschreibung.Text)
                Assert.True(Main.btnCheck.Enabled)
                ' The prefix alone is encoded at once, just like typed text.
                Assert.Equal("https://", Decode(Main.QrCodeImgControl1.Image))
            End Sub)
    End Sub

    <Fact>
    Public Sub PasteButtonTakesTheClipboardTextOrShowsARedToast()
        Run(Sub()
                Click(Main.ButtonItem12)
                Clipboard.SetText("aus der Zwischenablage")
                ' The paste button sits inside TextBoxX1 and is found as its only Button among its
                ' child controls.
                AllControls(Main.TextBoxX1).OfType(Of Button)().Single().PerformClick()
                Assert.Equal("aus der Zwischenablage", Main.TextBoxX1.Text)
                Clipboard.Clear()
                ' With the clipboard empty, the same button shows a toast instead of changing the
                ' text.
                AllControls(Main.TextBoxX1).OfType(Of Button)().Single().PerformClick()
            End Sub)
        ' Toasts are read after Run returns, and the error toast uses red as its background.
        Assert.Contains("Keine Daten in der Zwischenablage gefunden.", Toasts())
        Assert.Equal(Color.Red, ToastNotification.ToastBackColor)
    End Sub

    <Fact>
    Public Sub LongTextIsCountedEncodedAndLoadedFromAFile()
        Run(Sub()
                Main.RichTextBoxEx1.Text = "Zeile 1" & vbLf & "Zeile 2"
                ' The counter shows used characters against a limit: Zeile 1, the line feed and
                ' Zeile 2 count 7 + 1 + 7 = 15.
                Assert.Equal("15 / 2985", Main.lblZeichen.Text)
                Assert.Equal("Zeile 1" & vbLf & "Zeile 2", Decode(Main.QrCodeImgControl1.Image))
            End Sub)
        Dim file = Path.Combine(Path.GetTempPath(), "qr-text.txt")
        IO.File.WriteAllText(file, "aus der Datei")
        ' SymbolBox1's protected OnClick is invoked through reflection in the same way as
        ' UserClick, and the file dialog is answered with the temp file.
        Answering(Sub() Main.SymbolBox1.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main.SymbolBox1, {EventArgs.Empty}),
                  Sub(dialog) ChooseFile(dialog, file))
        Assert.Equal("aus der Datei", Run(Function() Main.RichTextBoxEx1.Text))
    End Sub

    <Fact>
    Public Sub CodeOptionsChangeLevelQuietZoneSizeAndColours()
        Run(Sub()
                Main.TextBoxX1.Text = "Optionen"
                ' Error correction index 3 sets level H.
                Main.ComboBoxEx1.SelectedIndex = 3
                Assert.Equal(Gma.QrCodeNet.Encoding.ErrorCorrectionLevel.H, Main.QrCodeImgControl1.ErrorCorrectLevel)
                ' With quiet zone index 0 the code starts at the image edge, so pixel 10,10 lies
                ' in a black corner square; index 2 leaves pixel 2,2 in white margin.
                Main.ComboBoxEx2.SelectedIndex = 0
                Dim noZone = New Bitmap(Main.QrCodeImgControl1.Image)
                Main.ComboBoxEx2.SelectedIndex = 2
                Dim wideZone = New Bitmap(Main.QrCodeImgControl1.Image)
                Assert.Equal(Color.Black.ToArgb(), noZone.GetPixel(10, 10).ToArgb())
                Assert.Equal(Color.White.ToArgb(), wideZone.GetPixel(2, 2).ToArgb())
                ' The size table: side of the code and the logo size that IntegerInput1 follows with.
                Dim sides = {128, 256, 512, 1024, 2048, 350}
                Dim logos = {40, 60, 100, 200, 400, 80}
                For index = 0 To 5
                    Main.ComboBoxEx3.SelectedIndex = index
                    Assert.Equal(New Size(sides(index), sides(index)), Main.QrCodeImgControl1.Size)
                    Assert.Equal(logos(index), Main.IntegerInput1.Value)
                    ' The code is centred horizontally with Left = Main.Width / 2 - side / 2; for
                    ' example, a width of 1000 and a side of 256 give 500 - 128 = 372.
                    Assert.Equal(CInt((Main.Width / 2) - (sides(index) / 2)), Main.QrCodeImgControl1.Left)
                Next
                ' ColorCombControl2 colours the modules and ColorCombControl1 the background, so
                ' the corner pixel turns yellow.
                Main.ColorCombControl2.SelectedColor = Color.Blue
                Main.ColorCombControl1.SelectedColor = Color.Yellow
                Dim coloured = New Bitmap(Main.QrCodeImgControl1.Image)
                Assert.Equal(Color.Yellow.ToArgb(), coloured.GetPixel(1, 1).ToArgb())
                ' The loop ends on index 5, so the image is 350 wide and row 175 runs through its
                ' middle, where blue modules must appear.
                Assert.Contains(Color.Blue.ToArgb(), Enumerable.Range(0, 350).Select(Function(x) coloured.GetPixel(x, 175).ToArgb()))
                Assert.Equal("Optionen", Decode(coloured))
                ' Colours, level and quiet zone go back to the values the other tests expect.
                Main.ColorCombControl2.SelectedColor = Color.Black
                Main.ColorCombControl1.SelectedColor = Color.White
                Main.ComboBoxEx1.SelectedIndex = 1
                Main.ComboBoxEx2.SelectedIndex = 1
            End Sub)
    End Sub

    <Fact>
    Public Sub SaveWritesTheImageInTheNamedFormatAndOpensTheFolderWhenAsked()
        Dim file = Path.Combine(Path.GetTempPath(), "qr-gespeichert.png")
        ' Deleting the file first means the later decode can only read the file written in this
        ' run.
        IO.File.Delete(file)
        Run(Sub()
                Main.TextBoxX1.Text = "Gespeichert"
                Click(Main.ButtonItem48)
            End Sub)
        ' ButtonItem48 toggles the open-folder-after-saving setting, and it is toggled back at the
        ' end.
        Assert.True(Run(Function() Settings.PfadOeffnen))
        Answering(Sub()
                      Click(Main.ButtonItem9)
                      Main.ButtonX3.PerformClick()
                  End Sub, Sub(dialog) ChooseFile(dialog, file))
        ' The saved PNG file is read back and must decode to the typed text.
        Assert.Equal("Gespeichert", Run(Function() Decode(Image.FromFile(file))))
        Dim jpg = Path.Combine(Path.GetTempPath(), "qr-gespeichert.jpg")
        IO.File.Delete(jpg)
        Answering(Sub() Click(Main.ButtonItem4), Sub(dialog) ChooseFile(dialog, jpg))
        ' A JPEG file begins with the bytes FF D8, which shows that ButtonItem4 wrote JPEG rather
        ' than PNG.
        Assert.Equal({&HFF, &HD8}, IO.File.ReadAllBytes(jpg).Take(2).Select(Function(b) CInt(b)).ToArray())
        Run(Sub() Click(Main.ButtonItem48))
        Assert.False(Run(Function() Settings.PfadOeffnen))
    End Sub

    <Fact>
    Public Sub CopyPutsTheCodeOnTheClipboard()
        ' Mono's clipboard takes the image but hands no image back, so the toast tells of the copy.
        Run(Sub() Click(Main.ButtonItem53))
        Assert.Contains(Toasts(), Function(t) t.StartsWith("QR-Code erfolgreich in die Zwischenablage kopiert."))
    End Sub

    <Fact>
    Public Sub ThemeButtonSetsTheStyleAndStoresIt()
        Run(Sub()
                Click(Main.ButtonItem36)
                ' ButtonItem36 sets Office2007Black, stores 2 in Aussehen and moves the check away
                ' from ButtonItem42; ButtonItem42 then stores 8.
                Assert.Equal(eStyle.Office2007Black, Main.StyleManager1.ManagerStyle)
                Assert.Equal(2, Settings.Aussehen)
                Assert.True(Main.ButtonItem36.Checked)
                Assert.False(Main.ButtonItem42.Checked)
                Click(Main.ButtonItem42)
                Assert.Equal(8, Settings.Aussehen)
            End Sub)
    End Sub

    <Fact>
    Public Sub ResetClearsTheFieldsAndRestoresTheDefaults()
        Run(Sub()
                Main.txtVorNach.Text = "Muster, Max"
                Main.ComboBoxEx3.SelectedIndex = 2
                ' Reset empties the contact fields, puts the placeholder text back and returns the
                ' size to index 5, the 350 pixel side.
                Click(Main.ButtonItem3)
                Assert.Equal("", Main.txtVorNach.Text)
                Assert.Equal("Hier einen Text eingeben....", Main.TextBoxX1.Text)
                Assert.Equal(5, Main.ComboBoxEx3.SelectedIndex)
                Assert.Equal(New Size(350, 350), Main.QrCodeImgControl1.Size)
            End Sub)
        Assert.Contains(Toasts(), Function(t) t.StartsWith("Alles wurde aufgefrischt..."))
    End Sub

    <Fact>
    Public Sub WindowEntriesStoreTheStartStateAndRestoreTheSize()
        Run(Sub()
                Click(Main.ButtonItem21)
                ' Each click on ButtonItem21 toggles Fensterstatus.
                Assert.True(Settings.Fensterstatus)
                Click(Main.ButtonItem21)
                Assert.False(Settings.Fensterstatus)
                Main.Size = New Size(800, 600)
                Click(Main.ButtonItem51)
                ' The size entry sets 1028 by 660 regardless of the current size.
                Assert.Equal(New Size(1028, 660), Main.Size)
            End Sub)
    End Sub

    <Fact>
    Public Sub ExitAsksAndStaysOnNo()
        Dim asked = Answering(Sub() Click(Main.ButtonItem5), Sub(box) Press(box, "No"))
        Assert.StartsWith("Programm beenden", asked.Single())
        Assert.True(Run(Function() Main.Visible))
    End Sub

    <Fact>
    Public Sub ClosingOrExitSavesTheLayoutAndTheWindowWhereTheNextStartStands()
        Run(Sub()
                Dim second As New Form1()
                second.Show()
                ' The location is set after Show. Closing the form stores it in FormPosition and
                ' writes both panel layout files to the working folder.
                second.Location = New Point(12, 34)
                second.Close()
                Assert.Equal(New Point(12, 34), Settings.FormPosition)
                Assert.True(File.Exists("Panel_left.xml"))
                Assert.True(File.Exists("Panel_right.xml"))
                ' The layout files are deleted, so their reappearance below proves that the exit
                ' path writes them as well.
                File.Delete("Panel_left.xml")
                File.Delete("Panel_right.xml")
            End Sub)
        Dim third = Run(Function()
                            Dim nextStart As New Form1()
                            nextStart.Show()
                            Return nextStart
                        End Function)
        ' The next start opens at the stored position.
        Assert.Equal(New Point(12, 34), Run(Function() third.Location))
        Run(Sub() third.Location = New Point(56, 78))
        ' Click's second argument targets the form third instead of Main, and answering Yes to the
        ' exit question disposes that form.
        Assert.StartsWith("Programm beenden", Answering(Sub() Click(third.ButtonItem5, third), Sub(box) Press(box, "Yes")).Single())
        Assert.True(Run(Function() third.IsDisposed))
        ' Exit stores the position as it stood at that moment.
        Assert.Equal(New Point(56, 78), Run(Function() Settings.FormPosition))
        Assert.True(File.Exists("Panel_left.xml"))
        Assert.True(File.Exists("Panel_right.xml"))
    End Sub

    <Fact>
    Public Sub NavigationButtonsSwitchPanelsAndTheLayoutIsKept()
        Run(Sub()
                Click(Main.ButtonItem22)
                ' ButtonItem22 shows the WLAN panel and hides panel 4, and the pane title follows
                ' the chosen panel.
                Assert.True(Main.NavigationPanePanel7.Visible)
                Assert.False(Main.NavigationPanePanel4.Visible)
                Assert.Equal("WLAN", Main.NavigationPane2.TitlePanel.Text)
                Dim file = Path.Combine(Path.GetTempPath(), "qr-layout.xml")
                Main.NavigationPane2.SaveLayout(file)
                Click(Main.ButtonItem12)
                Assert.True(Main.NavigationPanePanel4.Visible)
                ' Loading the saved layout brings back the WLAN panel and the check on its button.
                Main.NavigationPane2.LoadLayout(file)
                Assert.True(Main.NavigationPanePanel7.Visible)
                Assert.True(Main.ButtonItem22.Checked)
                ' Loading a missing layout file changes nothing.
                Main.NavigationPane2.LoadLayout(Path.Combine(Path.GetTempPath(), "qr-no-layout.xml"))
                Assert.True(Main.NavigationPanePanel7.Visible)
                ' Ends on panel 4 again.
                Click(Main.ButtonItem12)
            End Sub)
    End Sub

    <Fact>
    Public Sub ImageAndBase64TurnIntoEachOther()
        Run(Sub()
                Main.TextBoxX1.Text = "Base64"
                Dim text = ImageToBase64(Main.QrCodeImgControl1.Image)
                ' A round trip through Base64 keeps the image decodable. Nothing gives an empty
                ' string, and an empty string gives Nothing.
                Assert.Equal("Base64", Decode(Base64ToImage(text)))
                Assert.Equal("", ImageToBase64(Nothing))
                Assert.Null(Base64ToImage(""))
            End Sub)
    End Sub

End Class
