<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Parar
    Inherits MetroFramework.Forms.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Parar))
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Tx_location = New System.Windows.Forms.TextBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Tx_tva = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Facturerap = New Facturation.facturerap()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.Facturerap1 = New Facturation.facturerap()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.LogoTableAdapter = New Facturation.facturerapTableAdapters.logoTableAdapter()
        Me.Tx_rc = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Tx_rib = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Tx_aimpo = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Tx_nis = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tx_tel = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Tx_adres = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Tx_rs = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Tx_mf = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T_activité = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Gr = New System.Windows.Forms.GroupBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Cb_cc = New System.Windows.Forms.ComboBox()
        Me.Cb_curr = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        CType(Me.Facturerap, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Facturerap1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gr.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(315, 301)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label11.Size = New System.Drawing.Size(174, 25)
        Me.Label11.TabIndex = 50
        Me.Label11.Text = "الرسم على القيمة المضافة :"
        '
        'Tx_location
        '
        Me.Tx_location.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_location.Location = New System.Drawing.Point(35, 274)
        Me.Tx_location.Name = "Tx_location"
        Me.Tx_location.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_location.Size = New System.Drawing.Size(274, 22)
        Me.Tx_location.TabIndex = 38
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Tx_tva
        '
        Me.Tx_tva.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_tva.Location = New System.Drawing.Point(35, 300)
        Me.Tx_tva.Name = "Tx_tva"
        Me.Tx_tva.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_tva.Size = New System.Drawing.Size(274, 22)
        Me.Tx_tva.TabIndex = 40
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(361, 277)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label10.Size = New System.Drawing.Size(128, 25)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "مكان تحرير الفاتورة :"
        '
        'Facturerap
        '
        Me.Facturerap.DataSetName = "facturerap"
        Me.Facturerap.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button3.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(158, 13)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(128, 44)
        Me.Button3.TabIndex = 43
        Me.Button3.Text = "عرض"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(15, 19)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 91)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 48
        Me.PictureBox1.TabStop = False
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "logo"
        Me.BindingSource1.DataSource = Me.Facturerap1
        '
        'Facturerap1
        '
        Me.Facturerap1.DataSetName = "facturerap"
        Me.Facturerap1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button2.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(12, 13)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 44)
        Me.Button2.TabIndex = 45
        Me.Button2.Text = "تسجيل الصورة"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(132, 19)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(37, 25)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "الرمز"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.ActiveBorder
        Me.Button1.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(18, 16)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(94, 37)
        Me.Button1.TabIndex = 41
        Me.Button1.Text = "تسجيل"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'LogoTableAdapter
        '
        Me.LogoTableAdapter.ClearBeforeFill = True
        '
        'Tx_rc
        '
        Me.Tx_rc.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_rc.Location = New System.Drawing.Point(35, 247)
        Me.Tx_rc.Name = "Tx_rc"
        Me.Tx_rc.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_rc.Size = New System.Drawing.Size(273, 22)
        Me.Tx_rc.TabIndex = 37
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(364, 250)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label8.Size = New System.Drawing.Size(125, 25)
        Me.Label8.TabIndex = 46
        Me.Label8.Text = "رقم السجل التجاري :"
        '
        'Tx_rib
        '
        Me.Tx_rib.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_rib.Location = New System.Drawing.Point(35, 221)
        Me.Tx_rib.Name = "Tx_rib"
        Me.Tx_rib.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_rib.Size = New System.Drawing.Size(273, 22)
        Me.Tx_rib.TabIndex = 35
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(361, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label7.Size = New System.Drawing.Size(128, 25)
        Me.Label7.TabIndex = 44
        Me.Label7.Text = "رقم الحساب البنكي :"
        '
        'Tx_aimpo
        '
        Me.Tx_aimpo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_aimpo.Location = New System.Drawing.Point(35, 195)
        Me.Tx_aimpo.Name = "Tx_aimpo"
        Me.Tx_aimpo.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_aimpo.Size = New System.Drawing.Size(273, 22)
        Me.Tx_aimpo.TabIndex = 34
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(408, 199)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label6.Size = New System.Drawing.Size(81, 25)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "رقم المادة :"
        '
        'Tx_nis
        '
        Me.Tx_nis.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_nis.Location = New System.Drawing.Point(35, 168)
        Me.Tx_nis.Name = "Tx_nis"
        Me.Tx_nis.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_nis.Size = New System.Drawing.Size(273, 22)
        Me.Tx_nis.TabIndex = 32
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(341, 171)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label5.Size = New System.Drawing.Size(148, 25)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "رقم التعريف الإحصائي :"
        '
        'Tx_tel
        '
        Me.Tx_tel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_tel.Location = New System.Drawing.Point(35, 112)
        Me.Tx_tel.Name = "Tx_tel"
        Me.Tx_tel.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_tel.Size = New System.Drawing.Size(273, 22)
        Me.Tx_tel.TabIndex = 29
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(427, 115)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label4.Size = New System.Drawing.Size(62, 25)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "الهاتف :"
        '
        'Tx_adres
        '
        Me.Tx_adres.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_adres.Location = New System.Drawing.Point(35, 84)
        Me.Tx_adres.Name = "Tx_adres"
        Me.Tx_adres.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_adres.Size = New System.Drawing.Size(273, 22)
        Me.Tx_adres.TabIndex = 28
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(342, 87)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label3.Size = New System.Drawing.Size(147, 25)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "عنوان المقر الإجتماعي :"
        '
        'Tx_rs
        '
        Me.Tx_rs.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_rs.Location = New System.Drawing.Point(35, 31)
        Me.Tx_rs.Name = "Tx_rs"
        Me.Tx_rs.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_rs.Size = New System.Drawing.Size(273, 22)
        Me.Tx_rs.TabIndex = 26
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(435, 34)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label2.Size = New System.Drawing.Size(54, 25)
        Me.Label2.TabIndex = 30
        Me.Label2.Text = "الإسم :"
        '
        'Tx_mf
        '
        Me.Tx_mf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_mf.Location = New System.Drawing.Point(35, 140)
        Me.Tx_mf.Name = "Tx_mf"
        Me.Tx_mf.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Tx_mf.Size = New System.Drawing.Size(273, 22)
        Me.Tx_mf.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(349, 143)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label1.Size = New System.Drawing.Size(140, 25)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "رقم التعريف الضريبي :"
        '
        'T_activité
        '
        Me.T_activité.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_activité.Location = New System.Drawing.Point(36, 56)
        Me.T_activité.Name = "T_activité"
        Me.T_activité.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.T_activité.Size = New System.Drawing.Size(273, 22)
        Me.T_activité.TabIndex = 51
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(430, 58)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label12.Size = New System.Drawing.Size(59, 25)
        Me.Label12.TabIndex = 52
        Me.Label12.Text = "النشاط :"
        '
        'Gr
        '
        Me.Gr.Controls.Add(Me.Label14)
        Me.Gr.Controls.Add(Me.Cb_cc)
        Me.Gr.Controls.Add(Me.Cb_curr)
        Me.Gr.Controls.Add(Me.Label13)
        Me.Gr.Controls.Add(Me.Panel1)
        Me.Gr.Controls.Add(Me.Tx_rs)
        Me.Gr.Controls.Add(Me.T_activité)
        Me.Gr.Controls.Add(Me.Label1)
        Me.Gr.Controls.Add(Me.Label12)
        Me.Gr.Controls.Add(Me.Tx_mf)
        Me.Gr.Controls.Add(Me.Label11)
        Me.Gr.Controls.Add(Me.Label2)
        Me.Gr.Controls.Add(Me.Tx_location)
        Me.Gr.Controls.Add(Me.Label3)
        Me.Gr.Controls.Add(Me.Tx_tva)
        Me.Gr.Controls.Add(Me.Tx_adres)
        Me.Gr.Controls.Add(Me.Label10)
        Me.Gr.Controls.Add(Me.Label4)
        Me.Gr.Controls.Add(Me.Tx_tel)
        Me.Gr.Controls.Add(Me.Label5)
        Me.Gr.Controls.Add(Me.Tx_nis)
        Me.Gr.Controls.Add(Me.Label6)
        Me.Gr.Controls.Add(Me.Tx_aimpo)
        Me.Gr.Controls.Add(Me.Tx_rc)
        Me.Gr.Controls.Add(Me.Label7)
        Me.Gr.Controls.Add(Me.Label8)
        Me.Gr.Controls.Add(Me.Tx_rib)
        Me.Gr.Location = New System.Drawing.Point(322, 50)
        Me.Gr.Name = "Gr"
        Me.Gr.Size = New System.Drawing.Size(530, 462)
        Me.Gr.TabIndex = 53
        Me.Gr.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(401, 351)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label14.Size = New System.Drawing.Size(88, 25)
        Me.Label14.TabIndex = 57
        Me.Label14.Text = "العملة 100 :"
        '
        'Cb_cc
        '
        Me.Cb_cc.FormattingEnabled = True
        Me.Cb_cc.Items.AddRange(New Object() {"سنتيم", "هلل", "مليم", "فلس"})
        Me.Cb_cc.Location = New System.Drawing.Point(36, 356)
        Me.Cb_cc.Name = "Cb_cc"
        Me.Cb_cc.Size = New System.Drawing.Size(273, 21)
        Me.Cb_cc.TabIndex = 56
        '
        'Cb_curr
        '
        Me.Cb_curr.FormattingEnabled = True
        Me.Cb_curr.Items.AddRange(New Object() {"دينار", "جنيه", "ريـال", "درهم", "ليرة"})
        Me.Cb_curr.Location = New System.Drawing.Point(35, 329)
        Me.Cb_curr.Name = "Cb_curr"
        Me.Cb_curr.Size = New System.Drawing.Size(274, 21)
        Me.Cb_curr.TabIndex = 55
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Droid Arabic Kufi", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(432, 326)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Label13.Size = New System.Drawing.Size(57, 25)
        Me.Label13.TabIndex = 54
        Me.Label13.Text = "العملة :"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(3, 391)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(524, 68)
        Me.Panel1.TabIndex = 53
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 134)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(304, 378)
        Me.GroupBox2.TabIndex = 54
        Me.GroupBox2.TabStop = False
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Button3)
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel2.Location = New System.Drawing.Point(3, 305)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(298, 70)
        Me.Panel2.TabIndex = 49
        '
        'Parar
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(878, 534)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Gr)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Parar"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.RightToLeftLayout = True
        Me.Text = "إعدادات الفاتورة"
        CType(Me.Facturerap, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Facturerap1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gr.ResumeLayout(False)
        Me.Gr.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Tx_location As System.Windows.Forms.TextBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Tx_tva As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Facturerap As Facturation.facturerap
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents Facturerap1 As Facturation.facturerap
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents LogoTableAdapter As Facturation.facturerapTableAdapters.logoTableAdapter
    Friend WithEvents Tx_rc As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Tx_rib As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Tx_aimpo As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Tx_nis As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Tx_tel As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Tx_adres As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Tx_rs As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Tx_mf As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T_activité As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Gr As System.Windows.Forms.GroupBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Cb_curr As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Cb_cc As System.Windows.Forms.ComboBox

End Class
