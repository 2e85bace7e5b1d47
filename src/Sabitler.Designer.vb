<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Sabitler
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtkm = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.PocketDataSet = New DalviNia.PocketDataSet
        Me.TBLFIYATGRUPBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLFIYATGRUPTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLFIYATGRUPTableAdapter
        Me.TBLYETKILERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYETKILERTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLYETKILERTableAdapter
        Me.TBLYAZICIALTTASARIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYAZICIALTTASARIMTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLYAZICIALTTASARIMTableAdapter
        Me.TBLYAZICIDETAYTASARIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYAZICIDETAYTASARIMTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLYAZICIDETAYTASARIMTableAdapter
        Me.TBLYAZICIUSTTASARIMBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLYAZICIUSTTASARIMTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLYAZICIUSTTASARIMTableAdapter
        Me.klavye = New Microsoft.WindowsCE.Forms.InputPanel(Me.components)
        Me.btnklavye = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.TBLSABITLERBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TBLSABITLERTableAdapter = New DalviNia.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLFIYATGRUPBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYETKILERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYAZICIALTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYAZICIDETAYTASARIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLYAZICIUSTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(60, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(119, 35)
        Me.Label1.Text = "Rut Başlangıç Km Giriniz"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.Visible = False
        '
        'txtkm
        '
        Me.txtkm.Location = New System.Drawing.Point(72, 72)
        Me.txtkm.Name = "txtkm"
        Me.txtkm.Size = New System.Drawing.Size(100, 23)
        Me.txtkm.TabIndex = 1
        Me.txtkm.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(29, 101)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(178, 20)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Kaydet"
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(29, 151)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(178, 20)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Çıkış"
        Me.Button2.Visible = False
        '
        'PocketDataSet
        '
        Me.PocketDataSet.DataSetName = "PocketDataSet"
        Me.PocketDataSet.Prefix = ""
        Me.PocketDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TBLFIYATGRUPBindingSource
        '
        Me.TBLFIYATGRUPBindingSource.DataMember = "TBLFIYATGRUP"
        Me.TBLFIYATGRUPBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLFIYATGRUPTableAdapter
        '
        Me.TBLFIYATGRUPTableAdapter.ClearBeforeFill = True
        '
        'TBLYETKILERBindingSource
        '
        Me.TBLYETKILERBindingSource.DataMember = "TBLYETKILER"
        Me.TBLYETKILERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYETKILERTableAdapter
        '
        Me.TBLYETKILERTableAdapter.ClearBeforeFill = True
        '
        'TBLYAZICIALTTASARIMBindingSource
        '
        Me.TBLYAZICIALTTASARIMBindingSource.DataMember = "TBLYAZICIALTTASARIM"
        Me.TBLYAZICIALTTASARIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYAZICIALTTASARIMTableAdapter
        '
        Me.TBLYAZICIALTTASARIMTableAdapter.ClearBeforeFill = True
        '
        'TBLYAZICIDETAYTASARIMBindingSource
        '
        Me.TBLYAZICIDETAYTASARIMBindingSource.DataMember = "TBLYAZICIDETAYTASARIM"
        Me.TBLYAZICIDETAYTASARIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYAZICIDETAYTASARIMTableAdapter
        '
        Me.TBLYAZICIDETAYTASARIMTableAdapter.ClearBeforeFill = True
        '
        'TBLYAZICIUSTTASARIMBindingSource
        '
        Me.TBLYAZICIUSTTASARIMBindingSource.DataMember = "TBLYAZICIUSTTASARIM"
        Me.TBLYAZICIUSTTASARIMBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLYAZICIUSTTASARIMTableAdapter
        '
        Me.TBLYAZICIUSTTASARIMTableAdapter.ClearBeforeFill = True
        '
        'btnklavye
        '
        Me.btnklavye.Location = New System.Drawing.Point(178, 73)
        Me.btnklavye.Name = "btnklavye"
        Me.btnklavye.Size = New System.Drawing.Size(29, 20)
        Me.btnklavye.TabIndex = 7
        Me.btnklavye.Text = "A"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(29, 125)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(178, 20)
        Me.Button4.TabIndex = 11
        Me.Button4.Text = "Ana Menü"
        '
        'TBLSABITLERBindingSource
        '
        Me.TBLSABITLERBindingSource.DataMember = "TBLSABITLER"
        Me.TBLSABITLERBindingSource.DataSource = Me.PocketDataSet
        '
        'TBLSABITLERTableAdapter
        '
        Me.TBLSABITLERTableAdapter.ClearBeforeFill = True
        '
        'Sabitler
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(640, 480)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.btnklavye)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.txtkm)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Sabitler"
        Me.Text = "Sabitler"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.PocketDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLFIYATGRUPBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYETKILERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYAZICIALTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYAZICIDETAYTASARIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLYAZICIUSTTASARIMBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TBLSABITLERBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PocketDataSet As DalviNia.PocketDataSet
    Friend WithEvents TBLFIYATGRUPBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLFIYATGRUPTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLFIYATGRUPTableAdapter
    Friend WithEvents TBLYETKILERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYETKILERTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLYETKILERTableAdapter
    Friend WithEvents TBLYAZICIALTTASARIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYAZICIALTTASARIMTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLYAZICIALTTASARIMTableAdapter
    Friend WithEvents TBLYAZICIDETAYTASARIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYAZICIDETAYTASARIMTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLYAZICIDETAYTASARIMTableAdapter
    Friend WithEvents TBLYAZICIUSTTASARIMBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLYAZICIUSTTASARIMTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLYAZICIUSTTASARIMTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtkm As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents klavye As Microsoft.WindowsCE.Forms.InputPanel
    Friend WithEvents btnklavye As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents TBLSABITLERBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TBLSABITLERTableAdapter As DalviNia.PocketDataSetTableAdapters.TBLSABITLERTableAdapter
End Class
