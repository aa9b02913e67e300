<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RapFactureAr
    Inherits MetroFramework.Forms.MetroForm

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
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

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(RapFactureAr))
        Me.DataTable4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.facturerap = New Facturation.facturerap()
        Me.DataTable2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable7BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataTable3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LogoTableAdapter = New Facturation.facturerapTableAdapters.logoTableAdapter()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.BindingSource3 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource4 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturationDataSet = New Facturation.FacturationDataSet()
        Me.FacturesTableAdapter = New Facturation.facturerapTableAdapters.FacturesTableAdapter()
        Me.BindingSource6 = New System.Windows.Forms.BindingSource(Me.components)
        Me.FacturesTableAdapter1 = New Facturation.FacturationDataSetTableAdapters.FacturesTableAdapter()
        Me.ClientTableAdapter = New Facturation.FacturationDataSetTableAdapters.ClientTableAdapter()
        Me.BindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.BindingSource5 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DFacturesTableAdapter = New Facturation.facturerapTableAdapters.DFacturesTableAdapter()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DFacturesTableAdapter1 = New Facturation.FacturationDataSetTableAdapters.DFacturesTableAdapter()
        CType(Me.DataTable4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.facturerap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable7BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataTable3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FacturationDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataTable4BindingSource
        '
        Me.DataTable4BindingSource.DataMember = "DataTable4"
        Me.DataTable4BindingSource.DataSource = Me.facturerap
        '
        'facturerap
        '
        Me.facturerap.DataSetName = "facturerap"
        Me.facturerap.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DataTable2BindingSource
        '
        Me.DataTable2BindingSource.DataMember = "DataTable2"
        Me.DataTable2BindingSource.DataSource = Me.facturerap
        '
        'DataTable5BindingSource
        '
        Me.DataTable5BindingSource.DataMember = "DataTable5"
        Me.DataTable5BindingSource.DataSource = Me.facturerap
        '
        'DataTable1BindingSource
        '
        Me.DataTable1BindingSource.DataMember = "DataTable1"
        Me.DataTable1BindingSource.DataSource = Me.facturerap
        '
        'DataTable6BindingSource
        '
        Me.DataTable6BindingSource.DataMember = "DataTable6"
        Me.DataTable6BindingSource.DataSource = Me.facturerap
        '
        'DataTable7BindingSource
        '
        Me.DataTable7BindingSource.DataMember = "DataTable7"
        Me.DataTable7BindingSource.DataSource = Me.facturerap
        '
        'DataTable3BindingSource
        '
        Me.DataTable3BindingSource.DataMember = "DataTable3"
        Me.DataTable3BindingSource.DataSource = Me.facturerap
        '
        'LogoTableAdapter
        '
        Me.LogoTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "DataSet4"
        ReportDataSource1.Value = Me.DataTable4BindingSource
        ReportDataSource2.Name = "DataSet2"
        ReportDataSource2.Value = Me.DataTable2BindingSource
        ReportDataSource3.Name = "DataSet5"
        ReportDataSource3.Value = Me.DataTable5BindingSource
        ReportDataSource4.Name = "DataSet1"
        ReportDataSource4.Value = Me.DataTable1BindingSource
        ReportDataSource5.Name = "DataSet6"
        ReportDataSource5.Value = Me.DataTable6BindingSource
        ReportDataSource6.Name = "DataSet7"
        ReportDataSource6.Value = Me.DataTable7BindingSource
        ReportDataSource7.Name = "DataSet3"
        ReportDataSource7.Value = Me.DataTable3BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "Facturation.Copie de Facture.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(20, 60)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(476, 346)
        Me.ReportViewer1.TabIndex = 1
        '
        'BindingSource3
        '
        Me.BindingSource3.DataMember = "logo"
        Me.BindingSource3.DataSource = Me.facturerap
        '
        'BindingSource4
        '
        Me.BindingSource4.DataMember = "Factures"
        Me.BindingSource4.DataSource = Me.FacturationDataSet
        '
        'FacturationDataSet
        '
        Me.FacturationDataSet.DataSetName = "FacturationDataSet"
        Me.FacturationDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FacturesTableAdapter
        '
        Me.FacturesTableAdapter.ClearBeforeFill = True
        '
        'BindingSource6
        '
        Me.BindingSource6.DataMember = "DFactures"
        Me.BindingSource6.DataSource = Me.FacturationDataSet
        '
        'FacturesTableAdapter1
        '
        Me.FacturesTableAdapter1.ClearBeforeFill = True
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'BindingSource2
        '
        Me.BindingSource2.DataMember = "Factures"
        Me.BindingSource2.DataSource = Me.facturerap
        '
        'BindingSource5
        '
        Me.BindingSource5.DataMember = "Client"
        Me.BindingSource5.DataSource = Me.FacturationDataSet
        '
        'DFacturesTableAdapter
        '
        Me.DFacturesTableAdapter.ClearBeforeFill = True
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "DFactures"
        Me.BindingSource1.DataSource = Me.facturerap
        '
        'DFacturesTableAdapter1
        '
        Me.DFacturesTableAdapter1.ClearBeforeFill = True
        '
        'RapFactureAr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(516, 426)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "RapFactureAr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "عرض فاتورة"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.DataTable4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.facturerap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable7BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataTable3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FacturationDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LogoTableAdapter As Facturation.facturerapTableAdapters.logoTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents DataTable3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents facturerap As Facturation.facturerap
    Friend WithEvents DataTable4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataTable7BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource3 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource4 As System.Windows.Forms.BindingSource
    Friend WithEvents FacturationDataSet As Facturation.FacturationDataSet
    Friend WithEvents FacturesTableAdapter As Facturation.facturerapTableAdapters.FacturesTableAdapter
    Friend WithEvents BindingSource6 As System.Windows.Forms.BindingSource
    Friend WithEvents FacturesTableAdapter1 As Facturation.FacturationDataSetTableAdapters.FacturesTableAdapter
    Friend WithEvents ClientTableAdapter As Facturation.FacturationDataSetTableAdapters.ClientTableAdapter
    Friend WithEvents BindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents BindingSource5 As System.Windows.Forms.BindingSource
    Friend WithEvents DFacturesTableAdapter As Facturation.facturerapTableAdapters.DFacturesTableAdapter
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents DFacturesTableAdapter1 As Facturation.FacturationDataSetTableAdapters.DFacturesTableAdapter
End Class
