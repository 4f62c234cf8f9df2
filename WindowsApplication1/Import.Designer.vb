<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Import

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Importieren = New System.Windows.Forms.Button()
        Me.Reorg = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.bsToernname = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsToernverwaltung = New WindowsApplication1.ToernverwaltungDataSet()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.Toernbezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bootsname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Charterfirma = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Agentur = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NeuerWert = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ergebnis = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Zuname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Vorname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VZname = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.toernnr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AlterersterToern = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ReisepassNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GebDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GebOrt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Funk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Segelschein = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nationalitaet = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Reihenfolge = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SegelscheinDatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SegelscheinVerband = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsCrewAdressenE = New System.Windows.Forms.BindingSource(Me.components)
        Me.dsExport = New WindowsApplication1.ExportDataSet()
        Me.bsBootE = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCharterE = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsAgenturE = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTCE = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsBoot = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCharter = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsAgentur = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsCrewAdressen = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTC = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsToernKalkulation = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsBootKalkulation = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsTemp = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBoot = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootTableAdapter()
        Me.taToernname = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernnameTableAdapter()
        Me.taCharter = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.CharterTableAdapter()
        Me.taCrewAdressen = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.CrewAdressenTableAdapter()
        Me.taTC = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.TCTableAdapter()
        Me.taAgentur = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.AgenturTableAdapter()
        Me.taToernKalkulation = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernKalkulationTableAdapter()
        Me.taBootKalkulation = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootKalkulationTableAdapter()
        Me.taTemp = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.TempTableAdapter()
        CType(Me.bsToernname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsToernverwaltung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCrewAdressenE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBootE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCharterE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAgenturE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTCE, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBoot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCharter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAgentur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCrewAdressen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsToernKalkulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBootKalkulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Importieren
        '
        Me.Importieren.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Importieren.Location = New System.Drawing.Point(12, 12)
        Me.Importieren.Name = "Importieren"
        Me.Importieren.Size = New System.Drawing.Size(138, 30)
        Me.Importieren.TabIndex = 0
        Me.Importieren.Text = "Import starten"
        Me.Importieren.UseVisualStyleBackColor = True
        '
        'Reorg
        '
        Me.Reorg.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reorg.Location = New System.Drawing.Point(160, 12)
        Me.Reorg.Name = "Reorg"
        Me.Reorg.Size = New System.Drawing.Size(100, 30)
        Me.Reorg.TabIndex = 1
        Me.Reorg.Text = "Reorg"
        Me.Reorg.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(270, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(100, 30)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Drucken"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Blue
        Me.Label5.Location = New System.Drawing.Point(385, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(0, 16)
        Me.Label5.TabIndex = 3
        '
        'TextBox15
        '
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsToernname, "ID", True))
        Me.TextBox15.Location = New System.Drawing.Point(880, 17)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.ReadOnly = True
        Me.TextBox15.Size = New System.Drawing.Size(50, 20)
        Me.TextBox15.TabIndex = 4
        Me.TextBox15.TabStop = False
        '
        'bsToernname
        '
        Me.bsToernname.DataMember = "Toernname"
        Me.bsToernname.DataSource = Me.dsToernverwaltung
        '
        'dsToernverwaltung
        '
        Me.dsToernverwaltung.DataSetName = "ToernverwaltungDataSet"
        Me.dsToernverwaltung.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TextBox16
        '
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsToernname, "IDToern", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox16.DataBindings("Text").ControlUpdateMode = System.Windows.Forms.ControlUpdateMode.Never
        Me.TextBox16.Location = New System.Drawing.Point(938, 17)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(50, 20)
        Me.TextBox16.TabIndex = 5
        Me.TextBox16.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 56)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(250, 20)
        Me.TextBox1.TabIndex = 6
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(280, 59)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "alter Wert"
        Me.Label2.Visible = False
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(345, 56)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(260, 20)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(625, 59)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(60, 13)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "neuer Wert"
        Me.Label3.Visible = False
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(695, 56)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(293, 20)
        Me.TextBox3.TabIndex = 10
        Me.TextBox3.Visible = False
        '
        'DataGridView3
        '
        Me.DataGridView3.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Toernbezeichnung, Me.Bootsname, Me.Charterfirma, Me.ID, Me.Agentur, Me.NeuerWert, Me.Ergebnis})
        Me.DataGridView3.Location = New System.Drawing.Point(12, 90)
        Me.DataGridView3.Name = "DataGridView3"
        Me.DataGridView3.Size = New System.Drawing.Size(976, 330)
        Me.DataGridView3.TabIndex = 11
        '
        'Toernbezeichnung
        '
        Me.Toernbezeichnung.HeaderText = "Törn"
        Me.Toernbezeichnung.Name = "Toernbezeichnung"
        Me.Toernbezeichnung.Width = 150
        '
        'Bootsname
        '
        Me.Bootsname.HeaderText = "Boot"
        Me.Bootsname.Name = "Bootsname"
        Me.Bootsname.Width = 130
        '
        'Charterfirma
        '
        Me.Charterfirma.HeaderText = "Charterfirma"
        Me.Charterfirma.Name = "Charterfirma"
        Me.Charterfirma.Width = 130
        '
        'ID
        '
        Me.ID.HeaderText = "Crew / ID"
        Me.ID.Name = "ID"
        Me.ID.Width = 120
        '
        'Agentur
        '
        Me.Agentur.HeaderText = "Agentur"
        Me.Agentur.Name = "Agentur"
        Me.Agentur.Width = 120
        '
        'NeuerWert
        '
        Me.NeuerWert.HeaderText = "neuer Wert"
        Me.NeuerWert.Name = "NeuerWert"
        Me.NeuerWert.Width = 150
        '
        'Ergebnis
        '
        Me.Ergebnis.HeaderText = "Ergebnis"
        Me.Ergebnis.Name = "Ergebnis"
        Me.Ergebnis.Width = 150
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Zuname, Me.Vorname, Me.VZname, Me.toernnr, Me.AlterersterToern, Me.ReisepassNr, Me.GebDatum, Me.GebOrt, Me.Funk, Me.Segelschein, Me.nationalitaet, Me.Reihenfolge, Me.SegelscheinDatum, Me.SegelscheinVerband})
        Me.DataGridView1.DataSource = Me.bsCrewAdressenE
        Me.DataGridView1.Location = New System.Drawing.Point(12, 430)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(976, 208)
        Me.DataGridView1.TabIndex = 12
        '
        'Zuname
        '
        Me.Zuname.DataPropertyName = "Zuname"
        Me.Zuname.HeaderText = "Zuname"
        Me.Zuname.Name = "Zuname"
        '
        'Vorname
        '
        Me.Vorname.DataPropertyName = "Vorname"
        Me.Vorname.HeaderText = "Vorname"
        Me.Vorname.Name = "Vorname"
        '
        'VZname
        '
        Me.VZname.DataPropertyName = "VZname"
        Me.VZname.HeaderText = "VZname"
        Me.VZname.Name = "VZname"
        '
        'toernnr
        '
        Me.toernnr.DataPropertyName = "toernnr"
        Me.toernnr.HeaderText = "toernnr"
        Me.toernnr.Name = "toernnr"
        '
        'AlterersterToern
        '
        Me.AlterersterToern.DataPropertyName = "AlterersterToern"
        Me.AlterersterToern.HeaderText = "AlterersterToern"
        Me.AlterersterToern.Name = "AlterersterToern"
        '
        'ReisepassNr
        '
        Me.ReisepassNr.DataPropertyName = "ReisepassNr"
        Me.ReisepassNr.HeaderText = "ReisepassNr"
        Me.ReisepassNr.Name = "ReisepassNr"
        '
        'GebDatum
        '
        Me.GebDatum.DataPropertyName = "GebDatum"
        Me.GebDatum.HeaderText = "GebDatum"
        Me.GebDatum.Name = "GebDatum"
        '
        'GebOrt
        '
        Me.GebOrt.DataPropertyName = "GebOrt"
        Me.GebOrt.HeaderText = "GebOrt"
        Me.GebOrt.Name = "GebOrt"
        '
        'Funk
        '
        Me.Funk.DataPropertyName = "Funk"
        Me.Funk.HeaderText = "Funk"
        Me.Funk.Name = "Funk"
        '
        'Segelschein
        '
        Me.Segelschein.DataPropertyName = "Segelschein"
        Me.Segelschein.HeaderText = "Segelschein"
        Me.Segelschein.Name = "Segelschein"
        '
        'nationalitaet
        '
        Me.nationalitaet.DataPropertyName = "nationalitaet"
        Me.nationalitaet.HeaderText = "nationalitaet"
        Me.nationalitaet.Name = "nationalitaet"
        '
        'Reihenfolge
        '
        Me.Reihenfolge.DataPropertyName = "Reihenfolge"
        Me.Reihenfolge.HeaderText = "Reihenfolge"
        Me.Reihenfolge.Name = "Reihenfolge"
        '
        'SegelscheinDatum
        '
        Me.SegelscheinDatum.DataPropertyName = "SegelscheinDatum"
        Me.SegelscheinDatum.HeaderText = "SegelscheinDatum"
        Me.SegelscheinDatum.Name = "SegelscheinDatum"
        '
        'SegelscheinVerband
        '
        Me.SegelscheinVerband.DataPropertyName = "SegelscheinVerband"
        Me.SegelscheinVerband.HeaderText = "SegelscheinVerband"
        Me.SegelscheinVerband.Name = "SegelscheinVerband"
        '
        'bsCrewAdressenE
        '
        Me.bsCrewAdressenE.DataMember = "CrewAdressenE"
        Me.bsCrewAdressenE.DataSource = Me.dsExport
        '
        'dsExport
        '
        Me.dsExport.DataSetName = "ExportDataSet"
        Me.dsExport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsBootE
        '
        Me.bsBootE.DataMember = "BootE"
        Me.bsBootE.DataSource = Me.dsExport
        '
        'bsCharterE
        '
        Me.bsCharterE.DataMember = "CharterE"
        Me.bsCharterE.DataSource = Me.dsExport
        '
        'bsAgenturE
        '
        Me.bsAgenturE.DataMember = "AgenturE"
        Me.bsAgenturE.DataSource = Me.dsExport
        '
        'bsTCE
        '
        Me.bsTCE.DataMember = "TCE"
        Me.bsTCE.DataSource = Me.dsExport
        '
        'bsBoot
        '
        Me.bsBoot.DataMember = "Boot"
        Me.bsBoot.DataSource = Me.dsToernverwaltung
        '
        'bsCharter
        '
        Me.bsCharter.DataMember = "Charter"
        Me.bsCharter.DataSource = Me.dsToernverwaltung
        '
        'bsAgentur
        '
        Me.bsAgentur.DataMember = "Agentur"
        Me.bsAgentur.DataSource = Me.dsToernverwaltung
        '
        'bsCrewAdressen
        '
        Me.bsCrewAdressen.DataMember = "CrewAdressen"
        Me.bsCrewAdressen.DataSource = Me.dsToernverwaltung
        '
        'bsTC
        '
        Me.bsTC.DataMember = "TC"
        Me.bsTC.DataSource = Me.dsToernverwaltung
        '
        'bsToernKalkulation
        '
        Me.bsToernKalkulation.DataMember = "ToernKalkulation"
        Me.bsToernKalkulation.DataSource = Me.dsToernverwaltung
        '
        'bsBootKalkulation
        '
        Me.bsBootKalkulation.DataMember = "BootKalkulation"
        Me.bsBootKalkulation.DataSource = Me.dsToernverwaltung
        '
        'bsTemp
        '
        Me.bsTemp.DataMember = "Temp"
        Me.bsTemp.DataSource = Me.dsToernverwaltung
        '
        'taBoot
        '
        Me.taBoot.ClearBeforeFill = True
        '
        'taToernname
        '
        Me.taToernname.ClearBeforeFill = True
        '
        'taCharter
        '
        Me.taCharter.ClearBeforeFill = True
        '
        'taCrewAdressen
        '
        Me.taCrewAdressen.ClearBeforeFill = True
        '
        'taTC
        '
        Me.taTC.ClearBeforeFill = True
        '
        'taAgentur
        '
        Me.taAgentur.ClearBeforeFill = True
        '
        'taToernKalkulation
        '
        Me.taToernKalkulation.ClearBeforeFill = True
        '
        'taBootKalkulation
        '
        Me.taBootKalkulation.ClearBeforeFill = True
        '
        'taTemp
        '
        Me.taTemp.ClearBeforeFill = True
        '
        'Import
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.DataGridView3)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Reorg)
        Me.Controls.Add(Me.Importieren)
        Me.Name = "Import"
        Me.Text = "Import"
        CType(Me.bsToernname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsToernverwaltung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCrewAdressenE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBootE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCharterE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAgenturE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTCE, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBoot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCharter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAgentur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCrewAdressen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsToernKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBootKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTemp, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Importieren As System.Windows.Forms.Button
    Friend WithEvents Reorg As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Toernbezeichnung As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bootsname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Charterfirma As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NeuerWert As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Ergebnis As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
End Class
