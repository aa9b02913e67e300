<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BonPourAr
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(BonPourAr))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Lb_sommeht = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Lb_sommettc = New System.Windows.Forms.Label()
        Me.Lb_sommetva = New System.Windows.Forms.Label()
        Me.Lb_sommetimbre = New System.Windows.Forms.Label()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Tx_observation = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.DTP_DateF = New System.Windows.Forms.DateTimePicker()
        Me.Bt_nc = New System.Windows.Forms.Button()
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Bt_openFacture = New System.Windows.Forms.Button()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DataSetDEvis = New Facturation.DataSetDEvis()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_nf = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SplitContainer2 = New System.Windows.Forms.SplitContainer()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.N = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Désignation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Qte = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.unit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PU = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.M = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Bt_nouv = New System.Windows.Forms.Button()
        Me.Bt_ipm = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ClientTableAdapter = New Facturation.DataSetDEvisTableAdapters.ClientTableAdapter()
        Me.GroupBox1.SuspendLayout()
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataSetDEvis, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer2.Panel1.SuspendLayout()
        Me.SplitContainer2.Panel2.SuspendLayout()
        Me.SplitContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Lb_sommeht)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Lb_sommettc)
        Me.GroupBox1.Controls.Add(Me.Lb_sommetva)
        Me.GroupBox1.Controls.Add(Me.Lb_sommetimbre)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 1.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(391, 127)
        Me.GroupBox1.TabIndex = 14
        Me.GroupBox1.TabStop = False
        '
        'Lb_sommeht
        '
        Me.Lb_sommeht.BackColor = System.Drawing.Color.White
        Me.Lb_sommeht.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb_sommeht.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_sommeht.Location = New System.Drawing.Point(17, 6)
        Me.Lb_sommeht.Name = "Lb_sommeht"
        Me.Lb_sommeht.Size = New System.Drawing.Size(183, 22)
        Me.Lb_sommeht.TabIndex = 5
        Me.Lb_sommeht.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(240, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(120, 22)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "المجموع خارج الرسم :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(207, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(153, 22)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "الرسم عل القيمة المضافة  :"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(285, 71)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(75, 22)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "رسم ااطابع :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(236, 96)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(124, 22)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "المجموع بكل الرسوم :"
        '
        'Lb_sommettc
        '
        Me.Lb_sommettc.BackColor = System.Drawing.Color.White
        Me.Lb_sommettc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb_sommettc.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_sommettc.Location = New System.Drawing.Point(17, 93)
        Me.Lb_sommettc.Name = "Lb_sommettc"
        Me.Lb_sommettc.Size = New System.Drawing.Size(183, 26)
        Me.Lb_sommettc.TabIndex = 8
        Me.Lb_sommettc.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lb_sommetva
        '
        Me.Lb_sommetva.BackColor = System.Drawing.Color.White
        Me.Lb_sommetva.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb_sommetva.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_sommetva.Location = New System.Drawing.Point(17, 35)
        Me.Lb_sommetva.Name = "Lb_sommetva"
        Me.Lb_sommetva.Size = New System.Drawing.Size(183, 22)
        Me.Lb_sommetva.TabIndex = 6
        Me.Lb_sommetva.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Lb_sommetimbre
        '
        Me.Lb_sommetimbre.BackColor = System.Drawing.Color.White
        Me.Lb_sommetimbre.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Lb_sommetimbre.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lb_sommetimbre.Location = New System.Drawing.Point(17, 64)
        Me.Lb_sommetimbre.Name = "Lb_sommetimbre"
        Me.Lb_sommetimbre.Size = New System.Drawing.Size(183, 22)
        Me.Lb_sommetimbre.TabIndex = 7
        Me.Lb_sommetimbre.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(20, 60)
        Me.SplitContainer1.Name = "SplitContainer1"
        Me.SplitContainer1.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.Panel1)
        Me.SplitContainer1.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.SplitContainer2)
        Me.SplitContainer1.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer1.Size = New System.Drawing.Size(1194, 525)
        Me.SplitContainer1.SplitterDistance = 97
        Me.SplitContainer1.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Tx_observation)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.DTP_DateF)
        Me.Panel1.Controls.Add(Me.Bt_nc)
        Me.Panel1.Controls.Add(Me.Bt_openFacture)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Tx_nf)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1194, 97)
        Me.Panel1.TabIndex = 0
        '
        'Tx_observation
        '
        Me.Tx_observation.Enabled = False
        Me.Tx_observation.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_observation.Location = New System.Drawing.Point(40, 15)
        Me.Tx_observation.Multiline = True
        Me.Tx_observation.Name = "Tx_observation"
        Me.Tx_observation.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_observation.Size = New System.Drawing.Size(335, 63)
        Me.Tx_observation.TabIndex = 16
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(381, 17)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(64, 22)
        Me.Label8.TabIndex = 15
        Me.Label8.Text = "ملاحظات :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(635, 15)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(83, 22)
        Me.Label14.TabIndex = 13
        Me.Label14.Text = "تاريخ الكشف :"
        '
        'DTP_DateF
        '
        Me.DTP_DateF.Enabled = False
        Me.DTP_DateF.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DTP_DateF.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DTP_DateF.Location = New System.Drawing.Point(527, 15)
        Me.DTP_DateF.Name = "DTP_DateF"
        Me.DTP_DateF.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DTP_DateF.Size = New System.Drawing.Size(104, 24)
        Me.DTP_DateF.TabIndex = 12
        '
        'Bt_nc
        '
        Me.Bt_nc.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_nc.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_nc.ImageKey = "User.png"
        Me.Bt_nc.ImageList = Me.ImageList1
        Me.Bt_nc.Location = New System.Drawing.Point(701, 40)
        Me.Bt_nc.Name = "Bt_nc"
        Me.Bt_nc.Padding = New System.Windows.Forms.Padding(3)
        Me.Bt_nc.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Bt_nc.Size = New System.Drawing.Size(137, 46)
        Me.Bt_nc.TabIndex = 7
        Me.Bt_nc.Text = "إضافة عميل"
        Me.Bt_nc.UseVisualStyleBackColor = True
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "User.png")
        Me.ImageList1.Images.SetKeyName(1, "print24.png")
        Me.ImageList1.Images.SetKeyName(2, "Print1.png")
        Me.ImageList1.Images.SetKeyName(3, "save (4).png")
        Me.ImageList1.Images.SetKeyName(4, "12_save.jpg")
        Me.ImageList1.Images.SetKeyName(5, "New.ico")
        '
        'Bt_openFacture
        '
        Me.Bt_openFacture.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_openFacture.ImageIndex = 0
        Me.Bt_openFacture.Location = New System.Drawing.Point(915, 13)
        Me.Bt_openFacture.Name = "Bt_openFacture"
        Me.Bt_openFacture.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Bt_openFacture.Size = New System.Drawing.Size(72, 34)
        Me.Bt_openFacture.TabIndex = 6
        Me.Bt_openFacture.Text = "إستخراج"
        Me.Bt_openFacture.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DataSource = Me.ClientBindingSource
        Me.ComboBox1.DisplayMember = "RS"
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox1.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(844, 56)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.ComboBox1.Size = New System.Drawing.Size(242, 30)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.ValueMember = "id"
        '
        'ClientBindingSource
        '
        Me.ClientBindingSource.DataMember = "Client"
        Me.ClientBindingSource.DataSource = Me.DataSetDEvis
        '
        'DataSetDEvis
        '
        Me.DataSetDEvis.DataSetName = "DataSetDEvis"
        Me.DataSetDEvis.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(1111, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(78, 22)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "إسم العميل :"
        '
        'Tx_nf
        '
        Me.Tx_nf.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_nf.Location = New System.Drawing.Point(994, 16)
        Me.Tx_nf.Name = "Tx_nf"
        Me.Tx_nf.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_nf.Size = New System.Drawing.Size(104, 26)
        Me.Tx_nf.TabIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(1111, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(79, 22)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "رقم الكشف :"
        '
        'SplitContainer2
        '
        Me.SplitContainer2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer2.Name = "SplitContainer2"
        Me.SplitContainer2.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitContainer2.Panel1
        '
        Me.SplitContainer2.Panel1.Controls.Add(Me.Panel2)
        Me.SplitContainer2.Panel1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        '
        'SplitContainer2.Panel2
        '
        Me.SplitContainer2.Panel2.Controls.Add(Me.Panel3)
        Me.SplitContainer2.Panel2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.SplitContainer2.Size = New System.Drawing.Size(1194, 424)
        Me.SplitContainer2.SplitterDistance = 275
        Me.SplitContainer2.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.DataGridView2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1194, 275)
        Me.Panel2.TabIndex = 0
        '
        'DataGridView2
        '
        Me.DataGridView2.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DataGridView2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.DataGridView2.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightSlateGray
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Droid Arabic Kufi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DataGridView2.ColumnHeadersHeight = 30
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.N, Me.Désignation, Me.Column1, Me.Qte, Me.unit, Me.PU, Me.M})
        Me.DataGridView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridView2.Enabled = False
        Me.DataGridView2.Location = New System.Drawing.Point(0, 0)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.DataGridView2.RowTemplate.DefaultCellStyle.Padding = New System.Windows.Forms.Padding(5)
        Me.DataGridView2.RowTemplate.Height = 40
        Me.DataGridView2.Size = New System.Drawing.Size(1194, 275)
        Me.DataGridView2.TabIndex = 0
        '
        'N
        '
        Me.N.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.N.DefaultCellStyle = DataGridViewCellStyle2
        Me.N.HeaderText = "رقـم"
        Me.N.Name = "N"
        Me.N.Width = 90
        '
        'Désignation
        '
        Me.Désignation.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.Désignation.HeaderText = "التفصيل"
        Me.Désignation.Name = "Désignation"
        '
        'Column1
        '
        Me.Column1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.Column1.HeaderText = "ض ق م"
        Me.Column1.Name = "Column1"
        Me.Column1.Visible = False
        Me.Column1.Width = 90
        '
        'Qte
        '
        Me.Qte.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Qte.DefaultCellStyle = DataGridViewCellStyle3
        Me.Qte.HeaderText = "الكمية"
        Me.Qte.Name = "Qte"
        Me.Qte.Width = 120
        '
        'unit
        '
        Me.unit.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        Me.unit.HeaderText = "الوحدة"
        Me.unit.Name = "unit"
        Me.unit.Width = 110
        '
        'PU
        '
        Me.PU.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "N2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.PU.DefaultCellStyle = DataGridViewCellStyle4
        Me.PU.HeaderText = "سعر الوحدة"
        Me.PU.Name = "PU"
        Me.PU.Width = 150
        '
        'M
        '
        Me.M.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.None
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.M.DefaultCellStyle = DataGridViewCellStyle5
        Me.M.HeaderText = "المجموع"
        Me.M.Name = "M"
        Me.M.Width = 150
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.White
        Me.Panel3.Controls.Add(Me.Button2)
        Me.Panel3.Controls.Add(Me.GroupBox1)
        Me.Panel3.Controls.Add(Me.WebBrowser1)
        Me.Panel3.Controls.Add(Me.Bt_nouv)
        Me.Panel3.Controls.Add(Me.Bt_ipm)
        Me.Panel3.Controls.Add(Me.Button1)
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(0, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1194, 145)
        Me.Panel3.TabIndex = 0
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.LightSlateGray
        Me.Button2.Enabled = False
        Me.Button2.Font = New System.Drawing.Font("Droid Arabic Kufi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.ImageKey = "12_save.jpg"
        Me.Button2.ImageList = Me.ImageList1
        Me.Button2.Location = New System.Drawing.Point(646, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Button2.Size = New System.Drawing.Size(121, 36)
        Me.Button2.TabIndex = 15
        Me.Button2.Text = "فوترة"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(534, 60)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(648, 81)
        Me.WebBrowser1.TabIndex = 13
        '
        'Bt_nouv
        '
        Me.Bt_nouv.BackColor = System.Drawing.Color.LightSlateGray
        Me.Bt_nouv.Font = New System.Drawing.Font("Droid Arabic Kufi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_nouv.ForeColor = System.Drawing.Color.White
        Me.Bt_nouv.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_nouv.ImageKey = "New.ico"
        Me.Bt_nouv.ImageList = Me.ImageList1
        Me.Bt_nouv.Location = New System.Drawing.Point(1056, 6)
        Me.Bt_nouv.Name = "Bt_nouv"
        Me.Bt_nouv.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Bt_nouv.Size = New System.Drawing.Size(121, 36)
        Me.Bt_nouv.TabIndex = 12
        Me.Bt_nouv.Text = "جديــد"
        Me.Bt_nouv.UseVisualStyleBackColor = False
        '
        'Bt_ipm
        '
        Me.Bt_ipm.BackColor = System.Drawing.Color.LightSlateGray
        Me.Bt_ipm.Enabled = False
        Me.Bt_ipm.Font = New System.Drawing.Font("Droid Arabic Kufi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_ipm.ForeColor = System.Drawing.Color.White
        Me.Bt_ipm.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bt_ipm.ImageKey = "print24.png"
        Me.Bt_ipm.ImageList = Me.ImageList1
        Me.Bt_ipm.Location = New System.Drawing.Point(785, 6)
        Me.Bt_ipm.Name = "Bt_ipm"
        Me.Bt_ipm.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Bt_ipm.Size = New System.Drawing.Size(121, 36)
        Me.Bt_ipm.TabIndex = 11
        Me.Bt_ipm.Text = "طباعـة"
        Me.Bt_ipm.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.LightSlateGray
        Me.Button1.Enabled = False
        Me.Button1.Font = New System.Drawing.Font("Droid Arabic Kufi", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.White
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImageKey = "save (4).png"
        Me.Button1.ImageList = Me.ImageList1
        Me.Button1.Location = New System.Drawing.Point(922, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Padding = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Button1.Size = New System.Drawing.Size(121, 36)
        Me.Button1.TabIndex = 9
        Me.Button1.Text = "تسجيل"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ClientTableAdapter
        '
        Me.ClientTableAdapter.ClearBeforeFill = True
        '
        'BonPourAr
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1234, 605)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "BonPourAr"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "وصل إلى"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.ClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataSetDEvis, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.Panel1.ResumeLayout(False)
        Me.SplitContainer2.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer2.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Lb_sommeht As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Lb_sommettc As System.Windows.Forms.Label
    Friend WithEvents Lb_sommetva As System.Windows.Forms.Label
    Friend WithEvents Lb_sommetimbre As System.Windows.Forms.Label
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Tx_observation As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DTP_DateF As System.Windows.Forms.DateTimePicker
    Friend WithEvents Bt_nc As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Bt_openFacture As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DataSetDEvis As Facturation.DataSetDEvis
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tx_nf As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents SplitContainer2 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Bt_nouv As System.Windows.Forms.Button
    Friend WithEvents Bt_ipm As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ClientTableAdapter As Facturation.DataSetDEvisTableAdapters.ClientTableAdapter
    Friend WithEvents N As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Désignation As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Qte As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents unit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PU As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents M As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
