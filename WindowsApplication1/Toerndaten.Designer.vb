<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Toerndaten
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Toerndaten))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.dsToernverwaltung = New WindowsApplication1.ToernverwaltungDataSet()
        Me.bsAgentur = New System.Windows.Forms.BindingSource(Me.components)
        Me.taAgentur = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.AgenturTableAdapter()
        Me.bsBoot = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBoot = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootTableAdapter()
        Me.bsBootKalkulation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBootKalkulation = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootKalkulationTableAdapter()
        Me.bsCharter = New System.Windows.Forms.BindingSource(Me.components)
        Me.taCharter = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.CharterTableAdapter()
        Me.bsCrewAdressen = New System.Windows.Forms.BindingSource(Me.components)
        Me.taCrewAdressen = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.CrewAdressenTableAdapter()
        Me.bsListdaten = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsPostleitzahlen = New System.Windows.Forms.BindingSource(Me.components)
        Me.taPostleitzahlen = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.PostleitzahlenTableAdapter()
        Me.bsSteuerdaten = New System.Windows.Forms.BindingSource(Me.components)
        Me.taSteuerdaten = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.SteuerdatenTableAdapter()
        Me.bsTC = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTC = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.TCTableAdapter()
        Me.bsToernKalkulation = New System.Windows.Forms.BindingSource(Me.components)
        Me.taToernKalkulation = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernKalkulationTableAdapter()
        Me.bsToernname = New System.Windows.Forms.BindingSource(Me.components)
        Me.taToernname = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernnameTableAdapter()
        Me.taListdaten = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.ListdatenTableAdapter()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.dsToernverwaltungN = New WindowsApplication1.ToernverwaltungNeu_beDataSet()
        Me.bsAgenturN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taAgenturN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.AgenturTableAdapter()
        Me.bsBootN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBootN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.BootTableAdapter()
        Me.bsBootKalkulationN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBootKalkulationN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.BootKalkulationTableAdapter()
        Me.bsCharterN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taCharterN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.CharterTableAdapter()
        Me.bsCrewAdressenN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taCrewAdressenN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.CrewAdressenTableAdapter()
        Me.bsListdatenN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taListdatenN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.ListdatenTableAdapter()
        Me.bsPostleitzahlenN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taPostleitzahlenN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.PostleitzahlenTableAdapter()
        Me.bsSteuerdatenN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taSteuerdatenN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.SteuerdatenTableAdapter()
        Me.bsTCN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTCN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.TCTableAdapter()
        Me.bsToernKalkulationN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taToernKalkulationN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.ToernKalkulationTableAdapter()
        Me.taToernnameN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.ToernnameTableAdapter()
        Me.bsToernnameN = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsBordkassaN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBordkassaN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.BordkassaTableAdapter()
        Me.bsWacheplanN = New System.Windows.Forms.BindingSource(Me.components)
        Me.taWacheplanN = New WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.WacheplanTableAdapter()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ToernDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.bsWacheplan = New System.Windows.Forms.BindingSource(Me.components)
        Me.bsBordkassa = New System.Windows.Forms.BindingSource(Me.components)
        Me.taBordkassa = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.BordkassaTableAdapter()
        Me.taWacheplan = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.WacheplanTableAdapter()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.dsToernverwaltung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAgentur, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBoot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBootKalkulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCharter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCrewAdressen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsListdaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPostleitzahlen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSteuerdaten, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsToernKalkulation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsToernname, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dsToernverwaltungN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAgenturN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBootN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBootKalkulationN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCharterN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCrewAdressenN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsListdatenN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPostleitzahlenN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSteuerdatenN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTCN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsToernKalkulationN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsToernnameN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBordkassaN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWacheplanN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWacheplan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsBordkassa, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(92, 326)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(55, 16)
        Me.Label2.TabIndex = 68
        Me.Label2.Text = "Label2"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(92, 304)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(63, 16)
        Me.Label12.TabIndex = 67
        Me.Label12.Text = "Label12"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(92, 279)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(63, 16)
        Me.Label13.TabIndex = 66
        Me.Label13.Text = "Label13"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(92, 255)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(63, 16)
        Me.Label14.TabIndex = 65
        Me.Label14.Text = "Label14"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(92, 230)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(63, 16)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Label15"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(92, 206)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(28, 16)
        Me.Label16.TabIndex = 63
        Me.Label16.Text = "l16"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(92, 181)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(28, 16)
        Me.Label17.TabIndex = 62
        Me.Label17.Text = "l17"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(92, 156)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(28, 16)
        Me.Label18.TabIndex = 61
        Me.Label18.Text = "l18"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(92, 129)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(63, 16)
        Me.Label19.TabIndex = 60
        Me.Label19.Text = "Label19"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(92, 105)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 16)
        Me.Label20.TabIndex = 59
        Me.Label20.Text = "Label20"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(92, 80)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(63, 16)
        Me.Label21.TabIndex = 58
        Me.Label21.Text = "Label21"
        '
        'dsToernverwaltung
        '
        Me.dsToernverwaltung.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsAgentur
        '
        Me.bsAgentur.DataMember = "Agentur"
        Me.bsAgentur.DataSource = Me.dsToernverwaltung
        '
        'taAgentur
        '
        Me.taAgentur.ClearBeforeFill = True
        '
        'bsBoot
        '
        Me.bsBoot.DataMember = "Boot"
        Me.bsBoot.DataSource = Me.dsToernverwaltung
        '
        'taBoot
        '
        Me.taBoot.ClearBeforeFill = True
        '
        'bsBootKalkulation
        '
        Me.bsBootKalkulation.DataMember = "BootKalkulation"
        Me.bsBootKalkulation.DataSource = Me.dsToernverwaltung
        '
        'taBootKalkulation
        '
        Me.taBootKalkulation.ClearBeforeFill = True
        '
        'bsCharter
        '
        Me.bsCharter.DataMember = "Charter"
        Me.bsCharter.DataSource = Me.dsToernverwaltung
        '
        'taCharter
        '
        Me.taCharter.ClearBeforeFill = True
        '
        'bsCrewAdressen
        '
        Me.bsCrewAdressen.DataMember = "CrewAdressen"
        Me.bsCrewAdressen.DataSource = Me.dsToernverwaltung
        '
        'taCrewAdressen
        '
        Me.taCrewAdressen.ClearBeforeFill = True
        '
        'bsListdaten
        '
        Me.bsListdaten.DataMember = "Listdaten"
        Me.bsListdaten.DataSource = Me.dsToernverwaltung
        '
        'bsPostleitzahlen
        '
        Me.bsPostleitzahlen.DataMember = "Postleitzahlen"
        Me.bsPostleitzahlen.DataSource = Me.dsToernverwaltung
        '
        'taPostleitzahlen
        '
        Me.taPostleitzahlen.ClearBeforeFill = True
        '
        'bsSteuerdaten
        '
        Me.bsSteuerdaten.DataMember = "Steuerdaten"
        Me.bsSteuerdaten.DataSource = Me.dsToernverwaltung
        '
        'taSteuerdaten
        '
        Me.taSteuerdaten.ClearBeforeFill = True
        '
        'bsTC
        '
        Me.bsTC.DataMember = "TC"
        Me.bsTC.DataSource = Me.dsToernverwaltung
        '
        'taTC
        '
        Me.taTC.ClearBeforeFill = True
        '
        'bsToernKalkulation
        '
        Me.bsToernKalkulation.DataMember = "ToernKalkulation"
        Me.bsToernKalkulation.DataSource = Me.dsToernverwaltung
        '
        'taToernKalkulation
        '
        Me.taToernKalkulation.ClearBeforeFill = True
        '
        'bsToernname
        '
        Me.bsToernname.DataMember = "Toernname"
        Me.bsToernname.DataSource = Me.dsToernverwaltung
        '
        'taToernname
        '
        Me.taToernname.ClearBeforeFill = True
        '
        'taListdaten
        '
        Me.taListdaten.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(39, 43)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(666, 16)
        Me.Label1.TabIndex = 69
        Me.Label1.Text = "Alle Tabellen der Toernverwaltung.mdb werden kopiert, die bestehende auf alt.mdb " & _
            "umbenannt."
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(457, 63)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(207, 114)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(92, 418)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(63, 16)
        Me.Label23.TabIndex = 71
        Me.Label23.Text = "Label23"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(564, 315)
        Me.PictureBox2.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 79)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox2.TabIndex = 73
        Me.PictureBox2.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(92, 352)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(55, 16)
        Me.Label4.TabIndex = 75
        Me.Label4.Text = "Label4"
        '
        'dsToernverwaltungN
        '
        Me.dsToernverwaltungN.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bsAgenturN
        '
        Me.bsAgenturN.DataMember = "Agentur"
        Me.bsAgenturN.DataSource = Me.dsToernverwaltungN
        '
        'taAgenturN
        '
        Me.taAgenturN.ClearBeforeFill = True
        '
        'bsBootN
        '
        Me.bsBootN.DataMember = "Boot"
        Me.bsBootN.DataSource = Me.dsToernverwaltungN
        '
        'taBootN
        '
        Me.taBootN.ClearBeforeFill = True
        '
        'bsBootKalkulationN
        '
        Me.bsBootKalkulationN.DataMember = "BootKalkulation"
        Me.bsBootKalkulationN.DataSource = Me.dsToernverwaltungN
        '
        'taBootKalkulationN
        '
        Me.taBootKalkulationN.ClearBeforeFill = True
        '
        'bsCharterN
        '
        Me.bsCharterN.DataMember = "Charter"
        Me.bsCharterN.DataSource = Me.dsToernverwaltungN
        '
        'taCharterN
        '
        Me.taCharterN.ClearBeforeFill = True
        '
        'bsCrewAdressenN
        '
        Me.bsCrewAdressenN.DataMember = "CrewAdressen"
        Me.bsCrewAdressenN.DataSource = Me.dsToernverwaltungN
        '
        'taCrewAdressenN
        '
        Me.taCrewAdressenN.ClearBeforeFill = True
        '
        'bsListdatenN
        '
        Me.bsListdatenN.DataMember = "Listdaten"
        Me.bsListdatenN.DataSource = Me.dsToernverwaltungN
        '
        'taListdatenN
        '
        Me.taListdatenN.ClearBeforeFill = True
        '
        'bsPostleitzahlenN
        '
        Me.bsPostleitzahlenN.DataMember = "Postleitzahlen"
        Me.bsPostleitzahlenN.DataSource = Me.dsToernverwaltungN
        '
        'taPostleitzahlenN
        '
        Me.taPostleitzahlenN.ClearBeforeFill = True
        '
        'bsSteuerdatenN
        '
        Me.bsSteuerdatenN.DataMember = "Steuerdaten"
        Me.bsSteuerdatenN.DataSource = Me.dsToernverwaltungN
        '
        'taSteuerdatenN
        '
        Me.taSteuerdatenN.ClearBeforeFill = True
        '
        'bsTCN
        '
        Me.bsTCN.DataMember = "TC"
        Me.bsTCN.DataSource = Me.dsToernverwaltungN
        '
        'taTCN
        '
        Me.taTCN.ClearBeforeFill = True
        '
        'bsToernKalkulationN
        '
        Me.bsToernKalkulationN.DataMember = "ToernKalkulation"
        Me.bsToernKalkulationN.DataSource = Me.dsToernverwaltungN
        '
        'taToernKalkulationN
        '
        Me.taToernKalkulationN.ClearBeforeFill = True
        '
        'taToernnameN
        '
        Me.taToernnameN.ClearBeforeFill = True
        '
        'bsToernnameN
        '
        Me.bsToernnameN.DataMember = "Toernname"
        Me.bsToernnameN.DataSource = Me.dsToernverwaltungN
        '
        'bsBordkassaN
        '
        Me.bsBordkassaN.DataMember = "Bordkassa"
        Me.bsBordkassaN.DataSource = Me.dsToernverwaltungN
        '
        'taBordkassaN
        '
        Me.taBordkassaN.ClearBeforeFill = True
        '
        'bsWacheplanN
        '
        Me.bsWacheplanN.DataMember = "Wacheplan"
        Me.bsWacheplanN.DataSource = Me.dsToernverwaltungN
        '
        'taWacheplanN
        '
        Me.taWacheplanN.ClearBeforeFill = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDDataGridViewTextBoxColumn, Me.ToernDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.bsWacheplan
        Me.DataGridView1.Location = New System.Drawing.Point(983, 90)
        Me.DataGridView1.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(320, 185)
        Me.DataGridView1.TabIndex = 76
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'ToernDataGridViewTextBoxColumn
        '
        Me.ToernDataGridViewTextBoxColumn.DataPropertyName = "Toern"
        Me.ToernDataGridViewTextBoxColumn.HeaderText = "Toern"
        Me.ToernDataGridViewTextBoxColumn.Name = "ToernDataGridViewTextBoxColumn"
        '
        'bsWacheplan
        '
        Me.bsWacheplan.DataMember = "Wacheplan"
        Me.bsWacheplan.DataSource = Me.dsToernverwaltung
        '
        'bsBordkassa
        '
        Me.bsBordkassa.DataMember = "Bordkassa"
        Me.bsBordkassa.DataSource = Me.dsToernverwaltung
        '
        'taBordkassa
        '
        Me.taBordkassa.ClearBeforeFill = True
        '
        'taWacheplan
        '
        Me.taWacheplan.ClearBeforeFill = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(96, 377)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(55, 16)
        Me.Label3.TabIndex = 77
        Me.Label3.Text = "Label3"
        '
        'Toerndaten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 474)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.Name = "Toerndaten"
        Me.Text = "Törnverwaltung Update"
        CType(Me.dsToernverwaltung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAgentur, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBoot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBootKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCharter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCrewAdressen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsListdaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPostleitzahlen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSteuerdaten, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsToernKalkulation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsToernname, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dsToernverwaltungN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAgenturN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBootN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBootKalkulationN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCharterN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCrewAdressenN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsListdatenN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPostleitzahlenN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSteuerdatenN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTCN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsToernKalkulationN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsToernnameN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBordkassaN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWacheplanN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWacheplan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsBordkassa, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dsToernverwaltungN As WindowsApplication1.ToernverwaltungNeu_beDataSet
    Friend WithEvents bsAgenturN As System.Windows.Forms.BindingSource
    Friend WithEvents taAgenturN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.AgenturTableAdapter
    Friend WithEvents bsBootN As System.Windows.Forms.BindingSource
    Friend WithEvents taBootN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.BootTableAdapter
    Friend WithEvents bsBootKalkulationN As System.Windows.Forms.BindingSource
    Friend WithEvents taBootKalkulationN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.BootKalkulationTableAdapter
    Friend WithEvents bsCharterN As System.Windows.Forms.BindingSource
    Friend WithEvents taCharterN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.CharterTableAdapter
    Friend WithEvents bsCrewAdressenN As System.Windows.Forms.BindingSource
    Friend WithEvents taCrewAdressenN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.CrewAdressenTableAdapter
    Friend WithEvents bsListdatenN As System.Windows.Forms.BindingSource
    Friend WithEvents taListdatenN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.ListdatenTableAdapter
    Friend WithEvents bsPostleitzahlenN As System.Windows.Forms.BindingSource
    Friend WithEvents taPostleitzahlenN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.PostleitzahlenTableAdapter
    Friend WithEvents bsSteuerdatenN As System.Windows.Forms.BindingSource
    Friend WithEvents taSteuerdatenN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.SteuerdatenTableAdapter
    Friend WithEvents bsTCN As System.Windows.Forms.BindingSource
    Friend WithEvents taTCN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.TCTableAdapter
    Friend WithEvents bsToernKalkulationN As System.Windows.Forms.BindingSource
    Friend WithEvents taToernKalkulationN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.ToernKalkulationTableAdapter
    Friend WithEvents taToernnameN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.ToernnameTableAdapter
    Friend WithEvents dsToernverwaltung As WindowsApplication1.ToernverwaltungDataSet
    Friend WithEvents bsAgentur As System.Windows.Forms.BindingSource
    Friend WithEvents taAgentur As WindowsApplication1.ToernverwaltungDataSetTableAdapters.AgenturTableAdapter
    Friend WithEvents bsBoot As System.Windows.Forms.BindingSource
    Friend WithEvents taBoot As WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootTableAdapter
    Friend WithEvents bsBootKalkulation As System.Windows.Forms.BindingSource
    Friend WithEvents taBootKalkulation As WindowsApplication1.ToernverwaltungDataSetTableAdapters.BootKalkulationTableAdapter
    Friend WithEvents bsCharter As System.Windows.Forms.BindingSource
    Friend WithEvents taCharter As WindowsApplication1.ToernverwaltungDataSetTableAdapters.CharterTableAdapter
    Friend WithEvents bsCrewAdressen As System.Windows.Forms.BindingSource
    Friend WithEvents taCrewAdressen As WindowsApplication1.ToernverwaltungDataSetTableAdapters.CrewAdressenTableAdapter
    Friend WithEvents bsListdaten As System.Windows.Forms.BindingSource
    Friend WithEvents bsPostleitzahlen As System.Windows.Forms.BindingSource
    Friend WithEvents taPostleitzahlen As WindowsApplication1.ToernverwaltungDataSetTableAdapters.PostleitzahlenTableAdapter
    Friend WithEvents bsSteuerdaten As System.Windows.Forms.BindingSource
    Friend WithEvents taSteuerdaten As WindowsApplication1.ToernverwaltungDataSetTableAdapters.SteuerdatenTableAdapter
    Friend WithEvents bsTC As System.Windows.Forms.BindingSource
    Friend WithEvents taTC As WindowsApplication1.ToernverwaltungDataSetTableAdapters.TCTableAdapter
    Friend WithEvents bsToernKalkulation As System.Windows.Forms.BindingSource
    Friend WithEvents taToernKalkulation As WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernKalkulationTableAdapter
    Friend WithEvents bsToernname As System.Windows.Forms.BindingSource
    Friend WithEvents taToernname As WindowsApplication1.ToernverwaltungDataSetTableAdapters.ToernnameTableAdapter
    Friend WithEvents taListdaten As WindowsApplication1.ToernverwaltungDataSetTableAdapters.ListdatenTableAdapter
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents bsToernnameN As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents bsBordkassaN As System.Windows.Forms.BindingSource
    Friend WithEvents taBordkassaN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.BordkassaTableAdapter
    Friend WithEvents bsWacheplanN As System.Windows.Forms.BindingSource
    Friend WithEvents taWacheplanN As WindowsApplication1.ToernverwaltungNeu_beDataSetTableAdapters.WacheplanTableAdapter
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents bsBordkassa As System.Windows.Forms.BindingSource
    Friend WithEvents taBordkassa As WindowsApplication1.ToernverwaltungDataSetTableAdapters.BordkassaTableAdapter
    Friend WithEvents IDDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToernDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents bsWacheplan As System.Windows.Forms.BindingSource
    Friend WithEvents taWacheplan As WindowsApplication1.ToernverwaltungDataSetTableAdapters.WacheplanTableAdapter
    Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
