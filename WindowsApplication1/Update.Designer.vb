<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Update
    Inherits System.Windows.Forms.Form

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Update))
        Me.UpdateStart = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Label23 = New System.Windows.Forms.Label()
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
        Me.taListdaten = New WindowsApplication1.ToernverwaltungDataSetTableAdapters.ListdatenTableAdapter()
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
        Me.bsToernnameN = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.bsToernnameN, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'UpdateStart
        '
        Me.UpdateStart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UpdateStart.Location = New System.Drawing.Point(28, 26)
        Me.UpdateStart.Name = "UpdateStart"
        Me.UpdateStart.Size = New System.Drawing.Size(138, 39)
        Me.UpdateStart.TabIndex = 34
        Me.UpdateStart.Text = "Datenbank Update starten"
        Me.UpdateStart.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(691, 47)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(240, 150)
        Me.DataGridView1.TabIndex = 56
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Blue
        Me.Label23.Location = New System.Drawing.Point(76, 268)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(56, 16)
        Me.Label23.TabIndex = 59
        Me.Label23.Text = "Label23"
        Me.Label23.Visible = False
        '
        'dsToernverwaltung
        '
        Me.dsToernverwaltung.DataSetName = "ToernverwaltungDataSet"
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
        'taListdaten
        '
        Me.taListdaten.ClearBeforeFill = True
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
        'bsToernnameN
        '
        Me.bsToernnameN.DataMember = "Toernname"
        Me.bsToernnameN.DataSource = Me.dsToernverwaltungN
        '
        'dsToernverwaltungN
        '
        Me.dsToernverwaltungN.DataSetName = "ToernverwaltungNeuDataSet"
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
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(203, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(331, 243)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabIndex = 60
        Me.PictureBox1.TabStop = False
        '
        'Update
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(556, 293)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.UpdateStart)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Update"
        Me.Text = "Törn Doku Update der Datenbank ab V6 "
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.bsToernnameN, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents UpdateStart As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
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
    Friend WithEvents taListdaten As WindowsApplication1.ToernverwaltungDataSetTableAdapters.ListdatenTableAdapter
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
    Friend WithEvents dsToernverwaltungN As ToernverwaltungNeu_beDataSet
    Friend WithEvents bsAgenturN As System.Windows.Forms.BindingSource
    Friend WithEvents taAgenturN As ToernverwaltungNeu_beDataSetTableAdapters.AgenturTableAdapter
    Friend WithEvents bsBootN As System.Windows.Forms.BindingSource
    Friend WithEvents taBootN As ToernverwaltungNeu_beDataSetTableAdapters.BootTableAdapter
    Friend WithEvents bsBootKalkulationN As System.Windows.Forms.BindingSource
    Friend WithEvents taBootKalkulationN As ToernverwaltungNeu_beDataSetTableAdapters.BootKalkulationTableAdapter
    Friend WithEvents bsCharterN As System.Windows.Forms.BindingSource
    Friend WithEvents taCharterN As ToernverwaltungNeu_beDataSetTableAdapters.CharterTableAdapter
    Friend WithEvents bsCrewAdressenN As System.Windows.Forms.BindingSource
    Friend WithEvents taCrewAdressenN As ToernverwaltungNeu_beDataSetTableAdapters.CrewAdressenTableAdapter
    Friend WithEvents bsListdatenN As System.Windows.Forms.BindingSource
    Friend WithEvents taListdatenN As ToernverwaltungNeu_beDataSetTableAdapters.ListdatenTableAdapter
    Friend WithEvents bsPostleitzahlenN As System.Windows.Forms.BindingSource
    Friend WithEvents taPostleitzahlenN As ToernverwaltungNeu_beDataSetTableAdapters.PostleitzahlenTableAdapter
    Friend WithEvents bsSteuerdatenN As System.Windows.Forms.BindingSource
    Friend WithEvents taSteuerdatenN As ToernverwaltungNeu_beDataSetTableAdapters.SteuerdatenTableAdapter
    Friend WithEvents bsTCN As System.Windows.Forms.BindingSource
    Friend WithEvents taTCN As ToernverwaltungNeu_beDataSetTableAdapters.TCTableAdapter
    Friend WithEvents bsToernKalkulationN As System.Windows.Forms.BindingSource
    Friend WithEvents taToernKalkulationN As ToernverwaltungNeu_beDataSetTableAdapters.ToernKalkulationTableAdapter
    Friend WithEvents bsToernnameN As System.Windows.Forms.BindingSource
    Friend WithEvents taToernnameN As ToernverwaltungNeu_beDataSetTableAdapters.ToernnameTableAdapter
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
End Class
