Imports System.Reflection

''' <summary>The data panes of the right navigation pane: contacts, WiFi, geo data, events, PayPal.</summary>
<Collection("App")>
Public Class ContentTests

    ''' <summary>
    ''' Fills every contact field the card builders read. The values reappear in the expected
    ''' MECARD, vCard and settings assertions, so changing one here means changing those too.
    ''' </summary>
    Private Shared Sub FillContact()
        Main.txtVorNach.Text = "Muster, Max"
        Main.txtStrasse.Text = "Hauptstr. 1"
        Main.txtPLZ.Text = "12345"
        Main.txtWohnort.Text = "Berlin"
        Main.txtLand.Text = "Deutschland"
        Main.txtTelefon.Text = "030123"
        Main.txtMobil.Text = "0170123"
        Main.txtEMail.Text = "max@example.org"
        Main.txtWWW.Text = "www.example.org"
    End Sub

    ''' <summary>Raises a control's protected event method, as a mouse click on it does.</summary>
    Private Shared Sub UserClick(control As Control, method As String, e As EventArgs)
        ' Looks up the method by name among the non-public instance methods of the control's
        ' runtime type and invokes it with e as its only argument. The name must match exactly one
        ' such method, or GetMethod throws. This reaches protected handlers such as
        ' LinkLabel.OnLinkClicked, which have no public click method.
        control.GetType().GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(control, {e})
    End Sub

    <Fact>
    Public Sub ContactCardIsBuiltAsMecardOrVCardAndTheKindsExcludeEachOther()
        ' The three card kinds act as one choice. Checking chkVC3 clears chkCard1 and checking
        ' chkCard2 clears chkVC3, and each ButtonX4 click rebuilds the code from the same fields
        ' in the chosen format.
        Dim hint = Answering(Sub()
                                 Click(Main.ButtonItem18)
                                 FillContact()
                                 Main.chkCard1.Checked = True
                                 Main.ButtonX4.PerformClick()
                                 ' In MECARD, street, postcode and town share one ADR value
                                 ' separated by spaces, with the country after a comma. Phone and
                                 ' mobile each get their own TEL entry.
                                 Assert.Equal("MECARD:N:Muster, Max;ADR:Hauptstr. 1 12345 Berlin,Deutschland;TEL:030123;TEL:0170123;EMAIL:max@example.org;URL:www.example.org",
                                              Decode(Main.QrCodeImgControl1.Image))
                                 Main.chkVC3.Checked = True
                                 Assert.False(Main.chkCard1.Checked)
                                 Main.ButtonX4.PerformClick()
                                 Dim vcard3 = Decode(Main.QrCodeImgControl1.Image)
                                 Assert.StartsWith("BEGIN:VCARD" & vbCrLf & "VERSION:3.0" & vbCrLf & "N:Muster, Max" & vbCrLf, vcard3)
                                 ' vCard 3.0 instead spreads the address over the
                                 ' semicolon-separated ADR parts, and the town comes before the
                                 ' postcode.
                                 Assert.Contains("ADR;HOME:;;Hauptstr. 1;Berlin;;12345;Deutschland" & vbCrLf, vcard3)
                                 Main.chkCard2.Checked = True
                                 Assert.False(Main.chkVC3.Checked)
                                 Main.ButtonX4.PerformClick()
                                 Assert.Contains("VERSION:4.0", Decode(Main.QrCodeImgControl1.Image))
                                 ' Puts the default card kind back, because the tests of this
                                 ' collection share the one main window.
                                 Main.chkCard1.Checked = True
                             End Sub)
        ' The whole sequence raises exactly one box, and that box is the hint on umlauts rather
        ' than an error.
        Assert.StartsWith("Hinweis zu Umlauten", hint.Single())
    End Sub

    <Fact>
    Public Sub SavedContactComesBackAtTheNextStartAndUncheckingWipesIt()
        Run(Sub()
                Click(Main.ButtonItem18)
                FillContact()
                Main.CheckBoxX1.Checked = True
                ' Read back from the user's settings file, as the next start reads them.
                Settings().Reload()
                ' Only the ticking of CheckBoxX1 can have stored the name, since nothing else
                ' saved the settings before the reload.
                Assert.Equal("Muster, Max", Settings().txName)
                ' A second Form1 stands for the next start: its load fills its own fields from the
                ' stored contact and ticks its save box again.
                Dim nextStart As New Form1()
                nextStart.Show()
                Assert.Equal("Muster, Max", nextStart.txtVorNach.Text)
                Assert.Equal("max@example.org", nextStart.txtEMail.Text)
                Assert.True(nextStart.CheckBoxX1.Checked)
                nextStart.Close()
                ' Unticking the save box both empties the stored name and clears chkSave, so no
                ' contact carries over into later tests.
                Main.CheckBoxX1.Checked = False
                Assert.Equal("", Settings().txName)
                Assert.False(Settings().chkSave)
            End Sub)
    End Sub

    <Fact>
    Public Sub MoreVCardFieldsAreStoredAndCarriedIntoTheVCard()
        Run(Sub()
                Click(Main.ButtonItem18)
                FillContact()
                Main.chkVC3.Checked = True
                ' The link is raised through UserClick with its first link, which opens frmVCard
                ' as a separate form.
                UserClick(Main.LinkLabel2, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(Main.LinkLabel2.Links(0)))
                Dim more = Application.OpenForms.OfType(Of frmVCard)().Single()
                ' The extra form opens already carrying the name typed in the main window.
                Assert.Equal("Muster, Max", more.txtVorNach.Text)
                more.txtFax.Text = "030999"
                more.txtOrganisation.Text = "Muster GmbH"
                more.txtBeruf.Text = "Entwickler"
                more.txtGeburtstag.Text = "24.12.1980"
                ' The accept button hides the form rather than closing it, and its values must
                ' then reach both the settings and the vCard.
                Press(more, "Übernehmen")
                Assert.False(more.Visible)
                ' Saving is switched on only after the extra fields were taken over, and the
                ' reload shows they are stored along with the main contact.
                Main.CheckBoxX1.Checked = True
                Settings().Reload()
                Assert.Equal({"030999", "Muster GmbH", "Entwickler", "24.12.1980"},
                             {Settings().txtFax, Settings().txtOrganisation, Settings().txtBeruf, Settings().txtGeburtstag})
                Main.ButtonX4.PerformClick()
                Dim vcard = Decode(Main.QrCodeImgControl1.Image)
                ' The birthday typed as day.month.year comes out in BDAY as year-month-day, and
                ' the fax number gets the TEL;FAX type.
                For Each line In {"ORG:Muster GmbH", "TITLE:Entwickler", "TEL;FAX:030999", "BDAY:1980-12-24"}
                    Assert.Contains(line & vbCrLf, vcard)
                Next
                ' Unticking the save box and going back to MECARD leave the shared window and
                ' settings as the other tests expect them.
                Main.CheckBoxX1.Checked = False
                Main.chkCard1.Checked = True
            End Sub)
    End Sub

    <Fact>
    Public Sub WifiCodeNamesTypeNetworkKeyAndHiding()
        Run(Sub()
                Click(Main.ButtonItem22)
                Main.txtSSID.Text = "MeinNetz"
                Main.txtNetzwerkKey.Text = "geheim"
                ' Index 0 of the encryption list gives T:WPA in the payload, and the hidden flag
                ' is written as H:True.
                Main.cmbVerschluesselung.SelectedIndex = 0
                Main.chkSSIDhidden.Checked = True
                Main.ButtonX5.PerformClick()
                Assert.Equal("WIFI:T:WPA;S:MeinNetz;P:geheim;H:True;", Decode(Main.QrCodeImgControl1.Image))
            End Sub)
    End Sub

    <Fact>
    Public Sub GeoPositionIsLookedUpWithOrWithoutZoomAndAnUnknownAddressIsRefused()
        Dim refused = Answering(Sub()
                                    Click(Main.ButtonItem28)
                                    Main.txtGeoAdresse.Text = "Hauptstr. 1, Berlin"
                                    ' With Google chosen and zoom index 0, the code is a bare geo:
                                    ' URI with no zoom part.
                                    Main.chkGoogle.Checked = True
                                    Main.cmbZoomlevel.SelectedIndex = 0
                                    Main.ButtonX9.PerformClick()
                                    Assert.Equal("geo:52.520008,13.404954", Decode(Main.QrCodeImgControl1.Image))
                                    ' A found position enables ButtonX10, and the failed lookup
                                    ' further down disables it again.
                                    Assert.True(Main.ButtonX10.Enabled)
                                    Main.cmbZoomlevel.SelectedIndex = 5
                                    Main.ButtonX9.PerformClick()
                                    ' Zoom index 5 adds ?z=5 to the same coordinates.
                                    Assert.Equal("geo:52.520008,13.404954?z=5", Decode(Main.QrCodeImgControl1.Image))
                                    Main.chkOpenStreetMap.Checked = True
                                    Assert.False(Main.chkGoogle.Checked)
                                    Main.ButtonX9.PerformClick()
                                    ' chkOpenStreetMap and chkGoogle exclude each other. The
                                    ' OpenStreetMap link repeats the coordinates as marker and map
                                    ' centre, and carries the zoom, here 5, at the start of the
                                    ' map fragment.
                                    Assert.Equal("https://www.openstreetmap.org/?mlat=52.520008&mlon=13.404954#map=5/52.520008/13.404954", Decode(Main.QrCodeImgControl1.Image))
                                    Main.txtGeoAdresse.Text = "Atlantis"
                                    Main.ButtonX9.PerformClick()
                                    Assert.False(Main.ButtonX10.Enabled)
                                    ' An empty address is tried as well; together with the unknown
                                    ' one it accounts for the two boxes counted below.
                                    Main.txtGeoAdresse.Text = ""
                                    Main.ButtonX9.PerformClick()
                                    ' Back to Google, the choice the other tests start from.
                                    Main.chkGoogle.Checked = True
                                End Sub)
        ' Mono draws the text of a message box itself, so only the boxes themselves can be seen.
        Assert.Equal(2, refused.Count)
    End Sub

    <Fact>
    Public Sub CalendarEventIsBuiltAndAFullDayHasDatesAlone()
        Run(Sub()
                Click(Main.ButtonItem27)
                ' Start and end are each composed from two pickers: the day from the date picker
                ' and the hour and minute from the time picker, which gives the T183000 part of
                ' DTSTART.
                Main.DateStart.Value = New DateTime(2026, 12, 24)
                Main.TimeStart.Value = New DateTime(2026, 12, 24, 18, 30, 0)
                Main.DateEnde.Value = New DateTime(2026, 12, 25)
                Main.TimeEnde.Value = New DateTime(2026, 12, 25, 1, 0, 0)
                Main.txtTerminZusammen.Text = "Feier"
                Main.txtTerminWo.Text = "Berlin"
                ' The line break in the description is written as the two characters \n, so the
                ' description stays on one DESCRIPTION line.
                Main.txtTerminBeschreibung.Text = "Zeile 1" & vbNewLine & "Zeile 2"
                Main.ButtonX11.PerformClick()
                Dim calendar = Decode(Main.QrCodeImgControl1.Image)
                Assert.StartsWith("BEGIN:VCALENDAR" & vbNewLine, calendar)
                For Each line In {"DTSTART:20261224T183000", "DTEND:20261225T010000", "SUMMARY:Feier", "LOCATION:Berlin", "DESCRIPTION:Zeile 1\nZeile 2"}
                    Assert.Contains(line & vbNewLine, calendar)
                Next
                ' Full day disables the start time picker and blanks the end time's text, but
                ' TimeStart keeps its value, here hour 18.
                Main.chkFullDay.Checked = True
                Assert.False(Main.TimeStart.Enabled)
                Assert.Equal("", Main.TimeEnde.Text)
                Assert.Equal(18, Main.TimeStart.Value.Hour)
                Main.ButtonX11.PerformClick()
                Dim fullDay = Decode(Main.QrCodeImgControl1.Image)
                ' In full-day form the dates carry VALUE=DATE and no time part, and DTEND is one
                ' day after the chosen end day, since an all-day end is exclusive.
                Assert.Contains("DTSTART;VALUE=DATE:20261224" & vbNewLine & "DTEND;VALUE=DATE:20261226" & vbNewLine, fullDay)
                Assert.DoesNotContain("T183000", fullDay)
                ' Unticking full day enables the end time again.
                Main.chkFullDay.Checked = False
                Assert.True(Main.TimeEnde.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub PayPalPaymentNeedsFiveCharactersAndTakesADotAmount()
        Run(Sub()
                Click(Main.ButtonItem29)
                ' The PayPal pane holds three tabs: index 0 is the payment form, 1 donations and 2
                ' PayPal.me, each tested below.
                Main.SuperTabControl1.SelectedTabIndex = 0
                Main.txtPPAccount.Text = "abcd"
                ' Four characters keep the generate button disabled; five characters enable the
                ' buttons.
                Assert.False(Main.ButtonX13.Enabled)
                Main.txtPPAccount.Text = "abcde"
                Assert.True(Main.ButtonX12.Enabled)
                Main.txtPPBetrag.Text = "12,50"
                Main.txtPPArtikel.Text = "Buch"
                Main.comWaehrung.SelectedIndex = 0
                Main.ButtonX13.PerformClick()
                ' Generating rewrites the amount field itself, turning the decimal comma of 12,50
                ' into 12.50, and the URL takes the dotted value.
                Assert.Equal("12.50", Main.txtPPBetrag.Text)
                ' Currency index 0 is EUR, and add=1 is fixed at the end of the URL.
                Assert.Equal("https://www.paypal.com/cgi-bin/webscr?business=abcde&cmd=_xclick&amount=12.50&item_name=Buch&currency_code=EUR&add=1",
                             Decode(Main.QrCodeImgControl1.Image))
            End Sub)
    End Sub

    <Fact>
    Public Sub PayPalDonationNeedsFiveCharacters()
        Run(Sub()
                Click(Main.ButtonItem29)
                Main.SuperTabControl1.SelectedTabIndex = 1
                ' Three characters leave ButtonX14 disabled, while an e-mail address passes the
                ' same length rule.
                Main.txtPPSAccount.Text = "abc"
                Assert.False(Main.ButtonX14.Enabled)
                Main.txtPPSAccount.Text = "spende@example.org"
                Main.txtPPSArtikel.Text = "Hilfe"
                Main.txtPPSArtikelnr.Text = "7"
                Main.comPPSWaehrung.SelectedIndex = 1
                Main.ButtonX14.PerformClick()
                ' In the donation URL the account is percent-encoded, with @ as %40, and currency
                ' index 1 gives USD. The bn parameter is fixed text with its punctuation encoded.
                Assert.Equal("https://www.paypal.com/cgi-bin/webscr?cmd=_donations&business=spende%40example.org&lc=DE&item_name=Hilfe&item_number=7&no_note=0&currency_code=USD&bn=PP%2dDonationsBF%3abtn_donateCC_LG%2egif%3aNonHostedGuest",
                             Decode(Main.QrCodeImgControl1.Image))
                ' A generated donation code enables ButtonX15.
                Assert.True(Main.ButtonX15.Enabled)
            End Sub)
    End Sub

    <Fact>
    Public Sub PayPalMeNeedsOneCharacter()
        Run(Sub()
                Click(Main.ButtonItem29)
                Main.SuperTabControl1.SelectedTabIndex = 2
                Main.txtPayPalMeName.Text = ""
                ' PayPal.me only needs a non-empty name: empty disables the button, and one
                ' character enables it.
                Assert.False(Main.btnQRpaypalME.Enabled)
                Main.txtPayPalMeName.Text = "m"
                Main.txtPayPalMeBetrag.Text = "5"
                Main.btnQRpaypalME.PerformClick()
                ' Name and amount become path segments, so name m and amount 5 give /m/5.
                Assert.Equal("https://www.paypal.me/m/5", Decode(Main.QrCodeImgControl1.Image))
                Assert.True(Main.btnPayPalMeTest.Enabled)
            End Sub)
    End Sub

End Class
