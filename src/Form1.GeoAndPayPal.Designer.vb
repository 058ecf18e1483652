Partial Class Form1
    Inherits DevComponents.DotNetBar.OfficeForm

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Dim SuperTabColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabColorTable = New DevComponents.DotNetBar.Rendering.SuperTabColorTable()
        Dim SuperTabLinearGradientColorTable1 As DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable = New DevComponents.DotNetBar.Rendering.SuperTabLinearGradientColorTable()
        Me.NavigationPanePanel10.Controls.Add(Me.ButtonX9)
        Me.NavigationPanePanel10.Controls.Add(Me.txtGeoAdresse)
        Me.NavigationPanePanel10.Controls.Add(Me.LabelX15)
        Me.NavigationPanePanel10.Controls.Add(Me.ReflectionLabel5)
        Me.NavigationPanePanel10.Controls.Add(Me.ReflectionImage5)
        '
        '
        '
        Me.NavigationPanePanel10.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel10.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel10.Name = "NavigationPanePanel10"
        Me.NavigationPanePanel10.ParentItem = Me.ButtonItem28
        Me.NavigationPanePanel10.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel10.Size = New System.Drawing.Size(238, 556)
        '
        '
        '
        Me.NavigationPanePanel10.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel10.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel10.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel10.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel10.Style.GradientAngle = 90
        Me.NavigationPanePanel10.TabIndex = 34
        '
        'chkOpenStreetMap
        '
        Me.chkOpenStreetMap.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkOpenStreetMap.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkOpenStreetMap.Location = New System.Drawing.Point(112, 278)
        Me.chkOpenStreetMap.Name = "chkOpenStreetMap"
        Me.chkOpenStreetMap.Size = New System.Drawing.Size(104, 23)
        Me.chkOpenStreetMap.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkOpenStreetMap.TabIndex = 43
        Me.chkOpenStreetMap.Text = "OpenStreetMap"
        '
        'chkGoogle
        '
        Me.chkGoogle.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.chkGoogle.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.chkGoogle.Checked = True
        Me.chkGoogle.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGoogle.CheckValue = "Y"
        Me.chkGoogle.Location = New System.Drawing.Point(9, 278)
        Me.chkGoogle.Name = "chkGoogle"
        Me.chkGoogle.Size = New System.Drawing.Size(97, 23)
        Me.chkGoogle.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.chkGoogle.TabIndex = 42
        Me.chkGoogle.Text = "Google Maps"
        '
        'PictureBox3
        '
        Me.PictureBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(179, 244)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.SuperTooltip1.SetSuperTooltip(Me.PictureBox3, New DevComponents.DotNetBar.SuperTooltipInfo("", "Android is a trademark of Google Inc.", resources.GetString("PictureBox3.SuperTooltip"), CType(resources.GetObject("PictureBox3.SuperTooltip1"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Gray, True, True, New System.Drawing.Size(300, 160)))
        Me.PictureBox3.TabIndex = 41
        Me.PictureBox3.TabStop = False
        '
        'LabelX17
        '
        Me.LabelX17.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX17.Location = New System.Drawing.Point(102, 249)
        Me.LabelX17.Name = "LabelX17"
        Me.LabelX17.Size = New System.Drawing.Size(83, 23)
        Me.LabelX17.TabIndex = 40
        Me.LabelX17.Text = "1 = ganze Welt"
        '
        'cmbZoomlevel
        '
        Me.cmbZoomlevel.DisplayMember = "Text"
        Me.cmbZoomlevel.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cmbZoomlevel.FormattingEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.cmbZoomlevel, True)
        Me.cmbZoomlevel.ItemHeight = 14
        Me.cmbZoomlevel.Items.AddRange(New Object() {Me.ComboItem29, Me.ComboItem30, Me.ComboItem31, Me.ComboItem32, Me.ComboItem33, Me.ComboItem34, Me.ComboItem35, Me.ComboItem36, Me.ComboItem37, Me.ComboItem38, Me.ComboItem39, Me.ComboItem40, Me.ComboItem41, Me.ComboItem42, Me.ComboItem43, Me.ComboItem44, Me.ComboItem45, Me.ComboItem46, Me.ComboItem47, Me.ComboItem48, Me.ComboItem49, Me.ComboItem50, Me.ComboItem51, Me.ComboItem52})
        Me.cmbZoomlevel.Location = New System.Drawing.Point(9, 250)
        Me.cmbZoomlevel.Name = "cmbZoomlevel"
        Me.cmbZoomlevel.Size = New System.Drawing.Size(86, 20)
        Me.cmbZoomlevel.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.cmbZoomlevel.TabIndex = 39
        '
        'ComboItem29
        '
        Me.ComboItem29.Text = "Kein"
        '
        'ComboItem30
        '
        Me.ComboItem30.Text = "1"
        '
        'ComboItem31
        '
        Me.ComboItem31.Text = "2"
        '
        'ComboItem32
        '
        Me.ComboItem32.Text = "3"
        '
        'ComboItem33
        '
        Me.ComboItem33.Text = "4"
        '
        'ComboItem34
        '
        Me.ComboItem34.Text = "5"
        '
        'ComboItem35
        '
        Me.ComboItem35.Text = "6"
        '
        'ComboItem36
        '
        Me.ComboItem36.Text = "7"
        '
        'ComboItem37
        '
        Me.ComboItem37.Text = "8"
        '
        'ComboItem38
        '
        Me.ComboItem38.Text = "9"
        '
        'ComboItem39
        '
        Me.ComboItem39.Text = "10"
        '
        'ComboItem40
        '
        Me.ComboItem40.Text = "11"
        '
        'ComboItem41
        '
        Me.ComboItem41.Text = "12"
        '
        'ComboItem42
        '
        Me.ComboItem42.Text = "13"
        '
        'ComboItem43
        '
        Me.ComboItem43.Text = "14"
        '
        'ComboItem44
        '
        Me.ComboItem44.Text = "15"
        '
        'ComboItem45
        '
        Me.ComboItem45.Text = "16"
        '
        'ComboItem46
        '
        Me.ComboItem46.Text = "17"
        '
        'ComboItem47
        '
        Me.ComboItem47.Text = "18"
        '
        'ComboItem48
        '
        Me.ComboItem48.Text = "19"
        '
        'ComboItem49
        '
        Me.ComboItem49.Text = "20"
        '
        'ComboItem50
        '
        Me.ComboItem50.Text = "21"
        '
        'ComboItem51
        '
        Me.ComboItem51.Text = "22"
        '
        'ComboItem52
        '
        Me.ComboItem52.Text = "23"
        '
        'ButtonX10
        '
        Me.ButtonX10.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX10.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX10.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX10.Enabled = False
        Me.ButtonX10.Location = New System.Drawing.Point(158, 456)
        Me.ButtonX10.Name = "ButtonX10"
        Me.ButtonX10.Size = New System.Drawing.Size(67, 21)
        Me.ButtonX10.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.SuperTooltip1.SetSuperTooltip(Me.ButtonX10, New DevComponents.DotNetBar.SuperTooltipInfo("Testen Sie Ihren Link", "", "Klicken Sie hier, um den Link zu testen." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Der Link wird in Ihrem Browser ge" & _
                "öffnet.", CType(resources.GetObject("ButtonX10.SuperTooltip"), System.Drawing.Image), Nothing, DevComponents.DotNetBar.eTooltipColor.Gray))
        Me.ButtonX10.Symbol = Global.Microsoft.VisualBasic.ChrW(61633)
        Me.ButtonX10.SymbolSize = 8.0!
        Me.ButtonX10.TabIndex = 38
        Me.ButtonX10.Text = "&Zeigen"
        '
        'lblLaengengrad
        '
        Me.lblLaengengrad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblLaengengrad.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblLaengengrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaengengrad.Location = New System.Drawing.Point(9, 421)
        Me.lblLaengengrad.Name = "lblLaengengrad"
        Me.lblLaengengrad.Size = New System.Drawing.Size(215, 29)
        Me.lblLaengengrad.TabIndex = 37
        Me.lblLaengengrad.Text = "n/v"
        Me.lblLaengengrad.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'lblBreitengrad
        '
        Me.lblBreitengrad.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblBreitengrad.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.lblBreitengrad.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBreitengrad.Location = New System.Drawing.Point(9, 367)
        Me.lblBreitengrad.Name = "lblBreitengrad"
        Me.lblBreitengrad.Size = New System.Drawing.Size(215, 29)
        Me.lblBreitengrad.TabIndex = 36
        Me.lblBreitengrad.Text = "n/v"
        Me.lblBreitengrad.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX19a
        '
        Me.LabelX19a.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX19a.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX19a.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX19a.FontBold = True
        Me.LabelX19a.Location = New System.Drawing.Point(9, 402)
        Me.LabelX19a.Name = "LabelX19a"
        Me.LabelX19a.Size = New System.Drawing.Size(215, 24)
        Me.LabelX19a.TabIndex = 35
        Me.LabelX19a.Text = "Längengrad"
        Me.LabelX19a.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'LabelX16
        '
        Me.LabelX16.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX16.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelX16.FontBold = True
        Me.LabelX16.Location = New System.Drawing.Point(9, 349)
        Me.LabelX16.Name = "LabelX16"
        Me.LabelX16.Size = New System.Drawing.Size(215, 22)
        Me.LabelX16.TabIndex = 34
        Me.LabelX16.Text = "Breitengrad"
        Me.LabelX16.TextAlignment = System.Drawing.StringAlignment.Center
        '
        'ButtonX9
        '
        Me.ButtonX9.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX9.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX9.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX9.Location = New System.Drawing.Point(9, 312)
        Me.ButtonX9.Name = "ButtonX9"
        Me.ButtonX9.Size = New System.Drawing.Size(216, 34)
        Me.ButtonX9.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX9.TabIndex = 33
        Me.ButtonX9.Text = "QR-Code &generieren"
        '
        'txtGeoAdresse
        '
        Me.txtGeoAdresse.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtGeoAdresse.AutoCompleteCustomSource.AddRange(New String() {"Aach", "Aachen", "Aalen", "Abenberg", "Abensberg", "Achern", "Achim", "Adelsheim", "Adenau", "Adorf",
                    "Ahaus", "Ahlen", "Ahrensburg", "Aichach", "Aichtal", "Aken", "Albstadt", "Alfeld", "Allendorf", "Allstedt",
                    "Alpirsbach", "Alsfeld", "Alsdorf ", "Alsleben", "Altdorf", "Altena", "Altenau", "Altenberg", "Altenburg", "Altenkirchen",
                    "Altensteig", "Altentreptow", "Altlandsberg", "Altötting", "Alzenau", "Alzey", "Amberg", "Amöneburg", "Amorbach", "Andernach",
                    "Angermünde", "Anklam", "Annaberg-Buchholz", "Annaburg", "Annweiler", "Ansbach ", "Apolda", "Arendsee", "Arneburg", "Arnis",
                    "Arnsberg", "Arnstadt", "Arnstein", "Artern/Unstrut", "Arzberg", "Aschaffenburg", "Aschersleben", "Asperg", "Aßlar", "Attendorn",
                    "Aub", "Aue", "Auerbach", "Augsburg", "Augustusburg", "Aulendorf", "Auma", "Aurich ", "Babenhausen", "Bacharach",
                    "Backnang", "Bad Aibling", "Bad Arolsen", "Bad Bentheim", "Bad Bergzabern", "Bad Berka", "Bad Berleburg", "Bad Berneck", "Bad Bevensen", "Bad Bibra",
                    "Bad Blankenburg", "Bad Bramstedt", "Bad Breisig", "Bad Brückenau", "Bad Buchau", "Bad Camberg", "Bad Colberg-Heldburg", "Bad Doberan", "Bad Driburg", "Bad Düben",
                    "Bad Dürkheim", "Bad Dürrenberg", "Bad Dürrheim", "Bad Elster", "Bad Ems", "Baden-Baden", "Bad Fallingbostel", "Bad Frankenhausen/Kyffhäuser", "Bad Freienwalde", "Bad Friedrichshall",
                    "Bad Gandersheim", "Bad Gottleuba-Berggießhübel", "Bad Griesbach im Rottal", "Bad Grund", "Bad Harzburg", "Bad Herrenalb", "Bad Hersfeld", "Bad Homburg vor der Höhe", "Bad Honnef", "Bad Hönningen",
                    "Bad Iburg", "Bad Karlshafen", "Bad Kissingen", "Bad König", "Bad Königshofen im Grabfeld", "Bad Kösen", "Bad Köstritz", "Bad Kötzting", "Bad Kreuznach", "Bad Krozingen",
                    "Bad Laasphe", "Bad Langensalza", "Bad Lauchstädt", "Bad Lausick", "Bad Lauterberg im Harz", "Bad Liebenstein", "Bad Liebenwerda", "Bad Liebenzell", "Bad Lippspringe", "Bad Lobenstein",
                    "Bad Marienberg", "Bad Mergentheim", "Bad Münder am Deister", "Bad Münster am Stein-Ebernburg", "Bad Münstereifel", "Bad Muskau", "Bad Nauheim", "Bad Nenndorf", "Bad Neuenahr-Ahrweiler", "Bad Neustadt an der Saale",
                    "Bad Oeynhausen", "Bad Oldesloe", "Bad Orb", "Bad Pyrmont", "Bad Rappenau", "Bad Reichenhall", "Bad Rodach", "Bad Sachsa", "Bad Säckingen", "Bad Salzdetfurth",
                    "Bad Salzuflen", "Bad Salzungen", "Bad Saulgau", "Bad Schandau", "Bad Schmiedeberg", "Bad Schussenried", "Bad Schwalbach", "Bad Schwartau", "Bad Segeberg", "Bad Sobernheim",
                    "Bad Soden am Taunus", "Bad Soden-Salmünster", "Bad Sooden-Allendorf", "Bad Staffelstein", "Bad Sulza", "Bad Sülze ", "Bad Teinach-Zavelstein", "Bad Tennstedt", "Bad Tölz", "Bad Urach",
                    "Bad Vilbel", "Bad Waldsee", "Bad Wildbad", "Bad Wildungen", "Bad Wilsnack", "Bad Wimpfen", "Bad Windsheim", "Bad Wörishofen", "Bad Wünnenberg", "Bad Wurzach",
                    "Baesweiler", "Baiersdorf", "Balingen", "Ballenstedt", "Balve", "Bamberg", "Barby", "Bargteheide", "Barmstedt", "Bärnau",
                    "Barntrup", "Barsinghausen", "Barth", "Baruth/Mark", "Bassum", "Battenberg", "Baumholder", "Baunach", "Baunatal", "Bautzen",
                    "Bayreuth", "Bebra", "Beckum", "Bedburg", "Beelitz", "Beerfelden", "Beeskow", "Beilngries", "Beilstein", "Belgern",
                    "Belzig", "Bendorf", "Benneckenstein", "Bensheim", "Berching", "Berga/Elster", "Bergen", "Bergen auf Rügen", "Bergheim", "Bergisch Gladbach",
                    "Bergkamen", "Bergneustadt", "Berka/Werra", "Berlin", "Bernau bei Berlin", "Bernburg", "Bernkastel-Kues", "Bernsdorf", "Bernstadt a. d. Eigen", "Bersenbrück",
                    "Besigheim", "Betzdorf", "Betzenstein", "Beverungen", "Bexbach", "Biberach an der Riß", "Biedenkopf", "Bielefeld", "Biesenthal", "Bietigheim-Bissingen",
                    "Billerbeck", "Bingen am Rhein", "Birkenfeld", "Bischofsheim an der Rhön", "Bischofswerda", "Bismark", "Bitburg", "Bitterfeld", "Blankenburg", "Blankenhain",
                    "Blaubeuren", "Bleckede", "Bleicherode", "Blieskastel", "Blomberg", "Blumberg ", "Bobingen", "Böblingen", "Bocholt", "Bochum",
                    "Bockenem", "Bodenwerder", "Bogen", "Böhlen", "Boizenburg", "Bonn", "Bonndorf im Schwarzwald", "Bönnigheim", "Bopfingen", "Boppard",
                    "Borgentreich", "Borgholzhausen", "Borken", "Borken", "Borkum", "Borna", "Bornheim", "Bottrop", "Boxberg", "Brackenheim",
                    "Brake", "Brakel", "Bramsche", "Brandenburg an der Havel", "Brand-Erbisdorf", "Brandis", "Braubach", "Braunfels", "Braunlage", "Bräunlingen",
                    "Braunsbedra", "Braunschweig", "Breckerfeld", "Bredstedt", "Brehna", "Breisach am Rhein", "Bremen", "Bremerhaven", "Bremervörde", "Bretten",
                    "Breuberg", "Brilon", "Brotterode", "Bruchköbel", "Bruchsal", "Brück", "Brüel", "Brühl", "Brunsbüttel", "Brüssow",
                    "Buchen", "Buchholz in der Nordheide", "Buchloe", "Bückeburg", "Buckow", "Büdelsdorf", "Büdingen", "Bühl", "Bünde", "Büren",
                    "Burg", "Burgau", "Burgbernheim", "Burgdorf", "Bürgel", "Burghausen", "Burgkunstadt", "Burglengenfeld", "Burgstädt", "Burg Stargard",
                    "Burgwedel", "Burladingen", "Burscheid", "Bürstadt", "Buttelstedt", "Buttstädt", "Butzbach", "Bützow", "Buxtehude ", "Calau",
                    "Calbe", "Calw", "Camburg", "Castrop-Rauxel", "Celle", "Cham", "Chemnitz", "Clausthal-Zellerfeld ", "Clingen", "Cloppenburg",
                    "Coburg", "Cochem", "Coesfeld", "Colditz", "Coswig", "Coswig", "Cottbus", "Crailsheim", "Creglingen", "Creußen",
                    "Creuzburg", "Crimmitschau", "Crivitz", "Cuxhaven ", "Dachau", "Dahlen", "Dahme/Mark", "Dahn", "Damme", "Dannenberg",
                    "Dargun", "Darmstadt", "Dassel", "Dassow", "Datteln", "Daun", "Deggendorf", "Deidesheim", "Delbrück", "Delitzsch",
                    "Delmenhorst", "Demmin", "Derenburg", "Dessau", "Detmold", "Dettelbach", "Dieburg ", "Diemelstadt", "Diepholz", "Dierdorf",
                    "Dietenheim", "Dietfurt an der Altmühl", "Dietzenbach", "Diez", "Dillenburg", "Dillingen an der Donau", "Dillingen/Saar", "Dingelstädt", "Dingolfing", "Dinkelsbühl",
                    "Dinklage", "Dinslaken", "Dippoldiswalde", "Dissen am Teutoburger Wald", "Ditzingen", "Döbeln", "Doberlug-Kirchhain", "Döbern", "Dohna", "Dömitz ",
                    "Dommitzsch", "Donaueschingen", "Donauwörth", "Donzdorf", "Dorfen", "Dormagen", "Dornburg/Saale", "Dornhan", "Dornstetten", "Dorsten",
                    "Dortmund", "Dransfeld", "Drebkau", "Dreieich", "Drensteinfurt", "Dresden", "Drolshagen", "Duderstadt", "Duisburg", "Dülmen",
                    "Düren", "Düsseldorf ", "Ebeleben", "Eberbach", "Ebermannstadt", "Ebern", "Ebersbach an der Fils", "Ebersbach", "Ebersberg", "Eberswalde",
                    "Eckartsberga", "Eckernförde", "Edenkoben", "Egeln", "Eggenfelden", "Eggesin", "Ehingen", "Ehrenfriedersdorf", "Eibelstadt", "Eibenstock",
                    "Eichstätt", "Eilenburg", "Einbeck", "Eisenach", "Eisenberg", "Eisenberg", "Eisenhüttenstadt", "Eisfeld", "Eisleben ", "Eislingen/Fils",
                    "Elbingerode", "Ellingen", "Ellrich", "Ellwangen", "Elmshorn", "Elsfleth", "Elsterberg", "Elsterwerda", "Elstra", "Elterlein",
                    "Eltmann", "Eltville am Rhein", "Elzach", "Elze", "Emden", "Emmendingen", "Emmerich am Rhein", "Emsdetten", "Endingen am Kaiserstuhl", "Engen",
                    "Enger", "Ennepetal", "Ennigerloh", "Eppelheim", "Eppingen ", "Eppstein", "Erbach", "Erbach", "Erbendorf", "Erding",
                    "Erftstadt", "Erfurt", "Erkelenz", "Erkner", "Erkrath", "Erlangen", "Erlenbach am Main", "Erwitte", "Eschborn", "Eschenbach in der Oberpfalz",
                    "Eschershausen", "Eschwege", "Eschweiler", "Esens", "Espelkamp", "Essen", "Esslingen am Neckar", "Ettenheim", "Ettlingen", "Euskirchen",
                    "Eutin ", "Falkenberg/Elster", "Falkensee", "Falkenstein/Harz", "Falkenstein/Vogtl.", "Fehmarn", "Fellbach", "Felsberg", "Feuchtwangen", "Filderstadt",
                    "Finsterwalde", "Fladungen", "Flensburg", "Flöha", "Flörsheim am Main", "Forchheim", "Forchtenberg", "Forst", "Frankenau", "Frankenberg",
                    "Frankenberg", "Frankenthal", "Frankfurt am Main ", "Frankfurt", "Franzburg", "Frauenstein", "Frechen", "Freiberg am Neckar", "Freiberg", "Freiburg im Breisgau",
                    "Freilassing", "Freinsheim", "Freising", "Freital", "Freren", "Freudenberg", "Freudenberg", "Freudenstadt", "Freyburg", "Freystadt",
                    "Freyung", "Fridingen an der Donau", "Friedberg", "Friedberg ", "Friedland", "Friedland", "Friedrichroda", "Friedrichsdorf", "Friedrichshafen", "Friedrichstadt",
                    "Friedrichsthal", "Friesack", "Friesoythe", "Fritzlar", "Frohburg", "Fröndenberg/Ruhr", "Fulda", "Fürstenau", "Fürstenberg/Havel", "Fürstenfeldbruck",
                    "Fürstenwalde/Spree", "Fürth", "Furth im Wald", "Furtwangen im Schwarzwald", "Füssen ", "Gadebusch", "Gaggenau", "Gaildorf", "Gammertingen", "Garbsen",
                    "Garching bei München", "Gardelegen", "Garding", "Gartz", "Garz/Rügen", "Gau-Algesheim", "Gebesee", "Gedern", "Geesthacht", "Gefell",
                    "Gefrees", "Gehrden", "Gehren", "Geilenkirchen", "Geisa", "Geiselhöring", "Geisenfeld", "Geisenheim", "Geising", "Geisingen",
                    "Geislingen", "Geislingen an der Steige", "Geithain", "Geldern", "Gelnhausen", "Gelsenkirchen", "Gemünden am Main", "Gemünden", "Gengenbach", "Genthin",
                    "Georgsmarienhütte", "Gera", "Gerabronn", "Gerbstedt", "Geretsried", "Geringswalde", "Gerlingen", "Germering", "Germersheim ", "Gernrode",
                    "Gernsbach", "Gernsheim", "Gerolstein", "Gerolzhofen", "Gersfeld", "Gersthofen", "Gescher", "Geseke", "Gevelsberg", "Geyer",
                    "Giengen an der Brenz", "Gießen", "Gifhorn", "Gladbeck", "Gladenbach", "Glashütte", "Glauchau", "Glinde", "Glücksburg", "Glückstadt",
                    "Gnoien", "Goch", "Goldberg", "Goldkronach", "Golßen", "Gommern", "Göppingen", "Görlitz", "Goslar", "Gößnitz",
                    "Gotha", "Göttingen", "Grabow", "Grafenau", "Gräfenberg", "Gräfenhainichen", "Gräfenthal", "Grafenwöhr", "Grafing bei München", "Gransee",
                    "Grebenau", "Grebenstein", "Greding ", "Greifswald", "Greiz", "Greußen", "Greven", "Grevenbroich", "Grevesmühlen", "Griesheim",
                    "Grimma", "Grimmen", "Gröbzig", "Gröditz", "Groitzsch", "Gronau", "Gronau", "Gröningen", "Großalmerode", "Groß-Bieberau",
                    "Großbottwar", "Großbreitenbach", "Großenehrich", "Großenhain", "Groß-Gerau", "Großräschen", "Großröhrsdorf", "Großschirma", "Groß-Umstadt", "Grünberg",
                    "Grünhain-Beierfeld", "Grünsfeld", "Grünstadt", "Guben", "Gudensberg", "Güglingen", "Gummersbach", "Gundelfingen an der Donau", "Gundelsheim", "Güntersberge",
                    "Günzburg", "Gunzenhausen", "Güsten", "Güstrow", "Gütersloh", "Gützkow ", "Haan", "Hachenburg", "Hadamar", "Hadmersleben",
                    "Hagen", "Hagenbach", "Hagenow", "Haiger", "Haigerloch", "Hainichen", "Haiterbach", "Halberstadt", "Haldensleben", "Halle",
                    "Halle", "Hallenberg", "Hallstadt", "Haltern am See", "Halver", "Hamburg", "Hameln", "Hamm", "Hammelburg", "Hamminkeln",
                    "Hanau", "Hannover", "Hann. Münden", "Harburg", "Hardegsen", "Haren", "Harsewinkel", "Hartenstein", "Hartha", "Harzgerode",
                    "Haselünne", "Haslach im Kinzigtal", "Hasselfelde", "Haßfurt", "Hattersheim am Main", "Hattingen", "Hatzfeld", "Hausach", "Hauzenberg", "Havelberg",
                    "Havelsee", "Hayingen", "Hechingen", "Hecklingen", "Heide", "Heideck", "Heidelberg", "Heidenau", "Heidenheim an der Brenz", "Heilbad Heiligenstadt",
                    "Heilbronn", "Heiligenhafen", "Heiligenhaus", "Heilsbronn", "Heimbach", "Heimsheim", "Heinsberg", "Heitersheim", "Heldrungen", "Helmbrechts",
                    "Helmstedt", "Hemau", "Hemer", "Hemmingen", "Hemmoor", "Hemsbach", "Hennef", "Hennigsdorf", "Heppenheim", "Herbolzheim",
                    "Herborn", "Herbrechtingen", "Herbstein", "Herdecke", "Herdorf", "Herford", "Heringen/Helme", "Heringen ", "Hermeskeil", "Hermsdorf",
                    "Herne", "Herrenberg", "Herrieden", "Herrnhut", "Hersbruck", "Herten", "Herzberg am Harz", "Herzberg", "Herzogenaurach", "Herzogenrath",
                    "Hessisch Lichtenau", "Hessisch Oldendorf", "Hettingen", "Hettstedt", "Heubach", "Heusenstamm", "Hilchenbach", "Hildburghausen", "Hilden", "Hildesheim",
                    "Hillesheim", "Hilpoltstein", "Hirschau", "Hirschberg", "Hirschhorn", "Hitzacker", "Hochheim am Main", "Höchstadt an der Aisch", "Höchstädt an der Donau", "Hockenheim",
                    "Hof", "Hofgeismar", "Hofheim am Taunus", "Hofheim in Unterfranken", "Hohenberg an der Eger", "Hohenleuben", "Hohenmölsen", "Hohen Neuendorf", "Hohenstein-Ernstthal", "Hohnstein",
                    "Höhr-Grenzhausen", "Hollfeld", "Holzgerlingen", "Holzminden", "Homberg", "Homberg", "Homburg", "Horb am Neckar", "Hornbach", "Horn-Bad Meinberg",
                    "Hornberg", "Hornburg", "Hörstel", "Horstmar", "Höxter", "Hoya", "Hoyerswerda", "Hoym", "Hückelhoven", "Hückeswagen",
                    "Hüfingen", "Hünfeld", "Hungen", "Hürth", "Husum ", "Ibbenbüren", "Ichenhausen", "Idar-Oberstein", "Idstein", "Illertissen",
                    "Ilmenau", "Ilsenburg", "Ilshofen", "Immenhausen", "Immenstadt im Allgäu", "Ingelfingen", "Ingelheim am Rhein", "Ingolstadt", "Iphofen", "Iserlohn",
                    "Isny im Allgäu", "Isselburg", "Itzehoe", "Jarmen", "Jena", "Jerichow", "Jessen", "Jeßnitz", "Jever", "Joachimsthal",
                    "Johanngeorgenstadt", "Jöhstadt", "Jülich", "Jüterbog ", "Kaarst", "Kahla", "Kaisersesch", "Kaiserslautern", "Kalbe", "Kalkar",
                    "Kaltenkirchen", "Kaltennordheim", "Kamen", "Kamenz", "Kamp-Lintfort", "Kandel", "Kandern", "Kappeln", "Karben", "Karlsruhe",
                    "Karlstadt", "Kassel", "Kastellaun", "Katzenelnbogen", "Kaub", "Kaufbeuren", "Kehl", "Kelbra", "Kelheim", "Kelkheim",
                    "Kellinghusen", "Kelsterbach", "Kemberg", "Kemnath", "Kempen", "Kempten", "Kenzingen", "Kerpen", "Ketzin", "Kevelaer",
                    "Kiel", "Kierspe", "Kindelbrück", "Kirchberg", "Kirchberg an der Jagst", "Kirchberg", "Kirchen", "Kirchenlamitz", "Kirchhain", "Kirchheimbolanden",
                    "Kirchheim unter Teck", "Kirn", "Kirtorf", "Kitzingen", "Kitzscher", "Kleve", "Klingenberg am Main", "Klingenthal/Sa.", "Klötze", "Klütz",
                    "Knittlingen", "Koblenz", "Kohren-Sahlis", "Kolbermoor", "Kölleda", "Köln", "Königsberg in Bayern", "Königsbrück", "Königsbrunn", "Königsee",
                    "Königslutter am Elm", "Königstein im Taunus", "Königstein", "Königswinter", "Königs Wusterhausen", "Könnern", "Konstanz", "Konz", "Korbach", "Korntal-Münchingen",
                    "Kornwestheim", "Korschenbroich", "Köthen", "Kraichtal", "Krakow am See", "Kranichfeld", "Krautheim", "Krefeld", "Kremmen", "Krempe",
                    "Kreuztal", "Kronach", "Kronberg im Taunus", "Kröpelin", "Kroppenstedt", "Krumbach ", "Kühlungsborn", "Kulmbach", "Külsheim", "Künzelsau",
                    "Kupferberg", "Kuppenheim", "Kusel", "Kyllburg", "Kyritz ", "Laage", "Laatzen", "Ladenburg", "Lage", "Lahnstein",
                    "Lahr/Schwarzwald", "Laichingen", "Lambrecht", "Lampertheim", "Landau an der Isar", "Landau in der Pfalz", "Landsberg am Lech", "Landsberg", "Landshut", "Landstuhl",
                    "Langelsheim", "Langen", "Langen", "Langenau", "Langenburg", "Langenfeld", "Langenhagen", "Langenselbold", "Langenzenn", "Langewiesen",
                    "Lassan", "Laubach", "Laucha an der Unstrut", "Lauchhammer", "Lauchheim", "Lauda-Königshofen", "Lauenburg/Elbe", "Lauf an der Pegnitz", "Laufen", "Laufenburg",
                    "Lauffen am Neckar", "Lauingen", "Laupheim", "Lauscha", "Lauta", "Lauter/Sa.", "Lauterbach", "Lauterecken", "Lauterstein", "Lebach",
                    "Lebus", "Leer", "Lehesten", "Lehrte", "Leichlingen", "Leimen", "Leinefelde-Worbis", "Leinfelden-Echterdingen", "Leipheim", "Leipzig",
                    "Leisnig", "Lemgo", "Lengefeld", "Lengenfeld", "Lengerich", "Lennestadt", "Lenzen", "Leonberg", "Leun", "Leuna",
                    "Leutenberg", "Leutershausen", "Leutkirch im Allgäu", "Leverkusen", "Lich", "Lichtenau", "Lichtenau", "Lichtenberg", "Lichtenfels", "Lichtenfels",
                    "Lichtenstein/Sa.", "Liebenau", "Liebenwalde", "Lieberose", "Liebstadt", "Limbach-Oberfrohna", "Limburg an der Lahn", "Lindau", "Lindau", "Linden",
                    "Lindenberg im Allgäu", "Lindenfels", "Lindow", "Lingen", "Linnich", "Linz am Rhein", "Lippstadt", "Löbau", "Löbejün", "Loburg",
                    "Löffingen", "Lohmar", "Lohne", "Löhne", "Lohr am Main", "Loitz", "Lollar", "Lommatzsch", "Löningen", "Lorch",
                    "Lorch", "Lörrach", "Lorsch", "Lößnitz", "Löwenstein", "Lübbecke", "Lübben", "Lübbenau/Spreewald", "Lübeck", "Lübtheen",
                    "Lübz", "Lüchow", "Lucka", "Luckau", "Luckenwalde", "Lüdenscheid", "Lüdinghausen", "Ludwigsburg", "Ludwigsfelde", "Ludwigshafen am Rhein",
                    "Ludwigslust", "Ludwigsstadt", "Lugau/Erzgeb.", "Lügde", "Lüneburg", "Lünen", "Lunzenau", "Lütjenburg", "Lützen", "Lychen ",
                    "Magdala", "Magdeburg", "Mahlberg", "Mainbernheim", "Mainburg", "Maintal", "Mainz", "Malchin", "Malchow", "Mannheim",
                    "Manderscheid", "Mansfeld", "Marbach am Neckar", "Marburg", "Marienberg", "Marienmünster", "Markdorf", "Markgröningen", "Märkisch Buchholz", "Markkleeberg",
                    "Markneukirchen", "Markranstädt", "Marktbreit", "Marktheidenfeld", "Marktleuthen", "Marktoberdorf", "Marktredwitz", "Marktsteft", "Marl", "Marlow",
                    "Marne", "Marsberg", "Maulbronn", "Maxhütte-Haidhof", "Mayen", "Mechernich", "Meckenheim", "Medebach", "Meerane", "Meerbusch",
                    "Meersburg", "Meinerzhagen", "Meiningen", "Meisenheim", "Meißen", "Meldorf", "Melle", "Mellrichstadt", "Melsungen", "Memmingen",
                    "Menden", "Mendig", "Mengen", "Meppen", "Merkendorf", "Merseburg", "Merzig", "Meschede", "Meßkirch", "Meßstetten",
                    "Mettmann", "Metzingen", "Meuselwitz", "Meyenburg", "Michelstadt", "Miesbach", "Miltenberg", "Mindelheim", "Minden", "Mirow",
                    "Mittenwalde", "Mitterteich", "Mittweida", "Möckern", "Möckmühl", "Moers", "Mölln", "Mönchengladbach", "Monheim am Rhein", "Monheim",
                    "Monschau", "Montabaur", "Moosburg an der Isar", "Mörfelden-Walldorf", "Moringen", "Mosbach", "Mössingen", "Mücheln", "Mügeln", "Mühlacker",
                    "Mühlberg/Elbe", "Mühldorf am Inn", "Mühlhausen/Thüringen", "Mühlheim am Main", "Mühlheim an der Donau", "Mühltroff", "Mülheim an der Ruhr", "Mülheim-Kärlich", "Müllheim", "Müllrose",
                    "Münchberg", "Müncheberg", "München", "Münchenbernsdorf", "Munderkingen", "Münnerstadt", "Münsingen", "Munster", "Münster", "Münstermaifeld",
                    "Münzenberg", "Murrhardt", "Mutzschen", "Mylau", "Nabburg", "Nagold", "Naila", "Nassau", "Nastätten", "Nauen",
                    "Naumburg", "Naumburg", "Naunhof", "Nebra", "Neckarbischofsheim", "Neckargemünd", "Neckarsteinach", "Neckarsulm", "Nerchau", "Neresheim",
                    "Netphen", "Nettetal", "Netzschkau", "Neubrandenburg", "Neubukow", "Neubulach", "Neuburg an der Donau", "Neudenau", "Neuenbürg", "Neuenburg am Rhein",
                    "Neuenhaus", "Neuenrade", "Neuenstadt am Kocher", "Neuenstein", "Neuerburg", "Neuffen", "Neugersdorf", "Neuhaus am Rennweg", "Neu-Isenburg", "Neukalen",
                    "Neukirchen", "Neukirchen-Vluyn", "Neukloster", "Neumark", "Neumarkt in der Oberpfalz", "Neumarkt-Sankt Veit", "Neumünster", "Neunburg vorm Wald", "Neunkirchen", "Neuötting",
                    "Neuruppin", "Neusalza-Spremberg", "Neusäß", "Neuss", "Neustadt an der Aisch", "Neustadt an der Donau", "Neustadt an der Waldnaab", "Neustadt am Kulm", "Neustadt am Rübenberge", "Neustadt an der Orla",
                    "Neustadt an der Weinstraße", "Neustadt bei Coburg", "Neustadt", "Neustadt-Glewe", "Neustadt", "Neustadt in Holstein", "Neustadt in Sachsen", "Neustrelitz" & Global.Microsoft.VisualBasic.ChrW(9), "Neutraubling", "Neu-Ulm",
                    "Neuwied", "Nidda", "Niddatal", "Nidderau", "Nideggen", "Niebüll", "Niedenstein", "Niederkassel", "Niedernhall", "Niederstetten",
                    "Niederstotzingen", "Nieheim", "Niemegk", "Nienburg", "Nienburg", "Niesky", "Nittenau", "Norden", "Nordenham", "Norderney",
                    "Norderstedt", "Nordhausen", "Nordhorn", "Nördlingen", "Northeim", "Nortorf", "Nossen", "Nürnberg", "Nürtingen ", "Oberasbach",
                    "Oberhausen", "Oberhof", "Oberkirch", "Oberkochen", "Oberlungwitz", "Obermoschel", "Obernburg am Main", "Oberndorf am Neckar", "Obernkirchen", "Ober-Ramstadt",
                    "Oberriexingen", "Obertshausen", "Oberursel", "Oberviechtach", "Oberweißbach/Thür. Wald", "Oberwesel", "Oberwiesenthal", "Ochsenfurt", "Ochsenhausen", "Ochtrup",
                    "Oderberg", "Oebisfelde", "Oederan", "Oelde", "Oelsnitz", "Oelsnitz/Erzgeb.", "Oer-Erkenschwick", "Oerlinghausen", "Oestrich-Winkel", "Oettingen in Bayern",
                    "Offenbach am Main", "Offenburg", "Ohrdruf", "Öhringen", "Olbernhau", "Oldenburg", "Oldenburg in Holstein", "Olfen", "Olpe", "Olsberg",
                    "Oppenau", "Oppenheim", "Oranienbaum", "Oranienburg", "Orlamünde", "Ornbau", "Ortenberg", "Ortrand", "Oschatz", "Oschersleben",
                    "Osnabrück", "Osterburg", "Osterburken", "Osterfeld", "Osterhofen", "Osterholz-Scharmbeck", "Osterode am Harz", "Osterwieck", "Ostfildern", "Ostheim vor der Rhön",
                    "Osthofen", "Östringen", "Ostritz", "Otterberg", "Otterndorf", "Ottweiler", "Overath", "Owen ", "Paderborn", "Papenburg",
                    "Pappenheim", "Parchim", "Parsberg", "Pasewalk", "Passau", "Pattensen", "Pausa/Vogtl.", "Pegau", "Pegnitz", "Peine",
                    "Peitz", "Penig", "Penkun", "Penzberg", "Penzlin", "Perleberg", "Petershagen", "Pfaffenhofen an der Ilm", "Pfarrkirchen", "Pforzheim",
                    "Pfreimd", "Pfullendorf", "Pfullingen", "Pfungstadt", "Philippsburg", "Pinneberg", "Pirmasens", "Pirna", "Plattling", "Plau am See",
                    "Plaue", "Plauen", "Plettenberg", "Pleystein", "Plochingen", "Plön", "Pocking", "Pohlheim", "Polch", "Porta Westfalica",
                    "Pößneck", "Potsdam", "Pottenstein", "Preetz", "Premnitz", "Prenzlau", "Pressath", "Prettin", "Pretzsch", "Preußisch Oldendorf",
                    "Prichsenstadt", "Pritzwalk", "Prüm", "Pulheim", "Pulsnitz", "Putbus", "Putlitz", "Püttlingen ", "Quakenbrück", "Quedlinburg" & Global.Microsoft.VisualBasic.ChrW(9),
                    "Querfurt" & Global.Microsoft.VisualBasic.ChrW(9), "Quickborn ", "Rabenau", "Radeberg", "Radebeul", "Radeburg", "Radegast", "Radevormwald", "Radolfzell am Bodensee", "Raguhn",
                    "Rahden", "Rain", "Ramstein-Miesenbach", "Ranis", "Ransbach-Baumbach", "Rastatt", "Rastenberg", "Rathenow", "Ratingen", "Ratzeburg",
                    "Rauenberg", "Raunheim", "Rauschenberg", "Ravensburg", "Ravenstein", "Recklinghausen", "Rees", "Regen", "Regensburg", "Regis-Breitingen",
                    "Rehau", "Rehburg-Loccum", "Rehna", "Reichelsheim", "Reichenbach im Vogtland", "Reichenbach/O.L.", "Reinbek", "Reinfeld", "Reinheim", "Remagen",
                    "Remda-Teichel", "Remscheid", "Remseck am Neckar", "Renchen", "Rendsburg", "Rennerod", "Renningen", "Rerik", "Rethem", "Reutlingen",
                    "Rheda-Wiedenbrück", "Rhede", "Rheinau", "Rheinbach", "Rheinberg", "Rheine", "Rheinfelden", "Rheinsberg", "Rheinstetten", "Rhens",
                    "Rhinow", "Ribnitz-Damgarten", "Richtenberg", "Riedenburg", "Riedlingen", "Rieneck", "Riesa", "Rietberg", "Rinteln", "Röbel/Müritz",
                    "Rochlitz", "Rockenhausen", "Rodalben", "Rodenberg", "Rödental", "Rödermark", "Rodewisch", "Rodgau", "Roding", "Römhild",
                    "Romrod", "Ronneburg", "Ronnenberg", "Rosbach vor der Höhe", "Rosenfeld", "Rosenheim", "Rosenthal", "Rösrath", "Roßlau", "Roßleben",
                    "Roßwein", "Rostock", "Rotenburg an der Fulda", "Rotenburg", "Roth", "Rötha", "Röthenbach an der Pegnitz", "Rothenburg/O.L.", "Rothenburg ob der Tauber", "Rothenfels",
                    "Rottenburg am Neckar", "Rottenburg a.d.Laaber", "Röttingen", "Rottweil", "Rötz", "Rüdesheim am Rhein", "Rudolstadt", "Ruhla", "Ruhland", "Runkel",
                    "Rüsselsheim", "Rüthen ", "Saalburg-Ebersdorf", "Saalfeld/Saale", "Saarbrücken", "Saarburg", "Saarlouis", "Sachsenhagen", "Sachsenheim", "Salzgitter",
                    "Salzkotten", "Salzwedel", "Sandau", "Sandersleben", "Sangerhausen", "Sankt Andreasberg", "Sankt Augustin", "Sankt Goar", "Sankt Goarshausen", "Sarstedt",
                    "Sassenberg", "Sassnitz", "Sayda", "Schafstädt", "Schalkau", "Schauenstein", "Scheer", "Scheibenberg", "Scheinfeld", "Schelklingen",
                    "Schenefeld", "Scheßlitz", "Schieder-Schwalenberg", "Schifferstadt", "Schildau", "Schillingsfürst", "Schiltach", "Schirgiswalde", "Schkeuditz", "Schkölen",
                    "Schleiden", "Schleiz", "Schleswig", "Schlettau", "Schleusingen", "Schlieben", "Schlitz", "Schloß Holte-Stukenbrock", "Schlotheim", "Schlüchtern",
                    "Schlüsselfeld", "Schmalkalden", "Schmallenberg", "Schmölln", "Schnackenburg", "Schnaittenbach", "Schneeberg", "Schneverdingen", "Schömberg", "Schönau",
                    "Schönau im Schwarzwald", "Schönberg", "Schönebeck", "Schöneck/Vogtl.", "Schönewalde", "Schongau", "Schöningen", "Schönsee", "Schönwald" & Global.Microsoft.VisualBasic.ChrW(9), "Schopfheim",
                    "Schöppenstedt", "Schorndorf", "Schortens", "Schotten", "Schramberg", "Schraplau", "Schriesheim", "Schrobenhausen", "Schrozberg", "Schüttorf",
                    "Schwaan", "Schwabach", "Schwäbisch Gmünd", "Schwäbisch Hall", "Schwabmünchen", "Schwaigern", "Schwalbach am Taunus", "Schwalmstadt", "Schwandorf", "Schwanebeck",
                    "Schwarzenbach am Wald", "Schwarzenbach an der Saale", "Schwarzenbek", "Schwarzenberg/Erzgeb.", "Schwarzenborn", "Schwarzheide", "Schwedt/Oder", "Schweich", "Schweinfurt", "Schwelm",
                    "Schwerin", "Schwerte", "Schwetzingen", "Sebnitz", "Seehausen", "Seehausen", "Seelow", "Seelze", "Seesen", "Sehnde",
                    "Seifhennersdorf", "Selb", "Selbitz", "Seligenstadt", "Selm", "Selters", "Senden", "Sendenhorst", "Senftenberg", "Seßlach",
                    "Siegburg", "Siegen", "Sigmaringen", "Simbach am Inn", "Simmern/ Hunsrück", "Sindelfingen", "Singen", "Sinsheim", "Sinzig", "Soest",
                    "Solingen", "Solms", "Soltau", "Sömmerda", "Sondershausen", "Sonneberg" & Global.Microsoft.VisualBasic.ChrW(9), "Sonnewalde", "Sonthofen", "Sontra", "Spaichingen",
                    "Spalt", "Spangenberg", "Spenge", "Speyer", "Spremberg", "Springe", "Sprockhövel", "Stade", "Stadtallendorf", "Stadthagen",
                    "Stadtilm", "Stadtlengsfeld", "Stadtlohn", "Stadtoldendorf", "Stadtprozelten", "Stadtroda", "Stadtsteinach", "Stadt Wehlen", "Starnberg", "Staßfurt",
                    "Staufen im Breisgau", "Staufenberg", "Stavenhagen", "St. Blasien", "Stein", "Steinach", "Steinau an der Straße", "Steinbach-Hallenberg", "Steinbach", "Steinfurt",
                    "Steinheim an der Murr", "Steinheim", "Stendal", "Sternberg", "St. Ingbert", "St. Georgen im Schwarzwald", "Stockach", "Stolberg", "Stolberg", "Stollberg/Erzgeb.",
                    "Stolpen", "Storkow", "Stößen", "Straelen", "Stralsund", "Strasburg ", "Straubing", "Strausberg", "Strehla", "Stromberg",
                    "Stühlingen", "Stutensee", "Stuttgart", "St. Wendel", "Suhl", "Sulingen", "Sulz am Neckar", "Sulzbach/Saar", "Sulzbach-Rosenberg", "Sulzburg",
                    "Sundern (Sauerland)", "Süßen", "Syke ", "Tambach-Dietharz/Thür. Wald", "Tangerhütte", "Tangermünde", "Tann ", "Tanna", "Tauberbischofsheim", "Taucha",
                    "Taunusstein", "Tecklenburg", "Tegernsee", "Telgte", "Teltow", "Templin", "Tengen", "Tessin", "Teterow", "Tettnang",
                    "Teublitz", "Teuchern", "Teupitz" & Global.Microsoft.VisualBasic.ChrW(9), "Teuschnitz", "Thale", "Thalheim/Erzgeb.", "Thannhausen", "Tharandt", "Themar", "Thum",
                    "Tirschenreuth", "Titisee-Neustadt", "Tittmoning", "Todtnau", "Töging am Inn", "Tönisvorst", "Tönning", "Torgau", "Torgelow", "Tornesch",
                    "Traben-Trarbach", "Traunreut", "Traunstein", "Trebbin", "Trebsen/Mulde", "Treffurt", "Trendelburg", "Treuchtlingen", "Treuen", "Treuenbrietzen",
                    "Triberg im Schwarzwald", "Tribsees", "Trier", "Triptis", "Trochtelfingen", "Troisdorf", "Trossingen", "Trostberg", "Tübingen", "Tuttlingen",
                    "Twistringen ", "Übach-Palenberg", "Überlingen", "Uebigau-Wahrenbrück", "Ueckermünde", "Uelzen", "Uetersen", "Uffenheim", "Uhingen", "Ulm",
                    "Ulrichstein", "Ummerstadt", "Unkel", "Unna", "Unterschleißheim", "Usedom", "Usingen", "Uslar ", "Vacha", "Vaihingen an der Enz",
                    "Vallendar", "Varel", "Vechta", "Velbert", "Velburg", "Velden", "Vellberg", "Vellmar", "Velten", "Verden" & Global.Microsoft.VisualBasic.ChrW(9),
                    "Veringenstadt", "Versmold", "Vetschau/Spreewald", "Viechtach", "Vienenburg", "Viernheim", "Viersen", "Villingen-Schwenningen", "Vilsbiburg", "Vilseck",
                    "Vilshofen an der Donau", "Visselhövede", "Vlotho", "Voerde", "Vogtsburg im Kaiserstuhl", "Vohburg an der Donau", "Vohenstrauß", "Vöhrenbach", "Vöhringen", "Volkach",
                    "Völklingen", "Volkmarsen", "Vreden ", "Wachenheim an der Weinstraße", "Wächtersbach", "Wadern", "Waghäusel", "Wahlstedt", "Waiblingen", "Waibstadt",
                    "Waischenfeld", "Waldbröl", "Waldeck", "Waldenbuch", "Waldenburg", "Waldenburg", "Waldershof", "Waldheim", "Waldkappel", "Waldkirch",
                    "Waldkirchen", "Waldkraiburg", "Waldmünchen", "Waldsassen", "Waldshut-Tiengen", "Walldorf", "Walldürn", "Wallenfels", "Walsrode", "Waltershausen",
                    "Waltrop", "Wanfried", "Wangen im Allgäu", "Wanzleben", "Warburg", "Waren", "Warendorf", "Warin", "Warstein", "Wassenberg",
                    "Wasserburg am Inn", "Wassertrüdingen", "Wasungen", "Wedel", "Weener", "Wegberg", "Wegeleben", "Wehr", "Weida", "Weiden in der Oberpfalz",
                    "Weikersheim", "Weil am Rhein", "Weilburg", "Weil der Stadt", "Weilheim an der Teck", "Weilheim in Oberbayern", "Weimar", "Weingarten", "Weinheim", "Weinsberg",
                    "Weinstadt", "Weismain", "Weißenberg", "Weißenburg in Bayern", "Weißenfels", "Weißenhorn", "Weißensee", "Weißenstadt", "Weißenthurm", "Weißwasser/O.L.",
                    "Weiterstadt", "Welzheim", "Welzow", "Wemding", "Wendlingen am Neckar", "Werben", "Werdau", "Werder", "Werdohl", "Werl",
                    "Wermelskirchen", "Wernau", "Werne", "Werneuchen", "Wernigerode", "Wertheim", "Werther", "Wertingen", "Wesel", "Wesenberg",
                    "Wesselburen", "Wesseling", "Westerburg", "Westerland", "Westerstede", "Wetter", "Wetter", "Wettin", "Wetzlar", "Widdern",
                    "Wiehe", "Wiehl", "Wiesbaden", "Wiesmoor", "Wiesensteig", "Wiesloch", "Wildberg", "Wildemann", "Wildenfels", "Wildeshausen",
                    "Wilhelmshaven", "Wilkau-Haßlau", "Willebadessen", "Willich", "Wilsdruff", "Wilster", "Wilthen", "Windischeschenbach", "Windsbach", "Winnenden",
                    "Winsen", "Winterberg", "Wipperfürth", "Wirges", "Wismar", "Wissen", "Witten", "Wittenberg", "Wittenberge", "Wittenburg",
                    "Wittichenau", "Wittlich", "Wittingen", "Wittmund", "Wittstock/Dosse", "Witzenhausen", "Woldegk", "Wolfach", "Wolfen", "Wolfenbüttel",
                    "Wolfhagen", "Wolframs-Eschenbach", "Wolfratshausen", "Wolfsburg", "Wolfstein", "Wolgast", "Wolkenstein", "Wolmirstedt", "Wörlitz", "Worms",
                    "Wörth am Rhein", "Wörth an der Donau", "Wörth am Main", "Wriezen", "Wülfrath", "Wunsiedel", "Wunstorf", "Wuppertal", "Würselen", "Wurzbach",
                    "Würzburg", "Wurzen", "Wustrow", "Wyk auf Föhr ", "Xanten", "Zahna", "Zarrentin am Schaalsee", "Zehdenick", "Zeil am Main", "Zeitz",
                    "Zell am Harmersbach", "Zell im Wiesental", "Zell", "Zella-Mehlis", "Zerbst", "Zeulenroda-Triebes", "Zeven", "Ziegenrück", "Zierenberg", "Ziesar",
                    "Zirndorf", "Zittau", "Zöblitz", "Zörbig" & Global.Microsoft.VisualBasic.ChrW(9), "Zossen", "Zschopau", "Zülpich", "Zweibrücken", "Zwenkau", "Zwickau",
                    "Zwiesel", "Zwingenberg", "Zwönitz "})
        Me.txtGeoAdresse.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.txtGeoAdresse.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.CustomSource
        '
        '
        '
        Me.txtGeoAdresse.Border.Class = "TextBoxBorder"
        Me.txtGeoAdresse.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtGeoAdresse.DisabledBackColor = System.Drawing.Color.White
        Me.txtGeoAdresse.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtGeoAdresse, True)
        Me.txtGeoAdresse.Location = New System.Drawing.Point(9, 224)
        Me.txtGeoAdresse.Name = "txtGeoAdresse"
        Me.txtGeoAdresse.PreventEnterBeep = True
        Me.txtGeoAdresse.Size = New System.Drawing.Size(216, 20)
        Me.txtGeoAdresse.TabIndex = 32
        '
        '
        '
        Me.txtGeoAdresse.WatermarkText = "Bsp.: Musterstr. 5, 33333 Musterhausen"
        '
        'LabelX15
        '
        Me.LabelX15.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LabelX15.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.LabelX15.Location = New System.Drawing.Point(71, 71)
        Me.LabelX15.Name = "LabelX15"
        Me.LabelX15.Size = New System.Drawing.Size(155, 147)
        Me.LabelX15.TabIndex = 31
        Me.LabelX15.Text = resources.GetString("LabelX15.Text")
        Me.LabelX15.TextLineAlignment = System.Drawing.StringAlignment.Near
        Me.LabelX15.WordWrap = True
        '
        'ReflectionLabel5
        '
        Me.ReflectionLabel5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionLabel5.Location = New System.Drawing.Point(70, 27)
        Me.ReflectionLabel5.Name = "ReflectionLabel5"
        Me.ReflectionLabel5.Size = New System.Drawing.Size(144, 38)
        Me.ReflectionLabel5.TabIndex = 30
        Me.ReflectionLabel5.Text = "<b><font size=""+6""><font color=""#B02B2C"">Geo</font></font></b>"
        '
        'ReflectionImage5
        '
        Me.ReflectionImage5.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ReflectionImage5.BackgroundStyle.TextAlignment = DevComponents.DotNetBar.eStyleTextAlignment.Center
        Me.ReflectionImage5.Image = CType(resources.GetObject("ReflectionImage5.Image"), System.Drawing.Image)
        Me.ReflectionImage5.Location = New System.Drawing.Point(9, 8)
        Me.ReflectionImage5.Name = "ReflectionImage5"
        Me.ReflectionImage5.Size = New System.Drawing.Size(61, 105)
        Me.ReflectionImage5.TabIndex = 29
        '
        'ButtonItem28
        '
        Me.ButtonItem28.Image = CType(resources.GetObject("ButtonItem28.Image"), System.Drawing.Image)
        Me.ButtonItem28.ImageFixedSize = New System.Drawing.Size(16, 16)
        Me.ButtonItem28.Name = "ButtonItem28"
        Me.ButtonItem28.OptionGroup = "navBar"
        Me.ButtonItem28.Text = "Geo-Daten"
        Me.ButtonItem28.Tooltip = "Geo-Daten"
        '
        'NavigationPanePanel12
        '
        '
        '
        '
        Me.NavigationPanePanel12.AutoScroll = True
        Me.NavigationPanePanel12.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.NavigationPanePanel12.Controls.Add(Me.SuperTabControl1)
        Me.NavigationPanePanel12.Controls.Add(Me.LabelX21)
        Me.NavigationPanePanel12.Controls.Add(Me.ReflectionLabel7)
        Me.NavigationPanePanel12.Controls.Add(Me.ReflectionImage7)
        '
        '
        '
        Me.NavigationPanePanel12.DisabledBackColor = System.Drawing.Color.Empty
        Me.NavigationPanePanel12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavigationPanePanel12.Location = New System.Drawing.Point(0, 0)
        Me.NavigationPanePanel12.Name = "NavigationPanePanel12"
        Me.NavigationPanePanel12.ParentItem = Me.ButtonItem29
        Me.NavigationPanePanel12.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.NavigationPanePanel12.Size = New System.Drawing.Size(238, 556)
        '
        '
        '
        Me.NavigationPanePanel12.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.NavigationPanePanel12.Style.BackColor1.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.NavigationPanePanel12.Style.BorderColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBorder
        Me.NavigationPanePanel12.Style.ForeColor.ColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelText
        Me.NavigationPanePanel12.Style.GradientAngle = 90
        Me.NavigationPanePanel12.TabIndex = 60
        '
        'SuperTabControl1
        '
        Me.SuperTabControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SuperTabControl1.BackColor = System.Drawing.Color.Transparent
        Me.SuperTabControl1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        '
        '
        '
        Me.SuperTabControl1.ControlBox.CloseBox.Name = ""
        '
        '
        '
        Me.SuperTabControl1.ControlBox.MenuBox.Name = ""
        Me.SuperTabControl1.ControlBox.MenuBox.Visible = False
        Me.SuperTabControl1.ControlBox.Name = ""
        Me.SuperTabControl1.ControlBox.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabControl1.ControlBox.MenuBox, Me.SuperTabControl1.ControlBox.CloseBox})
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Location = New System.Drawing.Point(13, 207)
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.ReorderTabsEnabled = True
        Me.SuperTabControl1.SelectedTabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.Size = New System.Drawing.Size(213, 323)
        Me.SuperTabControl1.TabFont = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SuperTabControl1.TabIndex = 40
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3})
        SuperTabLinearGradientColorTable1.AdaptiveGradient = New System.Nullable(Of Boolean)(False)
        SuperTabColorTable1.Background = SuperTabLinearGradientColorTable1
        Me.SuperTabControl1.TabStripColor = SuperTabColorTable1
        Me.SuperTabControl1.TabStyle = DevComponents.DotNetBar.eSuperTabStyle.OneNote2007
        Me.SuperTabControl1.Text = "SuperTabControl1"
        '
        'SuperTabControlPanel1
        '
        Me.SuperTabControlPanel1.Controls.Add(Me.txtPPBetrag)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonX13)
        Me.SuperTabControlPanel1.Controls.Add(Me.ButtonX12)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtPPAccount)
        Me.SuperTabControlPanel1.Controls.Add(Me.comWaehrung)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtPPArtikelNr)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtPPArtikel)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Location = New System.Drawing.Point(0, 33)
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.Size = New System.Drawing.Size(213, 290)
        Me.SuperTabControlPanel1.TabIndex = 1
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        '
        'txtPPBetrag
        '
        Me.txtPPBetrag.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        '
        '
        '
        Me.txtPPBetrag.Border.Class = "TextBoxBorder"
        Me.txtPPBetrag.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtPPBetrag.FocusHighlightEnabled = True
        Me.Highlighter1.SetHighlightOnFocus(Me.txtPPBetrag, True)
        Me.txtPPBetrag.Location = New System.Drawing.Point(12, 81)
        Me.txtPPBetrag.Name = "txtPPBetrag"
        Me.txtPPBetrag.PreventEnterBeep = True
        Me.txtPPBetrag.Size = New System.Drawing.Size(107, 20)
        Me.txtPPBetrag.TabIndex = 45
        Me.txtPPBetrag.WatermarkText = "Betrag"
        '
        'ButtonX13
        '
        Me.ButtonX13.AccessibleRole = System.Windows.Forms.AccessibleRole.PushButton
        Me.ButtonX13.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ButtonX13.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX13.Enabled = False
        Me.ButtonX13.Location = New System.Drawing.Point(17, 237)
        Me.ButtonX13.Name = "ButtonX13"
        Me.ButtonX13.Size = New System.Drawing.Size(181, 40)
        Me.ButtonX13.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX13.TabIndex = 49
    End Sub

End Class
