Imports System.IO
Imports DevComponents.DotNetBar

''' <summary>The jobs that open forms of their own.</summary>
<Collection("App")>
Public Class DialogTests

    <Fact>
    Public Sub IbanFormEncodesOwnerAccountAndFromTwoCharactersPurposeAndAmountInEuro()
        Run(Sub()
                ' ButtonItem47 opens frmIBAN as a non-modal form found among the open forms;
                ' Single requires that no earlier instance is still open.
                Click(Main.ButtonItem47)
                Dim bank = Application.OpenForms.OfType(Of frmIBAN)().Single()
                bank.TextBoxX1.Text = "Max Muster"
                bank.MaskedTextBoxAdv1.Text = "DE89370400440532013000"
                bank.MaskedTextBoxAdv2.Text = "COBADEFFXXX"
                bank.txtVerwendungszweck.Text = "M"
                bank.txtBetrag.Text = "50"
                Press(bank, "QR-Code generieren")
                ' The IBAN is printed in groups of four separated by spaces, and each field gets a
                ' labelled line joined by vbNewLine.
                Assert.Equal("Inhaber: Max Muster" & vbNewLine & "IBAN: DE89 3704 0044 0532 0130 00" & vbNewLine & "BIC: COBADEFFXXX" & vbNewLine &
                             "Verwendungszweck: M" & vbNewLine & "Betrag: 50 EUR", Decode(Main.QrCodeImgControl1.Image))
                ' Generating disposes the form, so the second click has to open a new one.
                Assert.True(bank.IsDisposed)
                Click(Main.ButtonItem47)
                bank = Application.OpenForms.OfType(Of frmIBAN)().Single()
                bank.TextBoxX1.Text = "Max Muster"
                bank.txtVerwendungszweck.Text = "M"
                bank.txtBetrag.Text = "5"
                Press(bank, "QR-Code generieren")
                ' This time IBAN and BIC stay empty and the amount has one character. The text
                ' then ends at the empty BIC line with neither purpose nor amount line, whereas
                ' the first run with amount 50 carried both.
                Assert.EndsWith("BIC:", Decode(Main.QrCodeImgControl1.Image).TrimEnd())
            End Sub)
    End Sub

    <Fact>
    Public Sub GiroCodeFormEncodesTheEpcPayload()
        ' Answering runs the click and hands each dialog that appears to the handler, here the
        ' frmGiroCode form.
        Answering(Sub() Click(Main.ButtonItem57),
                  Sub(giro)
                      Dim form = CType(giro, frmGiroCode)
                      form.txtBIC.Text = "COBADEFFXXX"
                      form.txtEmpfaenger.Text = "Max Muster"
                      ' The IBAN is typed with spaces, and the payload holds it without them.
                      form.txtIBAN.Text = "DE89 3704 0044 0532 0130 00"
                      form.txtVerwendungszweck.Text = "Rechnung 1"
                      form.CheckBoxX1.Checked = False
                      Press(form, "QR-Code generieren")
                      ' Without an amount the amount line stays empty.
                      Assert.Contains(vbNewLine & "DE89370400440532013000" & vbNewLine & vbNewLine & "CHAR" & vbNewLine, Decode(Main.QrCodeImgControl1.Image))
                      ' With an amount typed and CheckBoxX1 ticked, the amount line becomes the
                      ' currency code followed directly by the amount with a decimal point: 12,50
                      ' gives EUR12.50.
                      form.txtBetrag.Text = "12,50"
                      form.CheckBoxX1.Checked = True
                      Press(form, "QR-Code generieren")
                  End Sub)
        ' The payload is read through Run after the dialog has gone; the main window's image holds
        ' the last generation.
        Dim payload = Run(Function() Decode(Main.QrCodeImgControl1.Image))
        ' The EPC lines come in fixed order, ending with BIC, name, IBAN without spaces, amount
        ' and then CHAR; the purpose text follows later in the payload.
        Assert.StartsWith(String.Join(vbNewLine, {"BCD", "001", "1", "SCT", "COBADEFFXXX", "Max Muster", "DE89370400440532013000", "EUR12.50", "CHAR"}) & vbNewLine, payload)
        Assert.Contains(vbNewLine & "Rechnung 1" & vbNewLine, payload)
    End Sub

    <Fact>
    Public Sub TotpFormEncodesTheUriAndShowsTheSecretOnRequest()
        Answering(Sub() Click(Main.ButtonItem50),
                  Sub(dialog)
                      Dim totp = CType(dialog, frmTOTP)
                      totp.txtTOTPmail.Text = "max@example.org"
                      totp.txtTOTPsecret.Text = "JBFHX9CSUMMI2IFV"
                      totp.txtTOTPissuer.Text = "Muster"
                      ' Ticking CheckBoxX2 shows the secret in plain text, and unticking it masks
                      ' the secret again with the system password character.
                      totp.CheckBoxX2.Checked = True
                      Assert.False(totp.txtTOTPsecret.UseSystemPasswordChar)
                      totp.CheckBoxX2.Checked = False
                      Assert.True(totp.txtTOTPsecret.UseSystemPasswordChar)
                      Press(totp, "QR-Code generieren")
                  End Sub)
        ' The account label is prefixed with Vault and its @ is percent-encoded, while secret and
        ' issuer go into query parameters.
        Assert.Equal("otpauth://totp/Vault:max%40example.org?secret=JBFHX9CSUMMI2IFV&issuer=Muster", Run(Function() Decode(Main.QrCodeImgControl1.Image)))
    End Sub

    <Fact>
    Public Sub CodeEditorColoursKeywordsPreviewsAndHandsItsTextOn()
        Dim preview As String = Nothing
        Answering(Sub() Click(Main.ButtonItem49),
                  Sub(dialog)
                      ' The handler is called for nested dialogs too. The preview form opened by
                      ' the test button is decoded and closed here, and the editor itself is
                      ' handled below.
                      If TypeOf dialog Is frmCodingTest Then
                          preview = Decode(CType(dialog, frmCodingTest).QrCodeImgControl1.Image)
                          dialog.Close()
                          Return
                      End If
                      Dim editor = CType(dialog, frmCoding)
                      editor.RichTextBox1.Text = "x = 1"
                      ' Colouring leaves nothing selected, so the next key adds to the text.
                      Assert.Equal(0, editor.RichTextBox1.SelectionLength)
                      ' Offset 2 with length 1 selects the = of x = 1, which the colouring has
                      ' painted yellow.
                      editor.RichTextBox1.Select(2, 1)
                      Assert.Equal(Color.Yellow.ToArgb(), editor.RichTextBox1.SelectionColor.ToArgb())
                      ' The preview is opened first and answered above; generating then hands the
                      ' editor's text to the main window's code.
                      Press(editor, "QR-Code testen...")
                      Press(editor, "QR-Code generieren")
                  End Sub)
        ' preview is set only in the handler, so it stays Nothing if the preview form never
        ' appeared.
        Assert.Equal("x = 1", preview)
        Assert.Equal("x = 1", Run(Function() Decode(Main.QrCodeImgControl1.Image)))
    End Sub

    <Fact>
    Public Sub UpdateCheckOpensTheUpdateFormWhichDownloadsOrSaysThereIsNone()
        ' The update check reads xojo_qr.txt in UpdateFolder as the online version. 99.0 is above
        ' the running version, so an update is offered.
        File.WriteAllText(Path.Combine(UpdateFolder, "xojo_qr.txt"), "99.0")
        Run(Sub() Click(Main.ButtonItem17))
        ' The update form is not modal, so it is picked up from the open forms after the click
        ' returns.
        Dim update = Run(Function() Application.OpenForms.OfType(Of frmAutoUpdate)().Single())
        Run(Sub()
                Assert.Contains(">99.0<", update.lblOnline.Text)
                ' The update menu entry gets the mark 1, and a DesktopAlert window is open
                ' alongside.
                Assert.Equal("1", Main.ButtonItem17.NotificationMarkText)
                Assert.Contains(Application.OpenForms.Cast(Of Form)(), Function(f) f.Text = "DesktopAlert")
                ' Button1 starts the download, which goes on after Run returns; WaitFor polls
                ' until ButtonX1 appears.
                update.Button1.PerformClick()
            End Sub)
        Assert.True(WaitFor(Function() update.ButtonX1.Visible))
        ' GetAssemblyName only succeeds on a real assembly file, so the downloaded file must be a
        ' .NET assembly named qrcc.
        Assert.Equal("qrcc", Reflection.AssemblyName.GetAssemblyName(Path.Combine(update.LocalFile, "qrcode_creator_update.exe")).Name)
        Run(Sub() update.Close())
        ' Writing the running version back makes the server equal to the program. The check then
        ' answers that this is the newest version, and later starts open no update form.
        File.WriteAllText(Path.Combine(UpdateFolder, "xojo_qr.txt"), Application.ProductVersion)
        Dim none = Answering(Sub() Click(Main.ButtonItem17))
        Assert.Contains("die neueste Version", none.Single())
    End Sub

    <Fact>
    Public Sub StartWithANewerVersionOnTheServerOpensTheUpdateForm()
        ' With the same higher version on the server, the start-up check of a new Form1 opens the
        ' update form by itself.
        File.WriteAllText(Path.Combine(UpdateFolder, "xojo_qr.txt"), "99.0")
        Run(Sub()
                Dim nextStart As New Form1()
                nextStart.Show()
                Dim update = Application.OpenForms.OfType(Of frmAutoUpdate)().Single()
                Assert.Contains(">99.0<", update.lblOnline.Text)
                update.Close()
                nextStart.Close()
            End Sub)
        ' Restored afterwards, since otherwise every following new Form1 would open the update
        ' form.
        File.WriteAllText(Path.Combine(UpdateFolder, "xojo_qr.txt"), Application.ProductVersion)
    End Sub

    <Fact>
    Public Sub AutomaticUpdateCheckEntriesMirrorEachOther()
        Run(Sub()
                ' chkUpdateCheck, ButtonItem52 and the AutoUpdateCheck setting follow each other.
                ' The test assumes they start ticked, and the second click leaves them ticked
                ' again.
                Click(Main.chkUpdateCheck)
                Assert.False(Main.ButtonItem52.Checked)
                Assert.False(Settings().AutoUpdateCheck)
                Click(Main.ButtonItem52)
                Assert.True(Main.chkUpdateCheck.Checked)
                Assert.True(Settings().AutoUpdateCheck)
            End Sub)
    End Sub

    <Fact>
    Public Sub RatingOpensTheStarsFormWhichMailsTheRatingOrShowsTheFailure()
        ' A plain click on the rating item opens no box; only choosing a star from its dropdown
        ' does.
        Assert.Empty(Answering(Sub() Click(Main.RatingItem1)))
        Dim boxes As New List(Of String)
        Answering(Sub()
                      ' Dropdown entry 3 is the fourth star, which shows up as 4 in the label and
                      ' in Settings().Sterne.
                      CType(ToolItemOf(Main.RatingItem1), ToolStripMenuItem).DropDownItems(3).PerformClick()
                  End Sub,
                  Sub(dialog)
                      ' Every dialog's title is recorded, so boxes keeps the order: rating form,
                      ' the error box, then the success box.
                      boxes.Add(dialog.Text)
                      If TypeOf dialog IsNot frmStars Then
                          dialog.Close()
                          Return
                      End If
                      Dim rating = CType(dialog, frmStars)
                      Assert.StartsWith("Hey, 4 Sterne.", rating.LabelX1.Text)
                      rating.txtMitteilung.Text = "Gefällt mir"
                      ' A file in place of its folder keeps the mail server from taking the mail.
                      File.WriteAllText(MailFolder, "")
                      Press(rating, "Senden")
                      File.Delete(MailFolder)
                      ' With the file gone the second send succeeds, and exactly one mail file is
                      ' found in MailFolder afterwards.
                      Press(rating, "Senden")
                      rating.Close()
                  End Sub)
        Assert.Equal(4, Run(Function() Settings().Sterne))
        Assert.Equal({"Bewerten Sie QR-Code Creator", "Fehler", "Bewertung übermittelt"}, boxes.ToArray())
        Dim mail = File.ReadAllText(Directory.GetFiles(MailFolder).Single())
        Assert.Contains("Subject: Bewertung von QR-Code Creator V", mail)
    End Sub

    <Fact>
    Public Sub LogoModuleStaysLockedWithoutALicence()
        ' Switching on the logo module without a licence makes the switch fall back to off and
        ' raises boxes starting with Logo-Modul.
        Dim shareware = Answering(Sub() Main.SwitchButton1.Value = True)
        Assert.False(Run(Function() Main.SwitchButton1.Value))
        Assert.False(Run(Function() Main.PictureBox1.Visible))
        ' The logo menu entry gets no dropdown while unlicensed.
        Assert.False(Run(Function() CType(ToolItemOf(Main.ButtonItem31), ToolStripMenuItem).HasDropDownItems))
        Assert.NotEmpty(shareware)
        Assert.All(shareware, Sub(f) Assert.StartsWith("Logo-Modul", f))
        Assert.StartsWith("Logo-Modul", Answering(Sub() Click(Main.ButtonItem24)).Single())
        Dim refused = Answering(Sub() Click(Main.ButtonItem25),
                                Sub(dialog)
                                    If TypeOf dialog Is frmFreischalten Then
                                        CType(dialog, frmFreischalten).txtLizenzcode.Text = "falscher Code"
                                        ' The wrong code is refused with a box, which the Else
                                        ' branch closes.
                                        Press(dialog, "Freischalten")
                                    Else
                                        dialog.Close()
                                    End If
                                End Sub)
        ' Only the text before the first colon of each box is compared, so the rest of each
        ' message may change.
        Assert.Equal({"Logo-Modul aktivieren", "Freischaltung"}, refused.Select(Function(t) t.Split(":"c)(0)).ToArray())
        ' A refused code is not stored, and the title still ends in FREEWARE.
        Assert.Equal("", Run(Function() Settings().Lizenzcode))
        Assert.EndsWith("FREEWARE", Run(Function() Main.Text))
    End Sub

    <Fact>
    Public Sub AboutShowsTheProgramAndItsVersion()
        Dim about = Answering(Sub() Click(Main.ButtonItem11)).Single()
        Assert.Contains("QR-Code Creator", about)
        ' The about box carries the version exactly as Application.ProductVersion gives it.
        Assert.Contains("Version " & Application.ProductVersion, about)
    End Sub

    <Fact>
    Public Sub PrintAfterThePreviewReachesThePrinterAndPageSetupOpens()
        ' QR_PDF_DIR names the folder the print output lands in. Its file count is taken first, so
        ' that only a new file counts.
        Dim printed = Environment.GetEnvironmentVariable("QR_PDF_DIR")
        ' If the variable is unset, Directory.Exists gets Nothing and returns False, so before is
        ' 0.
        Dim before = If(Directory.Exists(printed), Directory.GetFiles(printed).Length, 0)
        Dim opened = Answering(Sub()
                                   Click(Main.ButtonItem14)
                                   Click(Main.ButtonItem54)
                                   Click(Main.ButtonItem16)
                               End Sub,
                               Sub(dialog)
                                   ' Print preview windows are closed and every other dialog is
                                   ' confirmed with OK; the three clicks must raise three dialogs
                                   ' in all.
                                   If TypeOf dialog Is PrintPreviewDialog Then dialog.Close() Else Press(dialog, "OK")
                               End Sub)
        Assert.Equal(3, opened.Count)
        ' The printed file appears only some time after the dialogs are gone, so WaitFor polls for
        ' it with the longer limit of 60.
        Assert.True(WaitFor(Function() Directory.Exists(printed) AndAlso Directory.GetFiles(printed).Length > before, 60))
    End Sub

End Class
