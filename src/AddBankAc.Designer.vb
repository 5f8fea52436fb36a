<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AddBankAc
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim TextBox30Label As System.Windows.Forms.Label
        Dim txtNameLabel As System.Windows.Forms.Label
        Dim txtPLabel As System.Windows.Forms.Label
        Dim TextBox71Label As System.Windows.Forms.Label
        Dim TextBox72Label As System.Windows.Forms.Label
        Dim TextBox27Label As System.Windows.Forms.Label
        Dim TextBox73Label As System.Windows.Forms.Label
        Dim VbwobTextBoxLabel As System.Windows.Forms.Label
        Dim TextBox29Label As System.Windows.Forms.Label
        Dim TextBox75Label As System.Windows.Forms.Label
        Dim TextBox76Label As System.Windows.Forms.Label
        Dim TextBox74Label As System.Windows.Forms.Label
        Dim TextBox176Label As System.Windows.Forms.Label
        Me.BVFngDataSet = New eDiary4U.BVFngDataSet()
        Me.GPT1257jwpsenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GPT1257jwpsenTableAdapter = New eDiary4U.BVFngDataSetTableAdapters.GPT1257jwpsenTableAdapter()
        Me.VCFSBindingSource = New eDiary4U.NewRowBindingSource(Me.components)
        Me.VCFSTableAdapter = New eDiary4U.BVFngDataSetTableAdapters.VCFSTableAdapter()
        Me.BOCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BOCDTableAdapter = New eDiary4U.BVFngDataSetTableAdapters.BOCDTableAdapter()
        Me.SdnwqiBindingSource = New eDiary4U.NewRowBindingSource(Me.components)
        Me.SdnwqiTableAdapter = New eDiary4U.BVFngDataSetTableAdapters.SdnwqiTableAdapter()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtP = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.VbwobTextBox = New System.Windows.Forms.TextBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Panel9 = New System.Windows.Forms.Panel()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TextBox176 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.VevieTextBox = New System.Windows.Forms.TextBox()
        Me.DidhvidTextBox = New System.Windows.Forms.TextBox()
        Me.DsvbsbgTextBox = New System.Windows.Forms.TextBox()
        Me.VfvfTextBox = New System.Windows.Forms.TextBox()
        Me.BqetbdfTextBox = New System.Windows.Forms.TextBox()
        Me.VeggvdTextBox = New System.Windows.Forms.TextBox()
        Me.EfbwefTextBox = New System.Windows.Forms.TextBox()
        Me.En6gepTextBox = New System.Windows.Forms.TextBox()
        Me.DbjfbjdsfTextBox = New System.Windows.Forms.TextBox()
        Me.CsacoTextBox = New System.Windows.Forms.TextBox()
        Me.Ejfg1elTextBox = New System.Windows.Forms.TextBox()
        Me.WtgonvltgTextBox = New System.Windows.Forms.TextBox()
        Me.Logefg5egTextBox = New System.Windows.Forms.TextBox()
        Me.QehiwfheTextBox = New System.Windows.Forms.TextBox()
        Me.HitfgTextBox = New System.Windows.Forms.TextBox()
        Me.Dhek78bnIDTextBox = New System.Windows.Forms.TextBox()
        TextBox30Label = New System.Windows.Forms.Label()
        txtNameLabel = New System.Windows.Forms.Label()
        txtPLabel = New System.Windows.Forms.Label()
        TextBox71Label = New System.Windows.Forms.Label()
        TextBox72Label = New System.Windows.Forms.Label()
        TextBox27Label = New System.Windows.Forms.Label()
        TextBox73Label = New System.Windows.Forms.Label()
        VbwobTextBoxLabel = New System.Windows.Forms.Label()
        TextBox29Label = New System.Windows.Forms.Label()
        TextBox75Label = New System.Windows.Forms.Label()
        TextBox76Label = New System.Windows.Forms.Label()
        TextBox74Label = New System.Windows.Forms.Label()
        TextBox176Label = New System.Windows.Forms.Label()
        '
        'BVFngDataSet
        '
        Me.BVFngDataSet.DataSetName = "BVFngDataSet"
        '
        'GPT1257jwpsenBindingSource
        '
        Me.GPT1257jwpsenBindingSource.DataMember = "GPT1257jwpsen"
        Me.GPT1257jwpsenBindingSource.DataSource = Me.BVFngDataSet
        '
        'VCFSBindingSource
        '
        Me.VCFSBindingSource.DataMember = "VCFS"
        Me.VCFSBindingSource.DataSource = Me.BVFngDataSet
        '
        'BOCDBindingSource
        '
        Me.BOCDBindingSource.DataMember = "BOCD"
        Me.BOCDBindingSource.DataSource = Me.BVFngDataSet
        '
        'SdnwqiBindingSource
        '
        Me.SdnwqiBindingSource.DataMember = "Sdnwqi"
        Me.SdnwqiBindingSource.DataSource = Me.BVFngDataSet
        '
        'Panel6
        '
        Me.Panel6.Controls.Add(TextBox30Label)
        Me.Panel6.Controls.Add(Me.TextBox30)
        Me.Panel6.Controls.Add(txtNameLabel)
        Me.Panel6.Controls.Add(Me.txtName)
        Me.Panel6.Controls.Add(txtPLabel)
        Me.Panel6.Controls.Add(Me.txtP)
        Me.Panel6.Controls.Add(TextBox71Label)
        Me.Panel6.Controls.Add(Me.TextBox71)
        Me.Panel6.Controls.Add(TextBox72Label)
        Me.Panel6.Controls.Add(Me.TextBox72)
        Me.Panel6.Controls.Add(TextBox27Label)
        Me.Panel6.Controls.Add(Me.TextBox27)
        Me.Panel6.Controls.Add(TextBox73Label)
        Me.Panel6.Controls.Add(Me.TextBox73)
        Me.Panel6.Controls.Add(VbwobTextBoxLabel)
        Me.Panel6.Controls.Add(Me.VbwobTextBox)
        Me.Panel6.Controls.Add(Me.Button2)
        Me.Panel6.Location = New System.Drawing.Point(12, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(390, 380)
        '
        'TextBox30Label
        '
        TextBox30Label.AutoSize = True
        TextBox30Label.Location = New System.Drawing.Point(12, 15)
        TextBox30Label.Name = "TextBox30Label"
        TextBox30Label.Text = "Bank name"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(170, 12)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(200, 20)
        Me.TextBox30.TabIndex = 0
        '
        'txtNameLabel
        '
        txtNameLabel.AutoSize = True
        txtNameLabel.Location = New System.Drawing.Point(12, 45)
        txtNameLabel.Name = "txtNameLabel"
        txtNameLabel.Text = "Account holder name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(170, 42)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(200, 20)
        Me.txtName.TabIndex = 1
        '
        'txtPLabel
        '
        txtPLabel.AutoSize = True
        txtPLabel.Location = New System.Drawing.Point(12, 75)
        txtPLabel.Name = "txtPLabel"
        txtPLabel.Text = "Password"
        '
        'txtP
        '
        Me.txtP.Location = New System.Drawing.Point(170, 72)
        Me.txtP.Name = "txtP"
        Me.txtP.Size = New System.Drawing.Size(200, 20)
        Me.txtP.TabIndex = 2
        '
        'TextBox71Label
        '
        TextBox71Label.AutoSize = True
        TextBox71Label.Location = New System.Drawing.Point(12, 105)
        TextBox71Label.Name = "TextBox71Label"
        TextBox71Label.Text = "Confirm password"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(170, 102)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(200, 20)
        Me.TextBox71.TabIndex = 3
        '
        'TextBox72Label
        '
        TextBox72Label.AutoSize = True
        TextBox72Label.Location = New System.Drawing.Point(12, 135)
        TextBox72Label.Name = "TextBox72Label"
        TextBox72Label.Text = "Profile password"
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(170, 132)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(200, 20)
        Me.TextBox72.TabIndex = 4
        '
        'TextBox27Label
        '
        TextBox27Label.AutoSize = True
        TextBox27Label.Location = New System.Drawing.Point(12, 165)
        TextBox27Label.Name = "TextBox27Label"
        TextBox27Label.Text = "Confirm profile password"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(170, 162)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(200, 20)
        Me.TextBox27.TabIndex = 5
        '
        'TextBox73Label
        '
        TextBox73Label.AutoSize = True
        TextBox73Label.Location = New System.Drawing.Point(12, 195)
        TextBox73Label.Name = "TextBox73Label"
        TextBox73Label.Text = "4-digit PIN"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(170, 192)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(200, 20)
        Me.TextBox73.TabIndex = 6
        '
        'VbwobTextBoxLabel
        '
        VbwobTextBoxLabel.AutoSize = True
        VbwobTextBoxLabel.Location = New System.Drawing.Point(12, 225)
        VbwobTextBoxLabel.Name = "VbwobTextBoxLabel"
        VbwobTextBoxLabel.Text = "vbwob:"
        '
        'VbwobTextBox
        '
        Me.VbwobTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "vbwob", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VbwobTextBox.Location = New System.Drawing.Point(170, 222)
        Me.VbwobTextBox.Name = "VbwobTextBox"
        Me.VbwobTextBox.Size = New System.Drawing.Size(200, 20)
        Me.VbwobTextBox.TabIndex = 7
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(170, 252)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(200, 25)
        Me.Button2.TabIndex = 8
        Me.Button2.Text = "Save bank account"
        '
        'Panel9
        '
        Me.Panel9.Controls.Add(TextBox29Label)
        Me.Panel9.Controls.Add(Me.TextBox29)
        Me.Panel9.Controls.Add(TextBox75Label)
        Me.Panel9.Controls.Add(Me.TextBox75)
        Me.Panel9.Controls.Add(TextBox76Label)
        Me.Panel9.Controls.Add(Me.TextBox76)
        Me.Panel9.Controls.Add(TextBox74Label)
        Me.Panel9.Controls.Add(Me.TextBox74)
        Me.Panel9.Controls.Add(TextBox176Label)
        Me.Panel9.Controls.Add(Me.TextBox176)
        Me.Panel9.Controls.Add(Me.Button5)
        Me.Panel9.Location = New System.Drawing.Point(412, 12)
        Me.Panel9.Name = "Panel9"
        Me.Panel9.Size = New System.Drawing.Size(390, 380)
        '
        'TextBox29Label
        '
        TextBox29Label.AutoSize = True
        TextBox29Label.Location = New System.Drawing.Point(12, 15)
        TextBox29Label.Name = "TextBox29Label"
        TextBox29Label.Text = "Web site"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(170, 12)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(200, 20)
        Me.TextBox29.TabIndex = 9
        '
        'TextBox75Label
        '
        TextBox75Label.AutoSize = True
        TextBox75Label.Location = New System.Drawing.Point(12, 45)
        TextBox75Label.Name = "TextBox75Label"
        TextBox75Label.Text = "Login"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(170, 42)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(200, 20)
        Me.TextBox75.TabIndex = 10
        '
        'TextBox76Label
        '
        TextBox76Label.AutoSize = True
        TextBox76Label.Location = New System.Drawing.Point(12, 75)
        TextBox76Label.Name = "TextBox76Label"
        TextBox76Label.Text = "Password"
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(170, 72)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(200, 20)
        Me.TextBox76.TabIndex = 11
        '
        'TextBox74Label
        '
        TextBox74Label.AutoSize = True
        TextBox74Label.Location = New System.Drawing.Point(12, 105)
        TextBox74Label.Name = "TextBox74Label"
        TextBox74Label.Text = "Confirm password"
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(170, 102)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(200, 20)
        Me.TextBox74.TabIndex = 12
        '
        'TextBox176Label
        '
        TextBox176Label.AutoSize = True
        TextBox176Label.Location = New System.Drawing.Point(12, 135)
        TextBox176Label.Name = "TextBox176Label"
        TextBox176Label.Text = "Note"
        '
        'TextBox176
        '
        Me.TextBox176.Location = New System.Drawing.Point(170, 132)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.Size = New System.Drawing.Size(200, 20)
        Me.TextBox176.TabIndex = 13
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(170, 162)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 25)
        Me.Button5.TabIndex = 14
        Me.Button5.Text = "Save web account"
        '
        'PictureBox2
        '
        Me.PictureBox2.Location = New System.Drawing.Point(383, 400)
        Me.PictureBox2.Size = New System.Drawing.Size(48, 48)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Visible = False
        '
        'Panel1 (helpers the handlers use; kept small, not hidden, so that bound ones write back)
        '
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.TextBox15)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.TextBox19)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.TextBox23)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.TextBox25)
        Me.Panel1.Controls.Add(Me.TextBox26)
        Me.Panel1.Controls.Add(Me.TextBox51)
        Me.Panel1.Controls.Add(Me.TextBox52)
        Me.Panel1.Controls.Add(Me.TextBox53)
        Me.Panel1.Controls.Add(Me.TextBox54)
        Me.Panel1.Controls.Add(Me.TextBox55)
        Me.Panel1.Controls.Add(Me.TextBox56)
        Me.Panel1.Controls.Add(Me.TextBox57)
        Me.Panel1.Controls.Add(Me.TextBox58)
        Me.Panel1.Controls.Add(Me.TextBox59)
        Me.Panel1.Controls.Add(Me.TextBox60)
        Me.Panel1.Controls.Add(Me.TextBox61)
        Me.Panel1.Controls.Add(Me.TextBox62)
        Me.Panel1.Controls.Add(Me.TextBox63)
        Me.Panel1.Controls.Add(Me.TextBox64)
        Me.Panel1.Controls.Add(Me.TextBox65)
        Me.Panel1.Controls.Add(Me.TextBox66)
        Me.Panel1.Controls.Add(Me.TextBox67)
        Me.Panel1.Controls.Add(Me.TextBox68)
        Me.Panel1.Controls.Add(Me.TextBox69)
        Me.Panel1.Controls.Add(Me.TextBox70)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.VevieTextBox)
        Me.Panel1.Controls.Add(Me.DidhvidTextBox)
        Me.Panel1.Controls.Add(Me.DsvbsbgTextBox)
        Me.Panel1.Controls.Add(Me.VfvfTextBox)
        Me.Panel1.Controls.Add(Me.BqetbdfTextBox)
        Me.Panel1.Controls.Add(Me.VeggvdTextBox)
        Me.Panel1.Controls.Add(Me.EfbwefTextBox)
        Me.Panel1.Controls.Add(Me.En6gepTextBox)
        Me.Panel1.Controls.Add(Me.DbjfbjdsfTextBox)
        Me.Panel1.Controls.Add(Me.CsacoTextBox)
        Me.Panel1.Controls.Add(Me.Ejfg1elTextBox)
        Me.Panel1.Controls.Add(Me.WtgonvltgTextBox)
        Me.Panel1.Controls.Add(Me.Logefg5egTextBox)
        Me.Panel1.Controls.Add(Me.QehiwfheTextBox)
        Me.Panel1.Controls.Add(Me.HitfgTextBox)
        Me.Panel1.Controls.Add(Me.Dhek78bnIDTextBox)
        Me.Panel1.Location = New System.Drawing.Point(0, 460)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(10, 10)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox70.Name = "TextBox70"
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.DataSource = Me.VCFSBindingSource
        Me.ComboBox1.DisplayMember = "ebbdne"
        Me.ComboBox1.ValueMember = "bteidbj"
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.DataSource = Me.VCFSBindingSource
        Me.ComboBox2.DisplayMember = "ebbdne"
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.DataSource = Me.BOCDBindingSource
        Me.ComboBox3.ValueMember = "BOCDID"
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.DataSource = Me.VCFSBindingSource
        Me.ComboBox4.DisplayMember = "ebbdne"
        Me.ComboBox4.ValueMember = "bae"
        Me.VevieTextBox.Name = "VevieTextBox"
        Me.VevieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vevie", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DidhvidTextBox.Name = "DidhvidTextBox"
        Me.DidhvidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "didhvid", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DsvbsbgTextBox.Name = "DsvbsbgTextBox"
        Me.DsvbsbgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "dsvbsbg", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VfvfTextBox.Name = "VfvfTextBox"
        Me.VfvfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vfvf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BqetbdfTextBox.Name = "BqetbdfTextBox"
        Me.BqetbdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "bqetbdf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VeggvdTextBox.Name = "VeggvdTextBox"
        Me.VeggvdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "veggvd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.EfbwefTextBox.Name = "EfbwefTextBox"
        Me.EfbwefTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "efbwef", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.En6gepTextBox.Name = "En6gepTextBox"
        Me.En6gepTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "en6gep", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DbjfbjdsfTextBox.Name = "DbjfbjdsfTextBox"
        Me.DbjfbjdsfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "dbjfbjdsf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.CsacoTextBox.Name = "CsacoTextBox"
        Me.CsacoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "csaco", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Ejfg1elTextBox.Name = "Ejfg1elTextBox"
        Me.Ejfg1elTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "ejfg1el", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.WtgonvltgTextBox.Name = "WtgonvltgTextBox"
        Me.WtgonvltgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "wtgonvltg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Logefg5egTextBox.Name = "Logefg5egTextBox"
        Me.Logefg5egTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "logefg5eg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.QehiwfheTextBox.Name = "QehiwfheTextBox"
        Me.QehiwfheTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "qehiwfhe", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.HitfgTextBox.Name = "HitfgTextBox"
        Me.HitfgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.SdnwqiBindingSource, "hitfg", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.Dhek78bnIDTextBox.Name = "Dhek78bnIDTextBox"
        Me.Dhek78bnIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Dhek78bnID", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        '
        'AddBankAc
        '
        Me.ClientSize = New System.Drawing.Size(814, 470)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel9)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "AddBankAc"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "AddBankAc"
    End Sub

    Friend WithEvents BVFngDataSet As eDiary4U.BVFngDataSet
    Friend WithEvents GPT1257jwpsenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GPT1257jwpsenTableAdapter As eDiary4U.BVFngDataSetTableAdapters.GPT1257jwpsenTableAdapter
    Friend WithEvents TableAdapterManager As eDiary4U.BVFngDataSetTableAdapters.TableAdapterManager
    Friend WithEvents BOCDTableAdapter As BVFngDataSetTableAdapters.BOCDTableAdapter
    Friend WithEvents BOCDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VCFSTableAdapter As eDiary4U.BVFngDataSetTableAdapters.VCFSTableAdapter
    Friend WithEvents VCFSBindingSource As BindingSource
    Friend WithEvents SdnwqiTableAdapter As BVFngDataSetTableAdapters.SdnwqiTableAdapter
    Friend WithEvents SdnwqiBindingSource As BindingSource
    Friend WithEvents Panel7 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Button1 As Button
    Friend WithEvents TextBox28 As TextBox
    Friend WithEvents Panel28 As Panel
    Friend WithEvents Label98 As Label
    Friend WithEvents Panel8 As Panel
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Panel10 As Panel
    Friend WithEvents TextBox77 As TextBox
    Friend WithEvents ComboBox9 As ComboBox
    Friend WithEvents ComboBox10 As ComboBox
    Friend WithEvents TextBox78 As TextBox
    Friend WithEvents TextBox79 As TextBox
    Friend WithEvents TextBox80 As TextBox
    Friend WithEvents TextBox81 As TextBox
    Friend WithEvents TextBox82 As TextBox
    Friend WithEvents TextBox83 As TextBox
    Friend WithEvents pnlCon As Panel
    Friend WithEvents TextBox84 As TextBox
    Friend WithEvents TextBox85 As TextBox
    Friend WithEvents TextBox86 As TextBox
    Friend WithEvents TextBox87 As TextBox
    Friend WithEvents TextBox88 As TextBox
    Friend WithEvents TextBox89 As TextBox
    Friend WithEvents TextBox90 As TextBox
    Friend WithEvents TextBox91 As TextBox
    Friend WithEvents TextBox92 As TextBox
    Friend WithEvents TextBox93 As TextBox
    Friend WithEvents TextBox94 As TextBox
    Friend WithEvents TextBox95 As TextBox
    Friend WithEvents TextBox96 As TextBox
    Friend WithEvents TextBox97 As TextBox
    Friend WithEvents TextBox98 As TextBox
    Friend WithEvents TextBox99 As TextBox
    Friend WithEvents TextBox100 As TextBox
    Friend WithEvents ComboBox8 As ComboBox
    Friend WithEvents ComboBox12 As ComboBox
    Friend WithEvents txtN As TextBox
    Friend WithEvents ComboBox13 As ComboBox
    Friend WithEvents txtCn As TextBox
    Friend WithEvents ComboBox14 As ComboBox
    Friend WithEvents Panel11 As Panel
    Friend WithEvents TextBox101 As TextBox
    Friend WithEvents TextBox102 As TextBox
    Friend WithEvents TextBox103 As TextBox
    Friend WithEvents TextBox104 As TextBox
    Friend WithEvents TextBox105 As TextBox
    Friend WithEvents TextBox106 As TextBox
    Friend WithEvents TextBox107 As TextBox
    Friend WithEvents Label35 As Label
    Friend WithEvents TextBox108 As TextBox
    Friend WithEvents TextBox109 As TextBox
    Friend WithEvents TextBox110 As TextBox
    Friend WithEvents TextBox111 As TextBox
    Friend WithEvents TextBox112 As TextBox
    Friend WithEvents TextBox113 As TextBox
    Friend WithEvents TextBox114 As TextBox
    Friend WithEvents TextBox115 As TextBox
    Friend WithEvents TextBox116 As TextBox
    Friend WithEvents TextBox117 As TextBox
    Friend WithEvents TextBox118 As TextBox
    Friend WithEvents TextBox119 As TextBox
    Friend WithEvents TextBox120 As TextBox
    Friend WithEvents TextBox121 As TextBox
    Friend WithEvents TextBox122 As TextBox
    Friend WithEvents TextBox123 As TextBox
    Friend WithEvents TextBox124 As TextBox
    Friend WithEvents TextBox125 As TextBox
    Friend WithEvents TextBox126 As TextBox
    Friend WithEvents Panel12 As Panel
    Friend WithEvents TextBox127 As TextBox
    Friend WithEvents TextBox128 As TextBox
    Friend WithEvents TextBox129 As TextBox
    Friend WithEvents TextBox130 As TextBox
    Friend WithEvents TextBox131 As TextBox
    Friend WithEvents TextBox132 As TextBox
    Friend WithEvents TextBox133 As TextBox
    Friend WithEvents TextBox134 As TextBox
    Friend WithEvents TextBox135 As TextBox
    Friend WithEvents TextBox136 As TextBox
    Friend WithEvents TextBox137 As TextBox
    Friend WithEvents TextBox138 As TextBox
    Friend WithEvents TextBox139 As TextBox
    Friend WithEvents TextBox140 As TextBox
    Friend WithEvents TextBox141 As TextBox
    Friend WithEvents TextBox142 As TextBox
    Friend WithEvents TextBox143 As TextBox
    Friend WithEvents TextBox144 As TextBox
    Friend WithEvents TextBox145 As TextBox
    Friend WithEvents TextBox146 As TextBox
    Friend WithEvents TextBox147 As TextBox
    Friend WithEvents TextBox148 As TextBox
    Friend WithEvents TextBox149 As TextBox
    Friend WithEvents TextBox150 As TextBox
    Friend WithEvents TextBox151 As TextBox
    Friend WithEvents TextBox152 As TextBox
    Friend WithEvents TextBox153 As TextBox
    Friend WithEvents TextBox154 As TextBox
    Friend WithEvents TextBox155 As TextBox
    Friend WithEvents TextBox156 As TextBox
    Friend WithEvents TextBox157 As TextBox
    Friend WithEvents TextBox158 As TextBox
    Friend WithEvents TextBox159 As TextBox
    Friend WithEvents TextBox160 As TextBox
    Friend WithEvents TextBox161 As TextBox
    Friend WithEvents TextBox162 As TextBox
    Friend WithEvents TextBox163 As TextBox
    Friend WithEvents TextBox164 As TextBox
    Friend WithEvents TextBox165 As TextBox
    Friend WithEvents TextBox166 As TextBox
    Friend WithEvents TextBox167 As TextBox
    Friend WithEvents TextBox168 As TextBox
    Friend WithEvents TextBox169 As TextBox
    Friend WithEvents TextBox170 As TextBox
    Friend WithEvents TextBox171 As TextBox
    Friend WithEvents TextBox172 As TextBox
    Friend WithEvents Panel13 As Panel
    Friend WithEvents txtMin As TextBox
    Friend WithEvents TxtH As TextBox
    Friend WithEvents txtMo As TextBox
    Friend WithEvents txtDt As TextBox
    Friend WithEvents TextBox173 As TextBox
    Friend WithEvents TextBox174 As TextBox
    Friend WithEvents TextBox175 As TextBox
    Friend WithEvents Panel14 As Panel
    Friend WithEvents txtPK4 As TextBox
    Friend WithEvents txtPK3 As TextBox
    Friend WithEvents txtPK2 As TextBox
    Friend WithEvents txtPK1 As TextBox
    Friend WithEvents Panel16 As Panel
    Friend WithEvents BjvbjbfdjgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BjcbjbfjTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel5 As Panel
    Friend WithEvents Panel4 As Panel
    Friend WithEvents ComboBox6 As ComboBox
    Friend WithEvents ComboBox5 As ComboBox
    Friend WithEvents ComboBox11 As ComboBox
    Friend WithEvents ComboBox7 As ComboBox
    Friend WithEvents Panel3 As Panel
    Friend WithEvents DbjfbjdsfTextBox As TextBox
    Friend WithEvents HitfgTextBox As TextBox
    Friend WithEvents EfbwefTextBox As TextBox
    Friend WithEvents ComboBox3 As ComboBox
    Friend WithEvents Ejfg1elTextBox As TextBox
    Friend WithEvents Vei2geTextBox As TextBox
    Friend WithEvents En6gepTextBox As TextBox
    Friend WithEvents Tlbep5eTextBox As TextBox
    Friend WithEvents LewiohTextBox As TextBox
    Friend WithEvents WtgonvltgTextBox As TextBox
    Friend WithEvents VwoegTextBox As TextBox
    Friend WithEvents BnwgbipwgTextBox As TextBox
    Friend WithEvents QehiwfheTextBox As TextBox
    Friend WithEvents Be9nwTextBox As TextBox
    Friend WithEvents CsacoTextBox As TextBox
    Friend WithEvents SbdvivTextBox As TextBox
    Friend WithEvents DsvbsbgTextBox As TextBox
    Friend WithEvents VfvfTextBox As TextBox
    Friend WithEvents E3gefvTextBox As TextBox
    Friend WithEvents VeggvdTextBox As TextBox
    Friend WithEvents TehbfdvTextBox As TextBox
    Friend WithEvents BqetbdfTextBox As TextBox
    Friend WithEvents EbeqgdvTextBox As TextBox
    Friend WithEvents EgdvxTextBox As TextBox
    Friend WithEvents DidhvidTextBox As TextBox
    Friend WithEvents EbbdneTextBox As TextBox
    Friend WithEvents VevieTextBox As TextBox
    Friend WithEvents BteidbjTextBox As TextBox
    Friend WithEvents VndoveTextBox As TextBox
    Friend WithEvents BaeTextBox As TextBox
    Friend WithEvents VbegeTextBox As TextBox
    Friend WithEvents NtwndfTextBox As TextBox
    Friend WithEvents FsgfbdTextBox As TextBox
    Friend WithEvents Dhek78bnIDTextBox As TextBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TextBox40 As TextBox
    Friend WithEvents TextBox61 As TextBox
    Friend WithEvents TextBox62 As TextBox
    Friend WithEvents TextBox63 As TextBox
    Friend WithEvents TextBox64 As TextBox
    Friend WithEvents TextBox65 As TextBox
    Friend WithEvents TextBox66 As TextBox
    Friend WithEvents TextBox67 As TextBox
    Friend WithEvents TextBox68 As TextBox
    Friend WithEvents TextBox69 As TextBox
    Friend WithEvents TextBox70 As TextBox
    Friend WithEvents TextBox57 As TextBox
    Friend WithEvents TextBox60 As TextBox
    Friend WithEvents TextBox51 As TextBox
    Friend WithEvents TextBox52 As TextBox
    Friend WithEvents TextBox53 As TextBox
    Friend WithEvents TextBox54 As TextBox
    Friend WithEvents TextBox55 As TextBox
    Friend WithEvents TextBox56 As TextBox
    Friend WithEvents TextBox58 As TextBox
    Friend WithEvents TextBox59 As TextBox
    Friend WithEvents TextBox31 As TextBox
    Friend WithEvents TextBox32 As TextBox
    Friend WithEvents TextBox33 As TextBox
    Friend WithEvents TextBox34 As TextBox
    Friend WithEvents TextBox35 As TextBox
    Friend WithEvents TextBox36 As TextBox
    Friend WithEvents TextBox37 As TextBox
    Friend WithEvents TextBox38 As TextBox
    Friend WithEvents TextBox39 As TextBox
    Friend WithEvents txtBlank1 As TextBox
    Friend WithEvents TextBox41 As TextBox
    Friend WithEvents TextBox42 As TextBox
    Friend WithEvents TextBox43 As TextBox
    Friend WithEvents TextBox44 As TextBox
    Friend WithEvents TextBox45 As TextBox
    Friend WithEvents TextBox46 As TextBox
    Friend WithEvents TextBox47 As TextBox
    Friend WithEvents TextBox48 As TextBox
    Friend WithEvents TextBox49 As TextBox
    Friend WithEvents TextBox50 As TextBox
    Friend WithEvents txtTime5 As TextBox
    Friend WithEvents txtTime4 As TextBox
    Friend WithEvents txtTime3 As TextBox
    Friend WithEvents txtTime2 As TextBox
    Friend WithEvents txtTime1 As TextBox
    Friend WithEvents Panel1 As Panel
    Friend WithEvents TextBox21 As TextBox
    Friend WithEvents TextBox22 As TextBox
    Friend WithEvents TextBox23 As TextBox
    Friend WithEvents TextBox24 As TextBox
    Friend WithEvents TextBox25 As TextBox
    Friend WithEvents TextBox26 As TextBox
    Friend WithEvents TextBox13 As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox14 As TextBox
    Friend WithEvents TextBox15 As TextBox
    Friend WithEvents TextBox16 As TextBox
    Friend WithEvents TextBox20 As TextBox
    Friend WithEvents TextBox17 As TextBox
    Friend WithEvents TextBox11 As TextBox
    Friend WithEvents TextBox19 As TextBox
    Friend WithEvents TextBox12 As TextBox
    Friend WithEvents TextBox18 As TextBox
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents TextBox2 As TextBox
    Friend WithEvents TextBox3 As TextBox
    Friend WithEvents TextBox6 As TextBox
    Friend WithEvents TextBox5 As TextBox
    Friend WithEvents TextBox4 As TextBox
    Friend WithEvents TextBox10 As TextBox
    Friend WithEvents TextBox9 As TextBox
    Friend WithEvents TextBox8 As TextBox
    Friend WithEvents TextBox7 As TextBox
    Friend WithEvents Bvoof164TextBox As TextBox
    Friend WithEvents Panel6 As Panel
    Friend WithEvents TextBox73 As TextBox
    Friend WithEvents TextBox27 As TextBox
    Friend WithEvents Button2 As Button
    Friend WithEvents TextBox30 As TextBox
    Friend WithEvents TextBox71 As TextBox
    Friend WithEvents VbwobTextBox As TextBox
    Friend WithEvents txtName As TextBox
    Friend WithEvents txtP As TextBox
    Friend WithEvents TextBox72 As TextBox
    Friend WithEvents Panel9 As Panel
    Friend WithEvents Button5 As Button
    Friend WithEvents TextBox29 As TextBox
    Friend WithEvents TextBox74 As TextBox
    Friend WithEvents TextBox75 As TextBox
    Friend WithEvents TextBox76 As TextBox
    Friend WithEvents Panel15 As Panel
    Friend WithEvents ComboBox15 As ComboBox
    Friend WithEvents Panel19 As Panel
    Friend WithEvents Panel18 As Panel
    Friend WithEvents Label39 As Label
    Friend WithEvents Panel17 As Panel
    Friend WithEvents Label40 As Label
    Friend WithEvents Panel21 As Panel
    Friend WithEvents Label41 As Label
    Friend WithEvents Panel20 As Panel
    Friend WithEvents Panel26 As Panel

    Friend WithEvents ComboBox4 As ComboBox
    Friend WithEvents ComboBox2 As ComboBox
    Friend WithEvents ComboBox1 As ComboBox
    Friend WithEvents Logefg5egTextBox As TextBox
    Friend WithEvents Panel22 As Panel
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Button8 As Button
    Friend WithEvents Button7 As Button
    Friend WithEvents TextBox176 As TextBox
End Class
