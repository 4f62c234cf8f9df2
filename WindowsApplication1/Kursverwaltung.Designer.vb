<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Kursverwaltung
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Kursverwaltung))
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.dsAusbildung = New WindowsApplication1.dsAusbildung()
        Me.bsKontakte = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKontakte = New WindowsApplication1.AusbildungDataSetTableAdapters.KontakteTableAdapter()
        Me.bsKurse = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKurse = New WindowsApplication1.AusbildungDataSetTableAdapters.KurseTableAdapter()
        Me.bsKursmaterial = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKursmaterial = New WindowsApplication1.AusbildungDataSetTableAdapters.KursmaterialTableAdapter()
        Me.bsListbox = New System.Windows.Forms.BindingSource(Me.components)
        Me.taListbox = New WindowsApplication1.AusbildungDataSetTableAdapters.ListboxTableAdapter()
        Me.bsMaterialKurs = New System.Windows.Forms.BindingSource(Me.components)
        Me.taMaterialKurs = New WindowsApplication1.AusbildungDataSetTableAdapters.MaterialKursTableAdapter()
        Me.bsTeilnehmer = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTeilnehmer = New WindowsApplication1.AusbildungDataSetTableAdapters.TeilnehmerTableAdapter()
        Me.bsTermine = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTermine = New WindowsApplication1.AusbildungDataSetTableAdapters.TermineTableAdapter()
        Me.bsVeranstalTeilnehmer = New System.Windows.Forms.BindingSource(Me.components)
        Me.taVeranstalTeilnehmer = New WindowsApplication1.AusbildungDataSetTableAdapters.VeranstalTeilnehmerTableAdapter()
        Me.bsVeranstaltungen = New System.Windows.Forms.BindingSource(Me.components)
        Me.taVeranstaltungen = New WindowsApplication1.AusbildungDataSetTableAdapters.VeranstaltungenTableAdapter()
        Me.bsWerbemassnahme = New System.Windows.Forms.BindingSource(Me.components)
        Me.taWerbemassnahme = New WindowsApplication1.AusbildungDataSetTableAdapters.WerbemassnahmeTableAdapter()
        Me.bsStandort = New System.Windows.Forms.BindingSource(Me.components)
        Me.taStandort = New WindowsApplication1.AusbildungDataSetTableAdapters.StandortTableAdapter()
        Me.taWerbemassnahmeN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.WerbemassnahmeTableAdapter()
        Me.dsAusbildungN = New WindowsApplication1.dsAusbildung()
        Me.bsKontakteN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKontakteN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.KontakteTableAdapter()
        Me.bsKurseN = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsStandortN = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsKursmaterialN = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsVeranstalTeilnehmerN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKursmaterialN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.KursmaterialTableAdapter()
        Me.bsListboxN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taListboxN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.ListboxTableAdapter()
        Me.bsMaterialKursN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taMaterialKursN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.MaterialKursTableAdapter()
        Me.bsTeilnehmerN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTeilnehmerN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.TeilnehmerTableAdapter()
        Me.bsTermineN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTermineN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.TermineTableAdapter()
        Me.taVeranstalTeilnehmerN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.VeranstalTeilnehmerTableAdapter()
        Me.bsVeranstaltungenN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taVeranstaltungenN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.VeranstaltungenTableAdapter()
        Me.bsWerbemassnahmeN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taKurseN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.KurseTableAdapter()
        Me.taStandortN = New WindowsApplication1.AusbildungNeuDataSetTableAdapters.StandortTableAdapter()
        Me.TableAdapterManager1 = New WindowsApplication1.AusbildungDataSetTableAdapters.TableAdapterManager()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAusbildung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKontakte, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKurse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKursmaterial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsListbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMaterialKurs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTeilnehmer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTermine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVeranstalTeilnehmer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVeranstaltungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWerbemassnahme, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStandort, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsAusbildungN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKontakteN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKurseN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsStandortN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsKursmaterialN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVeranstalTeilnehmerN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsListboxN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsMaterialKursN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTeilnehmerN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTermineN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsVeranstaltungenN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWerbemassnahmeN, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(495, 286)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(75, 64)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 76
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(61, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(555, 13)
        Me.Label1.TabIndex = 74
        Me.Label1.Text = "Alle Tabellen der Ausbildung.mdb werden kopiert, die bestehende auf alt.mdb umbena" &
    "nnt und in \UpdateTD kopiert."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(495, 68)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(121, 93)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 75
        Me.PictureBox1.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(61, 392)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 88
        Me.Label23.Text = "Label23"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(61, 286)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 13)
        Me.Label22.TabIndex = 100
        Me.Label22.Text = "Standort"
        Me.Label22.Visible = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(61, 268)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(45, 13)
        Me.Label11.TabIndex = 99
        Me.Label11.Text = "Label11"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(61, 248)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(45, 13)
        Me.Label10.TabIndex = 98
        Me.Label10.Text = "Label10"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(61, 228)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 13)
        Me.Label9.TabIndex = 97
        Me.Label9.Text = "Label9"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(61, 208)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(39, 13)
        Me.Label8.TabIndex = 96
        Me.Label8.Text = "Label8"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(61, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 13)
        Me.Label7.TabIndex = 95
        Me.Label7.Text = "Werbung"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(61, 168)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 13)
        Me.Label6.TabIndex = 94
        Me.Label6.Text = "Listbox"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(61, 148)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(50, 13)
        Me.Label5.TabIndex = 93
        Me.Label5.Text = "Kontakte"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(61, 128)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(39, 13)
        Me.Label4.TabIndex = 92
        Me.Label4.Text = "Label4"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(61, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(39, 13)
        Me.Label3.TabIndex = 91
        Me.Label3.Text = "Label3"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(61, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(45, 13)
        Me.Label12.TabIndex = 101
        Me.Label12.Text = "Label12"
        '
        'dsAusbildung
        '
        Me.dsAusbildung.DataSetName = "AusbildungDataSet"
        Me.dsAusbildung.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsKontakte
        '
        Me.bsKontakte.DataMember = "Kontakte"
        Me.bsKontakte.DataSource = Me.dsAusbildung
        '
        'taKontakte
        '
        Me.taKontakte.ClearBeforeFill = True
        '
        'bsKurse
        '
        Me.bsKurse.DataMember = "Kurse"
        Me.bsKurse.DataSource = Me.dsAusbildung
        '
        'taKurse
        '
        Me.taKurse.ClearBeforeFill = True
        '
        'bsKursmaterial
        '
        Me.bsKursmaterial.DataMember = "Kursmaterial"
        Me.bsKursmaterial.DataSource = Me.dsAusbildung
        '
        'taKursmaterial
        '
        Me.taKursmaterial.ClearBeforeFill = True
        '
        'bsListbox
        '
        Me.bsListbox.DataMember = "Listbox"
        Me.bsListbox.DataSource = Me.dsAusbildung
        '
        'taListbox
        '
        Me.taListbox.ClearBeforeFill = True
        '
        'bsMaterialKurs
        '
        Me.bsMaterialKurs.DataMember = "MaterialKurs"
        Me.bsMaterialKurs.DataSource = Me.dsAusbildung
        '
        'taMaterialKurs
        '
        Me.taMaterialKurs.ClearBeforeFill = True
        '
        'bsTeilnehmer
        '
        Me.bsTeilnehmer.DataMember = "Teilnehmer"
        Me.bsTeilnehmer.DataSource = Me.dsAusbildung
        '
        'taTeilnehmer
        '
        Me.taTeilnehmer.ClearBeforeFill = True
        '
        'bsTermine
        '
        Me.bsTermine.DataMember = "Termine"
        Me.bsTermine.DataSource = Me.dsAusbildung
        '
        'taTermine
        '
        Me.taTermine.ClearBeforeFill = True
        '
        'bsVeranstalTeilnehmer
        '
        Me.bsVeranstalTeilnehmer.DataMember = "VeranstalTeilnehmer"
        Me.bsVeranstalTeilnehmer.DataSource = Me.dsAusbildung
        '
        'taVeranstalTeilnehmer
        '
        Me.taVeranstalTeilnehmer.ClearBeforeFill = True
        '
        'bsVeranstaltungen
        '
        Me.bsVeranstaltungen.DataMember = "Veranstaltungen"
        Me.bsVeranstaltungen.DataSource = Me.dsAusbildung
        '
        'taVeranstaltungen
        '
        Me.taVeranstaltungen.ClearBeforeFill = True
        '
        'bsWerbemassnahme
        '
        Me.bsWerbemassnahme.DataMember = "Werbemassnahme"
        Me.bsWerbemassnahme.DataSource = Me.dsAusbildung
        '
        'taWerbemassnahme
        '
        Me.taWerbemassnahme.ClearBeforeFill = True
        '
        'bsStandort
        '
        Me.bsStandort.DataMember = "Standort"
        Me.bsStandort.DataSource = Me.dsAusbildung
        '
        'taStandort
        '
        Me.taStandort.ClearBeforeFill = True
        '
        'taWerbemassnahmeN
        '
        Me.taWerbemassnahmeN.ClearBeforeFill = True
        '
        'dsAusbildungN
        '
        Me.dsAusbildungN.DataSetName = "AusbildungNeuDataSet"
        Me.dsAusbildungN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsKontakteN
        '
        Me.bsKontakteN.DataMember = "Kontakte"
        Me.bsKontakteN.DataSource = Me.dsAusbildungN
        '
        'taKontakteN
        '
        Me.taKontakteN.ClearBeforeFill = True
        '
        'bsKurseN
        '
        Me.bsKurseN.DataMember = "Kurse"
        Me.bsKurseN.DataSource = Me.dsAusbildungN
        '
        'bsStandortN
        '
        Me.bsStandortN.DataMember = "Standort"
        Me.bsStandortN.DataSource = Me.dsAusbildungN
        '
        'bsKursmaterialN
        '
        Me.bsKursmaterialN.DataMember = "Kursmaterial"
        Me.bsKursmaterialN.DataSource = Me.dsAusbildungN
        '
        'bsVeranstalTeilnehmerN
        '
        Me.bsVeranstalTeilnehmerN.DataMember = "VeranstalTeilnehmer"
        Me.bsVeranstalTeilnehmerN.DataSource = Me.dsAusbildungN
        '
        'taKursmaterialN
        '
        Me.taKursmaterialN.ClearBeforeFill = True
        '
        'bsListboxN
        '
        Me.bsListboxN.DataMember = "Listbox"
        Me.bsListboxN.DataSource = Me.dsAusbildungN
        '
        'taListboxN
        '
        Me.taListboxN.ClearBeforeFill = True
        '
        'bsMaterialKursN
        '
        Me.bsMaterialKursN.DataMember = "MaterialKurs"
        Me.bsMaterialKursN.DataSource = Me.dsAusbildungN
        '
        'taMaterialKursN
        '
        Me.taMaterialKursN.ClearBeforeFill = True
        '
        'bsTeilnehmerN
        '
        Me.bsTeilnehmerN.DataMember = "Teilnehmer"
        Me.bsTeilnehmerN.DataSource = Me.dsAusbildungN
        '
        'taTeilnehmerN
        '
        Me.taTeilnehmerN.ClearBeforeFill = True
        '
        'bsTermineN
        '
        Me.bsTermineN.DataMember = "Termine"
        Me.bsTermineN.DataSource = Me.dsAusbildungN
        '
        'taTermineN
        '
        Me.taTermineN.ClearBeforeFill = True
        '
        'taVeranstalTeilnehmerN
        '
        Me.taVeranstalTeilnehmerN.ClearBeforeFill = True
        '
        'bsVeranstaltungenN
        '
        Me.bsVeranstaltungenN.DataMember = "Veranstaltungen"
        Me.bsVeranstaltungenN.DataSource = Me.dsAusbildungN
        '
        'taVeranstaltungenN
        '
        Me.taVeranstaltungenN.ClearBeforeFill = True
        '
        'bsWerbemassnahmeN
        '
        Me.bsWerbemassnahmeN.DataMember = "Werbemassnahme"
        Me.bsWerbemassnahmeN.DataSource = Me.dsAusbildungN
        '
        'taKurseN
        '
        Me.taKurseN.ClearBeforeFill = True
        '
        'taStandortN
        '
        Me.taStandortN.ClearBeforeFill = True
        '
        'TableAdapterManager1
        '
        Me.TableAdapterManager1.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager1.KontakteTableAdapter = Me.taKontakte
        Me.TableAdapterManager1.KurseTableAdapter = Me.taKurse
        Me.TableAdapterManager1.KursmaterialTableAdapter = Me.taKursmaterial
        Me.TableAdapterManager1.ListboxTableAdapter = Me.taListbox
        Me.TableAdapterManager1.MaterialKursTableAdapter = Me.taMaterialKurs
        Me.TableAdapterManager1.StandortTableAdapter = Me.taStandort
        Me.TableAdapterManager1.TeilnehmerTableAdapter = Me.taTeilnehmer
        Me.TableAdapterManager1.TermineTableAdapter = Me.taTermine
        Me.TableAdapterManager1.UpdateOrder = WindowsApplication1.AusbildungDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        Me.TableAdapterManager1.VeranstalTeilnehmerTableAdapter = Me.taVeranstalTeilnehmer
        Me.TableAdapterManager1.VeranstaltungenTableAdapter = Me.taVeranstaltungen
        Me.TableAdapterManager1.WerbemassnahmeTableAdapter = Me.taWerbemassnahme
        '
        'Kursverwaltung
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(664, 466)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Kursverwaltung"
        Me.Text = "Ausbildung"
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAusbildung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKontakte, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKurse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKursmaterial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsListbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMaterialKurs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTeilnehmer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTermine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVeranstalTeilnehmer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVeranstaltungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWerbemassnahme, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStandort, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsAusbildungN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKontakteN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKurseN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsStandortN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsKursmaterialN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVeranstalTeilnehmerN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsListboxN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsMaterialKursN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTeilnehmerN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTermineN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsVeranstaltungenN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWerbemassnahmeN, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents dsAusbildung As WindowsApplication1.dsAusbildung
    Friend WithEvents taWerbemassnahmeN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.WerbemassnahmeTableAdapter
    Friend WithEvents bsKontakte As System.Windows.Forms.BindingSource
    Friend WithEvents taKontakte As WindowsApplication1.AusbildungDataSetTableAdapters.KontakteTableAdapter
    Friend WithEvents bsKurse As System.Windows.Forms.BindingSource
    Friend WithEvents taKurse As WindowsApplication1.AusbildungDataSetTableAdapters.KurseTableAdapter
    Friend WithEvents bsKursmaterial As System.Windows.Forms.BindingSource
    Friend WithEvents taKursmaterial As WindowsApplication1.AusbildungDataSetTableAdapters.KursmaterialTableAdapter
    Friend WithEvents bsListbox As System.Windows.Forms.BindingSource
    Friend WithEvents taListbox As WindowsApplication1.AusbildungDataSetTableAdapters.ListboxTableAdapter
    Friend WithEvents bsMaterialKurs As System.Windows.Forms.BindingSource
    Friend WithEvents taMaterialKurs As WindowsApplication1.AusbildungDataSetTableAdapters.MaterialKursTableAdapter
    Friend WithEvents bsTeilnehmer As System.Windows.Forms.BindingSource
    Friend WithEvents taTeilnehmer As WindowsApplication1.AusbildungDataSetTableAdapters.TeilnehmerTableAdapter
    Friend WithEvents bsTermine As System.Windows.Forms.BindingSource
    Friend WithEvents taTermine As WindowsApplication1.AusbildungDataSetTableAdapters.TermineTableAdapter
    Friend WithEvents bsVeranstalTeilnehmer As System.Windows.Forms.BindingSource
    Friend WithEvents taVeranstalTeilnehmer As WindowsApplication1.AusbildungDataSetTableAdapters.VeranstalTeilnehmerTableAdapter
    Friend WithEvents bsVeranstaltungen As System.Windows.Forms.BindingSource
    Friend WithEvents taVeranstaltungen As WindowsApplication1.AusbildungDataSetTableAdapters.VeranstaltungenTableAdapter
    Friend WithEvents bsWerbemassnahme As System.Windows.Forms.BindingSource
    Friend WithEvents taWerbemassnahme As WindowsApplication1.AusbildungDataSetTableAdapters.WerbemassnahmeTableAdapter
    Friend WithEvents dsAusbildungN As WindowsApplication1.dsAusbildung
    Friend WithEvents bsKontakteN As System.Windows.Forms.BindingSource
    Friend WithEvents taKontakteN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.KontakteTableAdapter
    Friend WithEvents bsKurseN As System.Windows.Forms.BindingSource
    Friend WithEvents bsStandortN As System.Windows.Forms.BindingSource
    Friend WithEvents bsKursmaterialN As System.Windows.Forms.BindingSource
    Friend WithEvents bsVeranstalTeilnehmerN As System.Windows.Forms.BindingSource
    Friend WithEvents taKursmaterialN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.KursmaterialTableAdapter
    Friend WithEvents bsListboxN As System.Windows.Forms.BindingSource
    Friend WithEvents taListboxN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.ListboxTableAdapter
    Friend WithEvents bsMaterialKursN As System.Windows.Forms.BindingSource
    Friend WithEvents taMaterialKursN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.MaterialKursTableAdapter
    Friend WithEvents bsTeilnehmerN As System.Windows.Forms.BindingSource
    Friend WithEvents taTeilnehmerN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.TeilnehmerTableAdapter
    Friend WithEvents bsTermineN As System.Windows.Forms.BindingSource
    Friend WithEvents taTermineN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.TermineTableAdapter
    Friend WithEvents taVeranstalTeilnehmerN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.VeranstalTeilnehmerTableAdapter
    Friend WithEvents bsVeranstaltungenN As System.Windows.Forms.BindingSource
    Friend WithEvents taVeranstaltungenN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.VeranstaltungenTableAdapter
    Friend WithEvents bsWerbemassnahmeN As System.Windows.Forms.BindingSource
    Friend WithEvents taKurseN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.KurseTableAdapter
    Friend WithEvents taStandortN As WindowsApplication1.AusbildungNeuDataSetTableAdapters.StandortTableAdapter
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents bsStandort As System.Windows.Forms.BindingSource
    Friend WithEvents taStandort As WindowsApplication1.AusbildungDataSetTableAdapters.StandortTableAdapter
    Friend WithEvents TableAdapterManager1 As WindowsApplication1.AusbildungDataSetTableAdapters.TableAdapterManager

End Class
