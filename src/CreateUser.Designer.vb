<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CreateUser
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim txtNameLabel As System.Windows.Forms.Label
        Dim txtPLabel As System.Windows.Forms.Label
        Dim TextBox71Label As System.Windows.Forms.Label
        Dim TextBox72Label As System.Windows.Forms.Label
        Dim TextBox73Label As System.Windows.Forms.Label
        Dim TextBox30Label As System.Windows.Forms.Label
        Me.BVFngDataSet = New eDiary4U.BVFngDataSet()
        Me.GPT1257jwpsenBindingSource = New eDiary4U.NewRowBindingSource(Me.components)
        Me.GPT1257jwpsenTableAdapter = New eDiary4U.BVFngDataSetTableAdapters.GPT1257jwpsenTableAdapter()
        Me.VCFSBindingSource = New eDiary4U.NewRowBindingSource(Me.components)
        Me.VCFSTableAdapter = New eDiary4U.BVFngDataSetTableAdapters.VCFSTableAdapter()
        Me.BOCDBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BOCDTableAdapter = New eDiary4U.BVFngDataSetTableAdapters.BOCDTableAdapter()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.txtP = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Panel8 = New System.Windows.Forms.Panel()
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
        Me.TextBox27 = New System.Windows.Forms.TextBox()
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
        Me.txtDt = New System.Windows.Forms.TextBox()
        Me.txtMo = New System.Windows.Forms.TextBox()
        Me.TxtH = New System.Windows.Forms.TextBox()
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.VevieTextBox = New System.Windows.Forms.TextBox()
        Me.DidhvidTextBox = New System.Windows.Forms.TextBox()
        Me.DsvbsbgTextBox = New System.Windows.Forms.TextBox()
        Me.VndoveTextBox = New System.Windows.Forms.TextBox()
        Me.VfvfTextBox = New System.Windows.Forms.TextBox()
        Me.BqetbdfTextBox = New System.Windows.Forms.TextBox()
        Me.VeggvdTextBox = New System.Windows.Forms.TextBox()
        Me.BHLIfe5nkTextBox = New System.Windows.Forms.TextBox()
        Me.DnkbgTextBox = New System.Windows.Forms.TextBox()
        Me.BjdbfjdfTextBox = New System.Windows.Forms.TextBox()
        Me.BfvvfhTextBox = New System.Windows.Forms.TextBox()
        Me.Dhek78bnIDTextBox = New System.Windows.Forms.TextBox()
        txtNameLabel = New System.Windows.Forms.Label()
        txtPLabel = New System.Windows.Forms.Label()
        TextBox71Label = New System.Windows.Forms.Label()
        TextBox72Label = New System.Windows.Forms.Label()
        TextBox73Label = New System.Windows.Forms.Label()
        TextBox30Label = New System.Windows.Forms.Label()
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
        'Panel6
        '
        Me.Panel6.Controls.Add(txtNameLabel)
        Me.Panel6.Controls.Add(Me.txtName)
        Me.Panel6.Controls.Add(txtPLabel)
        Me.Panel6.Controls.Add(Me.txtP)
        Me.Panel6.Controls.Add(TextBox71Label)
        Me.Panel6.Controls.Add(Me.TextBox71)
        Me.Panel6.Controls.Add(TextBox72Label)
        Me.Panel6.Controls.Add(Me.TextBox72)
        Me.Panel6.Controls.Add(TextBox73Label)
        Me.Panel6.Controls.Add(Me.TextBox73)
        Me.Panel6.Controls.Add(TextBox30Label)
        Me.Panel6.Controls.Add(Me.TextBox30)
        Me.Panel6.Controls.Add(Me.Button5)
        Me.Panel6.Location = New System.Drawing.Point(12, 12)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(390, 260)
        '
        'txtNameLabel
        '
        txtNameLabel.AutoSize = True
        txtNameLabel.Location = New System.Drawing.Point(12, 15)
        txtNameLabel.Name = "txtNameLabel"
        txtNameLabel.Text = "User name"
        '
        'txtName
        '
        Me.txtName.Location = New System.Drawing.Point(170, 12)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(200, 20)
        Me.txtName.TabIndex = 0
        '
        'txtPLabel
        '
        txtPLabel.AutoSize = True
        txtPLabel.Location = New System.Drawing.Point(12, 45)
        txtPLabel.Name = "txtPLabel"
        txtPLabel.Text = "Password"
        '
        'txtP
        '
        Me.txtP.Location = New System.Drawing.Point(170, 42)
        Me.txtP.Name = "txtP"
        Me.txtP.Size = New System.Drawing.Size(200, 20)
        Me.txtP.TabIndex = 1
        '
        'TextBox71Label
        '
        TextBox71Label.AutoSize = True
        TextBox71Label.Location = New System.Drawing.Point(12, 75)
        TextBox71Label.Name = "TextBox71Label"
        TextBox71Label.Text = "Confirm password"
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(170, 72)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(200, 20)
        Me.TextBox71.TabIndex = 2
        '
        'TextBox72Label
        '
        TextBox72Label.AutoSize = True
        TextBox72Label.Location = New System.Drawing.Point(12, 105)
        TextBox72Label.Name = "TextBox72Label"
        TextBox72Label.Text = "Mobile no."
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(170, 102)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(200, 20)
        Me.TextBox72.TabIndex = 3
        '
        'TextBox73Label
        '
        TextBox73Label.AutoSize = True
        TextBox73Label.Location = New System.Drawing.Point(12, 135)
        TextBox73Label.Name = "TextBox73Label"
        TextBox73Label.Text = "E-mail ID"
        '
        'TextBox73
        '
        Me.TextBox73.Location = New System.Drawing.Point(170, 132)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(200, 20)
        Me.TextBox73.TabIndex = 4
        '
        'TextBox30Label
        '
        TextBox30Label.AutoSize = True
        TextBox30Label.Location = New System.Drawing.Point(12, 165)
        TextBox30Label.Name = "TextBox30Label"
        TextBox30Label.Text = "Name"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(170, 162)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(200, 20)
        Me.TextBox30.TabIndex = 5
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(170, 192)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(200, 25)
        Me.Button5.TabIndex = 6
        Me.Button5.Text = "Create user"
        '
        'Panel8
        '
        Me.Panel8.Location = New System.Drawing.Point(12, 12)
        Me.Panel8.Name = "Panel8"
        Me.Panel8.Size = New System.Drawing.Size(390, 260)
        Me.Panel8.Visible = False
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
        Me.Panel1.Controls.Add(Me.TextBox27)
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
        Me.Panel1.Controls.Add(Me.txtDt)
        Me.Panel1.Controls.Add(Me.txtMo)
        Me.Panel1.Controls.Add(Me.TxtH)
        Me.Panel1.Controls.Add(Me.txtMin)
        Me.Panel1.Controls.Add(Me.ComboBox1)
        Me.Panel1.Controls.Add(Me.ComboBox2)
        Me.Panel1.Controls.Add(Me.ComboBox3)
        Me.Panel1.Controls.Add(Me.ComboBox4)
        Me.Panel1.Controls.Add(Me.ComboBox7)
        Me.Panel1.Controls.Add(Me.VevieTextBox)
        Me.Panel1.Controls.Add(Me.DidhvidTextBox)
        Me.Panel1.Controls.Add(Me.DsvbsbgTextBox)
        Me.Panel1.Controls.Add(Me.VndoveTextBox)
        Me.Panel1.Controls.Add(Me.VfvfTextBox)
        Me.Panel1.Controls.Add(Me.BqetbdfTextBox)
        Me.Panel1.Controls.Add(Me.VeggvdTextBox)
        Me.Panel1.Controls.Add(Me.BHLIfe5nkTextBox)
        Me.Panel1.Controls.Add(Me.DnkbgTextBox)
        Me.Panel1.Controls.Add(Me.BjdbfjdfTextBox)
        Me.Panel1.Controls.Add(Me.BfvvfhTextBox)
        Me.Panel1.Controls.Add(Me.Dhek78bnIDTextBox)
        Me.Panel1.Location = New System.Drawing.Point(0, 274)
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
        Me.TextBox27.Name = "TextBox27"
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
        Me.txtDt.Name = "txtDt"
        Me.txtMo.Name = "txtMo"
        Me.TxtH.Name = "TxtH"
        Me.txtMin.Name = "txtMin"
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
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.DataSource = Me.VCFSBindingSource
        Me.ComboBox7.DisplayMember = "vfvf"
        Me.VevieTextBox.Name = "VevieTextBox"
        Me.VevieTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vevie", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DidhvidTextBox.Name = "DidhvidTextBox"
        Me.DidhvidTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "didhvid", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.DsvbsbgTextBox.Name = "DsvbsbgTextBox"
        Me.DsvbsbgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "dsvbsbg", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VndoveTextBox.Name = "VndoveTextBox"
        Me.VndoveTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vndove", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        Me.VfvfTextBox.Name = "VfvfTextBox"
        Me.VfvfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "vfvf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BqetbdfTextBox.Name = "BqetbdfTextBox"
        Me.BqetbdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "bqetbdf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.VeggvdTextBox.Name = "VeggvdTextBox"
        Me.VeggvdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VCFSBindingSource, "veggvd", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BHLIfe5nkTextBox.Name = "BHLIfe5nkTextBox"
        Me.BHLIfe5nkTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bhlife5nk", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.DnkbgTextBox.Name = "DnkbgTextBox"
        Me.DnkbgTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "dnkbg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BjdbfjdfTextBox.Name = "BjdbfjdfTextBox"
        Me.BjdbfjdfTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bjdbfjdf", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.BfvvfhTextBox.Name = "BfvvfhTextBox"
        Me.BfvvfhTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "bfvvfh", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.Dhek78bnIDTextBox.Name = "Dhek78bnIDTextBox"
        Me.Dhek78bnIDTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GPT1257jwpsenBindingSource, "Dhek78bnID", True, System.Windows.Forms.DataSourceUpdateMode.Never))
        '
        'CreateUser
        '
        Me.ClientSize = New System.Drawing.Size(414, 284)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.Panel8)
        Me.Controls.Add(Me.Panel1)
        Me.Name = "CreateUser"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CreateUser"
    End Sub

    Friend WithEvents BVFngDataSet As eDiary4U.BVFngDataSet
    Friend WithEvents GPT1257jwpsenBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GPT1257jwpsenTableAdapter As eDiary4U.BVFngDataSetTableAdapters.GPT1257jwpsenTableAdapter
    Friend WithEvents VCFSBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents VCFSTableAdapter As eDiary4U.BVFngDataSetTableAdapters.VCFSTableAdapter
    Friend WithEvents BOCDBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BOCDTableAdapter As eDiary4U.BVFngDataSetTableAdapters.BOCDTableAdapter
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents txtP As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents txtDt As System.Windows.Forms.TextBox
    Friend WithEvents txtMo As System.Windows.Forms.TextBox
    Friend WithEvents TxtH As System.Windows.Forms.TextBox
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents VevieTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DidhvidTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DsvbsbgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VndoveTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VfvfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BqetbdfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents VeggvdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BHLIfe5nkTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DnkbgTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BjdbfjdfTextBox As System.Windows.Forms.TextBox
    Friend WithEvents BfvvfhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Dhek78bnIDTextBox As System.Windows.Forms.TextBox
End Class
